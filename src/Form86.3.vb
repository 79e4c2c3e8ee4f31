' Writes the rows of DataGridView1 into a new Excel workbook through late-bound COM automation
' when Label18 is clicked. Users other than "Yonetici" must first pass a permission lookup in
' Form5. The sheet gets a logo sized from BilgilerDataGridView rows 3 and 4, a title from rows 0
' and 1, headers on row 7, data from row 8 and a total row. Progress percentages are shown in y1
' on BeklePanel while it runs.
Imports System.Data.SqlServerCe

Partial Public Class Form86
    Inherits System.Windows.Forms.Form

    Private Sub Label18_Click(sender As System.Object, e As System.EventArgs) Handles Label18.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            ' Form5.YetkiBul(26) is read back through YetkilerDataGridView, where zero rows means
            ' the user lacks this right.
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", 0 + 0, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' An empty grid returns before Excel is started or the wait panel is shown.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim y As Integer = 6
        y1.Visible = True
        y1.Text = "% 0"
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        Dim XApp As Object, XWrk As Object, XSheet As Object
        Try
        XApp = CreateObject("Excel.Application")
        XSheet = XApp.Workbooks.Add
        XWrk = XSheet.Worksheets(1)
        XApp.Columns("A").columnwidth = 12
        XApp.Columns("B").columnwidth = 16
        XApp.Columns("C").columnwidth = 13
        XApp.Columns("D").columnwidth = 28
        XApp.Columns("E").columnwidth = 14
        ' Any logo failure, such as a missing file or row, is swallowed so the export goes on
        ' without a picture.
        Try
            Dim U1, U2 As Integer
            U1 = Val(Trim(BilgilerDataGridView.Rows.Item(3).Cells(1).Value))
            U2 = Val(Trim(BilgilerDataGridView.Rows.Item(4).Cells(1).Value))
            ' Each size is halved at most twice, so 200 becomes 100 and then 50, giving a left
            ' offset of 35 - 50 = -15; values over 260 stay above 65.
            If U1 > 65 Then U1 = U1 / 2
            If U1 > 65 Then U1 = U1 / 2
            If U2 > 40.5 Then U2 = U2 / 2
            If U2 > 40.5 Then U2 = U2 / 2
            ' GeciciMi picks Gecici.bmp instead of logo.bmp.
            If Form5.GeciciMi = False Then XWrk.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 35 - U1, 18, U1, U2)
            If Form5.GeciciMi = True Then XWrk.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 35 - U1, 18, U1, U2)
        Catch ex As Exception
        End Try
        XApp.Cells(1, 1).Font.Size = 14
        XApp.Cells(1, 1).Font.Bold = True
        XApp.Cells(1, 1).Value = Trim(Me.BilgilerDataGridView.Rows.Item(0).Cells(1).Value) + " " + Trim(Me.BilgilerDataGridView.Rows.Item(1).Cells(1).Value)
        XApp.Cells(5, 1).Font.Underline = True
        XApp.Cells(5, 1).Font.Bold = True
        XApp.Cells(5, 1).Value = "DIGER GELIRLER DOKUMU"
        XApp.Cells(7, 1).Value = "Gelirin Tarihi"
        XApp.Cells(7, 2).Value = "Gelirin Kalemi"
        XApp.Cells(7, 3).Value = "Odeme Turu"
        XApp.Cells(7, 4).Value = "Aciklama"
        XApp.Cells(7, 5).Value = "Tutar (₺)"
        XApp.Cells(7, 1).Font.Bold = True
        XApp.Cells(7, 1).horizontalAlignment = 3
        XApp.Cells(7, 2).Font.Bold = True
        XApp.Cells(7, 2).horizontalAlignment = 3
        XApp.Cells(7, 3).Font.Bold = True
        XApp.Cells(7, 3).horizontalAlignment = 3
        XApp.Cells(7, 4).Font.Bold = True
        XApp.Cells(7, 4).horizontalAlignment = 3
        XApp.Cells(7, 5).Font.Bold = True
        XApp.Cells(7, 5).horizontalAlignment = 3
        Dim i, j As Integer
        j = 8
        Me.y1.Text = "% 10"
        Me.BeklePanel.Refresh()
        For i = 0 To Me.DataGridView1.Rows.Count - 1
            XApp.Cells(j, 1).Value = Trim(DataGridView1.Rows.Item(i).Cells(0).Value)
            XApp.Cells(j, 2).Value = Trim(DataGridView1.Rows.Item(i).Cells(1).Value)
            XApp.Cells(j, 3).Value = Trim(DataGridView1.Rows.Item(i).Cells(2).Value)
            XApp.Cells(j, 4).Value = Trim(DataGridView1.Rows.Item(i).Cells(3).Value)
            XApp.Cells(j, 5).Value = Trim(DataGridView1.Rows.Item(i).Cells(4).Value)
            j += 1
            ' The headers count as 10%, and the rows share the other 90: with 4 rows, the second
            ' gives Int(90*2/4)+10 = 55, and the last gives 100.
            Me.y1.Text = "% " & (Int(90 * (i + 1) / Me.DataGridView1.Rows.Count) + 10)
            Me.BeklePanel.Refresh()
        Next
        ' j now points one past the last data row, so borders cover rows 7 to j-1 and the total
        ' lands on row j.
        XApp.Range(XApp.Cells(7, 1), XApp.Cells(j - 1, 5)).Select()
        XApp.Selection.Borders.Color = 0L
        XApp.Range(XApp.Cells(8, 5), XApp.Cells(j - 1, 5)).Select()
        XApp.Selection.horizontalAlignment = 4
        XApp.Cells(j, 4).value = "TOPLAM"
        ' The total is copied from Label13's text rather than summed from the cells.
        XApp.Cells(j, 5).value = Me.Label13.Text
        XApp.Cells(j, 4).horizontalAlignment = 4
        XApp.Cells(j, 5).horizontalAlignment = 4
        XApp.Cells(j, 4).Font.Bold = True
        XApp.Cells(j, 5).Font.Bold = True
        XApp.Visible = True
        BeklePanel.Visible = False
        Catch hata As Exception
            BeklePanel.Visible = False
            If XApp IsNot Nothing Then
                XApp.DisplayAlerts = False
                XApp.Quit()
            End If
            Throw
        End Try
        GC.Collect()
    End Sub
End Class
