''' <summary>
''' Form12 is a borderless window whose title pieces, close image and date footer are placed in code
''' and drag the form around the screen. On load it fills the Bilgiler and Ogretmenler data, sets
''' the option check boxes and sorts the teacher grid. Clicking Label10 runs two date-range queries
''' per teacher for the two DateTimePicker values and builds DataGridView1 from the resulting row
''' counts. Label9 hands off to Form15, and Label8 writes DataGridView1 into a new Excel workbook.
''' Changing either date clears DataGridView1, so the list must be rebuilt before Label9 or Label8
''' will act.
''' </summary>
Public Class Form12
    ''' <summary>
    ''' Drag state shared by all three title parts: X and Y hold the cursor's offset from the form's
    ''' top-left, set on MouseDown and read on MouseMove.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Lays out the title pieces relative to the current form size, so it must run after the size
    ''' is final; for a width of 400, Baslik_Orta becomes 255 wide, Baslik_Sag sits at 297 and Kapat
    ''' at 360. The return value of 1 is ignored by Form12_Load.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' Zaman and Basligimiz are reparented so their Left and Top become offsets inside Alt_Sol
        ' and Baslik_Orta rather than inside the form.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' The form is disposed right after closing, so the same instance cannot be shown again.
        Close() : Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Records where inside the form the cursor was pressed; for a form at (100,100) and a
        ' press at screen point (130,110) the offset is (30,10).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form; continuing the example, a cursor at (200,150)
        ' places the form at (170,140), keeping the grab point under the cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        ' Same offset capture as Baslik_Sol, so dragging from any title part behaves alike.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        ' Same offset capture as the other two title parts.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Giydir runs first so the title bar and footer are positioned before the data loads.
        Giydir()
        Me.Icon = My.Resources.MLogo
        BeklePanel.Visible = False
        ' Bilgiler is filled here because Label8 later reads its rows 0, 1, 3 and 4 for the sheet
        ' heading and logo size.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.OgretmenlerTableAdapter1.Fill(Me.Database3DataSet.Ogretmenler)
        ' DataGridView1 starts empty, so Label9 and Label8 refuse to act until Label10 has built a
        ' list.
        DataGridView1.Rows.Clear()
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = False

        ' Sets the order in which Label10 visits teachers; the final order of DataGridView1 is
        ' decided by its own sort afterwards.
        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Descending)

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        Label2.Parent = PictureBox16 : Label2.Left = 0 : Label2.Top = 0
        Label7.Parent = PictureBox12 : Label7.Left = 0 : Label7.Top = 0
    End Sub

    Private Sub Form12_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel gray frames make a two-pixel border; the minus one and minus three
        ' keep each rectangle's right and bottom edges inside the client area.
        e.Graphics.DrawRectangle(System.Drawing.Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(System.Drawing.Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        Label9.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseLeave
        Label9.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Label6.Visible = True : Label5.Visible = True
    End Sub

    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
        Label6.Visible = False : Label5.Visible = False
    End Sub

    Private Sub DateTimePicker2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.GotFocus
        DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod
        Label68.Visible = True : Label69.Visible = True
    End Sub

    Private Sub DateTimePicker2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.LostFocus
        DateTimePicker2.CalendarTitleBackColor = Color.White
        Label68.Visible = False : Label69.Visible = False
    End Sub

    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        ' Only the first value is tested; if the second cannot be converted the exception is
        ' swallowed and, unless the date branch below succeeds, e.Handled stays False and the
        ' grid's default comparison is used.
        If IsNumeric(e.CellValue1) Then
            Try
                Dim v1 As Decimal
                Dim v2 As Decimal
                v1 = CDec(e.CellValue1)
                v2 = CDec(e.CellValue2)
                ' Numeric comparison keeps counts in value order: 3 sorts before 12, where a text
                ' comparison would place "12" first.
                If v1 = v2 Then
                    e.SortResult = 0
                ElseIf v2 > v1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception

            End Try
        End If


        ' Runs after the numeric branch, so a value accepted by both tests gets its SortResult
        ' from the date comparison.
        If IsDate(e.CellValue1) Then
            Try
                Dim d1 As Date
                Dim d2 As Date
                d1 = CDate(e.CellValue1)
                d2 = CDate(e.CellValue2)
                If d1 = d2 Then
                    e.SortResult = 0
                ElseIf d2 > d1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Any date change throws away counts computed for the previous range, so the list must be
        ' rebuilt with Label10.
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim I As Integer
        Dim KullaniciNo As String
        Dim AdSoyad, Bransi As String

        ' With no teachers there is nothing to count, and DataGridView1 is left as it was.
        If Me.OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub
        DataGridView1.Rows.Clear()

        For I = 0 To Me.OgretmenlerDataGridView.Rows.Count - 1

            KullaniciNo = Trim(Me.OgretmenlerDataGridView.Rows(I).Cells(0).Value)
            AdSoyad = Trim(Me.OgretmenlerDataGridView.Rows(I).Cells(1).Value) + " " + Trim(Me.OgretmenlerDataGridView.Rows(I).Cells(2).Value)
            Bransi = Trim(Me.OgretmenlerDataGridView.Rows(I).Cells(3).Value)

            ' Both queries refill their tables for one teacher at a time, and the counts on the
            ' next step are read from DerslerDataGridView and GrupDersOgretmenDataGridView, so
            ' those grids must show the tables just filled before Rows.Count is taken.
            DerslerTableAdapter.IkiTarihArasiVerilenDersler(Me.Database3DataSet.Dersler, Trim(KullaniciNo), CDate(Format(DateTimePicker1.Text, "Short date")), CDate(Format(DateTimePicker2.Text, "Short date")))
            GrupDersOgretmenTableAdapter.IkiTarihArasiOgretmenDersleri(Database3DataSet.GrupDersOgretmen, CDate(Format(DateTimePicker1.Text, "Short date")), CDate(Format(DateTimePicker2.Text, "Short date")), Trim(KullaniciNo))

            ' Each result row holds name, branch, the Dersler count and the GrupDersOgretmen
            ' count, in that column order, which Label8 relies on.
            DataGridView1.Rows.Add(Trim(AdSoyad), Trim(Bransi), DerslerDataGridView.Rows.Count, GrupDersOgretmenDataGridView.Rows.Count)

        Next

        ' Column 2 is the Dersler count; DataGridView1_SortCompare makes this a numeric ascending
        ' sort.
        DataGridView1.Sort(DataGridView1.Columns(2), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("          Listelenecek Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Ogretmen Bulunmadi")
            Exit Sub
        End If

        ' Form15's fields are reset before every modal display so each showing starts from the
        ' same values.
        Form15.SiraTut = 0
        Form15.SayfaNo = 1
        Form15.Toplam = 0
        Form15.ShowDialog()
        Exit Sub

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Dim I, SutunNo, SatirNo As Integer
        Dim exapp, exbook As Object
        Dim exsheet As Object
        ' SatirAdet is the current sheet row; the layout fixes the header at row 5 and data from
        ' row 6.
        Dim SatirAdet As Integer = 1

        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("          Listelenecek Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "Ogretmen Bulanamadi")
            Exit Sub
        End If

        ' Refresh forces the wait panel to paint before the Excel work takes over the UI thread.
        BeklePanel.Visible = True : BeklePanel.Refresh()

        Try
        exapp = CreateObject("Excel.Application")
        exbook = exapp.Workbooks.Add  'create a new file
        exsheet = exbook.Worksheets(1)   ' use sheet 1

        exapp.Columns("A").columnwidth = 8
        exapp.Columns("B").columnwidth = 22
        exapp.Columns("C").columnwidth = 12
        exapp.Columns("D").columnwidth = 12
        exapp.Columns("E").columnwidth = 13

        exapp.Cells(1, 1).Font.Size = 14

        ' Row 1 joins the values of Bilgiler rows 0 and 1; fewer than two Bilgiler rows raises an
        ' error handled by the outer Catch.
        exapp.Cells(SatirAdet, 1).Value = Trim(Me.BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(Me.BilgilerDataGridView.Rows(1).Cells(1).Value)

        ' Row 2 is optional, but the rows below stay in the same place whether or not it is
        ' written.
        If Me.CheckBox2.Checked = True Then
            exapp.Cells(SatirAdet + 1, 1).Value = Form5.Label2.Text
        End If

        SatirAdet += 2

        ' The title line lands on row 4, after SatirAdet has moved to 3.
        exapp.Cells(SatirAdet + 1, 1).Font.Underline = True
        exapp.Cells(SatirAdet + 1, 1).Value = Format(DateTimePicker1.Text, "Short date") + " - " + Format(DateTimePicker2.Text, "Short date") + " ARASI, VERDIKLERI DERSLERE GORE SIRALI OGRETMEN LISTESI"

        SatirAdet += 2

        ' Bolds the whole heading block, rows 1 through 5 including the column titles.
        exapp.Range("A1:E5").Select()
        exapp.Selection.Font.Bold = True

        exapp.Cells(SatirAdet, 1).Value = "SIRA NO"
        exapp.Cells(SatirAdet, 2).Value = "ADI VE SOYADI"
        exapp.Cells(SatirAdet, 3).Value = "BRANSI"
        exapp.Cells(SatirAdet, 4).Value = "VERDIGI 1-1"
        exapp.Cells(SatirAdet, 5).Value = "VERDIGI GRUP"
        SatirAdet += 1

        For I = 0 To DataGridView1.Rows.Count - 1

            ' The sequence number is derived from the sheet row: row 6 gives 1, row 7 gives 2.
            exapp.Cells(SatirAdet, 1).Value = SatirAdet - 5
            exapp.Cells(SatirAdet, 2).Value = Trim(DataGridView1.Rows(I).Cells(0).Value)
            exapp.Cells(SatirAdet, 3).Value = Trim(DataGridView1.Rows(I).Cells(1).Value)
            exapp.Cells(SatirAdet, 4).Value = Trim(DataGridView1.Rows(I).Cells(2).Value)
            exapp.Cells(SatirAdet, 5).Value = Trim(DataGridView1.Rows(I).Cells(3).Value)

            SatirAdet += 1

        Next

        ' After n data rows SatirAdet equals n plus 6, so SatirAdet minus 1 is the last data row;
        ' with 3 teachers the ranges end at row 8.
        exapp.Range("A6:A" + Trim(SatirAdet - 1)).Select()
        exapp.selection.horizontalAlignment = 3
        exapp.Range("D6:E" + Trim(SatirAdet - 1)).Select()
        exapp.selection.horizontalAlignment = 3

        ' Borders and the header fill are applied only when CheckBox3 is unchecked.
        If CheckBox3.Checked = False Then
            exapp.Range("A5:E" + Trim(SatirAdet - 1)).Select()
            exapp.Selection.Borders.Color = 0L
            exapp.Range("A5:E5").Select()
            exapp.Selection.interior.Color = RGB(220, 220, 220)
        End If

        ' The footer goes two rows below the last data row, leaving a blank row; with 3 teachers
        ' it is row 10.
        exapp.Cells(SatirAdet + 1, 1).Value = "* Rapor Olusturma Tarihi : " & Today.Date
        exapp.Range("A1:A1").Select()

        ' The logo step has its own Try so any failure there, including a missing image file,
        ' still leaves the finished sheet visible.
        Try
            If CheckBox1.Checked = True Then
                SutunNo = Val(Trim(Me.BilgilerDataGridView.Rows(3).Cells(1).Value))
                SatirNo = Val(Trim(Me.BilgilerDataGridView.Rows(4).Cells(1).Value))
                ' Each size is halved at most twice, so it may stay over the limit; a width of 300
                ' becomes 150 and then 75, and a height of 100 becomes 50 and then 25.
                If SutunNo > 65 Then SutunNo = SutunNo / 2
                If SutunNo > 65 Then SutunNo = SutunNo / 2
                If SatirNo > 40.5 Then SatirNo = SatirNo / 2
                If SatirNo > 40.5 Then SatirNo = SatirNo / 2
                ' The left position is 378 minus the width, so the picture's right edge sits at
                ' 378 points whatever its size; Form5.GeciciMi chooses which of the two image
                ' files is placed.
                If Form5.GeciciMi = False Then exsheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 378 - SutunNo, 1, SutunNo, SatirNo)
                If Form5.GeciciMi = True Then exsheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 378 - SutunNo, 1, SutunNo, SatirNo)
            End If
        Catch ex As Exception
        End Try

        BeklePanel.Visible = False
        ' Excel is shown only after the sheet is complete, and control is left with the user
        ' rather than closing the workbook.
        exapp.Visible = True
        Catch hata As Exception
            ' On any failure the wait panel is hidden, the Excel instance is quit without prompts
            ' so it does not stay running, and the exception is passed on to the caller.
            BeklePanel.Visible = False
            If exapp IsNot Nothing Then
                exapp.DisplayAlerts = False
                exapp.Quit()
            End If
            Throw
        End Try
        GC.Collect()
    End Sub

End Class
