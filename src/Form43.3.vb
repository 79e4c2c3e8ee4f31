' Renders a multi-page report with one block of pages per student, through PrintDocument1's
' PrintPage handler. The preview control, the print buttons and the page setup all drive that
' handler. Between calls the handler keeps its place in shared counters: BuyukDongu picks the
' student row in Form42.DataGridView1, SiraTut the lesson row, BilgiSiraNo the summary row,
' SayfaNo the page within the student and TumsayfaNo the running page number. Every button that
' starts a new render first resets these counters and clears DataGridView2, because the handler
' assumes it starts at the first student. The remaining handlers cover zoom, hover colors, the
' skipped-student list and mouse-wheel scrolling of the preview.
Imports System.Drawing.Printing
Imports System.Math
Imports System.Data.SqlServerCe
Partial Public Class Form43
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Called once per page. Each call continues from the shared counters and sets e.HasMorePages
    ''' to ask for the next call. A student's first page draws the header and identity lines. Every
    ''' page draws the gray page caption and as many lesson rows as fit above the bottom margin.
    ''' Once the lessons run out, the per-lesson summary and the footer follow, and they may spill
    ''' onto later pages.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, _
         ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
         Handles PrintDocument1.PrintPage
        Dim LogoW, LogoH As Integer
        ' Bottom margin; the row loop and the summary loop both stop once the running y position
        ' reaches it.
        Dim MargeToppAlt As Single = e.MarginBounds.Bottom
        Dim MargeLeftt As Single = e.MarginBounds.Left
        ' Running y position for this page. It is a local, so each call restarts at the top margin
        ' no matter where the previous call ended.
        Dim MargeTopp As Single = e.MarginBounds.Top
        Dim fontTitle As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Dim fontMessage As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Dim fontMessageBold As New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

        Dim brushBlack As SolidBrush = _
            New SolidBrush(Color.Black)

        Dim brushGray As SolidBrush = _
            New SolidBrush(Color.Gray)
        ' The Finally disposes the fonts and brushes on every exit, including the early Exit Sub
        ' paths.
        Try
        'ogrenci bilgileri
        Dim ogrencisnfi, ogrenciadsoyadi, ogrenciid As String
        Dim prbnu As String
        ' Student fields come from row BuyukDongu of Form42's grid. Cell 0 feeds the class line
        ' and cells 1 and 2 the name line. Cell 3 feeds the number line, the photo file name and
        ' the AyarlaraGoreBul lookup.
        ogrenciid = Trim(Form42.DataGridView1.Rows(BuyukDongu).Cells(1).Value)

        prbnu = Trim(Form42.DataGridView1.Rows(BuyukDongu).Cells(2).Value)
        ogrenciadsoyadi = Trim(Form42.DataGridView1.Rows(BuyukDongu).Cells(3).Value)
        ogrencisnfi = Trim(Form42.DataGridView1.Rows(BuyukDongu).Cells(0).Value)

        ' A student for whom AyarlaraGoreBul returns False gets no pages. The student is listed in
        ' DataGridView2, which Label10 shows, and the loop moves on until a row returns True or
        ' the rows run out.
        While AyarlaraGoreBul(ogrenciadsoyadi) = False

            DataGridView2.Rows.Add(ogrencisnfi, ogrenciid, prbnu, ogrenciadsoyadi)
            ' Records that at least one student was skipped in this render.
            DersAlmayanVarmi = True
            BuyukDongu = BuyukDongu + 1
            ' Every remaining student was skipped, so the job ends on this call. TumsayfaNo is
            ' raised to at least 2 so that the preview row count below stays at least 1; with no
            ' page printed before, 1 becomes 2 and Rows becomes 1.
            If BuyukDongu > OgrenciSayimiz - 1 Then
                If TumsayfaNo = 1 Then
                    TumsayfaNo = 2
                End If
                ' PrintPreviewControl.Rows sets how many pages the preview stacks vertically.
                PrintPreviewControl1.Rows = TumsayfaNo - 1
                e.HasMorePages = False
                Exit Sub
            End If
            ogrenciid = Trim(Form42.DataGridView1.Rows(BuyukDongu).Cells(1).Value)

            prbnu = Trim(Form42.DataGridView1.Rows(BuyukDongu).Cells(2).Value)
            ogrenciadsoyadi = Trim(Form42.DataGridView1.Rows(BuyukDongu).Cells(3).Value)
            ogrencisnfi = Trim(Form42.DataGridView1.Rows(BuyukDongu).Cells(0).Value)

        End While

        ' The header and identity lines are drawn only on a student's first page; continuation
        ' pages start straight with the lesson table.
        If SayfaNo = 1 Then
            ' Any exception in this block, such as a missing logo or photo file, is swallowed and
            ' skips the rest of the block. With CheckBox1 checked, that also leaves out the title
            ' and its 50-unit advance, because the text-only title below needs CheckBox1
            ' unchecked.
            Try


                If Form42.CheckBox1.Checked = True Then
                    ' The logo size is a quarter of the values in rows 3 and 4 of Form42's
                    ' settings grid. Assigning to Integer rounds, so 300 gives 75 and 250 gives 62
                    ' (62.5 rounds to even).
                    LogoW = Val(Trim(Form42.BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4
                    LogoH = Val(Trim(Form42.BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4
                    ' Form5.GeciciMi picks between logo.bmp and Gecici.bmp in the Logo folder
                    ' under the current directory.
                    If Form5.GeciciMi = False Then
                        e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "logo.bmp")), MargeLeftt, MargeTopp, LogoW, LogoH)
                    End If
                    If Form5.GeciciMi = True Then
                        e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp")), MargeLeftt, MargeTopp, LogoW, LogoH)
                    End If
                    ' The title is rows 0 and 1 of the settings grid joined by a space, placed one
                    ' unit right of the logo.
                    e.Graphics.DrawString(Trim(Form42.BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(Form42.BilgilerDataGridView.Rows(1).Cells(1).Value), _
                              fontTitle, brushBlack, _
                              MargeLeftt + LogoW + 1, MargeTopp)
                    If Form42.CheckBox3.Checked = True Then
                        e.Graphics.DrawString(Form5.Label2.Text, fontMessage, brushBlack, _
                             MargeLeftt + LogoW + 1, MargeTopp + 22)
                    End If
                    ' Moves below the logo-and-title band; the photo positions below subtract
                    ' about 50 to line up with the band's top.
                    MargeTopp = MargeTopp + 50

                End If
                ' The photo file name is row 5 of Form5's settings grid followed by the student's
                ' cell 3 value and .bmp, in the Fotograflar folder.
                If Form42.CheckBox6.Checked = True Then
                    ' With CheckBox2 checked the photo sits at 678 instead of 583. The rectangle
                    ' is one unit larger on each side, so it frames the 74 by 90 image.
                    If Form42.CheckBox2.Checked = True Then
                        e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows(5).Cells(1).Value) + Trim(ogrenciadsoyadi) + ".bmp")), MargeLeftt + 678, MargeTopp - 49, 74, 90)
                        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + 677, MargeTopp - 50, 76, 92)
                    Else
                        e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows(5).Cells(1).Value) + Trim(ogrenciadsoyadi) + ".bmp")), MargeLeftt + 583, MargeTopp - 49, 74, 90)
                        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + 582, MargeTopp - 50, 76, 92)
                    End If

                End If

            Catch ex As Exception

            End Try

            ' Text-only title for when the logo option is off; it advances 52 instead of 50.
            If Form42.CheckBox1.Checked = False Then
                e.Graphics.DrawString(Trim(Form42.BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(Form42.BilgilerDataGridView.Rows(1).Cells(1).Value), _
                          fontTitle, brushBlack, _
                          MargeLeftt, MargeTopp)
                If Form42.CheckBox3.Checked = True Then
                    e.Graphics.DrawString(Form5.Label2.Text, fontMessage, brushBlack, _
                         MargeLeftt, MargeTopp + 22)
                End If
                MargeTopp = MargeTopp + 52
            End If
            ' Identity lines are 22 apart, and their values are indented 100 units past the bold
            ' labels.
            MargeTopp = MargeTopp + 10
            e.Graphics.DrawString("ADI SOYADI", fontMessageBold, brushBlack, _
                                  MargeLeftt, MargeTopp)
            ' The name line shows cell 1 in proper case followed by cell 2 in upper case.
            e.Graphics.DrawString(": " + StrConv(Trim(ogrenciid), vbProperCase) + " " + UCase(Trim(prbnu)), fontMessage, brushBlack, _
                      MargeLeftt + 100, MargeTopp)


            MargeTopp = MargeTopp + 22
            e.Graphics.DrawString("NUMARASI", fontMessageBold, brushBlack, _
                                  MargeLeftt, MargeTopp)
            e.Graphics.DrawString(": " + Trim(ogrenciadsoyadi), fontMessage, brushBlack, _
                      MargeLeftt + 100, MargeTopp)

            MargeTopp = MargeTopp + 22
            e.Graphics.DrawString("SINIFI", fontMessageBold, brushBlack, _
                                  MargeLeftt, MargeTopp)
            e.Graphics.DrawString(": " + StrConv(Trim(ogrencisnfi), vbProperCase), fontMessage, brushBlack, _
                      MargeLeftt + 100, MargeTopp)

            ' Leaves a 30-unit gap before the lesson table.
            MargeTopp = MargeTopp + 30

        End If

        'Ogrenci ve Sayfa numarasını tablo üstüne yazma
        e.Graphics.DrawString("Ogrenci : " + ogrenciadsoyadi + " / Sayfa : " & TumsayfaNo, fontMessage, brushGray, _
            e.MarginBounds.Left, 10)
        ' Column widths come from the six combo boxes. Val yields 0 for text that is not a number,
        ' which collapses that column.
        Dim DerstarihietW, DersSaatietW, DersKoduetW, DersKonuetW, DersOgretenetW, YoklamaetW As Integer
        DerstarihietW = Val(ComboBox1.Text)
        DersSaatietW = Val(ComboBox2.Text)
        DersKoduetW = Val(ComboBox3.Text)
        DersKonuetW = Val(ComboBox4.Text)
        DersOgretenetW = Val(ComboBox5.Text)
        YoklamaetW = Val(ComboBox6.Text)

        ' The header row is drawn only when lesson rows remain. It therefore repeats at the top of
        ' each continuation page, but not on pages that hold only the summary.
        If SiraTut <= GrupBirebirGeciciDersDataGridView.Rows.Count - 1 Then

            ' With CheckBox4 off, the header cells are filled black with white labels; with it on,
            ' the labels are black with no fill.
            If Form42.CheckBox4.Checked = False Then
                ' Each column's x position adds the widths of all earlier columns plus a 2-unit
                ' gap per earlier column. With widths 80, 60, 100, 150 and 140, the columns start
                ' at left+0, +82, +144, +246 and +398, and the attendance column at +540.
                e.Graphics.FillRectangle(Brushes.Black, MargeLeftt, MargeTopp - 2, DerstarihietW, 20)
                e.Graphics.FillRectangle(Brushes.Black, MargeLeftt + DerstarihietW + 2, MargeTopp - 2, DersSaatietW, 20)
                e.Graphics.FillRectangle(Brushes.Black, MargeLeftt + DerstarihietW + DersSaatietW + 4, MargeTopp - 2, DersKoduetW, 20)
                e.Graphics.FillRectangle(Brushes.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + 6, MargeTopp - 2, DersKonuetW, 20)
                e.Graphics.FillRectangle(Brushes.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + 8, MargeTopp - 2, DersOgretenetW, 20)
                ' The attendance column appears only when Form42.CheckBox2 is checked, in both
                ' header styles and in each row.
                If Form42.CheckBox2.Checked = True Then
                    e.Graphics.FillRectangle(Brushes.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + DersOgretenetW + 10, MargeTopp - 2, YoklamaetW, 20)

                    e.Graphics.DrawRectangle(Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + DersOgretenetW + 10, MargeTopp - 2, YoklamaetW, 20)
                    e.Graphics.DrawString("Yoklama", fontMessageBold, Brushes.White, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + DersOgretenetW + 10, MargeTopp)
                End If
                e.Graphics.DrawString("Ders Tarihi", fontMessageBold, Brushes.White, MargeLeftt, MargeTopp)
                e.Graphics.DrawString("Ders Saati", fontMessageBold, Brushes.White, MargeLeftt + DerstarihietW + 2, MargeTopp)
                e.Graphics.DrawString("Ders Adi", fontMessageBold, Brushes.White, MargeLeftt + DerstarihietW + DersSaatietW + 4, MargeTopp)
                e.Graphics.DrawString("Konu", fontMessageBold, Brushes.White, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + 6, MargeTopp)
                e.Graphics.DrawString("Ogretmenin Adi Soyadi", fontMessageBold, Brushes.White, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + 8, MargeTopp)

            Else
                If Form42.CheckBox2.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + DersOgretenetW + 10, MargeTopp - 2, YoklamaetW, 20)
                    e.Graphics.DrawString("Yoklama", fontMessageBold, Brushes.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + DersOgretenetW + 10, MargeTopp)
                End If
                e.Graphics.DrawString("Ders Tarihi", fontMessageBold, Brushes.Black, MargeLeftt, MargeTopp)
                e.Graphics.DrawString("Ders Saati", fontMessageBold, Brushes.Black, MargeLeftt + DerstarihietW + 2, MargeTopp)
                e.Graphics.DrawString("Ders Adi", fontMessageBold, Brushes.Black, MargeLeftt + DerstarihietW + DersSaatietW + 4, MargeTopp)
                e.Graphics.DrawString("Konu", fontMessageBold, Brushes.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + 6, MargeTopp)
                e.Graphics.DrawString("Ogretmenin Adi Soyadi", fontMessageBold, Brushes.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + 8, MargeTopp)

            End If


            ' Outlines are drawn after the fills and text, so the borders stay visible in both
            ' header styles.
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt, MargeTopp - 2, DerstarihietW, 20)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + 2, MargeTopp - 2, DersSaatietW, 20)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + 4, MargeTopp - 2, DersKoduetW, 20)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + 6, MargeTopp - 2, DersKonuetW, 20)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + 8, MargeTopp - 2, DersOgretenetW, 20)

            ' The header band is 22 high; data rows then advance 20 each.
            MargeTopp = MargeTopp + 22
        End If

        ' Draws lesson rows until the grid is exhausted or the y position reaches the bottom
        ' margin. SiraTut carries over, so the next page resumes at the first row not yet drawn.
        ' VB's And evaluates both sides.
        While SiraTut <= GrupBirebirGeciciDersDataGridView.Rows.Count - 1 And MargeTopp < MargeToppAlt
            ' Row borders are drawn only when CheckBox4 is off; the borderless style draws text
            ' only.
            If Form42.CheckBox4.Checked = False Then
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt, MargeTopp - 2, DerstarihietW, 20)
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + 2, MargeTopp - 2, DersSaatietW, 20)
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + 4, MargeTopp - 2, DersKoduetW, 20)
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + 6, MargeTopp - 2, DersKonuetW, 20)
                e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + 8, MargeTopp - 2, DersOgretenetW, 20)

            End If

            ' Row cells map to columns as follows: 0 is the date, 1 the time, 7 the lesson name, 3
            ' the subject, 4 and 5 joined the teacher, and 6 the attendance.
            e.Graphics.DrawString(Trim(GrupBirebirGeciciDersDataGridView.Rows(SiraTut).Cells(0).Value), fontMessage, brushBlack, _
                         MargeLeftt, MargeTopp)
            e.Graphics.DrawString(Trim(GrupBirebirGeciciDersDataGridView.Rows(SiraTut).Cells(1).Value), fontMessage, brushBlack, _
                        MargeLeftt + DerstarihietW + 2, MargeTopp)
            e.Graphics.DrawString(Trim(GrupBirebirGeciciDersDataGridView.Rows(SiraTut).Cells(7).Value), fontMessage, brushBlack, _
                   MargeLeftt + DerstarihietW + DersSaatietW + 4, MargeTopp)
            e.Graphics.DrawString(Trim(GrupBirebirGeciciDersDataGridView.Rows(SiraTut).Cells(3).Value), fontMessage, brushBlack, _
                  MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + 6, MargeTopp)

            e.Graphics.DrawString(Trim(GrupBirebirGeciciDersDataGridView.Rows(SiraTut).Cells(4).Value) + " " + Trim(GrupBirebirGeciciDersDataGridView.Rows(SiraTut).Cells(5).Value), fontMessage, brushBlack, _
                  MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + 8, MargeTopp)
            If Form42.CheckBox2.Checked = True Then
                If Form42.CheckBox4.Checked = False Then
                    e.Graphics.DrawRectangle(System.Drawing.Pens.Black, MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + DersOgretenetW + 10, MargeTopp - 2, YoklamaetW, 20)
                End If
                e.Graphics.DrawString(Trim(GrupBirebirGeciciDersDataGridView.Rows(SiraTut).Cells(6).Value), fontMessage, brushBlack, _
                     MargeLeftt + DerstarihietW + DersSaatietW + DersKoduetW + DersKonuetW + DersOgretenetW + 10, MargeTopp)
            End If
            SiraTut = SiraTut + 1
            MargeTopp = MargeTopp + 20

        End While
        ' The summary starts only after all lesson rows are out, possibly on the same page as the
        ' last rows.
        If SiraTut > GrupBirebirGeciciDersDataGridView.Rows.Count - 1 Then
            ' BilgiSiraNo 0 means no summary line has been drawn yet, so the heading with the
            ' counts appears once even when the breakdown spans pages.
            If BilgiSiraNo = 0 Then
                MargeTopp = MargeTopp + 8
                ' The heading counts are the row counts of DerslerDataGridView,
                ' GrupDersDataGridView and the combined lesson grid.
                e.Graphics.DrawString("* " + Format(Form42.DateTimePicker1.Text, "Short date") + " - " + Format(Form42.DateTimePicker2.Text, "Short date") + " Arasi Alinan Ders Sayisi (" + DerslerDataGridView.Rows.Count.ToString + " Adet 1-1) + (" + GrupDersDataGridView.Rows.Count.ToString + " Adet Grup) = " + GrupBirebirGeciciDersDataGridView.Rows.Count.ToString + " Tanedir. Dagilimi :", fontMessageBold, brushBlack, _
                    MargeLeftt, MargeTopp)
                MargeTopp = MargeTopp + 20
            End If

            While BilgiSiraNo <= DataGridView5.Rows.Count - 1 And MargeTopp < MargeToppAlt
                ' Each breakdown line totals cells 1 and 2 of DataGridView5 with Val. For cell 0
                ' "matematik", 3 and 2 it reads "5 Ders MATEMATIK (3 Adet 1-1, 2 Adet Grup)".
                e.Graphics.DrawString(CStr(Val(DataGridView5.Rows(BilgiSiraNo).Cells(1).Value) + Val(DataGridView5.Rows(BilgiSiraNo).Cells(2).Value)) + " Ders " + UCase(Trim(DataGridView5.Rows(BilgiSiraNo).Cells(0).Value)) + " (" + CStr(Val(DataGridView5.Rows(BilgiSiraNo).Cells(1).Value)) + " Adet 1-1, " + CStr(Val(DataGridView5.Rows(BilgiSiraNo).Cells(2).Value)) + " Adet Grup)", fontMessage, brushBlack, _
                  MargeLeftt + 10, MargeTopp)
                MargeTopp = MargeTopp + 20
                BilgiSiraNo = BilgiSiraNo + 1
            End While
        End If

        ' If any lessons or summary lines are left for this student, another page follows for the
        ' same student. SayfaNo moves past 1 so the header is not repeated.
        If SiraTut <= GrupBirebirGeciciDersDataGridView.Rows.Count - 1 Or _
            BilgiSiraNo <= DataGridView5.Rows.Count - 1 Then
            e.HasMorePages = True
            MargeTopp = e.MarginBounds.Top
            SayfaNo = SayfaNo + 1

            TumsayfaNo = TumsayfaNo + 1

        Else
            ' The student is finished. The footer with today's date and KurumumuzdaToplam goes 10
            ' and 30 units below the last line.
            MargeTopp = MargeTopp + 5
            e.Graphics.DrawString("* Bu Rapor " & Today.Date & "' Tarihinde Olusturulmus Olup, " + Format(Form42.DateTimePicker1.Text, "Short date") + "-" + Format(Form42.DateTimePicker2.Text, "Short date") + " Arasi Dersleri Icermektedir.", _
                   fontMessageBold, brushBlack, _
                       MargeLeftt, MargeTopp + 10)

            e.Graphics.DrawString(KurumumuzdaToplam, _
                     fontMessageBold, brushBlack, _
                         MargeLeftt, MargeTopp + 30)
            ' Moves to the next student. After the last one, the preview row count becomes the
            ' total page count and the job ends.
            BuyukDongu = BuyukDongu + 1
            If BuyukDongu > OgrenciSayimiz - 1 Then
                PrintPreviewControl1.Rows = TumsayfaNo
                e.HasMorePages = False
                Exit Sub
            End If
            ' Another student follows. The per-student counters return to their starting values so
            ' the next call draws a fresh first page, while TumsayfaNo keeps counting across
            ' students.
            e.HasMorePages = True
            MargeTopp = e.MarginBounds.Top
            SiraTut = 0
            SayfaNo = 1
            TumsayfaNo = TumsayfaNo + 1
            BilgiSiraNo = 0
        End If
        Finally
            fontTitle.Dispose()
            fontMessage.Dispose()
            fontMessageBold.Dispose()
            brushBlack.Dispose()
            brushGray.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The trackbar value is a percentage; 75 gives a zoom of 0.75 and the label "Zoom : %75".
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    ''' <summary>
    ''' Toggles anti-aliasing and regenerates the preview. The counters must be reset first, because
    ''' assigning Document reruns PrintPage from the first student.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        BilgiSiraNo = 0

        SiraTut = 0
        SayfaNo = 1
        TumsayfaNo = 1
        BuyukDongu = 0
        DersAlmayanVarmi = False
        ' Clearing DataGridView2 keeps the skipped-student list from gaining duplicates on each
        ' re-render.
        DataGridView2.Rows.Clear()
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    ''' <summary>
    ''' Copies the skipped students, trimmed, into Form44's grid and shows it modally. Form44's grid
    ''' is cleared first so no stale rows remain; when the list is empty the dialog is not shown.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

        Form44.DataGridView1.Rows.Clear()
        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If
        For I = 0 To DataGridView2.Rows.Count - 1
            Form44.DataGridView1.Rows.Add(Trim(DataGridView2.Rows(I).Cells(0).Value), _
                                          Trim(DataGridView2.Rows(I).Cells(1).Value), _
                                          Trim(DataGridView2.Rows(I).Cells(2).Value), _
                                          Trim(DataGridView2.Rows(I).Cells(3).Value))
        Next
        Form44.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each hover handler switches its button label to one fixed highlight color on enter and back
    ''' to a fixed background on leave. Label10 uses its own pair of colors.
    ''' </summary>
    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
    Private Sub Label12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))

    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))

    End Sub

    Private Sub Label14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.MouseEnter
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.MouseLeave
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = System.Drawing.Color.IndianRed

    End Sub

    Private Sub Label10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = System.Drawing.Color.LightBlue
    End Sub

    Private Sub Form43_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Keeps Label10 at the horizontal middle of the preview; Int truncates, so a width of 801
        ' gives 400.
        Label10.Left = Int(PrintPreviewControl1.Width / 2)

    End Sub

    ''' <summary>
    ''' Rebuilds the preview from the first student after resetting every counter and the skipped
    ''' list.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

        BilgiSiraNo = 0

        SiraTut = 0
        SayfaNo = 1
        TumsayfaNo = 1
        BuyukDongu = 0
        DersAlmayanVarmi = False
        DataGridView2.Rows.Clear()
        PrintPreviewControl1.Document = PrintDocument1

    End Sub

    ''' <summary>
    ''' The counters are reset whatever the dialog result, but the preview is regenerated with the
    ''' new page settings only on OK.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim diresultt As DialogResult

        diresultt = PageSetupDialog1.ShowDialog
        BilgiSiraNo = 0

        SiraTut = 0
        SayfaNo = 1
        TumsayfaNo = 1
        BuyukDongu = 0
        DersAlmayanVarmi = False
        If diresultt = Windows.Forms.DialogResult.OK Then
            DataGridView2.Rows.Clear()
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

    ''' <summary>
    ''' Applies the same resets, then shows the system print dialog; printing starts only on OK.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Dim diresultt As DialogResult
        BilgiSiraNo = 0

        SiraTut = 0
        SayfaNo = 1
        TumsayfaNo = 1
        BuyukDongu = 0
        DersAlmayanVarmi = False
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        diresultt = PrintDialog1.ShowDialog
        If diresultt = Windows.Forms.DialogResult.OK Then
            DataGridView2.Rows.Clear()
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
            PrintDocument1.Print()
        End If


    End Sub

    ''' <summary>
    ''' Prints straight away, without a dialog, after the same resets.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        BilgiSiraNo = 0
        SiraTut = 0
        SayfaNo = 1
        TumsayfaNo = 1
        BuyukDongu = 0
        DersAlmayanVarmi = False
        DataGridView2.Rows.Clear()
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Closes and disposes the form.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Turns mouse-wheel messages that reach the form into vertical scroll messages for the preview
    ''' control, then still passes every message on to the base handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            Dim WheelEtkin As Integer
            ' Shifting left 32 and then arithmetic right 48 keeps bits 16 to 31 of WParam as a
            ' signed value, the wheel delta; WParam &HFF880000 gives -120.
            WheelEtkin = CInt((m.WParam.ToInt64() << 32) >> 48)
            ' The sign of the delta picks which of the two scroll codes is sent, and code 8
            ' follows either one.
            If WheelEtkin < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, 3, IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, 2, IntPtr.Zero)
            End If
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, 8, IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub

End Class
