Imports System.Data.SqlServerCe
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exports the rows of DataGridView1 to a new workbook by late-bound COM, so every Excel call
    ''' is resolved at run time. Any error inside the outer Try hides the wait panel, quits Excel
    ''' without prompts, and is rethrown to the caller.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' Both pickers are parsed with CDate; a start date later than the end date stops the
        ' export before Excel is started.
        If CDate(Me.DateTimePicker1.Text) > CDate(Me.DateTimePicker2.Text) Then
            MsgBox("          Baslangic tarihini, bitis tarihinden daha ileri bir tarih olarak secmissiniz. Lutfen Duzeltiniz.", MsgBoxStyle.OkOnly, "Lutfen Tarih Bilgilerini Duzeltiniz.!")
            Exit Sub
        End If

        ' An empty grid stops here, which also guarantees row 0 exists when it is read below.
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("Listede Excele Aktarilacak Hicbir Ders Yoktur.!", MsgBoxStyle.OkOnly, "Ders Bulunamadi!")
            Exit Sub
        End If
        ' SatirSayisi indexes grid rows, and satir is the next sheet row. KiyasDate holds the
        ' previous grid row's date, and SiraLayout holds the current shade (1 white, 2 silver).
        Dim SatirSayisi As Integer
        Dim KiyasDate As Date
        Dim Genislik, Yukseklik As Integer

        Dim satir As Integer = 1
        Dim SiraLayout As Integer


        BeklePanel.Visible = True
        ' Refresh paints the wait panel now, because the COM calls that follow block the UI thread
        ' until the export ends.
        BeklePanel.Refresh()

        ' oXL starts as Nothing outside the Try, so the Catch can tell whether Excel was already
        ' started when the failure happened.
        Dim oXL As Object = Nothing
        Dim xlws As Object
        Try
        oXL = CreateObject("Excel.Application")
        Dim xlwb = oXL.Workbooks.Add
        xlws = xlwb.Worksheets(1)

        ' Widths A to G follow the seven exported columns in order: date, teacher, hour, student
        ' or group, lesson name, topic and room.
        oXL.Columns("A").columnwidth = 10
        oXL.Columns("B").columnwidth = 21
        oXL.Columns("C").columnwidth = 9
        oXL.Columns("D").columnwidth = 21
        oXL.Columns("E").columnwidth = 15
        oXL.Columns("F").columnwidth = 20
        oXL.Columns("G").columnwidth = 9


        oXL.Cells(1, 1).Font.Size = 14

        ' The title joins the trimmed second cells of BilgilerDataGridView rows 0 and 1 with a
        ' space, so that grid needs at least two rows.
        oXL.Cells(satir, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        satir = satir + 2
        If Me.CheckBox2.Checked = True Then
            oXL.Cells(satir - 1, 1).Value = Form5.Label2.Text
        End If
        ' Row layout: title in row 1, optional Form5 text in row 2, date range in row 4, headers
        ' in row 5, lessons from row 6.
        oXL.Cells(satir + 1, 2).Font.Underline = True
        oXL.Cells(satir + 1, 2).Value = Trim(CStr(CDate(DateTimePicker1.Text)) + " - " + CStr(CDate(DateTimePicker2.Text)) + " TARİHLERİ ARASI GENEL DERS LİSTESİ (OGRETMEN BAZLI)")

        satir = satir + 2

        oXL.Cells(satir, 1).Value = "Ders Tarihi"
        oXL.Cells(satir, 2).Value = "Ogretmen"
        oXL.Cells(satir, 3).Value = "Ders Saati"
        oXL.Cells(satir, 4).Value = "Ogrenci/Grup Adi"
        oXL.Cells(satir, 5).Value = "Dersin Adi"
        oXL.Cells(satir, 6).Value = "Konu"
        oXL.Cells(satir, 7).Value = "Derslik"


        ' A1:G5 covers the title, the optional text, the date range and the header row, so all of
        ' them are bold.
        oXL.Range("A1:G5").Select
        oXL.Selection.Font.Bold = True

        satir = satir + 1
        ' Seeding with the first row's date keeps the first block white. The shade flips each time
        ' a row's date differs from the row before it.
        KiyasDate = Me.DataGridView1.Rows(0).Cells(0).Value
        SiraLayout = 1

        ' Grid columns 0, 1, 3, 4, 5, 6 and 7 map to sheet columns A to G, and column 2 is
        ' skipped. GenelListeDoldur puts the lesson name in both column 2 and column 5.
        For SatirSayisi = 0 To Me.DataGridView1.Rows.Count - 1

            ' Dates 01.03, 01.03, 02.03 and 05.03, for example, give shades 1, 1, 2 and 1.
            If KiyasDate <> CDate(Me.DataGridView1.Rows(SatirSayisi).Cells(0).Value) Then
                If SiraLayout = 1 Then
                    SiraLayout = 2
                Else
                    SiraLayout = 1
                End If
            End If

            oXL.Cells(satir, 1).Value = Trim(Me.DataGridView1.Rows(SatirSayisi).Cells(0).Value)
            oXL.Cells(satir, 2).Value = Trim(Me.DataGridView1.Rows(SatirSayisi).Cells(1).Value)
            oXL.Cells(satir, 3).Value = Trim(Me.DataGridView1.Rows(SatirSayisi).Cells(3).Value)
            oXL.Cells(satir, 4).Value = Trim(Me.DataGridView1.Rows(SatirSayisi).Cells(4).Value)
            oXL.Cells(satir, 5).Value = Trim(Me.DataGridView1.Rows(SatirSayisi).Cells(5).Value)
            oXL.Cells(satir, 6).Value = Trim(Me.DataGridView1.Rows(SatirSayisi).Cells(6).Value)
            oXL.Cells(satir, 7).Value = Trim(Me.DataGridView1.Rows(SatirSayisi).Cells(7).Value)

            ' The shading below acts on oXL.Selection, so this row must be selected before it is
            ' coloured.
            oXL.Range("A" & satir & ":G" & satir).Select

            ' When CheckBox3 is checked, no shading, borders or black header are applied.
            If CheckBox3.Checked = False Then
                If SiraLayout = 1 Then
                    oXL.Selection.interior.Color = ColorTranslator.ToOle(Color.White)
                End If
                If SiraLayout = 2 Then
                    oXL.Selection.interior.Color = ColorTranslator.ToOle(Color.Silver)
                End If
            End If


            ' KiyasDate is refreshed on every row, so each row is compared with the one just
            ' before it, not with the first row of its block.
            KiyasDate = CDate(Me.DataGridView1.Rows(SatirSayisi).Cells(0).Value)
            satir = satir + 1

        Next

        ' satir was advanced after the last row, so satir - 1 is the last data row. With three
        ' lessons satir ends at 9, and the range is C6:C8.
        oXL.Range("C6:C" & Trim(satir - 1)).Select
        oXL.selection.horizontalAlignment = 2

        If CheckBox3.Checked = False Then

            ' The border range starts at the header row 5 and ends at the last lesson row.
            oXL.Range("A5:G" & Trim(satir - 1)).Select

            ' 0 is black as an OLE colour, the same value ColorTranslator.ToOle gives for
            ' Color.Black.
            oXL.Selection.Borders.Color = 0L

            oXL.Range("A5:G5").Select
            oXL.Selection.interior.Color = ColorTranslator.ToOle(Color.Black)
            oXL.Selection.Font.Color = ColorTranslator.ToOle(Color.White)
        End If

        ' Any error while adding the picture is ignored, so the export still finishes without an
        ' image.
        Try
            If CheckBox1.Checked = True Then
                ' The logo size comes from the second cell of BilgilerDataGridView rows 3 and 4.
                ' Val gives 0 for text that does not start with a number.
                Genislik = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
                Yukseklik = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))

                ' The size is halved at most twice, e.g. width 200 becomes 100, then 50.
                If Genislik > 65 Then
                    ' Genislik is an Integer, so each half is rounded on assignment: 135 becomes
                    ' 67.5 and is stored as 68. A width of 300 becomes 150 and then 75, which
                    ' still stays above 65.
                    Genislik = Genislik / 2
                End If
                If Genislik > 65 Then
                    Genislik = Genislik / 2
                End If

                ' Yukseklik is an Integer, so any value from 41 upward is halved.
                If Yukseklik > 40.5 Then
                    Yukseklik = Yukseklik / 2
                End If
                If Yukseklik > 40.5 Then
                    Yukseklik = Yukseklik / 2
                End If


                ' GeciciMi chooses between logo.bmp and Gecici.bmp. Both are read from the Logo
                ' folder under the process's current directory.
                If Form5.GeciciMi = False Then

                    ' Left = 581 - width puts the image's right edge at 581 points, 1 point from
                    ' the top.
                    xlws.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 581 - Genislik, 1, Genislik, Yukseklik)

                End If
                If Form5.GeciciMi = True Then
                    xlws.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 581 - Genislik, 1, Genislik, Yukseklik)
                End If
            End If

        Catch ex As Exception

        End Try

        BeklePanel.Visible = False


        ' Excel becomes visible only after all content is written, and the workbook is left open
        ' for the user.
        oXL.Visible = True
        Catch hata As Exception
            ' DisplayAlerts is turned off so that Quit does not ask to save the new workbook.
            ' Throw then rethrows the original exception with its stack trace.
            BeklePanel.Visible = False
            If oXL IsNot Nothing Then
                oXL.DisplayAlerts = False
                oXL.Quit()
            End If
            Throw
        End Try

        ' 2 is Excel's landscape orientation.
        xlws.PageSetup.Orientation = 2
        GC.Collect()

    End Sub
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner. Take a form at (100,100)
    ''' pressed at (130,110): the offset is (30,10), and a later cursor at (200,150) puts the form
    ''' at (170,140).
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        ' The form follows the cursor only while the left button is held down.
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' This handler runs when the grid sorts its own rows after a header click. The number test
    ''' comes first, so a cell such as "12" compares as a number and not as a date.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        ' Numbers and dates sort by value; other text keeps the grid's own order.
        If IsNumeric(e.CellValue1) And IsNumeric(e.CellValue2) Then
            e.SortResult = Decimal.Compare(CDec(e.CellValue1), CDec(e.CellValue2))
            e.Handled = True
        ElseIf IsDate(e.CellValue1) And IsDate(e.CellValue2) Then
            e.SortResult = Date.Compare(CDate(e.CellValue1), CDate(e.CellValue2))
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The calendar title is highlighted only while the picker has focus.
    ''' </summary>
    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
    End Sub

    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
    End Sub

    Private Sub DateTimePicker2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.GotFocus
        DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod
    End Sub

    Private Sub DateTimePicker2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.LostFocus
        DateTimePicker2.CalendarTitleBackColor = Color.White
    End Sub

    ''' <summary>
    ''' The form is closed and then disposed, so this instance cannot be shown again.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    ''' <summary>
    ''' Two nested gray outlines draw a 2-pixel frame. DrawRectangle covers width + 1 pixels, so
    ''' Width - 1 keeps the outer line inside the form.
    ''' </summary>
    Private Sub Form19_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Lays out the drawn title bar, the close button and the footer from the form's size, as the sibling
    ''' forms do.
    ''' </summary>
    Function Giydir()
        ' The middle title part runs from x = 42 to Width - 103. For a 600-wide form it is 455
        ' wide, the right part sits at 497, and the close button sits at 560.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' The date label is set once here, so it shows the date the form was loaded.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' The footer sits 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Bilgiler is filled before the list because the export title and the print header both read
    ''' it.
    ''' </summary>
    Private Sub Form19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        BeklePanel.Visible = False
        GenelListeDoldur()
    End Sub

    ''' <summary>
    ''' Each change of either date rebuilds the list at once.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        GenelListeDoldur()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        GenelListeDoldur()
    End Sub

    ''' <summary>
    ''' Switching options raises CheckedChanged on both buttons. The Checked test lets only the
    ''' newly checked one rebuild, so the list is rebuilt once per switch.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then GenelListeDoldur()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then GenelListeDoldur()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        GenelListeDoldur()
    End Sub

    ''' <summary>
    ''' Shows the list in the print preview (Form14) page by page, in the Excel export's columns, with the
    ''' logo (CheckBox1), the school year (CheckBox2) and without fills and frames (CheckBox3) as chosen.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("Listede Yazdirilacak Hicbir Ders Yoktur.!", MsgBoxStyle.OkOnly, "Ders Bulunamadi!")
            Exit Sub
        End If
        ' The page number and row cursor are reset before every preview, so a second preview
        ' starts again from the first row.
        Form14.SayfaNo = 1
        Form14.SiraTut = 0
        Form14.Sayfalar = AddressOf ListeSayfasi
        Form14.ShowDialog()
    End Sub

    Private Sub ListeSayfasi(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The header uses ToShortDateString of the picker values, while the Excel title uses
        ' CStr(CDate(Text)) of the same pickers.
        Dim Ust As Single = Form14.BaslikCiz(e, Me.Database2DataSet.Bilgiler, CheckBox1.Checked, CheckBox2.Checked, DateTimePicker1.Value.ToShortDateString & " - " & DateTimePicker2.Value.ToShortDateString & " TARIHLERI ARASI GENEL DERS LISTESI (OGRETMEN BAZLI)")
        Form14.TabloCiz(e, DataGridView1, {0, 1, 3, 4, 5, 6, 7}, {"Ders Tarihi", "Ogretmen", "Ders Saati", "Ogrenci/Grup Adi", "Dersin Adi", "Konu", "Derslik"}, {10, 21, 11, 21, 15, 20, 9}, CheckBox3.Checked, Ust, -1)
        ' Another page is requested while Form14.SiraTut is still a valid row index. With 50 rows,
        ' SiraTut must reach 50 for printing to stop.
        e.HasMorePages = Form14.SiraTut <= DataGridView1.Rows.Count - 1
    End Sub

    ''' <summary>
    ''' Lists every 1-1 and group lesson between the two dates, teacher by teacher. RadioButton1
    ''' puts each teacher's 1-1 lessons before the group lessons; otherwise both kinds run in date
    ''' and hour order. A start date after the end date leaves the list empty.
    ''' </summary>
    Private Function GenelListeDoldur()
        ' The grid is cleared before the date check, so a reversed range leaves it empty.
        DataGridView1.Rows.Clear()
        Dim Bas As Date = DateTimePicker1.Value.Date
        Dim Bit As Date = DateTimePicker2.Value.Date
        If Bas > Bit Then Return 1

        Dim Satirlar As New List(Of Object())
        Dim r As DataRow
        ' 1-1 lessons come from a query bounded by the two dates. Group lessons load the whole
        ' table and are filtered below on the date part, with both ends included.
        DerslerTableAdapter1.IkiTarihArasiTumDersler(Me.Database3DataSet.Dersler, Bas, Bit)
        For Each r In Me.Database3DataSet.Dersler.Rows
            ' Array slots 0 to 7 are the grid columns, with room "-" for groups. Slot 8 is the
            ' kind (1 for 1-1, 2 for group) and slot 9 is DersNo; both are used only for sorting.
            Satirlar.Add(New Object() {CDate(r("DersTarihi")).Date, Trim(r("OgretmenAdi").ToString) & " " & Trim(r("OgretmenSoyadi").ToString), Trim(r("DersinAdi").ToString), Trim(r("DersSaati").ToString), Trim(r("OgrenciAdi").ToString) & " " & Trim(r("OgrenciSoyadi").ToString), Trim(r("DersinAdi").ToString), Trim(r("Konu").ToString), Trim(r("DersinSinifi").ToString), 1, CInt(r("DersNo"))})
        Next
        GrupDersOgretmenTableAdapter.Fill(Me.Database3DataSet.GrupDersOgretmen)
        For Each r In Me.Database3DataSet.GrupDersOgretmen.Rows
            If CDate(r("Tarih")).Date >= Bas And CDate(r("Tarih")).Date <= Bit Then
                Satirlar.Add(New Object() {CDate(r("Tarih")).Date, Trim(r("OgretmenAd").ToString) & " " & Trim(r("OgretmenSoyad").ToString), Trim(r("DersAdi").ToString), Trim(r("Saat").ToString), Trim(r("GrupAdi").ToString), Trim(r("DersAdi").ToString), Trim(r("Konu").ToString), "-", 2, CInt(r("DersNo"))})
            End If
        Next

        ' The radio state is read once, before the sort comparer captures it.
        Dim TureGore As Boolean = RadioButton1.Checked
        ' The order is teacher name by culture-aware compare, then kind when TureGore is set, then
        ' date, then DersNo. Take a teacher with a 1-1 lesson on the 5th and a group lesson on the
        ' 3rd: with RadioButton1 the 1-1 lesson comes first, otherwise the group lesson on the 3rd
        ' comes first.
        Satirlar.Sort(Function(a, b)
                          Dim s As Integer = String.Compare(a(1), b(1))
                          If s = 0 And TureGore Then s = CInt(a(8)).CompareTo(CInt(b(8)))
                          If s = 0 Then s = CDate(a(0)).CompareTo(CDate(b(0)))
                          If s = 0 Then s = CInt(a(9)).CompareTo(CInt(b(9)))
                          Return s
                      End Function)
        For Each s As Object() In Satirlar
            ' The date enters the grid as short-date text. The export's CDate and the IsDate
            ' branch of SortCompare parse that text back.
            DataGridView1.Rows.Add(Format(s(0), "Short date"), s(1), s(2), s(3), s(4), s(5), s(6), s(7))
        Next
        Return 1
    End Function

End Class
