' Exports the cash book shown on this form to a new Excel workbook when Label43 is clicked. The
' handler first checks the user's rights and whether a calculation has been done. It then merges
' the rows of DataGridView1 and DataGridView2 into DataGridView3, in the order set by CheckBox1
' and the radio buttons. From that grid it writes a title, a header row, one sheet row per merged
' row, and a summary block taken from the total labels. BeklePanel and y1 show progress while rows
' are copied, and on success the workbook is left open and visible.
Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.Click
        ' Only a user whose trimmed name is exactly "Yonetici" skips this check. For anyone else,
        ' access depends only on whether Form5.YetkilerDataGridView holds any rows after
        ' Form5.YetkiBul(26) runs, so an empty grid means no export right.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' Both grids being empty is still accepted when Label31 or Label32 is visible, and the
        ' sheet then holds only the header and the summary block. The refusal happens only when
        ' all four conditions hold.
        If DataGridView1.Rows.Count = 0 And DataGridView2.Rows.Count = 0 And Label31.Visible = False And Label32.Visible = False Then
            MsgBox("          Hesaplama Yapilmamis. Kasa Defterini Almak Istediginiz Tarih Araligini Sectikten Sonra 'H E S A P L A' Butonuna Basarak Hesaplamalarin Yapilmasini Saglayiniz.", , "Hesaplama Yapilmamis")
            Exit Sub
        End If
        ' DataGridView3 is rebuilt on every export, and clearing it first keeps rows from an
        ' earlier click out of the sheet.
        DataGridView3.Rows.Clear()
        Dim Excel, Syf As Object, baslangic As Integer = 7, x, k As Integer, Dosya As Object, BoyutP, BoyutY As Integer
        BeklePanel.Visible = True
        y1.Visible = True
        y1.Text = "% 0"
        BeklePanel.Refresh()
        ' With CheckBox1 checked, each source grid is sorted on its own before merging, so all
        ' DataGridView1 rows come before all DataGridView2 rows, each block in the chosen order.
        ' When it is unchecked, the merged grid is sorted as one list further down. If no radio
        ' button is checked, no sort happens and grid order is kept.
        If CheckBox1.Checked = True Then
            If RadioButton1.Checked = True Then
                DataGridView1.Sort(New TarihAzalanKarsilastirici())
                DataGridView2.Sort(New TarihAzalanKarsilastirici())
            End If
            If RadioButton2.Checked = True Then
                DataGridView1.Sort(DataGridView1.Columns.Item(2), System.ComponentModel.ListSortDirection.Descending)
                DataGridView2.Sort(DataGridView2.Columns.Item(2), System.ComponentModel.ListSortDirection.Descending)
            End If
            If RadioButton3.Checked = True Then
                DataGridView1.Sort(DataGridView1.Columns.Item(4), System.ComponentModel.ListSortDirection.Descending)
                DataGridView2.Sort(DataGridView2.Columns.Item(4), System.ComponentModel.ListSortDirection.Descending)
            End If
        End If
        ' The merged layout puts source columns 0 to 3 in columns 0 to 3, the DataGridView1 column
        ' 5 value in column 4, and the DataGridView1 amount in column 5. Column 7 repeats the
        ' row's amount, and rows from DataGridView1 leave column 6 empty.
        For x = 0 To DataGridView1.Rows.Count - 1
            DataGridView3.Rows.Add(DataGridView1.Rows(x).Cells(0).Value, DataGridView1.Rows(x).Cells(1).Value, DataGridView1.Rows(x).Cells(2).Value, DataGridView1.Rows(x).Cells(3).Value, DataGridView1.Rows(x).Cells(5).Value, DataGridView1.Rows(x).Cells(4).Value, "", DataGridView1.Rows(x).Cells(4).Value)
        Next
        ' DataGridView2 rows leave columns 4 and 5 empty and put their amount in column 6. That
        ' amount therefore lands only in the "Gider" column of the sheet.
        For x = 0 To DataGridView2.Rows.Count - 1
            DataGridView3.Rows.Add(DataGridView2.Rows(x).Cells(0).Value, DataGridView2.Rows(x).Cells(1).Value, DataGridView2.Rows(x).Cells(2).Value, DataGridView2.Rows(x).Cells(3).Value, "", "", DataGridView2.Rows(x).Cells(4).Value, DataGridView2.Rows(x).Cells(4).Value)
        Next
        If CheckBox1.Checked = False Then
            If RadioButton1.Checked = True Then
                DataGridView3.Sort(New TarihAzalanKarsilastirici())
            End If
            If RadioButton2.Checked = True Then
                DataGridView3.Sort(DataGridView3.Columns.Item(2), System.ComponentModel.ListSortDirection.Descending)
            End If
            If RadioButton3.Checked = True Then
                ' Column 7 is used rather than 5 or 6 because it holds the amount for rows from
                ' both grids, so all rows sort together by amount.
                DataGridView3.Sort(DataGridView3.Columns.Item(7), System.ComponentModel.ListSortDirection.Descending)
            End If
        End If
        Try
        ' Excel is bound late through COM, so every member below is resolved at run time. If Excel
        ' cannot be started, control goes to the outer Catch.
        Excel = CreateObject("Excel.Application")
        Dosya = Excel.Workbooks.Add()
        Syf = Dosya.Worksheets(1)
        Excel.Columns("A").columnwidth = 10
        Excel.Columns("B").columnwidth = 11
        Excel.Columns("C").columnwidth = 15
        Excel.Columns("D").columnwidth = 4
        Excel.Columns("E").columnwidth = 11
        Excel.Columns("F").columnwidth = 15
        Excel.Columns("G").columnwidth = 13
        Excel.Columns("H").columnwidth = 6
        Excel.Columns("I").columnwidth = 12
        Excel.Columns("J").columnwidth = 13
        Excel.Columns("K").columnwidth = 13

        Excel.Cells(1, 1).Font.Size = 14
        Excel.Cells(1, 1).Font.Bold = True
        ' The title joins the second-column values of BilgilerDataGridView rows 0 and 1. If those
        ' rows are absent, the exception reaches the outer Catch.
        Excel.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        Excel.Cells(5, 1).Font.Bold = True
        ' The dates are parsed back from the pickers' text and formatted in the current culture's
        ' short date form. The heading is merged across A to K, the full width of the table.
        Excel.Cells(5, 1).Value = Format(CDate(DateTimePicker1.Text), "Short date") & " - " & Format(CDate(DateTimePicker2.Text), "Short date") & " TARIHLERI ARASI KASA DEFTERI"
        Excel.Range(Excel.Cells(5, 1), Excel.Cells(5, 11)).Merge()
        Excel.Cells(5, 1).horizontalAlignment = 3
        Excel.Cells(6, 1).Value = "Tarih"
        Excel.Cells(6, 2).Value = "Makbuz No"
        Excel.Cells(6, 3).Value = "Islem Kalemi"
        ' "Islem Kalemi" spans C:D and "Aciklama" spans E:H, matching the merges done for each
        ' data row, so the headings line up with the values below them.
        Excel.Range(Excel.Cells(6, 3), Excel.Cells(6, 4)).Merge()

        Excel.Cells(6, 5).Value = "Aciklama"
        Excel.Range(Excel.Cells(6, 5), Excel.Cells(6, 8)).Merge()
        Excel.Cells(6, 9).Value = "Odeme Turu"
        Excel.Cells(6, 10).Value = "Gelir (₺)"
        Excel.Cells(6, 11).Value = "Gider (₺)"

        Excel.Cells(6, 1).Font.Bold = True
        Excel.Cells(6, 1).horizontalAlignment = 3
        Excel.Cells(6, 2).Font.Bold = True
        Excel.Cells(6, 2).horizontalAlignment = 3
        Excel.Cells(6, 3).Font.Bold = True
        Excel.Cells(6, 3).horizontalAlignment = 3
        Excel.Cells(6, 5).Font.Bold = True
        Excel.Cells(6, 5).horizontalAlignment = 3
        Excel.Cells(6, 9).Font.Bold = True
        Excel.Cells(6, 9).horizontalAlignment = 3
        Excel.Cells(6, 10).Font.Bold = True
        Excel.Cells(6, 10).horizontalAlignment = 3
        Excel.Cells(6, 11).Font.Bold = True
        Excel.Cells(6, 11).horizontalAlignment = 3
        ' k is the next sheet row to write. Data starts at row 7, right under the header in row 6,
        ' and after the loop k points one row past the last data row.
        k = 7
        y1.Text = "% 10"
        BeklePanel.Refresh()
        For x = 0 To DataGridView3.Rows.Count - 1  'BU FOR DONGUSU GRIDVIEW ICERISINDEKI KAYITLARI EXCEL KITABINA AKTARIYOR
            Excel.Cells(k, 1).Value = Trim(DataGridView3.Rows(x).Cells(0).Value)
            Excel.Cells(k, 2).Value = Trim(DataGridView3.Rows(x).Cells(1).Value)
            Excel.Cells(k, 2).horizontalAlignment = 3
            Excel.Cells(k, 3).Value = Trim(DataGridView3.Rows(x).Cells(2).Value)
            Excel.Range(Excel.Cells(k, 3), Excel.Cells(k, 4)).Merge()
            Excel.Cells(k, 3).horizontalAlignment = 1
            Excel.Cells(k, 5).Value = Trim(DataGridView3.Rows(x).Cells(3).Value)
            Excel.Range(Excel.Cells(k, 5), Excel.Cells(k, 8)).Merge()

            Excel.Cells(k, 5).horizontalAlignment = 1
            Excel.Cells(k, 9).Value = Trim(DataGridView3.Rows(x).Cells(4).Value)
            Excel.Cells(k, 10).Value = Trim(DataGridView3.Rows(x).Cells(5).Value)
            Excel.Cells(k, 11).Value = Trim(DataGridView3.Rows(x).Cells(6).Value)
            k += 1
            ' Progress runs from 10 to 100: the header accounts for the first 10 and the rows
            ' share the other 90. With 4 rows, the first row gives Int(90*1/4)=22 and shows "%
            ' 32", and the last shows "% 100". The addition binds before the concatenation, and
            ' with zero rows the body never runs, so the count is never zero here.
            y1.Text = "% " & Int((90 * (x + 1) / DataGridView3.Rows.Count)) + 10
            BeklePanel.Refresh()
        Next
        ' The borders frame the header and all data rows. With no data rows, k-1 is 6 and only the
        ' header is framed.
        Excel.Range(Excel.Cells(6, 1), Excel.Cells(k - 1, 11)).Select()
        Excel.Selection.Borders.Color = (0L)
        ' The summary block starts below a blank row k. Headings go in k+1, opening balance in
        ' k+2, income totals in k+3, expense totals in k+4, and, after another blank row, the
        ' closing balance in k+6. With 3 data rows k is 10, so the headings land on row 11 and the
        ' closing balance on row 16.
        Excel.Cells(k + 2, 1).Value = "Acilis Bakiyesi"
        Excel.Cells(k + 3, 1).Value = "Gelirler Toplami"
        Excel.Cells(k + 4, 1).Value = "Giderler Toplami"
        Excel.Cells(k + 6, 1).Value = "Kapanis Bakiyesi"
        Excel.Range(Excel.Cells(k + 2, 1), Excel.Cells(k + 2, 2)).Merge()
        Excel.Range(Excel.Cells(k + 3, 1), Excel.Cells(k + 3, 2)).Merge()
        Excel.Range(Excel.Cells(k + 4, 1), Excel.Cells(k + 4, 2)).Merge()
        Excel.Range(Excel.Cells(k + 6, 1), Excel.Cells(k + 6, 2)).Merge()

        Excel.Cells(k + 2, 1).Font.Bold = True
        Excel.Cells(k + 3, 1).Font.Bold = True
        Excel.Cells(k + 4, 1).Font.Bold = True
        Excel.Cells(k + 6, 1).Font.Bold = True

        Excel.Cells(k + 1, 3).Value = "Nakit"
        Excel.Cells(k + 1, 4).Value = "Kredi Karti"
        Excel.Cells(k + 1, 6).Value = "Eft"
        Excel.Cells(k + 1, 7).Value = "Toplam"
        Excel.Cells(k + 1, 9).Value = "Islem Adeti"

        Excel.Range(Excel.Cells(k + 1, 4), Excel.Cells(k + 1, 5)).Merge()
        Excel.Range(Excel.Cells(k + 1, 7), Excel.Cells(k + 1, 8)).Merge()

        Excel.Cells(k + 1, 3).Font.Bold = True
        Excel.Cells(k + 1, 3).horizontalAlignment = 3
        Excel.Cells(k + 1, 4).Font.Bold = True
        Excel.Cells(k + 1, 4).horizontalAlignment = 3
        Excel.Cells(k + 1, 6).Font.Bold = True
        Excel.Cells(k + 1, 6).horizontalAlignment = 3
        Excel.Cells(k + 1, 7).Font.Bold = True
        Excel.Cells(k + 1, 7).horizontalAlignment = 3
        Excel.Cells(k + 1, 9).Font.Bold = True
        Excel.Cells(k + 1, 9).horizontalAlignment = 3

        ' Each summary row takes five label values in the same column order as the headings at
        ' k+1: Nakit, Kredi Karti, Eft, Toplam and Islem Adeti. The labels must already hold the
        ' calculated figures.
        Excel.Cells(k + 2, 3).Value = Label10.Text
        Excel.Cells(k + 2, 4).Value = Label11.Text
        Excel.Cells(k + 2, 6).Value = Label46.Text
        Excel.Cells(k + 2, 7).Value = Label12.Text
        Excel.Cells(k + 2, 9).Value = Label24.Text

        Excel.Cells(k + 3, 3).Value = Label13.Text
        Excel.Cells(k + 3, 4).Value = Label14.Text
        Excel.Cells(k + 3, 6).Value = Label47.Text
        Excel.Cells(k + 3, 7).Value = Label15.Text
        Excel.Cells(k + 3, 9).Value = Label25.Text

        Excel.Cells(k + 4, 3).Value = Label16.Text
        Excel.Cells(k + 4, 4).Value = Label17.Text
        Excel.Cells(k + 4, 6).Value = Label45.Text
        Excel.Cells(k + 4, 7).Value = Label18.Text
        Excel.Cells(k + 4, 9).Value = Label26.Text

        Excel.Cells(k + 6, 3).Value = Label19.Text
        Excel.Cells(k + 6, 4).Value = Label20.Text
        Excel.Cells(k + 6, 6).Value = Label48.Text
        Excel.Cells(k + 6, 7).Value = Label22.Text
        Excel.Cells(k + 6, 9).Value = Label27.Text

        Excel.Range(Excel.Cells(k + 2, 4), Excel.Cells(k + 2, 5)).Merge()
        Excel.Range(Excel.Cells(k + 3, 4), Excel.Cells(k + 3, 5)).Merge()
        Excel.Range(Excel.Cells(k + 4, 4), Excel.Cells(k + 4, 5)).Merge()
        Excel.Range(Excel.Cells(k + 6, 4), Excel.Cells(k + 6, 5)).Merge()

        Excel.Range(Excel.Cells(k + 2, 7), Excel.Cells(k + 2, 8)).Merge()
        Excel.Range(Excel.Cells(k + 3, 7), Excel.Cells(k + 3, 8)).Merge()
        Excel.Range(Excel.Cells(k + 4, 7), Excel.Cells(k + 4, 8)).Merge()
        Excel.Range(Excel.Cells(k + 6, 7), Excel.Cells(k + 6, 8)).Merge()

        ' Three separate bordered ranges leave the blank row k+5 unframed between the expense
        ' totals and the closing balance.
        Excel.Range(Excel.Cells(k + 1, 3), Excel.Cells(k + 4, 9)).Select()
        Excel.Selection.Borders.Color = (0L)
        Excel.Range(Excel.Cells(k + 2, 1), Excel.Cells(k + 4, 2)).Select()
        Excel.Selection.Borders.Color = (0L)
        Excel.Range(Excel.Cells(k + 6, 1), Excel.Cells(k + 6, 9)).Select()
        Excel.Selection.Borders.Color = (0L)

        Excel.Range(Excel.Cells(k + 2, 3), Excel.Cells(k + 6, 9)).Select()
        Excel.Selection.horizontalAlignment = 4
        ' Selecting A1 leaves the shown sheet positioned at the top rather than on the last
        ' selected range.
        Excel.Cells(1, 1).Select()
        ' Any failure while placing the logo, such as a missing file or missing
        ' BilgilerDataGridView rows, is swallowed, so the export still completes without the
        ' image.
        Try
            'Logoyu ekleme
            BoyutY = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            BoyutP = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
            ' The size values come from BilgilerDataGridView rows 3 and 4 and are halved at most
            ' twice. Because they are Integers, each half is rounded: 200 becomes 100 and then 50,
            ' while 300 stops at 75, still above the limit. For the same reason, the 40.5 test on
            ' BoyutP acts as 41 or more.
            If BoyutY > 65 Then BoyutY = BoyutY / 2
            If BoyutY > 65 Then BoyutY = BoyutY / 2
            If BoyutP > 40.5 Then BoyutP = BoyutP / 2
            If BoyutP > 40.5 Then BoyutP = BoyutP / 2
            ' Form5.GeciciMi picks which bitmap in the Logo folder under the current directory is
            ' placed. The left position is 35 - BoyutY, so wider images start further left; a
            ' width of 30 starts at 5 and a width of 50 at -15.
            If Form5.GeciciMi = False Then
                Syf.Shapes.AddPicture((My.Computer.FileSystem.CurrentDirectory) & "\Logo\logo.bmp", False, True, 35 - BoyutY, 18, BoyutY, BoyutP)
            End If
            If Form5.GeciciMi = True Then
                Syf.Shapes.AddPicture((My.Computer.FileSystem.CurrentDirectory) & "\Logo\Gecici.bmp", False, True, 35 - BoyutY, 18, BoyutY, BoyutP)
            End If
        Catch ex As Exception
        End Try
        ' Once Excel is shown, the workbook belongs to the user: nothing below closes or saves it.
        Excel.Visible = True
        Catch hata As Exception
            ' On a failure before the workbook is shown, the wait panel is hidden and the
            ' exception is rethrown. A started Excel instance is first quit with alerts off, so no
            ' save prompt appears. If CreateObject itself failed, Excel is still Nothing and the
            ' quit is skipped.
            BeklePanel.Visible = False
            If Excel IsNot Nothing Then
                Excel.DisplayAlerts = False
                Excel.Quit()
            End If
            Throw
        End Try
        ' This line follows the outer Try, so it is reached only when the export succeeded. Syf is
        ' the first worksheet of the new workbook.
        Syf.PageSetup.Orientation = 2
        System.GC.Collect()
        BeklePanel.Visible = False
    End Sub

End Class
