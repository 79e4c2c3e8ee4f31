' Builds an Excel worksheet, through late-bound COM automation, that shows how many lessons each
' student took from each teacher within the range chosen in the two date pickers. The teacher and
' student grids fix the columns and rows. The lessons grid is refilled by table adapter queries,
' first once for the whole range and then once per teacher. The OgrenciDersMik grid serves as a
' shared tally: OgrenciDersMikBirArttir adds to a student's counts, and OgrenciDersMikTemizle
' resets them between passes. The wait panel and its percentage label show progress until Excel is
' made visible or the error path closes it.
Imports System.Globalization.CultureInfo

Partial Public Class Form70
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sheet layout: row 1 holds the title, row 5 the date range heading, row 6 the group headers,
    ''' rows 7 and 8 the totals and percentages, row 9 the rotated teacher names, and rows 10 onward
    ''' one row per student; teachers fill columns E onward in grid order.
    ''' </summary>
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Dim sonc As Integer
        Dim cop As Integer
        Dim i As Integer
        Dim j As Integer
        Dim mrj As String
        Dim toplam As Integer
        Dim ssa As Integer
        Dim hhh As Integer
        Dim ii As Integer

        Dim renk As Color = Color.FromArgb(149, 179, 215)


        Dim satsay As Integer
        ' Row cursor for the sheet; it starts at the group header row and moves down as each block
        ' is written.
        satsay = 6

        Dim og As String
        Dim vr As Integer

        Dim tarih0 As DateTime

        ' Each guard exits before Excel is started, so an empty teacher list, student list or date
        ' range leaves nothing to clean up.
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("          Programa Kayitli Hicbir Ogretmen Bulunamadi.", vbOKOnly, "Ogretmen Kayitli Degil")
            Exit Sub
        End If
        If OgrencilerDataGridView.Rows.Count = 0 Then
            MsgBox("          Programa Kayitli Hicbir Ogrenci Bulunamadi.", vbOKOnly, "Ogrenci Kayitli Degil")
            Exit Sub
        End If

        ' Both dates are sent as strings in the current culture's short date format; this call
        ' also fills DerslerDataGridView, which the next check reads.
        Me.DerslerTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.Dersler, Format(CDate(DateTimePicker1.Text), "Short date"), Format(CDate(DateTimePicker2.Text), "Short date"))
        If DerslerDataGridView.Rows.Count = 0 Then
            MsgBox("          Sectiginiz Tarih Araligina Ait Hicbir Ders Bulunamadi.", vbOKOnly, "Ders Bulunamadi")
            Exit Sub
        End If
        y1.Text = "% 0"
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' The progress denominator is the number of student-by-teacher cells; for example, 20
        ' students and 5 teachers give 100. A zero count is raised to 1 so the percentage division
        ' cannot fail.
        cop = OgrenciDersMik.Rows.Count * OgretmenDersMik.Rows.Count
        If cop = 0 Then cop = 1
        sonc = 0

        Dim objApp As Object
        Dim objBook As Object
        Dim objSheet As Object


        Try
        ' From here on, any exception reaches the Catch below, which closes this Excel instance
        ' instead of leaving it open and hidden.
        objApp = CreateObject("Excel.Application")
        objBook = objApp.Workbooks.Add
        objSheet = objBook.Worksheets(1)

        objApp.Columns("A").columnwidth = 8
        objApp.Columns("B").columnwidth = 20
        objApp.Columns("C").columnwidth = 10
        objApp.Columns("D").columnwidth = 7

        objApp.Range(objApp.Columns(5), objApp.Columns(OgretmenlerDataGridView.Rows.Count + 5)).Select()
        objApp.selection.columnwidth = 7

        Dim r_genislik, r_yukseklik As Integer
        Try
            ' Val returns 0 for non-numeric text; a missing grid row or picture file is swallowed
            ' by the empty Catch, so the report is still built without a logo.
            r_genislik = Val(Trim(CStr(BilgilerDataGridView.Rows(3).Cells(1).Value)))
            r_yukseklik = Val(Trim(CStr(BilgilerDataGridView.Rows(4).Cells(1).Value)))
            ' Each dimension is halved at most twice; for example, a width of 200 becomes 100 and
            ' then 50, and a height of 150 becomes 75 and then CInt(37.5), which is 38. The left
            ' edge is 35 minus the final width.
            If r_genislik > 65 Then
                r_genislik = CInt(r_genislik / 2)
            End If
            If r_genislik > 65 Then
                r_genislik = CInt(r_genislik / 2)
            End If
            If r_yukseklik > 40.5 Then
                r_yukseklik = CInt(r_yukseklik / 2)
            End If
            If r_yukseklik > 40.5 Then
                r_yukseklik = CInt(r_yukseklik / 2)
            End If

            ' The two tests pick one of two pictures by the flag; only one of them can match, so
            ' at most one logo is added.
            If Form5.GeciciMi = False Then
                'logo cey.bmp resmim
                objSheet.Shapes.AddPicture((My.Computer.FileSystem.CurrentDirectory) & "\Logo\logo.bmp", False, True, 35 - r_genislik, 18, r_genislik, r_yukseklik)
            End If
            If Form5.GeciciMi = True Then
                'logo cey.bmp resmim
                objSheet.Shapes.AddPicture((My.Computer.FileSystem.CurrentDirectory) & "\Logo\Gecici.bmp", False, True, 35 - r_genislik, 18, r_genislik, r_yukseklik)
            End If
        Catch ex As Exception
        End Try

        objApp.Cells(1, 1).Font.Size = 14
        objApp.Cells(1, 1).Font.Bold = True
        objApp.Cells(1, 1).Value = Trim(CStr(BilgilerDataGridView.Rows(0).Cells(1).Value)) & " " & Trim(CStr(BilgilerDataGridView.Rows(1).Cells(1).Value))
        objApp.Cells(5, 1).Font.Underline = True
        objApp.Cells(5, 1).Font.Bold = True
        objApp.Cells(5, 1).Value = " OGRETMEN - OGRENCI 1-1 DERS DAGILIM TABLOSU ( " & Format(CDate(DateTimePicker1.Text), "Short date") & " - " & Format(CDate(DateTimePicker2.Text), "Short date") & " )"
        ' ssa keeps the top row of the bordered block, which is drawn once all student rows are
        ' known.
        ssa = satsay
        objApp.Cells(satsay, 1).Value = "OGRENCILER"
        objApp.Range(objApp.Cells(satsay, 1), objApp.Cells(satsay, 4)).Merge()
        objApp.Cells(satsay, 1).Font.Bold = True
        objApp.Cells(satsay, 1).horizontalAlignment = 3
        objApp.Cells(satsay, 5).Value = "OGRETMENLER"
        ' The teacher header spans columns E through teacher count plus 4, which is one column per
        ' teacher.
        objApp.Range(objApp.Cells(satsay, 5), objApp.Cells(satsay, OgretmenlerDataGridView.Rows.Count + 4)).Merge()
        objApp.Cells(satsay, 5).Font.Bold = True
        objApp.Cells(satsay, 5).horizontalAlignment = 3

        ' Row 7 takes per-teacher lesson totals and row 8 their percentages; both are filled in
        ' only after the counting loop.
        satsay = satsay + 1
        objApp.Cells(satsay, 1).Value = "TOPLAMLAR"
        objApp.Cells(satsay + 1, 1).Value = "YUZDELER"

        objApp.Range(objApp.Cells(satsay, 1), objApp.Cells(satsay, 3)).Merge()

        objApp.Range(objApp.Cells(satsay + 1, 1), objApp.Cells(satsay + 1, 3)).Merge()

        objApp.Range(objApp.Cells(satsay, 1), objApp.Cells(satsay + 1, 1)).Select()
        objApp.selection.horizontalAlignment = 4
        objApp.Selection.Font.Bold = True

        objApp.Range(objApp.Cells(satsay, 1), objApp.Cells(satsay + 1, OgretmenlerDataGridView.Rows.Count + 4)).Select()
        objApp.Selection.interior.Color = ColorTranslator.ToOle(renk)

        ' Row 9 is the column header row; its height of 75 leaves room for the teacher names and
        ' the total label, which are rotated 90 degrees below.
        satsay = satsay + 2
        objApp.Rows(satsay).RowHeight = 75
        objApp.Cells(satsay, 1).Value = "No"
        objApp.Cells(satsay, 2).Value = "Adi ve Soyadi"
        objApp.Cells(satsay, 3).Value = "Sinifi"
        objApp.Cells(satsay, 4).Value = "Ders Toplami"
        For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
            objApp.Cells(satsay, i + 5).Value = Trim(CStr(OgretmenlerDataGridView.Rows(i).Cells(1).Value)) & " " & Trim(CStr(OgretmenlerDataGridView.Rows(i).Cells(2).Value))
        Next
        objApp.Range(objApp.Cells(satsay, 1), objApp.Cells(satsay, OgretmenlerDataGridView.Rows.Count + 4)).Select()
        objApp.selection.horizontalAlignment = 3
        objApp.selection.verticalAlignment = 2
        objApp.Selection.Font.Bold = True
        objApp.Selection.WrapText = True
        objApp.Range(objApp.Cells(satsay, 4), objApp.Cells(satsay, OgretmenlerDataGridView.Rows.Count + 4)).Select()
        objApp.Selection.Orientation = 90

        satsay = satsay + 1

        ' Student rows are written in OgrenciDersMik order, and the counting loop later writes to
        ' row 10 plus the same index, so that grid must not be re-sorted in between.
        For i = 0 To OgrenciDersMik.Rows.Count - 1
            objApp.Cells(satsay, 1).Value = Trim(CStr(OgrenciDersMik.Rows(i).Cells(0).Value))
            objApp.Cells(satsay, 2).Value = Trim(CStr(OgrenciDersMik.Rows(i).Cells(1).Value))
            objApp.Cells(satsay, 3).Value = Trim(CStr(OgrenciDersMik.Rows(i).Cells(2).Value))
            satsay = satsay + 1
        Next

        objApp.Range(objApp.Cells(ssa, 1), objApp.Cells(satsay - 1, OgretmenlerDataGridView.Rows.Count + 4)).Select()
        objApp.Selection.Borders.Color = CLng(0)

        satsay = satsay + 2
        'OGRENCI DERS MIKTARLARI AL
        sonc = 0
        ' Both count columns start again from "-", so a second report in this window does not add to the first.
        OgrenciDersMikTemizle("T"c)
        ' 10 is the first student row (6 + 1 + 2 + 1). Totals are written to ssa - 3 (row 7) and
        ' percentages to ssa - 2 (row 8).
        ssa = 10
        For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
            og = Trim(CStr(OgretmenlerDataGridView.Rows(i).Cells(0).Value))
            vr = 0
            'TARIH ARALIGINDAKI BU OGRETMENIN DERSLERI
            Me.DerslerTableAdapter.IkiTarihArasiVerilenDersler(Me.Database3DataSet.Dersler, og, Format(CDate(DateTimePicker1.Text), "Short date"), Format(CDate(DateTimePicker2.Text), "Short date"))
            If DerslerDataGridView.Rows.Count > 0 Then
                tarih0 = DateAdd(DateInterval.Year, -200, Today.Date)
                hhh = -10
                For j = 0 To DerslerDataGridView.Rows.Count - 1
                    mrj = CStr(DerslerDataGridView.Rows(j).Cells(1).Value)
                    ' Cell 1 of each lesson names the student; each lesson adds one to that
                    ' student's tally, and vr counts the teacher's lessons for row 7.
                    OgrenciDersMikBirArttir(Trim(mrj))
                    vr = vr + 1
                Next
            End If
            objApp.Cells(ssa - 3, i + 5).Value = vr
            For ii = 0 To OgrenciDersMik.Rows.Count - 1
                ' The tally shows "-" for a student with no lessons from this teacher, and that
                ' becomes an empty cell rather than a zero.
                If Trim(CStr(OgrenciDersMik.Rows(ii).Cells(3).Value)) = "-" Then
                    objApp.Cells(ssa + ii, i + 5).Value = ""
                Else
                    objApp.Cells(ssa + ii, i + 5).Value = OgrenciDersMik.Rows(ii).Cells(3).Value
                End If
                sonc = sonc + 1
                ' sonc rises once per student per teacher, so it reaches cop after the last
                ' teacher and the label ends at "% 100".
                y1.Text = "% " & CStr(Int((sonc * 100) / cop))
                y1.Refresh()
            Next
            ' Column 3 is read inside this loop for each teacher, while column 4 is read only
            ' after the loop, as each student's total across all teachers.
            OgrenciDersMikTemizle("A"c)
        Next

        'DERS SUTUNU
        toplam = 0
        For i = 0 To OgrenciDersMik.Rows.Count - 1
            If Trim(CStr(OgrenciDersMik.Rows(i).Cells(4).Value)) = "-" Then
                objApp.Cells(ssa + i, 4).Value = ""
            Else
                objApp.Cells(ssa + i, 4).Value = OgrenciDersMik.Rows(i).Cells(4).Value
                toplam = toplam + OgrenciDersMik.Rows(i).Cells(4).Value
            End If
        Next
        objApp.Cells(ssa - 3, 4).Value = toplam
        ' The raw total is written first, and only then is zero raised to 1, so the sheet still
        ' shows 0 while the percentage division below cannot fail.
        If toplam = 0 Then toplam = 1

        For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
            ' Each teacher's percentage is read back from row 7 of the sheet; for example, 12 of
            ' 48 lessons gives "% 25.00".
            objApp.Cells(ssa - 2, i + 5).Value = "% " & Format((Val(objApp.Cells(ssa - 3, i + 5).Value) * 100) / toplam, "0.00")
        Next

        'OGRETMEN DERS MIKTARLARI AL
        ssa = ssa + (OgrenciDersMik.Rows.Count + 7)
        ' The range covers the class column of the student rows.
        objApp.Range(objApp.Cells(10, 3), objApp.Cells(satsay - 2, 3)).Select()
        objApp.selection.horizontalAlignment = 2

        BeklePanel.Visible = False
        objApp.Range("A1:A1").Select()
        ' Excel is shown only after the whole sheet is built, so the user does not watch it being
        ' filled.
        objApp.Visible = True
        Catch hata As Exception
            ' DisplayAlerts is turned off so Quit does not stop on a save prompt for the unsaved
            ' workbook; the exception is then rethrown to the caller.
            BeklePanel.Visible = False
            If objApp IsNot Nothing Then
                objApp.DisplayAlerts = False
                objApp.Quit()
            End If
            Throw
        End Try
        ' This line runs only on success, because the Catch rethrows.
        GC.Collect()

    End Sub

End Class
