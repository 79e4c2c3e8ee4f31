' Exports the payment grid on this form to a new Excel workbook through late-bound COM automation.
' A permission check through Form5 and an empty-grid check run first. The header is built from
' BilgilerDataGridView and three labels, then one sheet row is written per grid row while a
' decimal total is kept, followed by the total and a logo. A wait panel covers the export and is
' hidden on both success and failure. On failure, Excel is quit and the exception is rethrown to
' the caller.
Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    'Muhtelif Ögrenci Ödemeleri Listesini Excel'e aktarma
    Private Sub Label60_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label60.Click
        ' Only users other than "Yonetici" are checked; they pass only if YetkilerDataGridView has
        ' rows after YetkiBul(26).
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' An empty grid is rejected before Excel is started, so no blank workbook is left open.
        If MuhOgrenciOdemeDataGridView.Rows.Count = 0 Then
            MsgBox("Tabloda herhangi bir odeme bulunmamaktadir.", , "Odeme Yok")
            Exit Sub
        End If
        ' i is the 1-based Excel row being written and j is the 0-based grid row.
        Dim i As Integer = 1
        Dim j As Integer = 0
        BeklePanel.Visible = True
        ' Refresh paints the panel now, before the blocking COM calls hold the UI thread.
        BeklePanel.Refresh()
        Dim oExcel, oBook, oSheet As Object
        Try
        oExcel = CreateObject("Excel.Application")
        oBook = oExcel.Workbooks.Add
        oSheet = oBook.Worksheets(1)

        oExcel.Columns("A").columnwidth = 13
        oExcel.Columns("B").columnwidth = 16
        oExcel.Columns("C").columnwidth = 11 'hücresel sayfa ayarlamaları yapıldı.
        oExcel.Columns("D").columnwidth = 16
        oExcel.Columns("E").columnwidth = 16
        ' Rows 1-7 hold the title, three info rows and the column headers, so they are bolded
        ' together; the value cells in column B are set back to non-bold below.
        oExcel.Range("A1:E7").Select()
        oExcel.Selection.Font.Bold = True
        oExcel.Cells(1, 1).Font.Size = 14
        oExcel.Cells(i, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        i = i + 2
        oExcel.Cells(i, 1).Font.Underline = True
        oExcel.Cells(i, 1).Value = "Adi Soyadi"
        oExcel.Cells(i, 2).Font.Bold = False
        oExcel.Cells(i, 2).Value = ": " & Trim(Label17.Text)     'Adi/Soyadi yazıldı ve stilistik yazıldı.
        i = i + 1
        oExcel.Cells(i, 1).Font.Underline = True
        oExcel.Cells(i, 1).Value = "Numarasi"
        oExcel.Cells(i, 2).Font.Bold = False
        oExcel.Cells(i, 2).Value = ": " & Trim(Label16.Text)   'Numarasi yazıldı ve stilistik yazıldı.
        i = i + 1
        oExcel.Cells(i, 1).Font.Underline = True
        oExcel.Cells(i, 1).Value = "Sinifi"
        oExcel.Cells(i, 2).Font.Bold = False
        oExcel.Cells(i, 2).Value = ": " & Trim(Label18.Text)   'Sinifi yazıldı ve stilistik yazıldı.
        ' Skipping row 6 puts the column headers on row 7 and the first payment on row 8, which
        ' the A7, B8 and C8 ranges below depend on.
        i = i + 2
        oExcel.Cells(i, 1).Value = "Odeme Tarihi"
        oExcel.Cells(i, 2).Value = "Odeme Tutari (₺)"
        oExcel.Cells(i, 3).Value = "Makbuz No"    'Satırlar yazıldı ve stilistik yazıldı.
        oExcel.Cells(i, 4).Value = "Odemeyi Yapan"
        oExcel.Cells(i, 5).Value = "Odemeyi Alan"
        i = i + 1
        Dim toplam As Decimal = 0
        For j = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
            oExcel.Cells(i, 1).Value = Trim(MuhOgrenciOdemeDataGridView.Rows(j).Cells(0).Value) 'Gerekli bilgiler atıldı.
            oExcel.Cells(i, 2).Value = MuhOgrenciOdemeDataGridView.Rows(j).Cells(1).Value
            ' Every payment cell must convert to Decimal, or the export stops and the hidden Excel
            ' is closed.
            toplam = toplam + MuhOgrenciOdemeDataGridView.Rows(j).Cells(1).Value
            oExcel.Cells(i, 3).Value = Trim(MuhOgrenciOdemeDataGridView.Rows(j).Cells(2).Value)
            oExcel.Cells(i, 4).Value = Trim(MuhOgrenciOdemeDataGridView.Rows(j).Cells(3).Value)
            oExcel.Cells(i, 5).Value = Trim(MuhOgrenciOdemeDataGridView.Rows(j).Cells(4).Value)
            i = i + 1
        Next
        ' With 3 payments, rows 8-10 are filled and i ends at 11, so borders cover A7:E10.
        oExcel.Range("A7:E" & Trim(i - 1)).Select()
        oExcel.Selection.Borders.Color = 0L
        oExcel.Range("C8:C" & Trim(i - 1)).Select()
        oExcel.selection.horizontalAlignment = 3
        oExcel.Range("B8:B" & Trim(i - 1)).Select()
        oExcel.Selection.NumberFormat = "@"
        oExcel.selection.horizontalAlignment = 4
        ' One blank row separates the table from the total line.
        i = i + 1
        oExcel.Cells(i, 1).Value = "Toplam Odeme Tutari : " & Format(toplam, "#,##0.00") & " ₺"   'Toplam ödeme tutarı yazıldı ve stilistik yazıldı.
        oExcel.Cells(i, 1).Font.Size = 14
        oExcel.Cells(i, 1).Font.Bold = True
        i = i + 1
        oExcel.Cells(i, 1).Value = "* Bu liste " & Today.Date & " tarihinde olusturulmustur."
        ' Logo errors, such as a missing file or a short BilgilerDataGridView, are swallowed so
        ' the workbook is still shown.
        Try
            Dim X As Integer
            Dim Y As Integer
            ' Val returns 0 for non-numeric text, so a blank size gives a zero-sized picture
            ' rather than an error.
            X = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            Y = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
            ' The width is halved at most twice, so 200 becomes 100 and then 50. A value above 260
            ' stays above 65.
            If X > 65 Then
                X = X / 2
            End If
            If X > 65 Then
                X = X / 2
            End If
            If Y > 40.5 Then
                Y = Y / 2
            End If
            If Y > 40.5 Then
                Y = Y / 2
            End If
            If Form5.GeciciMi = False Then
                ' The picture's left edge is set to 400 - X, so its right edge always sits at 400
                ' points, 1 point from the top.
                oSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", False, True, 400 - X, 1, X, Y)
            End If
            If Form5.GeciciMi = True Then
                oSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", False, True, 400 - X, 1, X, Y)
            End If

        Catch ex As Exception
        End Try
        BeklePanel.Visible = False
        ' Excel stays hidden until the sheet is complete.
        oExcel.Visible = True
        Catch hata As Exception
            BeklePanel.Visible = False
            If oExcel IsNot Nothing Then
                ' Turning off alerts lets Quit close the unsaved workbook without a save prompt.
                oExcel.DisplayAlerts = False
                oExcel.Quit()
            End If
            Throw
        End Try
        ' This is reached only on success, because the catch block rethrows.
        System.GC.Collect()
    End Sub

End Class
