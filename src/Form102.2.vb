' Weekly timetable screen that lays one group's lessons over a teacher's week and lists the
' group's students with their fees. On load, Label69 is set to this week's Monday, the label
' arrays and the period rows of DataGridView1 are built, and the first group and teacher are
' selected. SeciliGrupBilgiDoldur(True) then lists the students and totals their fees, and calls
' TabloDoldur. TabloDoldur paints the 7-day by N-period grid in passes, each of which may
' overwrite the one before, and records this group's lesson codes in GrupDersKod. Label2 and
' Label218 carry the query keys, and Label69 to Label77 carry the dates. GrupDersiSil and
' BireBirDersSil delete lessons in the database and add a history record for each deletion.
Partial Public Class Form102
    Inherits System.Windows.Forms.Form

    Public Function TabloDoldur()

        ' Returns without touching the grid when no group is listed, so an empty group list leaves
        ' the previous painting in place.
        If GruplarDataGridView.Rows.Count = 0 Then Return 1

        Dim Numara, Ders, SelectColumnCount, Grup As Integer

        ' Loads the closure row for the value in Label2; the loop below reads only the first row
        ' of the result.
        DersKapatmaTableAdapter.OgretmenKapatmalariniBul(Me.Database3DataSet.DersKapatma, Label2.Text)

        ' The period count comes from row 0, cell 0 of Saatler, which is the same value
        ' SaatleriDoldur used to create the grid rows, so Ders - 1 stays within DataGridView1.
        Numara = SaatlerDataGridView.Rows(0).Cells(0).Value

        ' First pass: it resets every slot to empty text and then sets it to closed (Renk1,
        ' "Dolu") or open (no colour, "Bos"). The later passes and Ogrenci_Dolu_Bos_Doldur depend
        ' on exactly these tooltip texts and on Renk1.
        For SelectColumnCount = 1 To 7
            For Ders = 1 To Numara
                DataGridView1.Rows(Ders - 1).Cells(SelectColumnCount - 1).Value = String.Empty
                ' Each day takes a block of 20 cells, and the period is the offset within that
                ' block. For example, day 3 (SelectColumnCount 3), period 5 reads cell 5 + 20*2 =
                ' 45. Cell 0 is not a slot.
                If DersKapatmaDataGridView.Rows(0).Cells(Ders + (20 * (SelectColumnCount - 1))).Value = "k" Then
                    DataGridView1.Rows(Ders - 1).Cells(SelectColumnCount - 1).Style.BackColor = Renk1
                    DataGridView1.Rows(Ders - 1).Cells(SelectColumnCount - 1).ToolTipText = "Dolu"
                Else
                    DataGridView1.Rows(Ders - 1).Cells(SelectColumnCount - 1).Style.BackColor = Color.Empty
                    DataGridView1.Rows(Ders - 1).Cells(SelectColumnCount - 1).ToolTipText = "Bos"
                End If
            Next
        Next

        Dim GenelGecen, YuvarlakSayi As Integer

        ' GenelGecen equals the period count, because SaatleriDoldur turned off the new-row line.
        ' It is used below to skip records whose period number is higher than the grid has rows.
        GenelGecen = DataGridView1.Rows.Count

        ' Second pass: it fetches the 1-1 lessons for the value in Label2 from Monday (Label69) to
        ' Sunday (Label77). Each record whose date matches a day column is painted red in that
        ' day's cell of its period row.
        DerslerTableAdapter.IkiTarihArasiVerilenDersler(Me.Database3DataSet.Dersler, Trim(Label2.Text), CDate(Format(Label69.Text, "Short date")), CDate(Format(Label77.Text, "Short date")))
        Ders = DerslerDataGridView.Rows.Count
        Dim degerim As Date

        If Ders > 0 Then

            For SelectColumnCount = 0 To Ders - 1
                ' Cell 0 of a Dersler row is taken as the lesson date and cell 8 as its 1-based
                ' period number.
                degerim = DerslerDataGridView.Rows(SelectColumnCount).Cells(0).Value
                YuvarlakSayi = DerslerDataGridView.Rows(SelectColumnCount).Cells(8).Value


                ' The dates are compared as short-date text. One record matches at most one of the
                ' seven labels, because they hold seven consecutive days.
                If Format(degerim, "Short date") = Format(Label69.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(0).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(0).ToolTipText = "Ogretmenin 1-1 Dersi Var"

                End If

                If Format(degerim, "Short date") = Format(Label70.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(1).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(1).ToolTipText = "Ogretmenin 1-1 Dersi Var"

                End If

                If Format(degerim, "Short date") = Format(Label72.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(2).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(2).ToolTipText = "Ogretmenin 1-1 Dersi Var"

                End If


                If Format(degerim, "Short date") = Format(Label74.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(3).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(3).ToolTipText = "Ogretmenin 1-1 Dersi Var"

                End If


                If Format(degerim, "Short date") = Format(Label75.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(4).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(4).ToolTipText = "Ogretmenin 1-1 Dersi Var"

                End If


                If Format(degerim, "Short date") = Format(Label76.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(5).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(5).ToolTipText = "Ogretmenin 1-1 Dersi Var"

                End If


                If Format(degerim, "Short date") = Format(Label77.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(6).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(6).ToolTipText = "Ogretmenin 1-1 Dersi Var"

                End If

            Next
        End If '     (Ders > 0 )

        ' Third pass: the teacher's group lessons in the same week are painted red with their own
        ' tooltip. Here cell 1 is the date and cell 3 is the period.
        GrupDersOgretmenTableAdapter.IkiTarihArasiOgretmenDersleri(Me.Database3DataSet.GrupDersOgretmen, CDate(Format(Label69.Text, "Short date")), CDate(Format(Label77.Text, "Short date")), Trim(Label2.Text))
        Ders = GrupDersOgretmenDataGridView.Rows.Count

        If Ders > 0 Then

            For SelectColumnCount = 0 To Ders - 1
                degerim = GrupDersOgretmenDataGridView.Rows(SelectColumnCount).Cells(1).Value
                YuvarlakSayi = GrupDersOgretmenDataGridView.Rows(SelectColumnCount).Cells(3).Value


                If Format(degerim, "Short date") = Format(Label69.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(0).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(0).ToolTipText = "Ogretmenin Baska Grup Dersi Var"

                End If

                If Format(degerim, "Short date") = Format(Label70.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(1).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(1).ToolTipText = "Ogretmenin Baska Grup Dersi Var"

                End If

                If Format(degerim, "Short date") = Format(Label72.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(2).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(2).ToolTipText = "Ogretmenin Baska Grup Dersi Var"

                End If


                If Format(degerim, "Short date") = Format(Label74.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(3).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(3).ToolTipText = "Ogretmenin Baska Grup Dersi Var"

                End If


                If Format(degerim, "Short date") = Format(Label75.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(4).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(4).ToolTipText = "Ogretmenin Baska Grup Dersi Var"

                End If


                If Format(degerim, "Short date") = Format(Label76.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(5).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(5).ToolTipText = "Ogretmenin Baska Grup Dersi Var"

                End If


                If Format(degerim, "Short date") = Format(Label77.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(6).Style.BackColor = Kirmizi
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(6).ToolTipText = "Ogretmenin Baska Grup Dersi Var"

                End If


            Next
        End If '     (Ders > 0 )

        ' This clears the 20 by 7 code table before this group's lessons are written into it, so
        ' codes from a group selected earlier do not remain.
        ArrayTemizleOgrenciGrup()

        ' Fourth pass: the lessons of the group whose code is in Label218 are written last. They
        ' overwrite any red or closure colour with RenkNot and put the group code into the cell
        ' text.
        GrupDersOgretmenTableAdapter.IkiTarihArasiGrupDersleri(Me.Database3DataSet.GrupDersOgretmen, CDate(Format(Label69.Text, "Short date")), CDate(Format(Label77.Text, "Short date")), Trim(Label218.Text))
        Grup = GrupDersOgretmenDataGridView.Rows.Count

        If Grup > 0 Then

            For SelectColumnCount = 0 To Grup - 1

                YuvarlakSayi = GrupDersOgretmenDataGridView.Rows(SelectColumnCount).Cells(3).Value
                ' Cell 4 supplies the group code shown in the cell, and cell 0 supplies the lesson
                ' code stored in GrupDersKod. The tooltip joins the group code with cells 9 and
                ' 10.
                Dim GrupKodu As String = GrupDersOgretmenDataGridView.Rows(SelectColumnCount).Cells(4).Value
                Dim Kodu As String = GrupDersOgretmenDataGridView.Rows(SelectColumnCount).Cells(0).Value

                degerim = GrupDersOgretmenDataGridView.Rows(SelectColumnCount).Cells(1).Value

                Dim Ders122 As String = GrupDersOgretmenDataGridView.Rows(SelectColumnCount).Cells(9).Value & " " & GrupDersOgretmenDataGridView.Rows(SelectColumnCount).Cells(10).Value

                If Format(degerim, "Short date") = Format(Label69.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(0).Style.BackColor = RenkNot
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(0).Value = Trim(GrupKodu)
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(0).ToolTipText = GrupKodu & " - " & Trim(Ders122)
                    ' GrupDersKod is indexed from 1 by period and day, while the grid is indexed
                    ' from 0. For example, period 3 on Wednesday is grid cell (2, 2) and
                    ' GrupDersKod(3, 3).
                    GrupDersKod(YuvarlakSayi, 1) = Trim(Kodu)

                End If

                If Format(degerim, "Short date") = Format(Label70.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(1).Style.BackColor = RenkNot
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(1).Value = Trim(GrupKodu)
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(1).ToolTipText = GrupKodu & " - " & Trim(Ders122)
                    GrupDersKod(YuvarlakSayi, 2) = Trim(Kodu)

                End If

                If Format(degerim, "Short date") = Format(Label72.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(2).Style.BackColor = RenkNot
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(2).Value = Trim(GrupKodu)
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(2).ToolTipText = GrupKodu & " - " & Trim(Ders122)
                    GrupDersKod(YuvarlakSayi, 3) = Trim(Kodu)

                End If


                If Format(degerim, "Short date") = Format(Label74.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(3).Style.BackColor = RenkNot
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(3).Value = Trim(GrupKodu)
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(3).ToolTipText = GrupKodu & " - " & Trim(Ders122)
                    GrupDersKod(YuvarlakSayi, 4) = Trim(Kodu)

                End If


                If Format(degerim, "Short date") = Format(Label75.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(4).Style.BackColor = RenkNot
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(4).Value = Trim(GrupKodu)
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(4).ToolTipText = GrupKodu & " - " & Trim(Ders122)
                    GrupDersKod(YuvarlakSayi, 5) = Trim(Kodu)

                End If


                If Format(degerim, "Short date") = Format(Label76.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(5).Style.BackColor = RenkNot
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(5).Value = Trim(GrupKodu)
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(5).ToolTipText = GrupKodu & " - " & Trim(Ders122)
                    GrupDersKod(YuvarlakSayi, 6) = Trim(Kodu)

                End If


                If Format(degerim, "Short date") = Format(Label77.Text, "Short date") And YuvarlakSayi <= GenelGecen Then

                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(6).Style.BackColor = RenkNot
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(6).Value = Trim(GrupKodu)
                    DataGridView1.Rows(YuvarlakSayi - 1).Cells(6).ToolTipText = GrupKodu & " - " & Trim(Ders122)
                    GrupDersKod(YuvarlakSayi, 7) = Trim(Kodu)

                End If


            Next
        End If '     (Grup > 0 )

        ' Student closures are applied last. Because cells painted by the lesson passes no longer
        ' say "Bos" or carry Renk1, those cells keep their lesson colour.
        Ogrenci_Dolu_Bos_Doldur()
        ' Under Mono a cell's new colour is drawn only when the grid is drawn again.
        DataGridView1.Invalidate()

        Return 1

    End Function


    ''' <summary>
    ''' The two labels are reset before the early return, so with no groups listed the screen shows
    ''' zero students and a zero total. TabloDolsunMu lets a caller refresh the list without
    ''' repainting the week grid.
    ''' </summary>
    Public Function SeciliGrupBilgiDoldur(ByVal TabloDolsunMu As Boolean)

        Label214.Text = ""
        Label221.Text = "Derse Katilacak Ogrenci Sayisi : 0"
        Label17.Text = "Ogrencilerin Odeyecegi Toplam Ucret : 0,00 ₺"

        If GruplarDataGridView.Rows.Count = 0 Then Return 1

        ' The current group row gives a display value (cell 0) and the code in cell 1. The code is
        ' kept in the hidden Label218 and used as the key by TabloDoldur.
        Label214.Text = Trim(GruplarDataGridView.CurrentRow.Cells(0).Value)
        Label218.Text = Trim(GruplarDataGridView.CurrentRow.Cells(1).Value)

        DataGridView3.Rows.Clear()

        ' Loads the students assigned to the selected group; each row of the result becomes a row
        ' of DataGridView3 below.
        GrupAtamaTableAdapter.GrupKodunaGoreBul(Me.Database3DataSet.GrupAtama, Trim(Label218.Text))

        Dim ucret, ucret2 As Decimal
        ucret = 0
        ucret2 = 0

        Dim Genelucret, SecildimGrupUcreti As Decimal
        Genelucret = 0
        SecildimGrupUcreti = 0
        Dim Grup As Integer

        If GrupAtamaDataGridView.Rows.Count > 0 Then

            ' The fee row for the value in Label2 supplies two amounts: ucret from cell 3 is the
            ' default fee per student, and ucret2 from cell 4 is the starting value for the fee
            ' box. If no row exists, both stay 0.
            MuhOgretmenUcretleriTableAdapter.FillBy(Me.Database3DataSet.MuhOgretmenUcretleri, Trim(Label2.Text))

            If MuhOgretmenUcretleriDataGridView.Rows.Count > 0 Then
                ucret = MuhOgretmenUcretleriDataGridView.Rows(0).Cells(3).Value
                ucret2 = MuhOgretmenUcretleriDataGridView.Rows(0).Cells(4).Value

                ' A remembered fee for this group, the current teacher row and ComboBox2.Text
                ' replaces ucret2. This needs OgretmenlerDataGridView to have a current row.
                UcretHatirlaGrupOgretmenTableAdapter.EslesmeBul2(Me.Database1DataSet.UcretHatirlaGrupOgretmen, Trim(Label218.Text), Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value), Trim(ComboBox2.Text))

                If UcretHatirlaGrupOgretmenDataGridView.Rows.Count > 0 Then
                    ucret2 = UcretHatirlaGrupOgretmenDataGridView.Rows(0).Cells(2).Value
                End If
                TextBox1.Text = Int(ucret2)

                ' The amount is split into a whole part in TextBox1 and hundredths as the
                ' ComboBox1 index. For example, ucret2 = 150.25 gives TextBox1 "150" and inccc =
                ' 15025 - 15000 = 25.
                Dim inccc As Integer = ((ucret2 * 100) - (CDbl(TextBox1.Text) * 100))
                ComboBox1.SelectedIndex = Int(inccc)
            End If

            For Grup = 0 To GrupAtamaDataGridView.Rows.Count - 1

                ' A fee remembered for this student, teacher and ComboBox2.Text is used when one
                ' exists; otherwise the default ucret is used. For example, with three students, a
                ' default of 100 and one remembered fee of 80, Genelucret ends at 280.00.
                UcretHatirlaGrupTableAdapter.UcretBul2(Me.Database1DataSet.UcretHatirlaGrup, Trim(GrupAtamaDataGridView.Rows(Grup).Cells(0).Value), Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value), Trim(ComboBox2.Text))
                If UcretHatirlaGrupDataGridView.Rows.Count > 0 Then
                    SecildimGrupUcreti = UcretHatirlaGrupDataGridView.Rows(0).Cells(2).Value
                Else
                    SecildimGrupUcreti = ucret
                End If

                Genelucret = Genelucret + SecildimGrupUcreti

                ' The row gets eleven values: cells 0, 1, 2 and 4 of the assignment, six empty
                ' columns, and the formatted fee in the last column. Ogrenci_Dolu_Bos_Doldur later
                ' matches students by the first value.
                DataGridView3.Rows.Add(Trim(GrupAtamaDataGridView.Rows(Grup).Cells(0).Value), Trim(GrupAtamaDataGridView.Rows(Grup).Cells(1).Value), Trim(GrupAtamaDataGridView.Rows(Grup).Cells(2).Value), Trim(GrupAtamaDataGridView.Rows(Grup).Cells(4).Value), "", "", "", "", "", "", Format(SecildimGrupUcreti, "#,##0.00"))

            Next


        End If

        ' The count is taken from the grid rows just added, so it is 0 when the group has no
        ' assigned students.
        Label221.Text = "Derse Katilacak Ogrenci Sayisi : " & DataGridView3.Rows.Count
        Label17.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(Genelucret, "#,##0.00") & " ₺"


        If TabloDolsunMu = True Then
            TabloDoldur()
        End If


        Return 1

    End Function


    Private Sub Form102_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The title and bottom bars are laid out first, from the form's designed size.
        Giydir()

        ' Student closures are loaded once here. Ogrenci_Dolu_Bos_Doldur reads this table on every
        ' repaint and does not reload it.
        Me.DersKapatmaOgrTableAdapter.Fill(Me.Database3DataSet.DersKapatmaOgr)

        Dim ccc As Integer
        Me.Icon = My.Resources.MLogo

        Label218.Visible = False
        BeklePanel.Visible = False

        ' These columns of the student list stay in the grid as data but are hidden from view.
        DataGridView3.Columns("Column1").Visible = False
        DataGridView3.Columns("Column4").Visible = False
        DataGridView3.Columns("Column8").Visible = False
        DataGridView3.Columns("Column9").Visible = False
        DataGridView3.Columns("Column10").Visible = False

        DataGridView3.Columns("Column11").Visible = False
        DataGridView3.Columns("Column12").Visible = False
        DataGridView3.Columns("Column13").Visible = False

        ' Acilismi stays True while the initial selection and fill below run, and is cleared after
        ' them.
        Acilismi = True
        CheckBox1.Checked = True
        ComboDegistimi = True
        CKontrol = True


        ' Sets the highlight colour used for selected cells of the week grid.
        DataGridView1.DefaultCellStyle.SelectionBackColor = RenkDgv1

        ' The label arrays must exist before SaatleriDoldur and TarihBoxDoldur run, because both
        ' write through them.
        LabelleriArrayYapOgr()

        ' Saatler must be filled before SaatleriDoldur and the loop below read the period count
        ' from its first row.
        SaatlerTableAdapter.Fill(Me.Database3DataSet.Saatler)
        BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        SaatleriDoldur()

        ' Label69 is moved back to the Monday of the current week. For example, a Thursday
        ' subtracts 3 days and a Sunday subtracts 6, so the shown week runs Monday to Sunday.
        If Today.DayOfWeek = DayOfWeek.Monday Then
            Label69.Text = Today.Date
        End If

        If Today.DayOfWeek = DayOfWeek.Tuesday Then
            Label69.Text = DateAdd(DateInterval.Day, -1, Today.Date)
        End If

        If Today.DayOfWeek = DayOfWeek.Wednesday Then
            Label69.Text = DateAdd(DateInterval.Day, -2, Today.Date)
        End If

        If Today.DayOfWeek = DayOfWeek.Thursday Then
            Label69.Text = DateAdd(DateInterval.Day, -3, Today.Date)
        End If

        If Today.DayOfWeek = DayOfWeek.Friday Then
            Label69.Text = DateAdd(DateInterval.Day, -4, Today.Date)
        End If

        If Today.DayOfWeek = DayOfWeek.Saturday Then
            Label69.Text = DateAdd(DateInterval.Day, -5, Today.Date)
        End If

        If Today.DayOfWeek = DayOfWeek.Sunday Then
            Label69.Text = DateAdd(DateInterval.Day, -6, Today.Date)
        End If

        TarihBoxDoldur()

        Dim a As Integer
        ' Only as many time labels as there are periods are made visible. Like the arrays, this
        ' needs a count of 20 or less.
        Dim Numara As Integer = SaatlerDataGridView.Rows(0).Cells(0).Value

        For a = 0 To Numara - 1
            HficiLabelOgr(a).Visible = True
            HfsonuLabelOgr(a).Visible = True
        Next

        GruplarTableAdapter.Fill(Me.Database3DataSet.Gruplar)
        OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)

        DataGridView3.Columns("Column4").Visible = False

        ' This needs at least one group and one teacher row; Rows(0) fails on an empty table.
        GruplarDataGridView.Rows(0).Selected = True
        OgretmenlerDataGridView.Rows(0).Selected = True

        ' The teacher's lessons are filled before the group info, so SeciliGrupBilgiDoldur(True)
        ' can then paint the week grid from a complete selection.
        OgretmenDersleriniDoldur()
        SeciliGrupBilgiDoldur(True)

        Acilismi = False


        ' Clears the selection highlight that the grid puts on its first cell by default.
        DataGridView1.CurrentCell.Selected = False

        ' varsayılan satir renklerini değiştirmek için
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        GruplarDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        GruplarDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        OgretmenlerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgretmenlerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)



        ' Each topic name becomes an autocomplete suggestion for TextBox25, after trimming.
        KonularTableAdapter.Fill(Me.Database2DataSet.Konular)

        If KonularDataGridView.Rows.Count > 0 Then

            For ccc = 0 To KonularDataGridView.Rows.Count - 1
                TextBox25.AutoCompleteCustomSource.Add(Trim(KonularDataGridView.Rows(ccc).Cells(0).Value))
            Next

        End If


        ' Each label is re-parented onto its picture box at (0, 0), so its position is measured
        ' from the image and not from the form.
        Label14.Parent = PictureBox18
        Label14.Left = 0
        Label14.Top = 0

        Label20.Parent = PictureBox22
        Label20.Left = 0
        Label20.Top = 0


        Label5.Parent = PictureBox9
        Label5.Left = 0
        Label5.Top = 0
    End Sub

    Private Sub Form102_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel rectangles, the second inset by one pixel, give the borderless form
        ' a two-pixel grey frame.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1) ' Me menu bar dahil formu kapsar
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3) ' Me menu bar dahil formu kapsar

    End Sub

    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        ' The hover colour is set on entry only; this handler does not restore it.
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Dim CKontrol As Boolean

    ''' <summary>
    ''' Lays out the custom title bar and bottom bar from the form's current Width and Height.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The title's middle part stretches with the form, and the right part starts where the
        ' middle ends. For example, Width 800 gives a middle width of 655, a right part at 697,
        ' Kapat at 760 and Soru at 743.
        Baslik_Orta.Width = Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Width - 40
        Soru.Top = 6
        Soru.Left = Width - 57
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' The bottom bar is pinned 25 pixels above the lower edge, so this must be called again if
        ' Height changes.
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Index i of each time array is period i + 1, and index k of the date and day arrays is day
    ''' column k. The designer numbers do not follow that order, so the mapping is kept here by
    ''' hand.
    ''' </summary>
    Public Function LabelleriArrayYapOgr()
        'labelleri arraye doldurup fonksiyon ile dolduracağımız için.
        HficiLabelOgr(0) = Label91
        HficiLabelOgr(1) = Label93
        HficiLabelOgr(2) = Label95
        HficiLabelOgr(3) = Label97
        HficiLabelOgr(4) = Label99
        HficiLabelOgr(5) = Label101
        HficiLabelOgr(6) = Label103
        HficiLabelOgr(7) = Label105
        HficiLabelOgr(8) = Label107
        HficiLabelOgr(9) = Label109
        HficiLabelOgr(10) = Label111
        HficiLabelOgr(11) = Label113
        HficiLabelOgr(12) = Label115
        HficiLabelOgr(13) = Label117
        HficiLabelOgr(14) = Label119
        HficiLabelOgr(15) = Label121
        HficiLabelOgr(16) = Label122
        HficiLabelOgr(17) = Label120
        HficiLabelOgr(18) = Label118
        HficiLabelOgr(19) = Label116
        'H sonuLabel* fonksiyon ile doldurduğumuz için
        HfsonuLabelOgr(0) = Label114
        HfsonuLabelOgr(1) = Label112
        HfsonuLabelOgr(2) = Label110
        HfsonuLabelOgr(3) = Label108
        HfsonuLabelOgr(4) = Label106
        HfsonuLabelOgr(5) = Label104
        HfsonuLabelOgr(6) = Label102
        HfsonuLabelOgr(7) = Label100
        HfsonuLabelOgr(8) = Label98
        HfsonuLabelOgr(9) = Label96
        HfsonuLabelOgr(10) = Label94
        HfsonuLabelOgr(11) = Label92
        HfsonuLabelOgr(12) = Label90
        HfsonuLabelOgr(13) = Label88
        HfsonuLabelOgr(14) = Label86
        HfsonuLabelOgr(15) = Label84
        HfsonuLabelOgr(16) = Label82
        HfsonuLabelOgr(17) = Label80
        HfsonuLabelOgr(18) = Label73
        HfsonuLabelOgr(19) = Label71
        'tarihlabeli arraye doldur
        TarihLabelOgr(0) = Label69
        TarihLabelOgr(1) = Label70
        TarihLabelOgr(2) = Label72
        TarihLabelOgr(3) = Label74
        TarihLabelOgr(4) = Label75
        TarihLabelOgr(5) = Label76
        TarihLabelOgr(6) = Label77
        'gunlabeli arraye doldur
        GunLabelOgr(0) = Label78
        GunLabelOgr(1) = Label79
        GunLabelOgr(2) = Label81
        GunLabelOgr(3) = Label83
        GunLabelOgr(4) = Label85
        GunLabelOgr(5) = Label87
        GunLabelOgr(6) = Label89
        Return 1
    End Function

    ''' <summary>
    ''' Label69 holds the Monday of the shown week; the other six day labels follow it. The
    ''' "Bugun" marker (Label1) is shown over the column whose date is today, at Left 41 + 64*k.
    ''' </summary>
    Public Function TarihBoxDoldur()
        ' The marker is hidden first and shown again only if one of the seven dates is today. In a
        ' past or future week it stays hidden.
        Label1.Visible = False
        ' All six dates are derived from Label69, so Label69 must hold text that CDate can read.
        Label70.Text = DateAdd(DateInterval.Day, 1, CDate(Label69.Text))
        Label72.Text = DateAdd(DateInterval.Day, 2, CDate(Label69.Text))
        Label74.Text = DateAdd(DateInterval.Day, 3, CDate(Label69.Text))
        Label75.Text = DateAdd(DateInterval.Day, 4, CDate(Label69.Text))
        Label76.Text = DateAdd(DateInterval.Day, 5, CDate(Label69.Text))
        Label77.Text = DateAdd(DateInterval.Day, 6, CDate(Label69.Text))
        Dim k As Integer
        For k = 0 To 6
            If CDate(TarihLabelOgr(k).Text) = Today.Date Then
                Label1.Visible = True
                ' The marker is placed over column k, with columns 64 pixels apart. For example,
                ' Thursday (k = 3) puts it at 41 + 192 = 233.
                Label1.Left = 41 + 64 * k
            End If
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Row 0, cell 0 of Saatler holds the period count; cells 1 to that count hold the start
    ''' times (row 0) and end times (row 1) shown beside the week grid. The grid gets one real row
    ''' per period: its new-row line would not keep the lesson text written into it.
    ''' </summary>
    Public Function SaatleriDoldur()
        Dim Sat As Integer
        Sat = SaatlerDataGridView.Rows(0).Cells(0).Value
        ' Rows.Add(Sat) adds Sat empty rows in one call, so with 8 periods the grid gets rows 0 to
        ' 7. This must run only once, or the rows are doubled.
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.Rows.Add(Sat)

        Dim i As Integer
        ' The count must not exceed 20, the size of the time label arrays and of the 20-slot day
        ' blocks read elsewhere.
        For i = 1 To Sat
            HficiLabelOgr(i - 1).Text = SaatlerDataGridView.Rows(0).Cells(i).Value
            HfsonuLabelOgr(i - 1).Text = SaatlerDataGridView.Rows(1).Cells(i).Value
            ' At 8.25 pt the time is taller than its caption and Mono draws none of it.
            HficiLabelOgr(i - 1).Font = New Font(HficiLabelOgr(i - 1).Font.FontFamily, 7)
            ' Both labels share the one font object created for the start-time label.
            HfsonuLabelOgr(i - 1).Font = HficiLabelOgr(i - 1).Font
            DataGridView1.Rows(i - 1).Height = 14
        Next
        Return 1
    End Function

    ''' <summary>
    ''' GrupDersKod is indexed from 1 by period (1 to 20) and day (1 to 7); an empty string marks
    ''' a slot without this group's lesson.
    ''' </summary>
    Public Function ArrayTemizleOgrenciGrup()
        Dim i As Integer
        Dim j As Integer
        ' The bounds 20 and 7 match the 20 periods per day and the 7 day columns written in
        ' TabloDoldur.
        For j = 1 To 20
            For i = 1 To 7
                GrupDersKod(j, i) = ""
            Next
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Paints the hours in which a student of the lesson list (DataGridView3) is closed to
    ''' lessons: yellow where only students are closed, turquoise where the teacher is closed too.
    ''' The closures come from DersKapatmaOgr, filled when the form loads.
    ''' </summary>
    Public Function Ogrenci_Dolu_Bos_Doldur()
        ' The period count below is read from the first Saatler row, so this returns early when
        ' that table or the student list is empty.
        If DataGridView3.Rows.Count = 0 Or SaatlerDataGridView.Rows.Count = 0 Then Return 1
        Dim Numara As Integer = SaatlerDataGridView.Rows(0).Cells(0).Value
        Dim Ogr, Kapatma, Gun, Saat As Integer
        ' Every student is compared with every closure row on the first column. A student with
        ' several closure rows has each of them applied.
        For Ogr = 0 To DataGridView3.Rows.Count - 1
            For Kapatma = 0 To DersKapatmaOgrDataGridView.Rows.Count - 1
                If Trim(DersKapatmaOgrDataGridView.Rows(Kapatma).Cells(0).Value) = Trim(DataGridView3.Rows(Ogr).Cells(0).Value) Then
                    For Gun = 1 To 7
                        For Saat = 1 To Numara
                            ' The same 20-slot day layout as the teacher closures is used. For
                            ' example, day 2, period 3 reads cell 23.
                            If Saat <= DataGridView1.Rows.Count And DersKapatmaOgrDataGridView.Rows(Kapatma).Cells(Saat + (20 * (Gun - 1))).Value = "k" Then
                                ' Only open slots become yellow and "Dolu", so a second student
                                ' closed in the same hour changes nothing. A slot already closed
                                ' for the teacher (Renk1) turns turquoise once and then matches
                                ' neither branch.
                                If DataGridView1.Rows(Saat - 1).Cells(Gun - 1).ToolTipText = "Bos" Then
                                    DataGridView1.Rows(Saat - 1).Cells(Gun - 1).Style.BackColor = Sari
                                    DataGridView1.Rows(Saat - 1).Cells(Gun - 1).ToolTipText = "Dolu"
                                ElseIf DataGridView1.Rows(Saat - 1).Cells(Gun - 1).Style.BackColor = Renk1 Then
                                    DataGridView1.Rows(Saat - 1).Cells(Gun - 1).Style.BackColor = Turkuaz
                                End If
                            End If
                        Next
                    Next
                End If
            Next
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Shortens a topic name to about 30 characters: each word gets an equal share, and a longer
    ''' word keeps share - 1 letters plus a period.
    ''' </summary>
    Public Function Kisaltmaca(ByVal Metin As String) As String
        Dim b As String
        Dim c() As String
        Dim d As Integer
        Dim e As Integer = -1
        ' Separators become spaces, and brackets and ampersands become separate words, so they
        ' count toward the share. Commas, periods and semicolons that end up on their own are then
        ' dropped.
        b = Metin.Replace("-", " ")
        b = b.Replace("\", " ")
        b = b.Replace("/", " ")
        b = b.Replace(")", " ) ")
        b = b.Replace("(", " ( ")
        b = b.Replace("&", " & ")
        c = Split(b, " ")
        Dim f, g As Integer
        ' Non-empty words are packed to the front of the same array, and e ends as the index of
        ' the last one kept.
        For f = 0 To c.Length - 1
            If c(f) <> "" And c(f) <> "," And c(f) <> "." And c(f) <> ";" Then
                e = e + 1
                c(e) = c(f)
            End If
        Next
        ' With no words left, e is -1 and the array becomes empty, which takes the d = 30 branch.
        ReDim Preserve c(e)
        If c.Length = 0 Then
            d = 30
        Else
            ' The 30 characters are split evenly with a floor of 4. For example, 5 words give 6
            ' each, while 8 words would give 3 and are raised to 4.
            d = Int(30 / c.Length)
        End If
        If d < 4 Then
            d = 4
        End If
        Dim Kisa As String = ""
        For g = 0 To c.Length - 1
            ' A word longer than the share keeps d - 1 letters plus ". ". For example, "Matematik
            ' - Geometri (Temel)" becomes "Matem. Geome. ( Temel )".
            If Len(c(g)) > d Then
                c(g) = Mid(c(g), 1, d - 1)
                c(g) = c(g) & ". "
            End If
            ' Trimming after each join removes the leading space and the space after a final
            ' period, so words are separated by single spaces.
            Kisa = Trim(Kisa & " " & c(g))
        Next
        Return Kisa
    End Function

    ''' <summary>
    ''' Current time as zero-padded "HH:mm" for the history records.
    ''' </summary>
    Private Function SaatMetni() As String
        Return Format(Now, "HH:mm")
    End Function

    ''' <summary>
    ''' Removes the student from an earlier group lesson (by its lesson code), gives the student's
    ''' group lesson credit back and records it in the student's history.
    ''' </summary>
    Public Function GrupDersiSil(ByVal OgrenciNo As String, ByVal DersKodu As String, ByVal Adi As String, ByVal Soyadi As String) As Boolean
        Dim Silinen As Integer
        Dim Baglanti As System.Data.SqlServerCe.SqlCeConnection = GrupDersTableAdapter.Connection
        ' The adapter's own connection is reused and opened only if it is not already open. The
        ' Finally block closes it even when a delete fails.
        If Baglanti.State <> ConnectionState.Open Then Baglanti.Open()
        Try
            Dim Komut As New System.Data.SqlServerCe.SqlCeCommand("DELETE FROM GrupDers WHERE DersKodu = @DersKodu AND OgrenciNo = @OgrenciNo", Baglanti)
            Komut.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter() With {.ParameterName = "@DersKodu", .Value = Trim(DersKodu)})
            Komut.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter() With {.ParameterName = "@OgrenciNo", .Value = Trim(OgrenciNo)})
            ' Only the first delete's row count is kept, so the result depends on whether a
            ' GrupDers row existed. The GrupDersOgrenci rows are removed either way.
            Silinen = Komut.ExecuteNonQuery()
            Komut = New System.Data.SqlServerCe.SqlCeCommand("DELETE FROM GrupDersOgrenci WHERE DersKodu = @DersKodu AND OgrenciNo = @OgrenciNo", Baglanti)
            Komut.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter() With {.ParameterName = "@DersKodu", .Value = Trim(DersKodu)})
            Komut.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter() With {.ParameterName = "@OgrenciNo", .Value = Trim(OgrenciNo)})
            Komut.ExecuteNonQuery()
        Finally
            Baglanti.Close()
        End Try
        ' When nothing was deleted, the credit is not changed and no history record is written.
        If Silinen = 0 Then Return False
        Me.OgrencilerTableAdapter.GrupDersVersSil(1, Trim(OgrenciNo))
        Me.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(OgrenciNo), Trim(Adi), Trim(Soyadi), "Ders Silme", Format(Today.Date, "Short Date"), SaatMetni(), "GRUP DERSTEN CIKARILDI. (Ders Kodu: " & Trim(DersKodu) & ")", Trim(Form5.Kullanici))
        Return True
    End Function

    ''' <summary>
    ''' Deletes one 1-1 lesson, identified by date, student, teacher and time slot, moves the
    ''' teacher's receivable onto the lessons still left in that slot (as Form54 does) and records
    ''' the deletion in the student's history.
    ''' </summary>
    Public Function BireBirDersSil(ByVal Tarih As Date, ByVal OgrenciNo As String, ByVal OgretmenNo As String, ByVal SaatNo As Integer, ByVal Adi As String, ByVal Soyadi As String) As Boolean
        Dim DegisenAlacak As Decimal
        Dim SaatAlacak As Decimal
        Dim J As Integer

        ' Bilgiler is reloaded so that the setting checked below reflects the current data.
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)

        Dgv.Rows.Clear()
        ' Before the deletion, the amount in cell 7 of the last row in this teacher's slot with a
        ' positive value is kept. For example, rows holding 0, 250 and 0 give 250.
        MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Database3DataSet.MuhDersOgretmen, Trim(OgretmenNo), Format(Tarih, "Short date"), SaatNo)
        DegisenAlacak = 0
        If MuhDersOgretmenBindingSource.Count > 0 Then
            For J = 0 To MuhDersOgretmenBindingSource.Count - 1
                SaatAlacak = MuhDersOgretmenDataGridView.Rows(J).Cells(7).Value
                If SaatAlacak > 0 Then
                    DegisenAlacak = SaatAlacak
                End If
            Next
        End If

        ' The lesson is removed from the lesson table and from both accounting tables, each
        ' matched by date, student, teacher and period.
        DerslerTableAdapter.DerslerTablosundanDersiTemizle(Format(Tarih, "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)
        MuhDersOgrenciTableAdapter.DersSilme(Format(Tarih, "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)
        MuhDersOgretmenTableAdapter.DersSilme(Format(Tarih, "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)

        OgretmenlerTableAdapter.QueryOgretmendenDersSil(Trim(OgretmenNo))
        OgrencilerTableAdapter.QueryOgrenciyiDerstenSil(Trim(OgrenciNo))

        Me.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(OgrenciNo), Trim(Adi), Trim(Soyadi), "Ders Silme", Format(Today.Date, "Short Date"), SaatMetni(), "1-1 DERS SILINDI. (Tarih: " & Format(Tarih, "Short date") & ", Saat No: " & SaatNo & ")", Trim(Form5.Kullanici))

        ' The slot is read again after the deletion. If no lesson is left, there is nothing to
        ' move the amount onto, and the method ends here.
        MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Database3DataSet.MuhDersOgretmen, Trim(OgretmenNo), Format(Tarih, "Short date"), SaatNo)
        If MuhDersOgretmenDataGridView.Rows.Count > 0 Then
            For J = 0 To MuhDersOgretmenDataGridView.Rows.Count - 1
                Dgv.Rows.Add(MuhDersOgretmenDataGridView.Rows(J).Cells(0).Value, MuhDersOgretmenDataGridView.Rows(J).Cells(7).Value)
            Next
        Else
            Return True
        End If

        ' The setting is read from row 7 of Bilgiler. For "Muh2", the first remaining lesson gets
        ' the saved amount and every other lesson is set to 0.00, so the slot still carries the
        ' amount once. For example, with two lessons left, they hold 250.00 and 0.00.
        If Trim(BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh2" Then
            For J = 0 To Dgv.Rows.Count - 1
                If J = 0 Then
                    MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(DegisenAlacak, "#,##0.00"), Format(Tarih, "Short date"), Trim(Dgv.Rows(J).Cells(0).Value), Trim(OgretmenNo), SaatNo)
                Else
                    MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(0, "#,##0.00"), Format(Tarih, "Short date"), Trim(Dgv.Rows(J).Cells(0).Value), Trim(OgretmenNo), SaatNo)
                End If
            Next
        End If
        Return True
    End Function

End Class
