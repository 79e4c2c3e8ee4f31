' Writes the rows of DataGridView1 into a new Excel workbook through late-bound COM automation.
' The sheet gets a logo picture, a title and a date-range heading, then a bordered two-column
' table and a TOPLAM row. BeklePanel shows percent progress in y1 while the rows are written. If
' anything fails, Excel is quit and the exception is rethrown to the caller.
Imports System.Data.SqlServerCe
Partial Public Class Form64
    Inherits System.Windows.Forms.Form

    Private Sub Label17_Click(sender As System.Object, e As System.EventArgs) Handles Label17.Click
        ' An empty grid exits before Excel is started or the wait panel is shown.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        y1.Text = "% " & "0"
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Dim BaslikSatirSayisi As Integer = 6
        Dim Satir, Sutun, Resim_Uzunlugu, Resim_Genisligi As Integer

        Dim ObjExcel, ObjWBook, ObjWSheet As Object
        Try
        ObjExcel = CreateObject("Excel.Application")
        ObjWBook = ObjExcel.Workbooks.Add
        ObjWSheet = ObjWBook.Worksheets(1)
        ObjExcel.Columns("A").columnwidth = 13
        ObjExcel.Columns("B").columnwidth = 18

        Try
            ' Rows 3 and 4 of BilgilerDataGridView give the picture length and width, and Val
            ' turns non-numeric text into 0.
            Resim_Uzunlugu = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            Resim_Genisligi = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))


            ' Halving twice with Integer assignment means 200 becomes 100 and then 50, while 300
            ' becomes 150 and then stops at 75, still above the limit.
            If Resim_Uzunlugu > 65 Then Resim_Uzunlugu = Resim_Uzunlugu / 2
            If Resim_Uzunlugu > 65 Then Resim_Uzunlugu = Resim_Uzunlugu / 2

            If Resim_Genisligi > 40.5 Then Resim_Genisligi = Resim_Genisligi / 2
            If Resim_Genisligi > 40.5 Then Resim_Genisligi = Resim_Genisligi / 2

            ' The left position is 35 minus the length, so the picture's right edge lands at 35
            ' points. Any failure in this block, such as a missing file, is swallowed and the
            ' export goes on without the picture.
            If Form5.GeciciMi = False Then ObjWSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", False, True, 35 - Resim_Uzunlugu, 18, Resim_Uzunlugu, Resim_Genisligi)
            If Form5.GeciciMi = True Then ObjWSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", False, True, 35 - Resim_Uzunlugu, 18, Resim_Uzunlugu, Resim_Genisligi)
        Catch ex As Exception

        End Try

        ObjExcel.Cells(1, 1).Font.Size = 14
        ObjExcel.Cells(1, 1).Font.Bold = True
        ObjExcel.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)


        ObjExcel.Cells(5, 1).Font.Underline = True
        ObjExcel.Cells(5, 1).Font.Bold = True
        ObjExcel.Cells(5, 1).Value = Format(DateTimePicker1.Text, "Short date") & " - " & Format(DateTimePicker2.Text, "Short date") & " Tarihleri Arasi Alinan Kayitlar (Sinif Bazli)"

        ObjExcel.Cells(7, 1).Value = "Sinif Adi"
        ObjExcel.Cells(7, 2).Value = "Alinan Kayit Adeti"
        ObjExcel.Cells(7, 1).Font.Bold = True
        ObjExcel.Cells(7, 1).horizontalAlignment = 3
        ObjExcel.Cells(7, 2).Font.Bold = True
        ObjExcel.Cells(7, 2).horizontalAlignment = 3

        ' Row 7 holds the headers, so data starts at row 8.
        Satir = 8
        y1.Text = "% " & "10"
        y1.Refresh()

        For Sutun = 0 To DataGridView1.Rows.Count - 1
            ObjExcel.Cells(Satir, 1).Value = Trim(DataGridView1.Rows(Sutun).Cells(0).Value)
            ObjExcel.Cells(Satir, 2).Value = Trim(DataGridView1.Rows(Sutun).Cells(1).Value)
            Satir = Satir + 1

            ' Progress runs from 10 to 100; with 4 rows, after the second row it is Int(90*2/4)+10
            ' = 55.
            y1.Text = "% " & Int(90 * (Sutun + 1) / DataGridView1.Rows.Count) + 10
            y1.Refresh()
        Next

        ' Satir is now one past the last data row, so the border covers the header and all data
        ' rows.
        ObjExcel.Range(ObjExcel.Cells(7, 1), ObjExcel.Cells(Satir - 1, 2)).Select()
        ObjExcel.Selection.Borders.Color = 0L

        ObjExcel.Range(ObjExcel.Cells(8, 1), ObjExcel.Cells(Satir - 1, 1)).Select()
        ObjExcel.Selection.horizontalAlignment = 2

        ObjExcel.Cells(Satir, 1).Value = "TOPLAM"
        ' The total is taken from Label6's text, not summed from the rows written here.
        ObjExcel.Cells(Satir, 2).Value = Label6.Text

        ObjExcel.Cells(Satir, 1).horizontalAlignment = 4
        ObjExcel.Cells(Satir, 1).Font.Bold = True
        ObjExcel.Cells(Satir, 2).Font.Bold = True

        ObjExcel.Visible = True

        BeklePanel.Visible = False
        Catch hata As Exception
            BeklePanel.Visible = False
            ' ObjExcel is still Nothing if CreateObject itself failed.
            If ObjExcel IsNot Nothing Then
                ObjExcel.DisplayAlerts = False
                ObjExcel.Quit()
            End If
            Throw
        End Try
        ' This is reached only on success, because Throw leaves the method.
        GC.Collect()
    End Sub
End Class
