' Exports the lesson grid to a new Excel workbook through late-bound COM automation when Label65
' is clicked. Users other than "Yonetici" are permission-checked through Form5 first. The sheet is
' filled top to bottom: a title and teacher block from BilgilerDataGridView and the labels, one
' row per grid row, a totals row, a date-range note, and then a logo. The wait panel is hidden
' whether the export succeeds or fails; on failure Excel is closed without prompts and the
' exception is rethrown.
Imports System.Data.Sql
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class Form48
    Inherits System.Windows.Forms.Form

    Private Sub Label65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label65.Click
        Dim Row As Integer

        ' An empty YetkilerDataGridView after YetkiBul(26) is treated as lacking export
        ' permission.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", 0, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' An empty grid returns before Excel is started.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        ' i is the current worksheet row and is advanced after each block is written.
        Dim i As Integer = 1

        ' Refresh paints the panel now, because the Excel calls below keep the UI thread busy.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' Starting at Nothing lets the outer Catch tell whether Excel was created before it tries
        ' to quit it.
        Dim xlApp As Object = Nothing
        Dim xlDoc As Object
        Dim ExTabloSayfa As Object

        Try
        xlApp = CreateObject("Excel.Application")
        xlDoc = xlApp.Workbooks.Add
        ExTabloSayfa = xlDoc.Worksheets(1)

        xlApp.Columns("A").columnwidth = 10
        xlApp.Columns("B").columnwidth = 8
        xlApp.Columns("C").columnwidth = 15
        xlApp.Columns("D").columnwidth = 9
        xlApp.Columns("E").columnwidth = 10
        xlApp.Columns("F").columnwidth = 10
        xlApp.Columns("G").columnwidth = 10
        xlApp.Columns("H").columnwidth = 9

        ' Rows 1 to 7 hold the title, details and headings, so they are bolded; each detail value
        ' is unbolded cell by cell.
        xlApp.Range("A1:H7").Select()
        xlApp.Selection.Font.Bold = True
        xlApp.Cells(1, 1).Font.Size = 14
        xlApp.Cells(i, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        i = i + 2
        xlApp.Cells(i, 1).Font.Underline = True
        xlApp.Cells(i, 1).Value = "Adi Soyadi"
        xlApp.Cells(i, 2).Font.Bold = False
        xlApp.Cells(i, 2).Value = ": " + Trim(Label17.Text)
        i = i + 1
        xlApp.Cells(i, 1).Font.Underline = True
        xlApp.Cells(i, 1).Value = "Kodu"
        xlApp.Cells(i, 2).Font.Bold = False
        xlApp.Cells(i, 2).Value = ": " + Trim(Label16.Text)
        i = i + 1
        xlApp.Cells(i, 1).Font.Underline = True
        xlApp.Cells(i, 1).Value = "Bransi"
        xlApp.Cells(i, 2).Font.Bold = False
        xlApp.Cells(i, 2).Value = ": " + Trim(Label18.Text)
        ' i goes 1, 3, 4, 5, 7, so the headings land on row 7 and data starts on row 8, matching
        ' the fixed "A7" and "F8" ranges below.
        i = i + 2
        xlApp.Cells(i, 1).Value = "Ders Tarihi"
        xlApp.Cells(i, 2).Value = "Ders Turu"
        xlApp.Cells(i, 3).Value = "Ogrenci/Grup"
        xlApp.Cells(i, 4).Value = "Sinifi"
        xlApp.Cells(i, 5).Value = "Konu"
        xlApp.Cells(i, 6).Value = "Tutar (₺)"
        xlApp.Cells(i, 7).Value = "Odenen (₺)"
        xlApp.Cells(i, 8).Value = "Kalan (₺)"
        i = i + 1
        ' This formats the money columns as text. With 5 grid rows the range is F8:H13, which is
        ' the data rows plus the totals row.
        xlApp.Range("F8:H" & Trim(8 + DataGridView1.Rows.Count)).NumberFormat = "@"

        For Row = 0 To DataGridView1.Rows.Count - 1
            xlApp.Cells(i, 1).Value = Trim(DataGridView1.Rows(Row).Cells(0).Value)
            xlApp.Cells(i, 2).Value = Trim(DataGridView1.Rows(Row).Cells(1).Value)
            xlApp.Cells(i, 3).Value = Trim(DataGridView1.Rows(Row).Cells(2).Value)
            xlApp.Cells(i, 4).Value = Trim(DataGridView1.Rows(Row).Cells(3).Value)
            xlApp.Cells(i, 5).Value = Trim(DataGridView1.Rows(Row).Cells(4).Value)
            xlApp.Cells(i, 6).Value = DataGridView1.Rows(Row).Cells(5).Value
            xlApp.Cells(i, 7).Value = DataGridView1.Rows(Row).Cells(6).Value
            xlApp.Cells(i, 8).Value = DataGridView1.Rows(Row).Cells(7).Value
            i = i + 1
        Next

        ' After the loop, i is the first row past the data. With 5 rows i is 13, so borders go on
        ' A7:H12.
        xlApp.Range("A7:H" & Trim(i - 1)).Select()
        xlApp.Selection.Borders.Color = 0

        ' The alignment on the next line applies to this selection, which also includes the totals
        ' row.
        xlApp.Range("F8:H" & Trim(i)).Select()
        xlApp.Selection.NumberFormat = "@"

        xlApp.selection.horizontalAlignment = 4

        xlApp.Cells(i, 5).Value = "Toplam:"

        xlApp.Range("E" & Trim(i) & ":E" & Trim(i)).Select()
        xlApp.selection.horizontalAlignment = 4
        xlApp.Selection.Font.Bold = True

        xlApp.Range("E" & Trim(i) & ":H" & Trim(i)).Select()
        xlApp.Selection.Borders.Color = 0

        ' Totals are copied from labels, not summed from the grid.
        xlApp.Cells(i, 6).Value = Trim(Label8.Text)
        xlApp.Cells(i, 7).Value = Trim(Label9.Text)
        xlApp.Cells(i, 8).Value = Trim(Label24.Text)
        ' One blank row is left before the note; RadioButton4 adds a second note line below it.
        i = i + 2
        xlApp.Cells(i, 1).Value = "NOT: Tabloda ogretmenin " + Format(DateTimePicker1.Text, "Short date") + " - " + Format(DateTimePicker2.Text, "Short date") + " tarihleri arasindaki dersleri listelenmistir."
        If RadioButton4.Checked = True Then
            xlApp.Cells(i + 1, 1).Value = "           (Sadece yoklama durumu 'Geldi' olarak kaydedilen dersler hesaba katilmistir.)"
        End If


        'PICTURE-----------------------------------------------------------

        Dim resim_genislik As Integer
        Dim resim_yukseklik As Integer

        ' Errors here are swallowed, so a missing logo file or bad size values never abort the
        ' export.
        Try

            ' Val gives 0 for non-numeric text.
            resim_genislik = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            resim_yukseklik = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))

            ' Each dimension is halved at most twice; width 200 becomes 100 then 50, while 300
            ' ends at 75, still above 65.
            If resim_genislik > 65 Then resim_genislik = resim_genislik / 2
            If resim_genislik > 65 Then resim_genislik = resim_genislik / 2

            If resim_yukseklik > 40.5 Then resim_yukseklik = resim_yukseklik / 2
            If resim_yukseklik > 40.5 Then resim_yukseklik = resim_yukseklik / 2

            ' The picture is embedded rather than linked, with its right edge at 450 points and
            ' its top at 1; GeciciMi picks the file.
            If Form5.GeciciMi = False Then ExTabloSayfa.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 450 - resim_genislik, 1, resim_genislik, resim_yukseklik)

            If Form5.GeciciMi = True Then ExTabloSayfa.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 450 - resim_genislik, 1, resim_genislik, resim_yukseklik)

        Catch ex As Exception


        End Try

        'PICTURE-----------------------------------------------------------


        BeklePanel.Visible = False

        ' The workbook is only shown, not saved.
        xlApp.Visible = True

        Catch hata As Exception
            ' Alerts are turned off so Quit raises no save prompt; Throw rethrows the original
            ' exception.
            BeklePanel.Visible = False
            If xlApp IsNot Nothing Then
                xlApp.DisplayAlerts = False
                xlApp.Quit()
            End If
            Throw
        End Try

        ' This is reached only on success, because the Catch rethrows.
        GC.Collect()

    End Sub
End Class
