' Turns the lesson rows that DataGridDoldur loads into DataGridView1 into a Word document, driving
' Word through late-bound COM. The click handler checks the selection count and the date order,
' then shows a wait panel. It writes a centred title, then walks the grid: whenever column 3
' differs from the previous row it adds a teacher heading and a new 7-column table, and each grid
' row fills one table row. The rows of one teacher must therefore be adjacent. CheckBox1 turns off
' shading, CheckBox2 puts the lesson name in front of the topic, and RadioButton1 chooses page
' breaks over horizontal lines between teachers.
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        ' Validation runs before Word is started, so rejected input never opens a Word instance.
        If SecilenMiktar = 0 Then
            MsgBox("          Hicbir ogretmen secmemissiniz. Lutfen once en az 1 ogretmen seciniz.", , "Ogretmen Secilmemis")
        ElseIf CDate(DateTimePicker1.Text) > CDate(DateTimePicker2.Text) Then
            MsgBox("          Baslangic tarihini, bitis tarihinden daha ileri bir tarih olarak secmissiniz. Lutfen Duzeltiniz.", , "Lutfen Tarih Bilgilerini Duzeltiniz.!")
        Else
            BeklePanel.Visible = True
            ' Refresh paints the wait panel now, because the rest of this handler runs
            ' synchronously and blocks the UI thread until it ends.
            BeklePanel.Refresh()
            DataGridDoldur()
            ' Stopping on an empty grid also protects the Rows(0) read that seeds SorguTarihi
            ' below.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("         Sectiginiz Ogretmenlerin, Sectiginiz Tarih Araliginda Hicbir Dersi Yoktur.!", , "Hicbir Ders Bulunamadi.!")
                BeklePanel.Visible = False
                Exit Sub
            End If
            Dim satirno As Integer
            Dim i As Integer
            Dim SorguTarihi As Date
            Dim tableno As Integer
            Dim colorvalue As Integer
            Dim Ogretmen_Bildirimi As String
            Dim wrange As Object
            Dim wDoc As Object
            Dim wTable As Object
            ' Word stays hidden while the document is built and is only shown after the loop
            ' finishes.
            Dim wApp As Object = CreateObject("Word.Application")
            wDoc = wApp.Documents.Add()
            wrange = wApp.Selection.Range()
            wApp.Caption = Trim(CDate(DateTimePicker1.Text)) & " ve " & Trim(CDate(DateTimePicker2.Text)) & " Tarihleri Arasi Ogretmen Dersleri El Listesi"
            wApp.Selection.Font.Size = 12
            wApp.Selection.Font.Bold = True
            wApp.Selection.Font.Underline = True
            wApp.Selection.Paragraphs.Alignment = 1
            wApp.Selection.TypeText(Trim(CDate(DateTimePicker1.Text)) & " ve " & Trim(CDate(DateTimePicker2.Text)) & " Tarihleri Arasi Ogretmen Dersleri El Listesi" & vbCr & vbCr)
            wApp.Selection.Font.Underline = False
            wApp.Selection.Paragraphs.Alignment = 0
            wApp.Selection.Font.Size = 10
            ' This sentinel differs from real column-3 values, so the first row always opens the
            ' first table.
            Ogretmen_Bildirimi = "gbgbgbgbgbgbgbgbgbgbgbgbgbgbgb"
            tableno = 0
            colorvalue = 17
            ' Seeding with the first row's date keeps the first row from flipping the shade.
            SorguTarihi = Trim(DataGridView1.Rows(0).Cells(0).Value)

            For i = 0 To DataGridView1.Rows.Count - 1
                ' A matching key continues the current teacher's table, so only the else branch
                ' does work.
                If Trim(DataGridView1.Rows(i).Cells(3).Value) = Ogretmen_Bildirimi Then
                Else
                    tableno = tableno + 1
                    ' EndKey(6) moves to the end of the document, so each new heading goes after
                    ' the previous table.
                    wApp.Selection.EndKey(6)
                    wApp.Selection.TypeParagraph()


                    wApp.Selection.Font.Bold = True
                    ' A separator goes only between teachers, never before the first one.
                    If i > 0 Then
                        If RadioButton1.Checked Then
                            wApp.Selection.InsertBreak()
                        Else
                            wApp.Selection.InlineShapes.AddHorizontalLineStandard()
                        End If
                    End If
                    wApp.Selection.TypeText("Ogretmen" & vbTab & ": " & Trim(DataGridView1.Rows(i).Cells(2).Value) & vbCr)
                    wApp.Selection.TypeText("Bransi     " & vbTab & ": " & Trim(DataGridView1.Rows(i).Cells(1).Value) & vbCr)
                    wApp.Selection.Font.Bold = False

                    wrange = wApp.Selection.Range()

                    ' The row count is the column 9 value plus one header row, so that value must
                    ' cover every lesson of this teacher for rows 2 and up to exist.
                    wDoc.Tables.Add(wrange, DataGridView1.Rows(i).Cells(9).Value + 1, 7, 1, 1)

                    ' Tables are appended in order at the document end, so tableno equals the new
                    ' table's index.
                    wTable = wDoc.Tables(tableno)

                    If CheckBox1.Checked Then

                    Else
                        wTable.Cell(1, 1).range.Shading.BackgroundPatternColorIndex = 1
                        wTable.Cell(1, 2).range.Shading.BackgroundPatternColorIndex = 1
                        wTable.Cell(1, 3).range.Shading.BackgroundPatternColorIndex = 1
                        wTable.Cell(1, 4).range.Shading.BackgroundPatternColorIndex = 1
                        wTable.Cell(1, 5).range.Shading.BackgroundPatternColorIndex = 1
                        wTable.Cell(1, 6).range.Shading.BackgroundPatternColorIndex = 1
                        wTable.Cell(1, 7).range.Shading.BackgroundPatternColorIndex = 1
                    End If

                    wTable.Cell(1, 1).Range.Text = "DERS TARİHİ"
                    wTable.Cell(1, 2).Range.Text = "DERS SAATİ"
                    wTable.Cell(1, 3).Range.Text = "OGRENCI/GRUP ADI"
                    wTable.Cell(1, 4).Range.Text = "SINIFI"
                    If CheckBox2.Checked Then
                        wTable.Cell(1, 5).Range.Text = "DERS ADI - KONU"
                    Else
                        wTable.Cell(1, 5).Range.Text = "KONU"
                    End If
                    wTable.Cell(1, 6).Range.Text = "DERSLIK"
                    wTable.Cell(1, 7).Range.Text = "YOKLAMA"

                    wApp.Selection.Font.Bold = False

                    Ogretmen_Bildirimi = Trim(DataGridView1.Rows(i).Cells(3).Value)
                    ' Data rows start under the header in row 2.
                    satirno = 2
                End If

                wTable = wDoc.Tables(tableno)
                ' The shade toggles only when the date changes, giving one band per day. For
                ' example, dates A, A, B shade as 17, 17, 16. colorvalue is not reset for a new
                ' teacher, so the banding carries across tables.
                If SorguTarihi <> Trim(DataGridView1.Rows(i).Cells(0).Value) Then
                    If colorvalue = 17 Then
                        colorvalue = 16
                    Else
                        colorvalue = 17
                    End If

                End If

                If CheckBox1.Checked Then
                Else

                    wTable.Cell(satirno, 1).range.Shading.BackgroundPatternColorIndex = colorvalue
                    wTable.Cell(satirno, 2).range.Shading.BackgroundPatternColorIndex = colorvalue
                    wTable.Cell(satirno, 3).range.Shading.BackgroundPatternColorIndex = colorvalue
                    wTable.Cell(satirno, 4).range.Shading.BackgroundPatternColorIndex = colorvalue
                    wTable.Cell(satirno, 5).range.Shading.BackgroundPatternColorIndex = colorvalue
                    wTable.Cell(satirno, 6).range.Shading.BackgroundPatternColorIndex = colorvalue
                    wTable.Cell(satirno, 7).range.Shading.BackgroundPatternColorIndex = colorvalue
                End If

                wTable.Cell(satirno, 1).Range.Text = Trim(DataGridView1.Rows(i).Cells(0).Value)
                wTable.Cell(satirno, 2).Range.Text = Trim(DataGridView1.Rows(i).Cells(4).Value)
                wTable.Cell(satirno, 3).Range.Text = Trim(DataGridView1.Rows(i).Cells(5).Value)
                wTable.Cell(satirno, 4).Range.Text = Trim(DataGridView1.Rows(i).Cells(6).Value)
                If CheckBox2.Checked Then
                    ' With CheckBox2 set, column 10 is joined ahead of the topic in column 7,
                    ' matching the header chosen above.
                    wTable.Cell(satirno, 5).Range.Text = Trim(DataGridView1.Rows(i).Cells(10).Value) & " - " & Trim(DataGridView1.Rows(i).Cells(7).Value)

                Else
                    wTable.Cell(satirno, 5).Range.Text = Trim(DataGridView1.Rows(i).Cells(7).Value)
                End If
                ' The seventh column (YOKLAMA) is left empty.
                wTable.Cell(satirno, 6).Range.Text = Trim(DataGridView1.Rows(i).Cells(8).Value)

                satirno = satirno + 1

                SorguTarihi = Trim(DataGridView1.Rows(i).Cells(0).Value)

            Next
            wApp.Visible = True
            ' The whole document is selected so paragraph spacing can be zeroed in one step, then
            ' HomeKey(6) returns the cursor to the start.
            wApp.Selection.WholeStory()
            wApp.Selection.Paragraphs.SpaceAfter = 0
            wApp.Selection.HomeKey(6)
            BeklePanel.Visible = False

        End If
    End Sub
End Class
