Imports System.Data.SqlServerCe
Partial Public Class Form117
    Inherits System.Windows.Forms.Form

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

        Dim SatirSayi As Integer
        SatirSayi = DataGridView1.Rows.Count
        ' With no rows selected, the method exits before the template is copied or Excel is
        ' started.
        If SatirSayi = 0 Then
            MsgBox("          Hic Ogrenci Secmemissiniz. Lutfen Detay Raporu Almak Istediginiz Ogrencileri Soldaki Listeden Seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmedi")
            Exit Sub
        End If

        ' Refresh paints the panel now, because the loop below blocks the UI thread.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Try
            ' Overwriting fails while the copy is still open in Excel, which is the case the
            ' message below describes.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory & "\Arsiv\eozel.xlsx", My.Computer.FileSystem.CurrentDirectory & "\eozel.xlsx", True)
        Catch ex As Exception
            MsgBox("          Bilgisayarinizda Su Anda E Ozel Icin Acilmis Olan Herhangi Bir Excel Dosyaniz Varsa Tum Bu Excel Dosyalarinizi Kapatip Tekrar Deneyin. Program Ile Birlikte Gelen (eozel) Adli Excel Dosyasinin Zarar Gormemis Oldugundan Emin Olun.", MsgBoxStyle.OkOnly, "Excel Acma Hatasi")
            BeklePanel.Visible = False
            Exit Sub
        End Try

        Dim Excel As Object
        Dim Excelbook As Object
        Dim ExcelSheet As Object


        '--------------GIDER KISMI----------------
        Dim ExcelRow As Integer = 6
        Dim sayac As Integer
        Dim tutar As String
        Dim SatirNo As Integer = 0
        Dim DurumNo As String
        Dim Durum As String
        Dim tarih As String
        Excel = CreateObject("Excel.Application")
        Excel.Visible = False
        ' The copy is opened, not the file in Arsiv, so the template itself is never written to.
        Excelbook = Excel.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\eozel.xlsx")
        ExcelSheet = Excelbook.Worksheets(1)

        ' The title needs at least two rows in BilgilerDataGridView.
        Excel.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value) & " Gelir Gider Tablosu"

        ' Sorting by the status column keeps rows with the same status next to each other, so each
        ' status gets exactly one header below. Without it, a status would repeat its header each
        ' time it reappears.
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' This value acts as a sentinel, so the first record opens a group unless its status
        ' equals this string.
        DurumNo = "xxxxxyyyyy"


        For SatirNo = 0 To (DataGridView1.Rows.Count - 1)
            tarih = Trim(DataGridView1.Rows(SatirNo).Cells(3).Value)
            Durum = DataGridView1.Rows(SatirNo).Cells(0).Value
            tutar = DataGridView1.Rows(SatirNo).Cells(4).Value
            If Durum <> DurumNo Then
                ' Only headers after the first are merged across columns 1 to 41. The first
                ' header, at row 6, is written without merging.
                If ExcelRow > 6 Then
                    Excel.Range(Excel.Cells(ExcelRow, 1), Excel.Cells(ExcelRow, 41)).Merge()
                    Excel.Cells(ExcelRow, 1).horizontalAlignment = 2
                End If
                Excel.Cells(ExcelRow, 1).Value = Durum
                ExcelRow = ExcelRow + 1
                DurumNo = Durum
            End If


            ' The rows read below are chosen by DetaySatirNo and OzelSatirNo, so this lookup on
            ' tarih must run before them.
            SatirNoBul(tarih)

            Excel.Cells(ExcelRow, 1).Value = tarih
            Excel.Cells(ExcelRow, 2).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(12).Value
            Excel.Cells(ExcelRow, 3).Value = FormatDateTime(MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(4).Value, DateFormat.ShortDate)

            Excel.Cells(ExcelRow, 4).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(1).Value
            Excel.Cells(ExcelRow, 5).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(1).Value
            Excel.Cells(ExcelRow, 6).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(2).Value
            Excel.Cells(ExcelRow, 7).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(6).Value
            Excel.Cells(ExcelRow, 8).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(2).Value
            Excel.Cells(ExcelRow, 9).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(5).Value

            Excel.Cells(ExcelRow, 10).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(3).Value
            Excel.Cells(ExcelRow, 11).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(9).Value
            Excel.Cells(ExcelRow, 12).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(8).Value
            Excel.Cells(ExcelRow, 13).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(16).Value

            Excel.Cells(ExcelRow, 14).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(3).Value & " - " & EOzelDataGridView.Rows(OzelSatirNo).Cells(4).Value
            Excel.Cells(ExcelRow, 15).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(5).Value
            Excel.Cells(ExcelRow, 16).Value = tutar
            Excel.Cells(ExcelRow, 17).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(6).Value
            Excel.Cells(ExcelRow, 18).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(7).Value
            Excel.Cells(ExcelRow, 19).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(8).Value
            Excel.Cells(ExcelRow, 20).Value = ToplamTutar

            Excel.Cells(ExcelRow, 21).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(9).Value
            Excel.Cells(ExcelRow, 22).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(10).Value
            Excel.Cells(ExcelRow, 23).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(11).Value
            Excel.Cells(ExcelRow, 24).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(12).Value

            ' This runs before columns 25 to 36 are filled with the twelve month values.
            AyToplamiBul(tarih)
            Excel.Cells(ExcelRow, 25).Value = eylul
            Excel.Cells(ExcelRow, 26).Value = ekim
            Excel.Cells(ExcelRow, 27).Value = kasim
            Excel.Cells(ExcelRow, 28).Value = aralik
            Excel.Cells(ExcelRow, 29).Value = ocak
            Excel.Cells(ExcelRow, 30).Value = subat
            Excel.Cells(ExcelRow, 31).Value = mart
            Excel.Cells(ExcelRow, 32).Value = nisan
            Excel.Cells(ExcelRow, 33).Value = mayis
            Excel.Cells(ExcelRow, 34).Value = haziran
            Excel.Cells(ExcelRow, 35).Value = temmuz
            Excel.Cells(ExcelRow, 36).Value = agustos
            Excel.Cells(ExcelRow, 37).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(10).Value

            ExcelRow = ExcelRow + 1

        Next
        BeklePanel.Visible = False
        ' The workbook is shown to the user unsaved and is left open.
        Excel.Visible = True
        GC.Collect()
    End Sub


End Class
