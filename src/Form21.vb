' Exports the lesson list in DataGridView1 to a new Excel workbook through late-bound COM, while a
' wait panel is shown. The sheet gets a title built from BilgilerDataGridView, an optional line
' from Form5, the date range from the two pickers and a header row, followed by one row per grid
' row. Rows are shaded by date group and framed unless CheckBox3 is ticked, and a logo is added
' when CheckBox1 is ticked. Excel is shown to the user at the end; if the export fails, Excel is
' closed and the error is rethrown.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        ' Stops on an empty grid, which also keeps the later read of row 0 from failing.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Listede Excele Aktarilacak Hicbir Ders Yoktur.!", MsgBoxStyle.OkOnly, "Ders Bulunamadi!")
            Exit Sub
        End If

        Dim I, Gun, Sut As Integer, Excel As Object

        Dim oldDATE As DateTime
        ' Layout trace: Sut starts at 1 for the title, becomes 3, the date line goes to row 4,
        ' headers to row 5 and data from row 6. The fixed ranges A1:H5, C6 and A5:H5 below depend
        ' on this.
        Sut = 1
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Dim Sayfa As Object
        Try
        Excel = CreateObject("Excel.Application") ' Excel Uygulamasi Olusturuluyor
        Dim ExcelSheet As Object = Excel.Workbooks.Add ' Excel Dosyasi Olusturuluyor

        Sayfa = ExcelSheet.Worksheets(1) '1. Sayfa Baslatiliyor

        Excel.Columns("A").columnwidth = 10 'Kolon Genislikleri Ayarlaniyor
        Excel.Columns("B").columnwidth = 21
        Excel.Columns("C").columnwidth = 9
        Excel.Columns("D").columnwidth = 21
        Excel.Columns("E").columnwidth = 9
        Excel.Columns("F").columnwidth = 12
        Excel.Columns("G").columnwidth = 14
        Excel.Columns("H").columnwidth = 9

        Excel.Cells(1, 1).Font.Size = 14 'Rapor Bas Yazilari Ayarlaniyor
        Excel.Cells(Sut, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        Sut = Sut + 2
        If CheckBox2.Checked = True Then
            Excel.Cells(Sut - 1, 1).Value = Form5.Label2.Text
        End If

        Excel.Cells(Sut + 1, 2).Font.Underline = True 'Rapor yazilari yazdiriliyor
        Excel.Cells(Sut + 1, 2).Value = Trim(CDate(DateTimePicker1.Text) + " - " + CDate(DateTimePicker2.Text) + " TARİHLERİ ARASI GENEL DERS LİSTESİ (OGRENCI BAZLI)")
        Sut = Sut + 2

        Excel.Cells(Sut, 1).Value = "Ders Tarihi" 'Baslik Yaziciliyor
        Excel.Cells(Sut, 2).Value = "Ogrenci/Grup Adi"
        Excel.Cells(Sut, 3).Value = "Sinifi"
        Excel.Cells(Sut, 4).Value = "Ogretmen"
        Excel.Cells(Sut, 5).Value = "Ders Saati"
        Excel.Cells(Sut, 6).Value = "Dersin Adi"
        Excel.Cells(Sut, 7).Value = "Konu"
        Excel.Cells(Sut, 8).Value = "Derslik"

        Excel.Range("A1:H5").Select() 'Baslik yazilari kalin yapiliyor
        Excel.Selection.Font.Bold = True

        Sut = Sut + 1
        ' Seeds the previous date with the first row so that the first group gets shade 1.
        oldDATE = DataGridView1.Rows(0).Cells(0).Value
        Gun = 1
        For I = 0 To DataGridView1.Rows.Count - 1 'Data Grid Viewden Excel aktarmayi baslatiyoruz
            ' Gun flips whenever a row's date differs from the one before it, so dates D1, D1, D2,
            ' D3 give shades 1, 1, 2, 1. Only neighbouring rows are compared, so non-adjacent rows
            ' with the same date can get different shades.
            If oldDATE <> CDate(DataGridView1.Rows(I).Cells(0).Value) Then
                If Gun = 1 Then
                    Gun = 2
                Else
                    Gun = 1
                End If
            End If
            Excel.Cells(Sut, 1).Value = Trim(DataGridView1.Rows(I).Cells(0).Value)
            Excel.Cells(Sut, 2).Value = Trim(DataGridView1.Rows(I).Cells(1).Value)
            Excel.Cells(Sut, 3).Value = Trim(DataGridView1.Rows(I).Cells(2).Value)
            ' Grid cells 3 and 4 are written crosswise, so cell 4 lands under "Ogretmen" and cell
            ' 3 under "Ders Saati".
            Excel.Cells(Sut, 4).Value = Trim(DataGridView1.Rows(I).Cells(4).Value)
            Excel.Cells(Sut, 5).Value = Trim(DataGridView1.Rows(I).Cells(3).Value)
            Excel.Cells(Sut, 6).Value = Trim(DataGridView1.Rows(I).Cells(5).Value)
            Excel.Cells(Sut, 7).Value = Trim(DataGridView1.Rows(I).Cells(6).Value)
            Excel.Cells(Sut, 8).Value = Trim(DataGridView1.Rows(I).Cells(7).Value)


            ' A ticked CheckBox3 skips all shading, borders and header colouring.
            If CheckBox3.Checked = False Then
                Excel.Range("A" & Sut & ":H" & Sut).Select() 'Renklerin Yazilmasi
                If Gun = 1 Then
                    Excel.Selection.interior.Color = ColorTranslator.ToOle(Color.White)
                End If
                If Gun = 2 Then
                    Excel.Selection.interior.Color = ColorTranslator.ToOle(Color.Silver)
                End If
            End If

            oldDATE = DataGridView1.Rows(I).Cells(0).Value 'Satir artiriliyor
            Sut = Sut + 1
        Next

        Excel.Range("C6:C" + Trim(Sut - 1)).Select() 'Sinif sutunu hizalaniyor
        Excel.selection.horizontalAlignment = 2

        If CheckBox3.Checked = False Then
            Excel.Range("A5:H" + Trim(Sut - 1)).Select() 'Tablo Cerceveleri ve Baslik renkleri veriliyor
            Excel.Selection.Borders.Color = 0L
            Excel.Range("A5:H5").Select()
            Excel.Selection.interior.Color = ColorTranslator.ToOle(Color.Black)
            Excel.Selection.Font.Color = ColorTranslator.ToOle(Color.White)
        End If


        ' The inner Try swallows any logo error, so a missing image file does not stop the export.
        Try 'Logo Ekleniyor
            If CheckBox1.Checked = True Then
                Dim w, h As Integer
                ' Width and height come from rows 3 and 4 of BilgilerDataGridView and are halved
                ' at most twice. For example, a width of 200 becomes 100 and then 50, while 300
                ' ends at 75 and stays above 65.
                w = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
                h = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
                If w > 65 Then
                    w = w / 2
                End If
                If w > 65 Then
                    w = w / 2
                End If
                If h > (40.5) Then
                    h = h / 2
                End If
                If h > 40.5 Then
                    h = h / 2
                End If
                ' GeciciMi decides whether logo.bmp or Gecici.bmp is inserted.
                If Form5.GeciciMi = False Then
                    ' The picture's left edge is 581 - w, which keeps its right edge at the same
                    ' place for any width.
                    Sayfa.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 581 - w, 1, w, h)
                End If
                If Form5.GeciciMi = True Then
                    Sayfa.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 581 - w, 1, w, h)
                End If
            End If
        Catch err As Exception
        End Try


        BeklePanel.Visible = False
        ' The workbook is not saved here; it is only made visible for the user to handle.
        Excel.Visible = True 'Rapor Onizlemesi Aciliyor
        Catch hata As Exception
            ' On failure, the wait panel is hidden and Excel is quit without prompts before the
            ' error is rethrown to the caller.
            BeklePanel.Visible = False
            If Excel IsNot Nothing Then
                Excel.DisplayAlerts = False
                Excel.Quit()
            End If
            Throw
        End Try
        Sayfa.PageSetup.Orientation = 2

        GC.Collect()

    End Sub


End Class
