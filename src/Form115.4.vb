' Builds a weekly timetable workbook in Excel with one block for each listed student who has
' lessons in the date range picked on MonthCalendar1. After checking the selections, it draws a
' single template grid in columns 10 to 18, made of a title, day headers and period times from
' SaatlerDataGridView. For each student it then loads one-to-one and/or group lessons through the
' table adapters, pastes the template into columns 1 to 9 at the running row sutun, and writes
' each lesson into the cell for its weekday and period. RadioButton1 picks a landscape layout with
' one student per page; otherwise a portrait layout fits two students per page. The template is
' cleared at the end and Excel is left open for the user, or quit if anything fails.
Partial Public Class Form115
    Inherits System.Windows.Forms.Form

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

        ' Each later step walks these student rows, so without any there is nothing to print.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Hicbir Ogrenci Secmemissiniz.", 0, "Ogrenci Secilmemis")
            Return
        End If
        ' CheckBox1 loads one-to-one lessons and CheckBox2 loads group lessons; with neither, no
        ' lessons would be loaded and no block would ever be pasted.
        If CheckBox1.Checked = False And CheckBox2.Checked = False Then
            MsgBox("          Tabloda Gosterilmek Uzere 1-1 veya Grup Derslerden Ez Az Bir Tanesi Secilmelidir.", 0, "Eksik Bilgi Secimi")
            Return
        End If
        ' CheckBox3 and CheckBox10 decide whether the lesson name, the teacher name or both go
        ' into a cell; with neither, every cell text would be empty.
        If CheckBox3.Checked = False And CheckBox10.Checked = False Then
            MsgBox("          Tabloda Gosterilmek Uzere Ders Adi Veya Ogretmen Adi Bilgilerinden Ez Az Bir Tanesi Secilmelidir.", 0, "Eksik Bilgi Secimi")
            Return
        End If

        Dim yazi, dersadi, ogretmenadi, ay As String
        Dim gun, satir, saat, i As Integer
        Dim tarih1 As Date
        ' l is the number of periods per day, and the later loops read cells 1 to l of
        ' SaatlerDataGridView, so both of its first two rows must have at least l+1 cells.
        Dim l As Integer = SaatlerDataGridView.Rows(0).Cells(0).Value
        ' sutun is the sheet row where the current student's first period goes; each block's
        ' title, name and day headers sit a fixed number of rows above it.
        Dim sutun As Integer = 5
        BeklePanel.Visible = True
        ' Refresh paints the wait panel now, because the rest of the method runs on the UI thread
        ' until Excel is done.
        BeklePanel.Refresh()

        Dim xlapp As Object = Nothing
        Try
        ' Excel is late-bound through CreateObject, so every call below is resolved at run time
        ' and any misspelt member only fails when reached.
        xlapp = CreateObject("Excel.Application")
        Dim xlbook = xlapp.Workbooks.Add
        Dim xlsheet1 = xlbook.Worksheets(1)
        Dim bbb2 As Integer
        Dim bbb As Boolean
        Dim h, x1, y1 As Integer
        If RadioButton1.Checked Then

            ' 2 is xlLandscape; this layout puts one student per page.
            xlsheet1.PageSetup.Orientation = 2
            xlsheet1.PageSetup.RightMargin = 10
            ' Fewer periods get taller rows so the grid still fills the page: l = 10 gives 43
            ' points, and anything under 8 gives 62. For l above 20 no line matches and h stays 0.
            If l = 20 Then h = 22
            If l = 19 Then h = 23
            If l = 18 Then h = 24
            If l = 17 Then h = 25
            If l = 16 Then h = 27
            If l = 15 Then h = 29
            If l = 14 Then h = 31
            If l = 13 Then h = 33
            If l = 12 Then h = 36
            If l = 11 Then h = 39
            If l = 10 Then h = 43
            If l = 9 Then h = 47
            If l = 8 Then h = 55
            If l < 8 Then h = 62

            ' The template is built off to the right, in columns 10 to 18 and rows 1 to 4+l, so it
            ' can be copied under each student without disturbing blocks already pasted in columns
            ' 1 to 9.
            xlapp.Cells(1, 10).Value = UCase(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value)) & " " & UCase(Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)) & "  HAFTALIK DERS PROGRAMI"
            xlapp.Cells(1, 10).Font.Bold = True
            xlapp.Range(xlapp.Cells(1, 10), xlapp.Cells(1, 18)).Merge()
            xlapp.Cells(1, 10).horizontalAlignment = 3

            ' Once pasted, column 10 becomes the weekday time column in column 1 and column 18 the
            ' weekend one in column 9, with Monday to Sunday in between; the day-to-column mapping
            ' below depends on this order.
            xlapp.Cells(4, 10).Value = "H. Ici"
            xlapp.Cells(4, 11).Value = "PAZARTESI"
            xlapp.Cells(4, 12).Value = "SALI"
            xlapp.Cells(4, 13).Value = "CARSAMBA"
            xlapp.Cells(4, 14).Value = "PERSEMBE"
            xlapp.Cells(4, 15).Value = "CUMA"
            xlapp.Cells(4, 16).Value = "CUMARTESI"
            xlapp.Cells(4, 17).Value = "PAZAR"
            xlapp.Cells(4, 18).Value = "H. Sonu"

            satir = 5
            ' Period i takes its weekday time from cell i of row 0 and its weekend time from cell
            ' i of row 1.
            For i = 1 To l
                xlapp.Cells(satir, 10).Value = SaatlerDataGridView.Rows(0).Cells(i).Value
                xlapp.Cells(satir, 18).Value = SaatlerDataGridView.Rows(1).Cells(i).Value
                satir = satir + 1
            Next

            xlapp.Range(xlapp.Cells(5, 10), xlapp.Cells(4 + l, 10)).rowheight = h

            ' Long days get a smaller font in the lesson cells so wrapped text fits the shorter
            ' rows.
            If l > 14 Then
                xlapp.Range(xlapp.Cells(5, 11), xlapp.Cells(4 + l, 17)).Font.Size = 9
            End If
            ' Columns 1 and 9 end up holding the pasted time columns, so column 9 is narrowed
            ' again after the loop has set every column from 2 to 18.
            xlapp.Columns(1).columnwidth = 8
            For i = 2 To 18
                xlapp.Columns(i).columnwidth = 15.5
            Next i
            xlapp.Columns(9).columnwidth = 8

            ' Formatting is applied to the template so every pasted copy inherits its borders,
            ' wrapping and alignment.
            xlapp.Range(xlapp.cells(4, 10), xlapp.Cells(4 + l, 18)).Select()
            xlapp.Selection.Borders.Color = 0L
            xlapp.Selection.WrapText = True
            xlapp.Selection.horizontalAlignment = 3
            xlapp.Selection.verticalAlignment = 2

            For i = 0 To DataGridView1.Rows.Count - 1
                ' Cells(3) of the student row is the value both lesson queries filter on.
                ay = DataGridView1.Rows(i).Cells(3).Value
                ' bbb records whether this student's block has been pasted. The group branch
                ' pastes only when the one-to-one branch did not, and sutun advances only for
                ' students who got a block.
                bbb = False

                If CheckBox1.Checked Then
                    ' Lesson rows are read back from DerslerDataGridView rather than from the
                    ' filled table, so this relies on that grid showing Database3DataSet.Dersler.
                    DerslerTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.Dersler, ay, MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd)
                    If DerslerDataGridView.Rows.Count > 0 Then
                        xlapp.Range(xlapp.cells(1, 10), xlapp.Cells(4 + l, 18)).Copy()
                        ' The target covers rows sutun-4 to sutun+l-1, the same l+4 rows as the
                        ' template: title at sutun-4, student name at sutun-2, day headers at
                        ' sutun-1 and period 1 at sutun. With sutun = 5 and l = 10, the first
                        ' block fills rows 1 to 14.
                        xlapp.Range(xlapp.Cells(sutun - 4, 1), xlapp.Cells(sutun + l - 1, 9)).Select()
                        xlsheet1.Paste()
                        bbb = True
                        'Öğrencinin Adi Ozad Yazılıyor
                        xlapp.Cells(sutun - 2, 1).Value = "OGRENCININ ADI SOYADI : " & UCase(DataGridView1.Rows(i).Cells(1).Value) & " " & UCase(DataGridView1.Rows(i).Cells(2).Value)

                        For satir = 0 To DerslerDataGridView.Rows.Count - 1
                            tarih1 = CDate(DerslerDataGridView.Rows(satir).Cells(0).Value)
                            ogretmenadi = DerslerDataGridView.Rows(satir).Cells(5).Value & " " & DerslerDataGridView.Rows(satir).Cells(6).Value
                            saat = DerslerDataGridView.Rows(satir).Cells(8).Value
                            dersadi = DerslerDataGridView.Rows(satir).Cells(13).Value

                            ' DayOfWeek counts Sunday as 0, and the pasted grid has Monday in
                            ' column 2 through Sunday in column 8, so Sunday maps to 8 and any
                            ' other day n maps to n+1. A Wednesday lesson in period 3 with sutun =
                            ' 5 lands in row 7, column 4.
                            gun = tarih1.DayOfWeek
                            y1 = saat + sutun - 1
                            If gun = 0 Then x1 = 8
                            If gun = 1 Then x1 = 2
                            If gun = 2 Then x1 = 3
                            If gun = 3 Then x1 = 4
                            If gun = 4 Then x1 = 5
                            If gun = 5 Then x1 = 6
                            If gun = 6 Then x1 = 7
                            ' A paste does not carry row heights, so the period rows of the block
                            ' are resized here; repeating this for every lesson gives the same
                            ' result.
                            xlapp.Range(xlapp.Cells(sutun, 1), xlapp.Cells(sutun + l - 1, 1)).rowheight = h
                            yazi = ""
                            ' The earlier check leaves exactly one of these three lines able to
                            ' set yazi.
                            If CheckBox3.Checked And CheckBox10.Checked Then yazi = dersadi & " - " & ogretmenadi
                            If CheckBox3.Checked And CheckBox10.Checked = False Then yazi = dersadi
                            If CheckBox3.Checked = False And CheckBox10.Checked Then yazi = ogretmenadi
                            ' CheckBox4 tags each entry with its lesson type, which tells
                            ' one-to-one and group lessons apart when both are listed.
                            If CheckBox4.Checked Then yazi = yazi & " (1-1)"

                            ' Periods above l have no row in the block, so they are dropped rather
                            ' than spilling into the next student's block.
                            If y1 <= sutun + l - 1 Then xlapp.Cells(y1, x1).Value = yazi
                        Next satir
                    End If
                End If

                If CheckBox2.Checked Then
                    ' This adapter takes the student value last, after the two dates, unlike the
                    ' one-to-one query.
                    GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.GrupDers, MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd, ay)
                    If GrupDersDataGridView.Rows.Count > 0 Then
                        If bbb = False Then
                            xlapp.Range(xlapp.cells(1, 10), xlapp.Cells(4 + l, 18)).Copy()
                            xlapp.Range(xlapp.Cells(sutun - 4, 1), xlapp.Cells(sutun + l - 1, 9)).Select()
                            xlsheet1.Paste()

                            'Öğrencinin Adi Ozad Yazılıyor
                            xlapp.Cells(sutun - 2, 1).Value = "OGRENCININ ADI SOYADI : " & UCase(DataGridView1.Rows(i).Cells(1).Value) & " " & UCase(DataGridView1.Rows(i).Cells(2).Value)

                            bbb = True
                        End If

                        ' Group lessons are written after one-to-one ones, so a group lesson in
                        ' the same day and period replaces the text already there.
                        For satir = 0 To GrupDersDataGridView.Rows.Count - 1
                            tarih1 = CDate(GrupDersDataGridView.Rows(satir).Cells(1).Value)
                            ogretmenadi = GrupDersDataGridView.Rows(satir).Cells(9).Value & " " & GrupDersDataGridView.Rows(satir).Cells(10).Value
                            saat = GrupDersDataGridView.Rows(satir).Cells(3).Value
                            dersadi = GrupDersDataGridView.Rows(satir).Cells(4).Value

                            gun = tarih1.DayOfWeek
                            y1 = saat + sutun - 1
                            If gun = 0 Then x1 = 8
                            If gun = 1 Then x1 = 2
                            If gun = 2 Then x1 = 3
                            If gun = 3 Then x1 = 4
                            If gun = 4 Then x1 = 5
                            If gun = 5 Then x1 = 6
                            If gun = 6 Then x1 = 7
                            xlapp.Range(xlapp.Cells(sutun, 1), xlapp.Cells(sutun + l - 1, 1)).rowheight = h
                            yazi = ""
                            If CheckBox3.Checked And CheckBox10.Checked Then yazi = dersadi & " - " & ogretmenadi
                            If CheckBox3.Checked And CheckBox10.Checked = False Then yazi = dersadi
                            If CheckBox3.Checked = False And CheckBox10.Checked Then yazi = ogretmenadi
                            If CheckBox4.Checked Then yazi = yazi & " (Grup)"

                            If y1 <= sutun + l - 1 Then xlapp.Cells(y1, x1).Value = yazi
                        Next satir
                    End If
                End If
                If bbb = True Then
                    ' -4135 is xlPageBreakManual. The break above row sutun+l ends this student's
                    ' page, and sutun moves l+4 rows so the next block starts on that row. With l
                    ' = 10, sutun goes 5, 19, 33.
                    xlsheet1.Rows(sutun + l).PageBreak = -4135

                    sutun = sutun + (l + 4)

                End If
            Next i

            ' Once every block is pasted, the template area is emptied so only the student blocks
            ' remain.
            xlapp.Range(xlapp.cells(1, 10), xlapp.Cells(4 + l, 18)).Clear()

        Else

            ' The portrait layout keeps the default orientation and fits two student blocks on
            ' each page.
            xlsheet1.PageSetup.LeftMargin = 25
            xlsheet1.PageSetup.RightMargin = 10
            xlsheet1.PageSetup.TopMargin = 15
            xlsheet1.PageSetup.BottomMargin = 15
            ' Portrait blocks have no blank row under the title: the title is at sutun-3, the name
            ' at sutun-2 and the headers at sutun-1. Starting at 4 puts the first block on rows 1
            ' to 3+l.
            sutun = 4
            ' bbb2 is 0 when the next block is the first on its page and 1 when it is the second.
            bbb2 = 0

            ' Rows are shorter than in landscape because two blocks share one page.
            If l = 20 Then h = 18
            If l = 19 Then h = 19
            If l = 18 Then h = 20
            If l = 17 Then h = 21
            If l = 16 Then h = 22
            If l = 15 Then h = 24
            If l = 14 Then h = 26
            If l = 13 Then h = 28
            If l = 12 Then h = 30
            If l = 11 Then h = 33
            If l = 10 Then h = 36
            If l = 9 Then h = 40
            If l = 8 Then h = 45
            If l < 8 Then h = 51

            xlapp.Cells(1, 10).Value = UCase(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value)) & " " & UCase(Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)) & "  HAFTALIK DERS PROGRAMI"
            xlapp.Cells(1, 10).Font.Bold = True
            xlapp.Range(xlapp.Cells(1, 10), xlapp.Cells(1, 18)).Merge()
            xlapp.Cells(1, 10).horizontalAlignment = 3

            xlapp.Cells(3, 10).Value = "H.Ici"
            xlapp.Cells(3, 11).Value = "PAZARTESI"
            xlapp.Cells(3, 12).Value = "SALI"
            xlapp.Cells(3, 13).Value = "CARSAMBA"
            xlapp.Cells(3, 14).Value = "PERSEMBE"
            xlapp.Cells(3, 15).Value = "CUMA"
            xlapp.Cells(3, 16).Value = "CUMARTESI"
            xlapp.Cells(3, 17).Value = "PAZAR"
            xlapp.Cells(3, 18).Value = "H.S."

            satir = 4
            For i = 1 To l
                xlapp.Cells(satir, 10).Value = SaatlerDataGridView.Rows(0).Cells(i).Value
                xlapp.Cells(satir, 18).Value = SaatlerDataGridView.Rows(1).Cells(i).Value
                satir = satir + 1
            Next

            xlapp.Range(xlapp.Cells(4, 10), xlapp.Cells(3 + l, 10)).rowheight = h

            ' Font size steps with the period count: 7 for more than 18 periods, 8 for 16 to 18, 9
            ' for 15 and 10 below that.
            If l > 18 Then
                xlapp.Range(xlapp.Cells(4, 11), xlapp.Cells(3 + l, 17)).Font.Size = 7
            End If


            If l > 15 And l < 19 Then
                xlapp.Range(xlapp.Cells(4, 11), xlapp.Cells(3 + l, 17)).Font.Size = 8
            End If
            If l = 15 Then
                xlapp.Range(xlapp.Cells(4, 11), xlapp.Cells(3 + l, 17)).Font.Size = 9
            End If

            If l < 15 Then
                xlapp.Range(xlapp.Cells(4, 11), xlapp.Cells(3 + l, 17)).Font.Size = 10
            End If


            xlapp.Columns(1).columnwidth = 5
            For i = 2 To 18
                xlapp.Columns(i).columnwidth = 11.5
            Next i
            xlapp.Columns(9).columnwidth = 5

            xlapp.Range(xlapp.cells(3, 10), xlapp.Cells(3 + l, 18)).Select()
            xlapp.Selection.Borders.Color = 0L
            xlapp.Selection.WrapText = True
            xlapp.Selection.horizontalAlignment = 3
            xlapp.Selection.verticalAlignment = 2


            For i = 0 To DataGridView1.Rows.Count - 1
                ' These are the same per-student steps as the landscape loop, except each block
                ' begins three rows above sutun instead of four.
                ay = DataGridView1.Rows(i).Cells(3).Value
                bbb = False

                If CheckBox1.Checked Then
                    DerslerTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.Dersler, ay, MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd)
                    If DerslerDataGridView.Rows.Count > 0 Then
                        xlapp.Range(xlapp.cells(1, 10), xlapp.Cells(3 + l, 18)).Copy()
                        ' The block spans rows sutun-3 to sutun+l-1, the same l+3 rows as the
                        ' template.
                        xlapp.Range(xlapp.Cells(sutun - 3, 1), xlapp.Cells(sutun + l - 1, 9)).Select()
                        xlsheet1.Paste()
                        bbb = True
                        'Öğrencinin Adi Ozad Yazılıyor
                        xlapp.Cells(sutun - 2, 1).Value = "OGRENCININ ADI SOYADI : " & UCase(DataGridView1.Rows(i).Cells(1).Value) & " " & UCase(DataGridView1.Rows(i).Cells(2).Value)

                        For satir = 0 To DerslerDataGridView.Rows.Count - 1
                            tarih1 = CDate(DerslerDataGridView.Rows(satir).Cells(0).Value)
                            ogretmenadi = DerslerDataGridView.Rows(satir).Cells(5).Value & " " & DerslerDataGridView.Rows(satir).Cells(6).Value
                            saat = DerslerDataGridView.Rows(satir).Cells(8).Value
                            dersadi = DerslerDataGridView.Rows(satir).Cells(13).Value

                            gun = tarih1.DayOfWeek
                            y1 = saat + sutun - 1
                            If gun = 0 Then x1 = 8
                            If gun = 1 Then x1 = 2
                            If gun = 2 Then x1 = 3
                            If gun = 3 Then x1 = 4
                            If gun = 4 Then x1 = 5
                            If gun = 5 Then x1 = 6
                            If gun = 6 Then x1 = 7
                            xlapp.Range(xlapp.Cells(sutun, 1), xlapp.Cells(sutun + l - 1, 1)).rowheight = h
                            yazi = ""
                            If CheckBox3.Checked And CheckBox10.Checked Then yazi = dersadi & " - " & ogretmenadi
                            If CheckBox3.Checked And CheckBox10.Checked = False Then yazi = dersadi
                            If CheckBox3.Checked = False And CheckBox10.Checked Then yazi = ogretmenadi
                            If CheckBox4.Checked Then yazi = yazi & " (1-1)"
                            If y1 <= sutun + l - 1 Then xlapp.Cells(y1, x1).Value = yazi
                        Next satir
                    End If
                End If

                If CheckBox2.Checked Then
                    GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.GrupDers, MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd, ay)
                    If GrupDersDataGridView.Rows.Count > 0 Then
                        If bbb = False Then
                            xlapp.Range(xlapp.cells(1, 10), xlapp.Cells(3 + l, 18)).Copy()
                            xlapp.Range(xlapp.Cells(sutun - 3, 1), xlapp.Cells(sutun + l - 1, 9)).Select()
                            xlsheet1.Paste()
                            'Öğrencinin Adi Ozad Yazılıyor
                            xlapp.Cells(sutun - 2, 1).Value = "OGRENCININ ADI SOYADI : " & UCase(DataGridView1.Rows(i).Cells(1).Value) & " " & UCase(DataGridView1.Rows(i).Cells(2).Value)

                            bbb = True
                        End If

                        For satir = 0 To GrupDersDataGridView.Rows.Count - 1
                            tarih1 = CDate(GrupDersDataGridView.Rows(satir).Cells(1).Value)
                            ogretmenadi = GrupDersDataGridView.Rows(satir).Cells(9).Value & " " & GrupDersDataGridView.Rows(satir).Cells(10).Value
                            saat = GrupDersDataGridView.Rows(satir).Cells(3).Value
                            dersadi = GrupDersDataGridView.Rows(satir).Cells(4).Value

                            gun = tarih1.DayOfWeek
                            y1 = saat + sutun - 1
                            If gun = 0 Then x1 = 8
                            If gun = 1 Then x1 = 2
                            If gun = 2 Then x1 = 3
                            If gun = 3 Then x1 = 4
                            If gun = 4 Then x1 = 5
                            If gun = 5 Then x1 = 6
                            If gun = 6 Then x1 = 7
                            xlapp.Range(xlapp.Cells(sutun, 1), xlapp.Cells(sutun + l - 1, 1)).rowheight = h
                            yazi = ""
                            If CheckBox3.Checked And CheckBox10.Checked Then yazi = dersadi & " - " & ogretmenadi
                            If CheckBox3.Checked And CheckBox10.Checked = False Then yazi = dersadi
                            If CheckBox3.Checked = False And CheckBox10.Checked Then yazi = ogretmenadi
                            If CheckBox4.Checked Then yazi = yazi & " (Grup)"
                            If y1 <= sutun + l - 1 Then xlapp.Cells(y1, x1).Value = yazi
                        Next satir
                    End If
                End If
                If bbb = True Then
                    ' The first block on a page is followed by one blank spacer row, so sutun
                    ' moves l+4. The second ends the page with a manual break at row sutun+l, and
                    ' sutun moves l+3 so the next block starts on that row. With l = 10, blocks
                    ' start at rows 1, 15 and 28, with the break above row 28.
                    If bbb2 = 0 Then
                        sutun = sutun + (l + 4)
                        bbb2 = 1
                    Else
                        xlsheet1.Rows(sutun + l).PageBreak = -4135
                        sutun = sutun + (l + 3)
                        bbb2 = 0
                    End If
                End If
            Next i
            xlapp.Range(xlapp.cells(1, 10), xlapp.Cells(3 + l, 18)).Clear()

        End If

        ' Selecting A1 leaves the view at the top of the sheet. Excel is shown only after all
        ' writing, and the workbook is left open and unsaved for the user.
        xlapp.Cells(1, 1).Select()
        BeklePanel.Visible = False
        xlapp.Visible = True
        Catch hata As Exception
            ' On any failure the hidden Excel instance is quit without save prompts so it does not
            ' stay running, and the same exception is rethrown.
            BeklePanel.Visible = False
            If xlapp IsNot Nothing Then
                xlapp.DisplayAlerts = False
                xlapp.Quit()
            End If
            Throw
        End Try
        ' This is reached only when no exception escaped, since the catch always rethrows.
        GC.Collect()

    End Sub

End Class
