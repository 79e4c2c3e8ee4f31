' Exports the weekly lesson timetables of the teachers listed in DataGridView1 to a new Excel
' workbook, driving Excel through late-bound COM calls. The click handler first builds one
' template block (title, day headers and period times) in columns 10 to 18. For each teacher it
' then runs two date-range queries, one for 1-1 lessons and one for group lessons, pastes a copy
' of the template into columns 1 to 9, and fills one cell per lesson by period row and weekday
' column. A running row counter, satirno, places each block below the previous one and decides
' where page breaks go. RadioButton1 selects one teacher per page; otherwise two teachers share a
' page.
Imports System.Data.SqlServerCe
Partial Public Class Form116
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs three checks before any Excel work starts: at least one teacher, at least one lesson
    ''' kind, and at least one text field for 1-1 cells. Each failed check shows a message and
    ''' returns.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Hicbir Ogretmen Secmemissiniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Return
        End If
        If CheckBox1.Checked = False And CheckBox2.Checked = False Then
            MsgBox("          Tabloda Gosterilmek Uzere 1-1 veya Grup Derslerden Ez Az Bir Tanesi Secilmelidir.", MsgBoxStyle.OkOnly, "Eksik Bilgi Secimi")
            Return
        End If
        ' CheckBox3 and CheckBox10 only shape the text of 1-1 lessons; group lesson cells ignore
        ' them.
        If CheckBox3.Checked = False And CheckBox10.Checked = False Then
            MsgBox("          Tabloda Gosterilmek Uzere Ogrencinin Sinifi Veya Ogrenci Adi / Grup Adi Bilgilerinden Ez Az Bir Tanesi Secilmelidir.", MsgBoxStyle.OkOnly, "Eksik Bilgi Secimi")
            Return
        End If

        Dim enbuyuksaat As Integer
        ' The period count n comes from the first cell of row 0. Cells 1..n of rows 0 and 1 hold
        ' the start times written into the weekday and weekend time columns of the template.
        enbuyuksaat = CInt(SaatlerDataGridView.Rows(0).Cells(0).Value)
        ' satirno is the sheet row of period 1 in the current teacher's block. In the one-per-page
        ' layout, 5 leaves four rows above it for the title, a spacer, the teacher name and the
        ' day headers.
        Dim satirno As Integer = 5
        BeklePanel.Visible = True
        ' Refresh paints the wait panel immediately, because the rest of the handler blocks the UI
        ' thread until Excel is done.
        BeklePanel.Refresh()
        Dim excelapp As Object
        Try
        excelapp = CreateObject("Excel.Application")
        Dim excelkitapları As Object
        excelkitapları = excelapp.Workbooks.Add
        Dim excelsheet As Object
        excelsheet = excelkitapları.Worksheets(1)
        Dim i, j, k, enbuyuk, satirheight As Integer
        Dim kontrol As Boolean
        Dim gun As Integer
        Dim saat1 As Date
        Dim saat2, kabul1, kabul2 As Integer
        Dim dersisim, kabulstring, sinif, isim As String
        ' The two branches build the same kind of sheet with different geometry. The first uses a
        ' 4+n row block per page; the Else branch uses a 3+n row block, with two blocks per page.
        If RadioButton1.Checked = True Then
            excelsheet.PageSetup.Orientation = 2
            excelsheet.PageSetup.RightMargin = 10
            ' The row height shrinks as the period count grows so that one block fills a page; for
            ' example, 12 periods gives rows 36 high, while fewer than 8 periods gives 62.
            If enbuyuksaat = 20 Then satirheight = 22
            If enbuyuksaat = 19 Then satirheight = 23
            If enbuyuksaat = 18 Then satirheight = 24
            If enbuyuksaat = 17 Then satirheight = 25
            If enbuyuksaat = 16 Then satirheight = 27
            If enbuyuksaat = 15 Then satirheight = 29
            If enbuyuksaat = 14 Then satirheight = 31
            If enbuyuksaat = 13 Then satirheight = 33
            If enbuyuksaat = 12 Then satirheight = 36
            If enbuyuksaat = 11 Then satirheight = 39
            If enbuyuksaat = 10 Then satirheight = 43
            If enbuyuksaat = 9 Then satirheight = 47
            If enbuyuksaat = 8 Then satirheight = 55
            If enbuyuksaat < 8 Then satirheight = 62
            ' The title joins the trimmed, upper-cased second cells of the first two Bilgiler
            ' rows. It is merged across columns 10 to 18 so every pasted block gets the same
            ' heading.
            excelapp.Cells(1, 10).Value = UCase(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value)) & " " & UCase(Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)) & "  HAFTALIK DERS PROGRAMI"
            excelapp.Cells(1, 10).Font.Bold = True
            excelapp.Range(excelapp.Cells(1, 10), excelapp.Cells(1, 18)).Merge()
            excelapp.Cells(1, 10).horizontalAlignment = 3
            ' Row 4 of the template carries the day headers. Column 10 lists the weekday period
            ' times and column 18 the weekend times, so Monday to Sunday fall in columns 11 to 17.
            excelapp.Cells(4, 10).Value = "H. Ici"
            excelapp.Cells(4, 11).Value = "PAZARTESI"
            excelapp.Cells(4, 12).Value = "SALI"
            excelapp.Cells(4, 13).Value = "CARSAMBA"
            excelapp.Cells(4, 14).Value = "PERSEMBE"
            excelapp.Cells(4, 15).Value = "CUMA"
            excelapp.Cells(4, 16).Value = "CUMARTESI"
            excelapp.Cells(4, 17).Value = "PAZAR"
            excelapp.Cells(4, 18).Value = "H. Sonu"
            enbuyuk = 5
            For i = 1 To enbuyuksaat
                excelapp.Cells(enbuyuk, 10).Value = SaatlerDataGridView.Rows(0).Cells(i).Value
                excelapp.Cells(enbuyuk, 18).Value = SaatlerDataGridView.Rows(1).Cells(i).Value
                enbuyuk = enbuyuk + 1
            Next
            ' Heights are applied through column 10, but row height affects whole rows, so these
            ' template rows double as the first block's rows.
            excelapp.Range(excelapp.Cells(5, 10), excelapp.Cells(4 + enbuyuksaat, 10)).rowheight = satirheight
            If enbuyuksaat > 14 Then
                excelapp.Range(excelapp.Cells(5, 11), excelapp.Cells(4 + enbuyuksaat, 17)).Font.Size = 9
            End If
            ' The loop sets columns 2 to 18, so the narrow widths for columns 1 and 9 must be set
            ' after it, or the loop would overwrite them.
            excelapp.Columns(1).columnwidth = 8
            For i = 2 To 18
                excelapp.Columns(i).columnwidth = 15.5
            Next
            excelapp.Columns(9).columnwidth = 8
            ' Borders, wrapping and alignment go on the template grid once, so every later paste
            ' carries the same formatting.
            excelapp.Range(excelapp.cells(4, 10), excelapp.Cells(4 + enbuyuksaat, 18)).Select()
            excelapp.Selection.Borders.Color = 0L
            excelapp.Selection.WrapText = True
            excelapp.Selection.horizontalAlignment = 3
            excelapp.Selection.verticalAlignment = 2

            ' The fourth cell of each teacher row is the key passed to both queries. The first two
            ' cells only supply the printed name.
            For k = 0 To DataGridView1.Rows.Count - 1
                isim = DataGridView1.Rows(k).Cells(3).Value
                ' kontrol records whether this teacher's block has already been pasted. Group
                ' lessons reuse it, and only teachers with a pasted block advance satirno.
                kontrol = False
                If CheckBox1.Checked = True Then
                    ' The fill runs into the dataset, and the code reads DerslerDataGridView
                    ' straight afterwards, so that grid is expected to show the freshly filled
                    ' table.
                    DerslerTableAdapter.IkiTarihArasiVerilenDersler(Database3DataSet.Dersler, isim, MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd)
                    If DerslerDataGridView.Rows.Count > 0 Then
                        ' The copied template spans 4+n rows by 9 columns, and the paste target
                        ' from satirno-4 to satirno+n-1 in columns 1 to 9 is the same size. For
                        ' the first teacher (satirno 5) the template lands on rows 1 to 4+n.
                        excelapp.Range(excelapp.cells(1, 10), excelapp.Cells(4 + enbuyuksaat, 18)).Copy()
                        excelapp.Range(excelapp.Cells(satirno - 4, 1), excelapp.Cells(satirno + enbuyuksaat - 1, 9)).Select()
                        excelsheet.Paste()
                        kontrol = True
                        ' The name goes into the third row of the block, the empty row between the
                        ' title and the day headers.
                        excelapp.Cells(satirno - 2, 1).Value = "OGRETMENIN ADI SOYADI : " & UCase(DataGridView1.Rows(k).Cells(1).Value) & " " & UCase(DataGridView1.Rows(k).Cells(2).Value)
                        For i = 0 To DerslerDataGridView.Rows.Count - 1
                            ' Cell 0 supplies the lesson date, cells 3 and 4 the name parts, cell
                            ' 8 the period number and cell 10 the class.
                            saat1 = DerslerDataGridView.Rows(i).Cells(0).Value
                            dersisim = DerslerDataGridView.Rows(i).Cells(3).Value & " " & DerslerDataGridView.Rows(i).Cells(4).Value
                            saat2 = DerslerDataGridView.Rows(i).Cells(8).Value
                            sinif = DerslerDataGridView.Rows(i).Cells(10).Value
                            gun = saat1.DayOfWeek
                            ' Period p maps to row satirno+p-1; with satirno 5, period 3 lands on
                            ' row 7.
                            kabul1 = saat2 + satirno - 1
                            ' DayOfWeek counts Sunday as 0, so Sunday is moved to column 8 after
                            ' Saturday; every other day goes to column day+1, for example Thursday
                            ' (4) to column 5 under PERSEMBE.
                            If gun = 0 Then kabul2 = 8
                            If gun = 1 Then kabul2 = 2
                            If gun = 2 Then kabul2 = 3
                            If gun = 3 Then kabul2 = 4
                            If gun = 4 Then kabul2 = 5
                            If gun = 5 Then kabul2 = 6
                            If gun = 6 Then kabul2 = 7
                            ' Pasting leaves the block's rows at their own height, so the block's
                            ' period rows get the same height as the template rows.
                            excelapp.Range(excelapp.Cells(satirno, 1), excelapp.Cells(satirno + enbuyuksaat - 1, 1)).rowheight = satirheight

                            kabulstring = ""
                            ' With both boxes ticked the cell reads "name - class"; with only one
                            ' ticked, just that field is shown.
                            If CheckBox3.Checked = True And CheckBox10.Checked = True Then kabulstring = dersisim & " - " & sinif
                            If CheckBox3.Checked = True And CheckBox10.Checked = False Then kabulstring = sinif
                            If CheckBox3.Checked = False And CheckBox10.Checked = True Then kabulstring = dersisim

                            ' CheckBox4 tags the cell so 1-1 and group lessons can be told apart
                            ' when both kinds are shown.
                            If CheckBox4.Checked = True Then kabulstring = kabulstring & " (1-1)"

                            ' Periods above n would spill into the next teacher's block, so they
                            ' are not written. A later lesson in the same day and period
                            ' overwrites an earlier one.
                            If kabul1 <= satirno + enbuyuksaat - 1 Then
                                excelapp.Cells(kabul1, kabul2).Value = kabulstring
                            End If
                        Next
                    End If
                End If
                If CheckBox2.Checked = True Then
                    ' The group query takes the teacher key as its last argument, unlike the 1-1
                    ' query.
                    GrupDersOgretmenTableAdapter.IkiTarihArasiOgretmenDersleri(Database3DataSet.GrupDersOgretmen, MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd, isim)
                    If GrupDersOgretmenDataGridView.Rows.Count > 0 Then
                        ' A teacher with only group lessons still gets a block. The paste and name
                        ' write mirror the 1-1 branch.
                        If kontrol = False Then
                            excelapp.Range(excelapp.cells(1, 10), excelapp.Cells(4 + enbuyuksaat, 18)).Copy()
                            excelapp.Range(excelapp.Cells(satirno - 4, 1), excelapp.Cells(satirno + enbuyuksaat - 1, 9)).Select()
                            excelsheet.Paste()
                            excelapp.Cells(satirno - 2, 1).Value = "OGRETMENIN ADI SOYADI : " & UCase(DataGridView1.Rows(k).Cells(1).Value) & " " & UCase(DataGridView1.Rows(k).Cells(2).Value)
                            kontrol = True
                        End If
                        For i = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1
                            saat1 = GrupDersOgretmenDataGridView.Rows(i).Cells(0).Value
                            ' For group lessons the period number comes from cell 2 and the cell
                            ' text from cell 4 alone.
                            dersisim = GrupDersOgretmenDataGridView.Rows(i).Cells(4).Value
                            saat2 = GrupDersOgretmenDataGridView.Rows(i).Cells(2).Value
                            gun = saat1.DayOfWeek
                            kabul1 = saat2 + satirno - 1
                            If gun = 0 Then kabul2 = 8
                            If gun = 1 Then kabul2 = 2
                            If gun = 2 Then kabul2 = 3
                            If gun = 3 Then kabul2 = 4
                            If gun = 4 Then kabul2 = 5
                            If gun = 5 Then kabul2 = 6
                            If gun = 6 Then kabul2 = 7
                            excelapp.Range(excelapp.Cells(satirno, 1), excelapp.Cells(satirno + enbuyuksaat - 1, 1)).rowheight = satirheight

                            kabulstring = dersisim
                            If CheckBox4.Checked = True Then kabulstring = kabulstring & " (Grup)"
                            If kabul1 <= satirno + enbuyuksaat - 1 Then excelapp.Cells(kabul1, kabul2).Value = kabulstring
                        Next
                    End If
                End If
                ' The page break goes on row satirno+n, the first row after the block. Adding n+4
                ' makes the next paste start at that same row, so blocks stack with no gaps. For
                ' example, with n 10: rows 1 to 14, then a break at row 15, with the next block
                ' starting there.
                If kontrol = True Then
                    excelsheet.Rows(satirno + enbuyuksaat).PageBreak = -4135
                    satirno += enbuyuksaat + 4
                End If
            Next
            ' Clear removes the template's contents and formatting, so only the pasted teacher
            ' blocks remain in columns 1 to 9.
            excelapp.Range(excelapp.cells(1, 10), excelapp.Cells(4 + enbuyuksaat, 18)).Clear()
        Else
            excelsheet.PageSetup.LeftMargin = 25
            excelsheet.PageSetup.RightMargin = 10
            excelsheet.PageSetup.TopMargin = 15
            excelsheet.PageSetup.BottomMargin = 15
            ' This layout's template has no spacer row: the title is in row 1, the name in row 2
            ' and the day headers in row 3, so period 1 sits in row 4.
            satirno = 4
            ' j tracks whether the next block is the first (0) or second (1) on its page.
            j = 0
            ' The heights here are smaller than in the other layout because two blocks must fit on
            ' one page; for example, 12 periods gives 30.
            If enbuyuksaat = 20 Then satirheight = 18
            If enbuyuksaat = 19 Then satirheight = 19
            If enbuyuksaat = 18 Then satirheight = 20
            If enbuyuksaat = 17 Then satirheight = 21
            If enbuyuksaat = 16 Then satirheight = 22
            If enbuyuksaat = 15 Then satirheight = 24
            If enbuyuksaat = 14 Then satirheight = 26
            If enbuyuksaat = 13 Then satirheight = 28
            If enbuyuksaat = 12 Then satirheight = 30
            If enbuyuksaat = 11 Then satirheight = 33
            If enbuyuksaat = 10 Then satirheight = 36
            If enbuyuksaat = 9 Then satirheight = 40
            If enbuyuksaat = 8 Then satirheight = 45
            If enbuyuksaat < 8 Then satirheight = 51
            excelapp.Cells(1, 10).Value = UCase(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value)) & " " & UCase(Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)) & "  HAFTALIK DERS PROGRAMI"
            excelapp.Cells(1, 10).Font.Bold = True
            excelapp.Range(excelapp.Cells(1, 10), excelapp.Cells(1, 18)).Merge()
            excelapp.Cells(1, 10).horizontalAlignment = 3
            excelapp.Cells(3, 10).Value = "H.Ici"
            excelapp.Cells(3, 11).Value = "PAZARTESI"
            excelapp.Cells(3, 12).Value = "SALI"
            excelapp.Cells(3, 13).Value = "CARSAMBA"
            excelapp.Cells(3, 14).Value = "PERSEMBE"
            excelapp.Cells(3, 15).Value = "CUMA"
            excelapp.Cells(3, 16).Value = "CUMARTESI"
            excelapp.Cells(3, 17).Value = "PAZAR"
            excelapp.Cells(3, 18).Value = "H.S."
            enbuyuk = 4
            For i = 1 To enbuyuksaat
                excelapp.Cells(enbuyuk, 10).Value = SaatlerDataGridView.Rows(0).Cells(i).Value
                excelapp.Cells(enbuyuk, 18).Value = SaatlerDataGridView.Rows(1).Cells(i).Value
                enbuyuk = enbuyuk + 1
            Next
            excelapp.Range(excelapp.Cells(4, 10), excelapp.Cells(3 + enbuyuksaat, 10)).rowheight = satirheight
            ' The four checks cover every period count without overlap: over 18 gives size 7, 16
            ' to 18 gives 8, exactly 15 gives 9, and under 15 gives 10.
            If enbuyuksaat > 18 Then
                excelapp.Range(excelapp.Cells(4, 11), excelapp.Cells(3 + enbuyuksaat, 17)).Font.Size = 7
            End If
            If enbuyuksaat > 15 And enbuyuksaat < 19 Then
                excelapp.Range(excelapp.Cells(4, 11), excelapp.Cells(3 + enbuyuksaat, 17)).Font.Size = 8
            End If
            If enbuyuksaat = 15 Then
                excelapp.Range(excelapp.Cells(4, 11), excelapp.Cells(3 + enbuyuksaat, 17)).Font.Size = 9
            End If
            If enbuyuksaat < 15 Then
                excelapp.Range(excelapp.Cells(4, 11), excelapp.Cells(3 + enbuyuksaat, 17)).Font.Size = 10
            End If
            ' Narrower columns than the other layout; as there, columns 1 and 9 are narrowed after
            ' the loop.
            excelapp.Columns(1).columnwidth = 5
            For i = 2 To 18
                excelapp.Columns(i).columnwidth = 11.5
            Next
            excelapp.Columns(9).columnwidth = 5
            excelapp.Range(excelapp.cells(3, 10), excelapp.Cells(3 + enbuyuksaat, 18)).Select()
            excelapp.Selection.Borders.Color = 0L
            excelapp.Selection.WrapText = True
            excelapp.Selection.horizontalAlignment = 3
            excelapp.Selection.verticalAlignment = 2

            For k = 0 To DataGridView1.Rows.Count - 1
                isim = DataGridView1.Rows(k).Cells(3).Value
                kontrol = False
                If CheckBox1.Checked = True Then
                    DerslerTableAdapter.IkiTarihArasiVerilenDersler(Database3DataSet.Dersler, isim, MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd)
                    If DerslerDataGridView.Rows.Count > 0 Then
                        ' The template here is 3+n rows, matching the paste target from satirno-3
                        ' to satirno+n-1.
                        excelapp.Range(excelapp.cells(1, 10), excelapp.Cells(3 + enbuyuksaat, 18)).Copy()
                        excelapp.Range(excelapp.Cells(satirno - 3, 1), excelapp.Cells(satirno + enbuyuksaat - 1, 9)).Select()

                        excelsheet.Paste()
                        kontrol = True

                        ' Here the name lands in the second row of the block, between the title
                        ' and the day headers.
                        excelapp.Cells(satirno - 2, 1).Value = "OGRETMENIN ADI SOYADI : " & UCase(DataGridView1.Rows(k).Cells(1).Value) & " " & UCase(DataGridView1.Rows(k).Cells(2).Value)

                        For i = 0 To DerslerDataGridView.Rows.Count - 1
                            saat1 = DerslerDataGridView.Rows(i).Cells(0).Value
                            dersisim = DerslerDataGridView.Rows(i).Cells(3).Value & " " & DerslerDataGridView.Rows(i).Cells(4).Value
                            saat2 = DerslerDataGridView.Rows(i).Cells(8).Value
                            sinif = DerslerDataGridView.Rows(i).Cells(10).Value
                            gun = saat1.DayOfWeek
                            kabul1 = saat2 + satirno - 1
                            If gun = 0 Then kabul2 = 8
                            If gun = 1 Then kabul2 = 2
                            If gun = 2 Then kabul2 = 3
                            If gun = 3 Then kabul2 = 4
                            If gun = 4 Then kabul2 = 5
                            If gun = 5 Then kabul2 = 6
                            If gun = 6 Then kabul2 = 7
                            excelapp.Range(excelapp.Cells(satirno, 1), excelapp.Cells(satirno + enbuyuksaat - 1, 1)).rowheight = satirheight
                            kabulstring = ""

                            If CheckBox3.Checked = True And CheckBox10.Checked = True Then kabulstring = dersisim & " - " & sinif
                            If CheckBox3.Checked = True And CheckBox10.Checked = False Then kabulstring = sinif
                            If CheckBox3.Checked = False And CheckBox10.Checked = True Then kabulstring = dersisim

                            If CheckBox4.Checked = True Then kabulstring = kabulstring & " (1-1)"

                            If kabul1 <= satirno + enbuyuksaat - 1 Then
                                excelapp.Cells(kabul1, kabul2).Value = kabulstring
                            End If
                        Next
                    End If
                End If
                If CheckBox2.Checked = True Then
                    GrupDersOgretmenTableAdapter.IkiTarihArasiOgretmenDersleri(Database3DataSet.GrupDersOgretmen, MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd, isim)
                    If GrupDersOgretmenDataGridView.Rows.Count > 0 Then
                        If kontrol = False Then
                            excelapp.Range(excelapp.cells(1, 10), excelapp.Cells(3 + enbuyuksaat, 18)).Copy()
                            excelapp.Range(excelapp.Cells(satirno - 3, 1), excelapp.Cells(satirno + enbuyuksaat - 1, 9)).Select()
                            excelsheet.Paste()
                            excelapp.Cells(satirno - 2, 1).Value = "OGRETMENIN ADI SOYADI : " & UCase(DataGridView1.Rows(k).Cells(1).Value) & " " & UCase(DataGridView1.Rows(k).Cells(2).Value)

                            kontrol = True
                        End If
                        For i = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1
                            saat1 = GrupDersOgretmenDataGridView.Rows(i).Cells(0).Value
                            dersisim = GrupDersOgretmenDataGridView.Rows(i).Cells(4).Value
                            saat2 = GrupDersOgretmenDataGridView.Rows(i).Cells(2).Value
                            gun = saat1.DayOfWeek
                            kabul1 = saat2 + satirno - 1
                            If gun = 0 Then kabul2 = 8
                            If gun = 1 Then kabul2 = 2
                            If gun = 2 Then kabul2 = 3
                            If gun = 3 Then kabul2 = 4
                            If gun = 4 Then kabul2 = 5
                            If gun = 5 Then kabul2 = 6
                            If gun = 6 Then kabul2 = 7
                            excelapp.Range(excelapp.Cells(satirno, 1), excelapp.Cells(satirno + enbuyuksaat - 1, 1)).rowheight = satirheight

                            kabulstring = dersisim
                            If CheckBox4.Checked = True Then kabulstring = kabulstring & " (Grup)"
                            If kabul1 <= satirno + enbuyuksaat - 1 Then excelapp.Cells(kabul1, kabul2).Value = kabulstring
                        Next
                    End If
                End If
                ' The first block on a page advances satirno by n+4, leaving row satirno+n blank
                ' as a spacer. The second block puts a break there and advances by n+3, so the
                ' next paste starts right after it. With n 10: periods in rows 4 to 13, the second
                ' block is pasted on rows 15 to 27, the break is at row 28, and the third block
                ' starts at row 28.
                If kontrol = True Then
                    If j = 0 Then
                        satirno += enbuyuksaat + 4
                        j = 1
                    Else
                        excelsheet.Rows(satirno + enbuyuksaat).PageBreak = -4135
                        satirno += enbuyuksaat + 3
                        j = 0
                    End If
                End If
            Next
            ' Clear removes the 3+n row template in columns 10 to 18.
            excelapp.Range(excelapp.cells(1, 10), excelapp.Cells(3 + enbuyuksaat, 18)).Clear()

        End If

        ' Selecting A1 puts the cursor at the top of the sheet when the user first sees it.
        excelapp.Cells(1, 1).Select()

        BeklePanel.Visible = False
        ' The workbook is left open and unsaved for the user to review and save.
        excelapp.Visible = True

        GC.Collect()
        Catch
            ' On any failure Excel is closed without save prompts. The bare Throw passes the
            ' original exception on to the caller.
            If excelapp IsNot Nothing Then
                excelapp.DisplayAlerts = False
                excelapp.Quit()
                excelapp = Nothing
            End If
            Throw
        Finally
            ' Runs on success and on failure, so the wait panel never stays on screen.
            BeklePanel.Visible = False
        End Try
    End Sub

End Class
