' Exports the rows of DataGridView1 to a new Excel workbook through late-bound COM automation when
' Label17 is clicked. A header, a merged title, a grey column-header row, one row per grid row and
' a summary block are written in that order. The export can only run once the permission check
' passes and the grid has rows. The form keeps a busy panel visible while Excel is filled.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Partial Public Class Form50
    Inherits System.Windows.Forms.Form

    Public GeciciMi As Boolean
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        ' Only users other than "Yonetici" are checked: YetkiBul(26) fills YetkilerDataGridView,
        ' and an empty result means the permission is missing.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", 0, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim i As Integer
        Dim eid, wb, xSheet As Object
        Dim sutun As Integer = 7
        BeklePanel.Visible = True
        y1.Visible = False
        ' Refresh forces the busy panel to paint before the blocking COM calls start.
        BeklePanel.Refresh()
        Try
        eid = CreateObject("Excel.Application")
        wb = eid.Workbooks.Add
        xSheet = wb.Worksheets(1)
        eid.Columns("A").columnwidth = 25
        eid.Columns("B").columnwidth = 12
        eid.Columns("C").columnwidth = 16
        eid.Columns("D").columnwidth = 15
        eid.Columns("E").columnwidth = 15
        eid.Cells(1, 1).Font.Size = 14
        ' Rows 0 and 1 of BilgilerDataGridView are joined to form the sheet's heading. Rows 3 and
        ' 4 later supply the logo size.
        eid.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        eid.Cells(2, 1).Value = Form5.Label2.Text
        eid.Range("A1:A2").Select()
        eid.Selection.Font.Bold = True

        eid.Cells(4, 1).Value = Trim(Label8.Text)
        eid.Range(eid.Cells(4, 1), eid.Cells(4, 5)).Merge()
        eid.Range("A4:A4").Select()
        eid.Selection.Font.Bold = True
        eid.selection.horizontalAlignment = 3


        'Yoklama Grid Basliklari
        eid.Cells(6, 1).Value = "ADI SOYADI"
        eid.Cells(6, 2).Value = "SINIFI"
        eid.Cells(6, 3).Value = "TOPLAM (₺)"
        eid.Cells(6, 4).Value = "ODEME (₺)"
        eid.Cells(6, 5).Value = "KALAN (₺)"
        eid.Range("A6:E6").Select()
        eid.Selection.Font.Bold = True
        eid.selection.horizontalAlignment = 3
        eid.Selection.interior.Color = RGB(220, 220, 220)

        'Doldurma
        For i = 0 To DataGridView1.Rows.Count - 1
            ' The sutun counter starts at 7, directly below the header row 6. It advances once per
            ' grid row, so after the loop it points one past the last data row.
            eid.Cells(sutun, 1).Value = Trim(DataGridView1.Rows(i).Cells(0).Value) + " " + Trim(DataGridView1.Rows(i).Cells(1).Value)
            eid.Cells(sutun, 2).Value = Trim(DataGridView1.Rows(i).Cells(2).Value)
            eid.Cells(sutun, 3).Value = Trim(DataGridView1.Rows(i).Cells(3).Value)
            eid.Cells(sutun, 4).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
            eid.Cells(sutun, 5).Value = Trim(DataGridView1.Rows(i).Cells(5).Value)
            sutun = sutun + 1
        Next

        ' Leaving sutun itself empty puts a blank row before the summary. For example, with 3 grid
        ' rows the data fills rows 7–9, sutun is 10, and the summary goes in rows 11–13.
        eid.Cells(sutun + 1, 1).Value = "LISTELENEN OGRENCI SAYISI : " & Trim(Label13.Text)
        eid.Cells(sutun + 2, 1).Value = "KALAN BORCLAR TOPLAMI : " & Trim(Label14.Text) & " ₺"
        If CheckBox2.Checked = True Then
            eid.Cells(sutun + 3, 1).Value = "NOT: Sadece Yoklama Durumu 'Geldi' Olarak Girilen Dersler Hesaplanmistir."
        End If

        ' Borders and the later alignment cover only the header and data rows, using sutun - 1 as
        ' the last data row.
        eid.Range("A6:E" & Trim(sutun - 1)).Select()
        eid.Selection.Borders.Color = 0L
        eid.Range("C" & 7 & ":" & "E" & Trim(sutun - 1)).Select()
        eid.selection.horizontalAlignment = 2
        Try
            Dim width1, height1 As Integer
            width1 = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            height1 = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
            ' Each check halves the size at most once, so two checks allow up to a quarter.
            ' Assigning to Integer rounds the result: 135 becomes 67.5, then 68, then 34.
            If width1 > 65 Then
                width1 = width1 / 2
            End If

            If width1 > 65 Then
                width1 = width1 / 2
            End If
            If height1 > 40.5 Then
                height1 = height1 / 2
            End If
            If height1 > 40.5 Then
                height1 = height1 / 2
            End If
            If Form5.GeciciMi = False Then
                ' Setting left to 400 - width1 keeps the picture's right edge at 400 points.
                xSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\" & "logo.bmp", False, True, 400 - width1, 1, width1, height1)
            End If
            If Form5.GeciciMi = True Then
                xSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\" & "Gecici.bmp", False, True, 400 - width1, 1, width1, height1)
            End If
        Catch ex As Exception

        End Try

        BeklePanel.Visible = False
        eid.Visible = True
        Catch hata As Exception
            BeklePanel.Visible = False
            If eid IsNot Nothing Then
                eid.DisplayAlerts = False
                eid.Quit()
            End If
            Throw
        End Try
        GC.Collect()
    End Sub
End Class
