Imports System.Data.SqlServerCe
Partial Public Class Form117
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one Excel row per student listed in DataGridView1, starting at row 6 of a fresh copy
    ''' of the template, under a header row for each distinct value of that grid's first column. For
    ''' each student, SatirNoBul and then AyToplamiBul fill shared fields (two row indexes, a debt
    ''' total and twelve month totals), and the cell writes read those fields right after each call,
    ''' so that order must be kept.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

        Dim SatirSayi As Integer
        ' DataGridView1 gets its rows from the tick handlers further down, so this count is the
        ' number of students picked there.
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
            ' The wait panel was shown just before the copy, so this path must hide it again
            ' before leaving.
            BeklePanel.Visible = False
            Exit Sub
        End Try

        ' These are declared As Object and filled by CreateObject, so Excel is reached by late
        ' binding: no interop reference is needed, and each member call below is resolved at run
        ' time.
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
        ' CreateObject starts a new Excel instance. It stays hidden while the loop writes cells
        ' and is made visible only at the end of this method.
        Excel = CreateObject("Excel.Application")
        Excel.Visible = False
        ' The copy is opened, not the file in Arsiv, so the template itself is never written to.
        Excelbook = Excel.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\eozel.xlsx")
        ExcelSheet = Excelbook.Worksheets(1)

        ' Only the filling sits inside this Try. If any lookup or cell write throws, the Catch
        ' closes the copy without saving and quits Excel before passing the exception on.
        Try
        ' The title needs at least two rows in BilgilerDataGridView.
        Excel.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value) & " Gelir Gider Tablosu"

        ' Sorting by the status column keeps rows with the same status next to each other, so each
        ' status gets exactly one header below. Without it, a status would repeat its header each
        ' time it reappears.
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' This value acts as a sentinel, so the first record opens a group unless its status
        ' equals this string.
        DurumNo = "xxxxxyyyyy"


        ' Rows 1 to 5 keep the template's layout, apart from the title in cell A1. Example, with
        ' sorted first-column values A, A, B: header A goes to row 6, its records to rows 7 and 8,
        ' a merged header B to row 9, and B's record to row 10.
        For SatirNo = 0 To (DataGridView1.Rows.Count - 1)
            ' This trimmed column 3 value is both the key given to SatirNoBul and AyToplamiBul and
            ' the text written to column 1.
            tarih = Trim(DataGridView1.Rows(SatirNo).Cells(3).Value)
            Durum = DataGridView1.Rows(SatirNo).Cells(0).Value
            ' Column 4 is taken as it stands and written unchanged to column 16.
            tutar = DataGridView1.Rows(SatirNo).Cells(4).Value
            If Durum <> DurumNo Then
                ' Only headers after the first are merged across columns 1 to 41. The first
                ' header, at row 6, is written without merging.
                If ExcelRow > 6 Then
                    Excel.Range(Excel.Cells(ExcelRow, 1), Excel.Cells(ExcelRow, 41)).Merge()
                    Excel.Cells(ExcelRow, 1).horizontalAlignment = 2
                End If
                Excel.Cells(ExcelRow, 1).Value = Durum
                ' The header takes a row of its own, so the group's first record goes on the next
                ' row.
                ExcelRow = ExcelRow + 1
                ' DurumNo remembers the last header written, so following records with the same
                ' value skip this block.
                DurumNo = Durum
            End If


            ' The rows read below are chosen by DetaySatirNo and OzelSatirNo, so this lookup on
            ' tarih must run before them.
            SatirNoBul(tarih)

            Excel.Cells(ExcelRow, 1).Value = tarih
            ' When SatirNoBul finds no match, DetaySatirNo and OzelSatirNo stay 0, and these
            ' columns show the first row of each grid.
            Excel.Cells(ExcelRow, 2).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(12).Value
            ' FormatDateTime converts the cell to a date and keeps only the short date, in the
            ' format of the current culture.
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

            ' Column 14 joins a value from each of the two grids with " - ", so both grids' rows
            ' for the same student meet in one cell.
            Excel.Cells(ExcelRow, 14).Value = MuhOgrenciDetayDataGridView.Rows(DetaySatirNo).Cells(3).Value & " - " & EOzelDataGridView.Rows(OzelSatirNo).Cells(4).Value
            Excel.Cells(ExcelRow, 15).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(5).Value
            Excel.Cells(ExcelRow, 16).Value = tutar
            Excel.Cells(ExcelRow, 17).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(6).Value
            Excel.Cells(ExcelRow, 18).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(7).Value
            Excel.Cells(ExcelRow, 19).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(8).Value
            ' ToplamTutar is the sum of ToplamBorc over every TaksitKalanBorclar row for this
            ' student, or 0 when there is none.
            Excel.Cells(ExcelRow, 20).Value = ToplamTutar

            Excel.Cells(ExcelRow, 21).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(9).Value
            Excel.Cells(ExcelRow, 22).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(10).Value
            Excel.Cells(ExcelRow, 23).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(11).Value
            Excel.Cells(ExcelRow, 24).Value = EOzelDataGridView.Rows(OzelSatirNo).Cells(12).Value

            ' This runs before columns 25 to 36 are filled with the twelve month values.
            AyToplamiBul(tarih)
            ' The month columns run from September (column 25) to August (column 36), not from
            ' January. For example, March payments land in column 31.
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

            ' Each record takes exactly one row, and the next header or record goes below it.
            ExcelRow = ExcelRow + 1

        Next
        Catch ex As Exception
            BeklePanel.Visible = False
            Excelbook.Close(False)
            Excel.Quit()
            ' Collecting here lets the runtime release COM wrappers that are no longer referenced
            ' after Quit.
            GC.Collect()
            ' Throw with no argument rethrows the same exception and keeps its original stack
            ' trace.
            Throw
        End Try
        BeklePanel.Visible = False
        ' The workbook is shown to the user unsaved and is left open.
        Excel.Visible = True
        ' The workbook and application variables go out of scope here, and the collection asks the
        ' runtime to release their wrappers while the visible Excel window stays open.
        GC.Collect()
    End Sub


    Private Sub Form117_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Giydir()
        Me.Icon = My.Resources.MLogo

        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        ' The report reads each student's details, school record and instalment totals from
        ' these tables by row (SatirNoBul).
        Me.MuhOgrenciDetayTableAdapter.Fill(Me.Database3DataSet.MuhOgrenciDetay)
        Me.EOzelTableAdapter.Fill(Me.Database3DataSet.EOzel)
        Me.TaksitKalanBorclarTableAdapter.Fill(Me.Database3DataSet.TaksitKalanBorclar)
        ' This sort must run before SiniflariDoldur, which drops only adjacent repeats.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        SiniflariDoldur()

        Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        ' IslemYap becomes True only after loading, so CheckBox26_CheckedChanged leaves the lists
        ' alone until the form is ready. The tick handlers later set it to False around their own
        ' writes to CheckBox26.
        IslemYap = True

        ' Two close grays alternate by row to stripe the grids. The stronger tick colours still
        ' stand out against them.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Making each label a child of a picture box at (0, 0) places it at that picture box's
        ' top-left corner, measured from the box rather than the form.
        Label6.Parent = PictureBox15
        Label6.Left = 0
        Label6.Top = 0
        Label15.Parent = PictureBox6
        Label15.Left = 0
        Label15.Top = 0
        BeklePanel.Visible = False
    End Sub

    Private Sub Form117_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        ' The two nested one-pixel rectangles draw a two-pixel gray frame. DrawRectangle covers
        ' width + 1 pixels, so Width - 1 and Width - 3 keep the right and bottom lines inside the
        ' form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Form117_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' The lists open with nothing highlighted, so a highlight only means a ticked row.
        OgrencilerDataGridView.ClearSelection()
        DataGridView3.ClearSelection()
    End Sub

    ''' <summary>
    ''' Finds the rows of the given student in the detail (MuhOgrenciDetay) and school record
    ''' (EOzel) tables, and totals the student's instalment plans into ToplamTutar.
    ''' </summary>
    Public Function SatirNoBul(ByVal OgrenciNo As String)
        Dim i As Integer
        ' All three results are reset first, so a student with no match gets index 0 and total 0
        ' instead of the previous student's values.
        DetaySatirNo = 0
        OzelSatirNo = 0
        ToplamTutar = 0
        ' The first matching row wins because of Exit For, and any later row with the same key is
        ' ignored. The EOzel search below follows the same rule.
        For i = 0 To MuhOgrenciDetayDataGridView.Rows.Count - 1
            If Trim(MuhOgrenciDetayDataGridView.Rows(i).Cells(0).Value) = Trim(OgrenciNo) Then
                DetaySatirNo = i
                Exit For
            End If
        Next
        For i = 0 To EOzelDataGridView.Rows.Count - 1
            If Trim(EOzelDataGridView.Rows(i).Cells(0).Value) = Trim(OgrenciNo) Then
                OzelSatirNo = i
                Exit For
            End If
        Next
        ' Unlike the two searches, this loop never stops early and adds every matching row. For
        ' example, debts of 150 and 250 give ToplamTutar 400.
        For i = 0 To Me.Database3DataSet.TaksitKalanBorclar.Rows.Count - 1
            If Trim(Me.Database3DataSet.TaksitKalanBorclar.Rows(i)("OgrenciNo")) = Trim(OgrenciNo) Then
                ' If ToplamBorc cannot be converted to Decimal, CDec throws, and the report's
                ' Catch closes Excel.
                ToplamTutar = ToplamTutar + CDec(Me.Database3DataSet.TaksitKalanBorclar.Rows(i)("ToplamBorc"))
            End If
        Next
        ' The return value is always 1 and the caller ignores it. The results are carried only by
        ' the shared fields.
        Return 1
    End Function

    ''' <summary>
    ''' Totals the given student's payments by calendar month into the twelve month fields,
    ''' which are reset first.
    ''' </summary>
    Public Function AyToplamiBul(ByVal OgrenciNo As String)
        ' Every month is zeroed first, so a month with no payment shows 0 rather than the previous
        ' student's figure.
        ocak = 0 : subat = 0 : mart = 0 : nisan = 0 : mayis = 0 : haziran = 0
        temmuz = 0 : agustos = 0 : eylul = 0 : ekim = 0 : kasim = 0 : aralik = 0
        ' The adapter's FillBy query reloads MuhOgrenciOdeme with the trimmed key as its
        ' parameter, and the loop then reads every row the table holds.
        MuhOgrenciOdemeTableAdapter.FillBy(Me.Database3DataSet.MuhOgrenciOdeme, Trim(OgrenciNo))
        Dim i As Integer
        Dim Tutar As Decimal
        For i = 0 To Me.Database3DataSet.MuhOgrenciOdeme.Rows.Count - 1
            Tutar = CDec(Me.Database3DataSet.MuhOgrenciOdeme.Rows(i)("OdemeTutari"))
            ' Only the month is used, not the year, so payments in the same month of different
            ' years add together. For example, 200 on 5 March and 100 on 20 March give mart 300.
            Select Case CDate(Me.Database3DataSet.MuhOgrenciOdeme.Rows(i)("OdemeTarihi")).Month
                Case 1 : ocak = ocak + Tutar
                Case 2 : subat = subat + Tutar
                Case 3 : mart = mart + Tutar
                Case 4 : nisan = nisan + Tutar
                Case 5 : mayis = mayis + Tutar
                Case 6 : haziran = haziran + Tutar
                Case 7 : temmuz = temmuz + Tutar
                Case 8 : agustos = agustos + Tutar
                Case 9 : eylul = eylul + Tutar
                Case 10 : ekim = ekim + Tutar
                Case 11 : kasim = kasim + Tutar
                Case 12 : aralik = aralik + Tutar
            End Select
        Next
        Return 1
    End Function

    ''' <summary>
    ''' The select-all box ticks or unticks every student. When the tick handlers change it from
    ''' code, IslemYap is False and nothing here runs.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        If OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub

        If IslemYap = True Then
            ' DataGridView1 is cleared in both branches. Ticking all therefore does not duplicate
            ' students already picked one by one, and unticking leaves the list empty.
            DataGridView1.Rows.Clear()
            If CheckBox26.Checked = True Then
                For k As Integer = 0 To OgrencilerDataGridView.Rows.Count - 1
                    OgrencilerDataGridView.Rows(k).Cells(0).Value = True
                    ' SecAnaRenk marks the tick cell and SecAltRenk the five data cells, and these
                    ' colours are the only visible sign of a ticked row.
                    OgrencilerDataGridView.Rows(k).Cells(0).Style.BackColor = SecAnaRenk
                    OgrencilerDataGridView.Rows(k).Cells(1).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(k).Cells(2).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(k).Cells(3).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(k).Cells(4).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(k).Cells(5).Style.BackColor = SecAltRenk
                    ' Columns 1 to 5 are copied as trimmed strings. Column 0 of DataGridView1 is
                    ' therefore Ogrenciler column 1, which the report groups by, and column 3 is
                    ' Ogrenciler column 4, which is the lookup key.
                    DataGridView1.Rows.Add(Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(1).Value)), Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(2).Value)), Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(3).Value)), Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(4).Value)), Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(5).Value)))
                Next
                ' SecilenMiktar counts ticked students, and the handlers compare it with
                ' Rows.Count to keep CheckBox26 in step.
                SecilenMiktar = OgrencilerDataGridView.Rows.Count
                Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
            Else
                For k As Integer = 0 To OgrencilerDataGridView.Rows.Count - 1
                    OgrencilerDataGridView.Rows(k).Cells(0).Value = False
                    OgrencilerDataGridView.Rows(k).Cells(0).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(1).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(2).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(3).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(4).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(5).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0
                Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the tick of the current row, recolours it and adds the student to DataGridView1 or
    ''' takes it out.
    ''' </summary>
    Private Sub OgrencilerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellContentClick

        If OgrencilerDataGridView.CurrentRow.Cells(0).Value = True Then
            OgrencilerDataGridView.CurrentRow.Cells(0).Value = False
            OgrencilerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(5).Style.BackColor = Color.Empty
            SecilenMiktar -= 1
            DGVSIL()
            Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        Else

            OgrencilerDataGridView.CurrentRow.Cells(0).Value = True
            OgrencilerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            OgrencilerDataGridView.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(5).Style.BackColor = SecAltRenk
            ' New students are appended in click order, and the report sorts DataGridView1 itself
            ' before writing.
            SecilenMiktar += 1

            DataGridView1.Rows.Add(Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(1).Value)), Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(2).Value)), Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(3).Value)), Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(4).Value)), Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(5).Value)))
            Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        End If

        ' Deselecting keeps the tick colours visible instead of the selection highlight.
        OgrencilerDataGridView.CurrentCell.Selected = False

        ' For example, with 4 students, ticking the fourth makes SecilenMiktar 4 and the box turns
        ' on, while unticking any one turns it off. IslemYap is False during the change, so
        ' CheckBox26_CheckedChanged does not rebuild DataGridView1.
        If OgrencilerDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox26.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox26.Checked = False
            IslemYap = True
        End If
    End Sub

    ''' <summary>
    ''' Selection is cleared as soon as it appears in all three grids, so only the tick colours mark
    ''' rows.
    ''' </summary>
    Private Sub OgrencilerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OgrencilerDataGridView.SelectionChanged
        OgrencilerDataGridView.ClearSelection()
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub

    Private Sub DataGridView3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    ''' <summary>
    ''' Ticking a row here only marks it. Students are picked from the ticked rows when Label16 is
    ''' clicked.
    ''' </summary>
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        ' RowIndex is negative for a header click, which has no row to toggle.
        If DataGridView3.Rows.Count = 0 OrElse e.RowIndex < 0 Then Exit Sub


        If DataGridView3.CurrentRow.Cells(0).Value = False Then
            DataGridView3.CurrentRow.Cells(0).Value = True
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
        Else
            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        End If
        DataGridView3.CurrentCell.Selected = False

    End Sub

    ''' <summary>
    ''' Replaces the current pick with every student whose column 1 equals, after trimming, column 1
    ''' of a ticked DataGridView3 row.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.Click
        If DataGridView3.Rows.Count = 0 Or OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub
        ' Clearing first means students ticked one by one are dropped, and only students matching
        ' the ticked rows remain.
        DataGridView1.Rows.Clear()

        For k As Integer = 0 To OgrencilerDataGridView.Rows.Count - 1
            OgrencilerDataGridView.Rows(k).Cells(0).Value = False
            OgrencilerDataGridView.Rows(k).Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(1).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(3).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(4).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(5).Style.BackColor = Color.Empty
        Next

        SecilenMiktar = 0

        For dongu As Integer = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(dongu).Cells(0).Value = True Then
                Dim OgrLableAdi As String = DataGridView3.Rows(dongu).Cells(1).Value
                For OgrMiktar As Integer = 0 To OgrencilerDataGridView.Rows.Count - 1
                    If Trim(OgrLableAdi) = Trim(OgrencilerDataGridView.Rows(OgrMiktar).Cells(1).Value) Then
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(0).Value = True
                        DataGridView1.Rows.Add(Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(1).Value)), Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(2).Value)), Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(3).Value)), Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(4).Value)), Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(5).Value)))
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(0).Style.BackColor = SecAnaRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(1).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(2).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(3).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(4).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(5).Style.BackColor = SecAltRenk
                        SecilenMiktar += 1
                    End If
                Next
            End If
        Next

        ' CheckBox26 is synced as in the single-tick handler, with IslemYap False so its handler
        ' does not clear the new pick.
        If OgrencilerDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox26.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox26.Checked = False
            IslemYap = True
        End If
        Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
    End Sub


    ''' <summary>
    ''' The two labels act as buttons: hovering gives them a blue tint, and leaving brings back the
    ''' light gray.
    ''' </summary>
    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

End Class
