''' <summary>
''' Lists students marked "GELMEDI" between two picked dates, merging one-to-one and group lesson
''' records into one grid sorted by date, and can export that grid to an Excel workbook. The form
''' lays out its own title bar and draws a gray frame; dragging any of the three title pieces moves
''' the window through the shared X, Y offset and NewPoint. On load it fills the Bilgiler table,
''' which the export later reads for its header and logo size. yoklamaBul must run before the
''' export, and changing either date clears the grid, so every export reflects a fresh search for
''' the dates currently shown.
''' </summary>
Public Class Form87

    ''' <summary>
    ''' Scratch point reused by all three title-bar MouseMove handlers to build the new window
    ''' location.
    ''' </summary>
    Private NewPoint As New Point
    ''' <summary>
    ''' Cursor offset from the form's top-left corner, captured on MouseDown and shared by all three
    ''' title pieces, so a drag can start on any of them.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' Positions are computed from Me.Width at call time, so a later resize needs another call.
    ''' With a width of 500, the middle piece is 355 wide at left 42, the right piece starts at 397
    ''' and the close button at 460. Always returns 1.
    ''' </summary>
    Public Function Giydir()

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Reparenting makes Top and Left relative to Alt_Sol rather than to the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the footer strip 25 pixels above the bottom edge for the current height.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2


        Return 1

    End Function

    Private Sub Kapat_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(sender As System.Object, e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' With the form at (100, 50) and the cursor at (130, 60), this stores X = 30 and Y = 10.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' Subtracting the stored offset keeps the grabbed point under the cursor: with the cursor at
    ''' (200, 90) and offset (30, 10), the form moves to (170, 80). Only a held left button moves
    ''' it.
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    
    Public Function yoklamaBul()

        ' The result grid and the Dersler table are emptied before the new fill, so rows from an
        ' earlier search do not carry over.
        DataGridView1.Rows.Clear()

        Database3DataSet.Dersler.Clear()

        ' Both adapters are given the "GELMEDI" status and the two picker dates. The group call
        ' first reformats the picker text as a short date before parsing it.
        DerslerTableAdapter.IkiTarihArasiYoklama(Database3DataSet.Dersler, "GELMEDI", _
        CDate(DateTimePicker1.Text), CDate(DateTimePicker2.Text))

        GrupDersTableAdapter.IkiTarihArasiYoklama(Database3DataSet.GrupDers, "GELMEDI", _
        CDate(Format((DateTimePicker1.Text), "Short date")), CDate(Format((DateTimePicker2.Text), "Short date")))

        ' When neither source grid has rows, a message is shown and the method returns without
        ' touching DataGridView1.
        If DerslerDataGridView.Rows.Count = 0 And GrupDersDataGridView.Rows.Count = 0 Then
            MsgBox("          Girmis oldugunuz tarih araliginda devamsizlik yapan ogrenci bulunamadi.", 0, "Devamsizlik Yapan Ogrenci Yok")
            Return (1)
        End If

        Dim i As Integer

        ' One-to-one rows take the date, time and lesson from cells 0 to 2, join cells 3 and 4
        ' into the student and cells 6 and 7 into the teacher, and tag the row "1-1 Ders". Group
        ' rows below skip cell 3, use cells 4 and 5 for the student, and are tagged "Grup Ders".
        If DerslerDataGridView.Rows.Count > 0 Then

            For i = 0 To DerslerDataGridView.Rows.Count - 1


                DataGridView1.Rows.Add(
                    (Format(DerslerDataGridView.Rows(i).Cells(0).Value, "Short date")),
                    Trim(DerslerDataGridView.Rows(i).Cells(1).Value),
                    Trim(DerslerDataGridView.Rows(i).Cells(2).Value),
                    Trim(DerslerDataGridView.Rows(i).Cells(3).Value) & " " & Trim(DerslerDataGridView.Rows(i).Cells(4).Value),
                    Trim(DerslerDataGridView.Rows(i).Cells(6).Value) & " " & Trim(DerslerDataGridView.Rows(i).Cells(7).Value), "1-1 Ders")


            Next
        End If

        If GrupDersDataGridView.Rows.Count > 0 Then
            For i = 0 To GrupDersDataGridView.Rows.Count - 1

                DataGridView1.Rows.Add(
                    (Format(GrupDersDataGridView.Rows(i).Cells(0).Value, "Short date")),
                    Trim(GrupDersDataGridView.Rows(i).Cells(1).Value),
                    Trim(GrupDersDataGridView.Rows(i).Cells(2).Value),
                    Trim(GrupDersDataGridView.Rows(i).Cells(4).Value) & " " & Trim(GrupDersDataGridView.Rows(i).Cells(5).Value),
                    Trim(GrupDersDataGridView.Rows(i).Cells(6).Value) & " " & Trim(GrupDersDataGridView.Rows(i).Cells(7).Value), "Grup Ders")
            Next
        End If


        ' Sorting column 0 raises SortCompare, which orders the short-date strings as dates rather
        ' than as text.
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        Return 1

    End Function

    ''' <summary>
    ''' Bilgiler must be filled here because the export reads its rows 0, 1, 3 and 4. By default
    ''' CheckBox1 and CheckBox2 are on and CheckBox3 is off.
    ''' </summary>
    Private Sub Form87_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)

        Giydir()

        Me.Icon = My.Resources.MLogo

        BeklePanel.Visible = False

        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = False

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Each label is moved onto its picture box and pinned to that box's top-left corner.
        Label3.Parent = PictureBox16
        Label3.Left = 0
        Label3.Top = 0

        Label6.Parent = PictureBox9
        Label6.Left = 0
        Label6.Top = 0

    End Sub

   
    Private Sub Form87_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel rectangles give a two-pixel gray frame. The -1 and -3 keep the
        ' lines inside the form's edges.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub DateTimePicker1_GotFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker1.GotFocus
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Label4.Visible = True
        Label5.Visible = True
    End Sub
    Private Sub DateTimePicker1_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
        Label4.Visible = False
        Label5.Visible = False
    End Sub

    Private Sub DateTimePicker2_GotFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker2.GotFocus
        DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod
        Label68.Visible = True
        Label69.Visible = True
    End Sub
    Private Sub DateTimePicker2_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker2.LostFocus
        DateTimePicker2.CalendarTitleBackColor = Color.White
        Label68.Visible = False
        Label69.Visible = False
    End Sub

    Private Sub DateTimePicker1_TextChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.TextChanged
        ' Any date change clears the results, so the grid never shows rows for a range other than
        ' the one in the pickers.
        DataGridView1.Rows.Clear()
    End Sub
    Private Sub DateTimePicker2_TextChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker2.TextChanged
        DataGridView1.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Only CellValue1 is tested. If it is numeric, both values are compared as decimals; if it is
    ''' a date, they are compared as dates, and that result wins when both tests pass. When
    ''' converting CellValue2 throws, that branch does not set Handled, and the grid's default text
    ''' comparison applies unless the other branch handles it.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(sender As System.Object, e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare

        If IsNumeric(e.CellValue1) Then
            Try
                Dim value1 As Decimal = CDec(e.CellValue1)
                Dim value2 As Decimal = CDec(e.CellValue2)
                If value1 = value2 Then
                    e.SortResult = 0
                ElseIf value2 > value1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If

        If IsDate(e.CellValue1) Then
            Try
                Dim value1 As Date = CDate(e.CellValue1)
                Dim value2 As Date = CDate(e.CellValue2)
                If value1 = value2 Then
                    e.SortResult = 0
                ElseIf value2 > value1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub Label7_MouseEnter(sender As Object, e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label7_MouseLeave(sender As Object, e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    
    Private Sub Label10_MouseEnter(sender As Object, e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label10_MouseLeave(sender As Object, e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label10_Click(sender As System.Object, e As System.EventArgs) Handles Label10.Click
        yoklamaBul()
    End Sub

    ''' <summary>
    ''' The row cursor i starts at 1. An empty grid stops the export with a message.
    ''' </summary>
    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click


        Dim i As Integer = 1

        If DataGridView1.Rows.Count = 0 Then

            MsgBox("          Listelenecek Hicbir Ogrenci Bulunamadi.", 0, "Ogrenci Bulanamadi")

            Exit Sub

        End If

        ' Refresh paints the wait panel immediately, because the Excel automation below runs on
        ' the UI thread.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Dim app As Object

        Dim wb As Object
        Dim ws As Object

        Dim EBiri As Integer
        Dim EIki As Integer

        Try
        ' Excel is reached by late binding, so every member call on app, wb and ws is resolved at
        ' run time.
        app = CreateObject("Excel.Application")

        wb = app.Workbooks.Add

        ws = wb.Worksheets(1)

        app.Columns("A").columnwidth = 10
        app.Columns("B").columnwidth = 7
        app.Columns("C").columnwidth = 15
        app.Columns("D").columnwidth = 21
        app.Columns("E").columnwidth = 21
        app.Columns("F").columnwidth = 10

        app.Cells(1, 1).Font.Size = 14

        ' Row 1 joins Bilgiler rows 0 and 1. Row 2 holds Form5.Label2.Text only when CheckBox2 is
        ' checked, and the title goes on row 4.
        app.Cells(i, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)

        If CheckBox2.Checked Then
            app.Cells(i + 1, 1).Value = Form5.Label2.Text
        End If


        i += 2

        app.Cells(i + 1, 1).Font.Underline = True
        app.Cells(i + 1, 1).Value = DateTimePicker1.Text & " - " & DateTimePicker2.Text & " TARIHLERI ARASI OGRENCI DEVAMSIZLIKLARI LISTESI"

        i += 2

        ' A1:F5 covers the header lines and the column-title row, which lands on row 5 after i has
        ' advanced to 5.
        app.Range("A1:F5").Select()

        app.Selection.Font.Bold = True

        app.Cells(i, 1).Value = "TARIH"
        app.Cells(i, 2).Value = "SAAT"
        app.Cells(i, 3).Value = "DERS"
        app.Cells(i, 4).Value = "OGRENCI"
        app.Cells(i, 5).Value = "OGRETMEN"
        app.Cells(i, 6).Value = "DERS TURU"
        i += 1

        ' Data starts on row 6. With three grid rows it fills rows 6 to 8 and leaves i at 9, so
        ' the ranges below become A6:B8 and A5:F8.
        For ESayi As Integer = 0 To DataGridView1.Rows.Count - 1

            app.Cells(i, 1).Value = Trim(DataGridView1.Rows(ESayi).Cells(0).Value)
            app.Cells(i, 2).Value = Trim(DataGridView1.Rows(ESayi).Cells(1).Value)
            app.Cells(i, 3).Value = Trim(DataGridView1.Rows(ESayi).Cells(2).Value)
            app.Cells(i, 4).Value = Trim(DataGridView1.Rows(ESayi).Cells(3).Value)
            app.Cells(i, 5).Value = Trim(DataGridView1.Rows(ESayi).Cells(4).Value)
            app.Cells(i, 6).Value = Trim(DataGridView1.Rows(ESayi).Cells(5).Value)
            i += 1

        Next

        app.Range("A6:B" & Trim(i - 1)).Select()
        app.selection.horizontalAlignment = 3

        ' Borders and the gray header fill are applied only while CheckBox3 is unchecked.
        If CheckBox3.Checked = False Then
            app.Range("A5:F" & Trim(i - 1)).Select()
            app.Selection.Borders.Color = 0L

            app.Range("A5:F5").Select()
            app.Selection.interior.Color = RGB(220, 220, 220)

        End If

        app.Range("A1:A1").Select()

        ' Any failure in this block, such as a missing bitmap or missing Bilgiler rows, is
        ' swallowed, so the workbook still opens without a logo.
        Try
            If CheckBox1.Checked Then

                ' Bilgiler rows 3 and 4 give the logo width and height. Each is halved at most
                ' twice when over its limit, and the Integer assignment rounds the result: a width
                ' of 300 becomes 150, then 75, and a height of 170 becomes 85, then 42.
                EBiri = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
                EIki = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))

                If EBiri > 65 Then
                    EBiri = (EBiri / 2)
                End If

                If EBiri > 65 Then
                    EBiri = (EBiri / 2)
                End If

                If EIki > 40.5 Then
                    EIki = (EIki / 2)
                End If

                If EIki > 40.5 Then
                    EIki = (EIki / 2)
                End If

                ' Form5.GeciciMi picks which bitmap is loaded from the Logo folder under the
                ' current directory. The image's right edge sits at 378 points from the left.
                If Form5.GeciciMi = False Then
                    ws.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", False, True, (378 - EBiri), 1, EBiri, EIki)
                End If

                If Form5.GeciciMi = True Then
                    ws.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", False, True, (378 - EBiri), 1, EBiri, EIki)
                End If

            End If
        Catch

        End Try


        BeklePanel.Visible = False

        app.Visible = True
        Catch hata As Exception
            ' On failure the panel is hidden and Excel is closed without prompts before the
            ' exception is rethrown.
            BeklePanel.Visible = False
            If app IsNot Nothing Then
                app.DisplayAlerts = False
                app.Quit()
            End If
            Throw
        End Try

        ' Landscape orientation is set only after the workbook has been shown, on the sheet
        ' reference still held.
        ws.PageSetup.Orientation = 2

        GC.Collect()

    End Sub

    
End Class
