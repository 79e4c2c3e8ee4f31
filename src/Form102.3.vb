' Handles a click on the weekly timetable grid. Depending on the slot, it either opens an existing
' group lesson or creates a new group lesson for the students listed in DataGridView3. The tooltip
' text and background colour already set on each cell decide whether the slot is blocked, already
' holds a lesson, or is free. For a free slot, the handler checks permission, input and
' confirmation. It then makes a first pass over the students that only marks each row as included
' or excluded and notes which conflicting lessons to remove, asking through Form103 when a student
' has no rights left or has a clash. A second pass does all the database writes, then one teacher
' row is written and TabloDoldur refreshes the grid.
Partial Public Class Form102
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The clicked slot is read from CurrentCell, not from e. The row index picks the time slot,
    ''' and the column index picks both the date label and whether weekday or weekend labels apply.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Builds the click time as a zero-padded "HH:mm" string, for example hour 9 and minute 5
        ' give "09:05". It is captured once here and reused for every history entry written later.
        Dim StSaat, StDakika As Integer
        Dim StSa, StDk As String
        StSaat = Now.Hour
        StDakika = Now.Minute
        StSa = StSaat
        If Len(StSa) = 1 Then
            StSa = "0" & StSa
        End If
        StDk = StDakika
        If Len(StDk) = 1 Then
            StDk = "0" & StDk
        End If
        StSa = StSa & ":" & StDk

        Dim SatirNo, SutunNo As Integer
        SatirNo = Me.DataGridView1.CurrentCell.RowIndex
        SutunNo = Me.DataGridView1.CurrentCell.ColumnIndex

        ' A cell tooltip of "Dolu" marks a closed slot, and its background colour only chooses
        ' which message is shown. If the colour matches none of the three, the click is still
        ' refused silently.
        If Me.DataGridView1.CurrentCell.ToolTipText = "Dolu" Then
            If Me.DataGridView1.CurrentCell.Style.BackColor = Sari Then
                MsgBox("          Grup Ogrencilerinden Bir veya Birkaci Sectiginiz Saatte Dolu (Ders Yazmaya Kapali) Oldugundan, Bu Saate Grup Ders Yazilamaz.", MsgBoxStyle.OkOnly, "Ogrenci Dolu")
            End If
            If Me.DataGridView1.CurrentCell.Style.BackColor = Turkuaz Then
                MsgBox("          Grup Ogrencilerinden Bir veya Birkaci Ile Ogretmen Sectiginiz Saatte Dolu (Ders Yazmaya Kapali) Oldugundan, Bu Saate Grup Ders Yazilamaz.", MsgBoxStyle.OkOnly, "Ogretmen Dolu")
            End If
            If Me.DataGridView1.CurrentCell.Style.BackColor = Renk1 Then
                MsgBox("          Ogretmen Sectiginiz Saatte Dolu (Ders Yazmaya Kapali) Oldugundan, Bu Saate Grup Ders Yazilamaz.", MsgBoxStyle.OkOnly, "Ogretmen Dolu")
            End If
            ' The refused cell is deselected so it does not look picked after the message.
            Me.DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        ' The tooltip checks come before the RenkNot colour check, so a blocked or conflicting
        ' cell never opens the lesson dialog.
        If Me.DataGridView1.CurrentCell.ToolTipText = "Ogretmenin 1-1 Dersi Var" Then
            MsgBox("          Ogretmene Sectiginiz Saate Yazilmis Bir 1-1 Ders Oldugundan, Bu Saate Grup Ders Yazilamaz.", MsgBoxStyle.OkOnly, "Ogretmenin 1-1 Dersi Var")
            Me.DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        If Me.DataGridView1.CurrentCell.ToolTipText = "Ogretmenin Baska Grup Dersi Var" Then
            MsgBox("          Ogretmene Sectiginiz Saate Yazilmis Baska Bir Grup Ders Oldugundan, Bu Saate Grup Ders Yazilamaz.", MsgBoxStyle.OkOnly, "Ogretmenin Baska Grup Dersi Var")
            Me.DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        ' A RenkNot cell already holds a group lesson. Form100 receives the lesson code from
        ' GrupDersKod using 1-based row and column, the 1-based slot number, the caller name, and
        ' the 0-based row and column. The jump to SonFork skips creation entirely.
        If Me.DataGridView1.CurrentCell.Style.BackColor = RenkNot Then
            Form100.DersKodumuz = GrupDersKod(SatirNo + 1, SutunNo + 1)
            Form100.Label19.Text = SatirNo + 1
            Form100.Label20.Text = "Form102"
            Form100.SAT.Text = SatirNo
            Form100.SUT.Text = SutunNo
            Form100.ShowDialog()
            GoTo SonFork
        End If

        ' Any user other than "Yonetici" needs YetkiBul(1) to leave at least one row in Form5's
        ' permission grid before a lesson can be created.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(1)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Dim Cevap As Integer
        If Me.DataGridView3.Rows.Count = 0 Then
            MsgBox("          Derse Yazilacak Hicbir Ogrenci Secilmemis. Lutfen Bir Grup Secerek veya 'Gruba Ogrenci Ekle' Butonuna Basarak Derse Katilacak Ogrencileri Belirleyin.", MsgBoxStyle.OkOnly, "Ogrenci Bulunamadi")
            Exit Sub
        End If

        If Trim(Me.TextBox1.Text) = "" Then
            MsgBox("          Ogretmenin Alacagi Tutari Girmemissiniz. (Ogretmen Bu Dersten Ucret Almayacaksa Tutara '0' Degerini Giriniz)", MsgBoxStyle.OkOnly, "Odeme Tutari Girilmemis.")
            Me.TextBox1.Select()
            Exit Sub
        End If
        Dim OgretmeneVerilecekTutar As Decimal
        ' The amount is TextBox1 plus ComboBox1 read as hundredths, rounded to two places. For
        ' example "150" and "25" give 150.25.
        OgretmeneVerilecekTutar = Math.Round(Val(Trim(Me.TextBox1.Text)) + Val(Me.ComboBox1.Text) / 100, 2)

        Dim TamSecilmisSaat As Integer, GunMuz As Date, TamSaat As String
        ' TamSecilmisSaat is the 1-based slot number stored with every row. TamSaat is the display
        ' text of that slot's label.
        TamSecilmisSaat = SatirNo + 1
        TamSaat = ""
        If SutunNo < 5 Then 'Hafta ici.
            TamSaat = HficiLabelOgr(SatirNo).Text
        End If
        If SutunNo > 4 Then 'Hafta Sonu.
            TamSaat = HfsonuLabelOgr(SatirNo).Text
        End If
        ' The date comes from the column's date label text converted to Date. It is later written
        ' in "Short date" form, so it depends on the current culture.
        GunMuz = TarihLabelOgr(SutunNo).Text
        Dim TamaminaSorulacak As Integer
        Dim SorularMetni As String = "          Asagida Detaylari Verilen Grup Dersini Olusturmak Uzeresiniz:" & vbCr & vbCr & "GRUP ADI : " & Trim(Me.Label214.Text) & " (" & Me.DataGridView3.Rows.Count & " Ogrenci)" & vbCr & "OGRETMEN : " & Trim(Label15.Text) & vbCr & "DERS : " & Trim(ComboBox2.Text) & vbCr & "TARIH : " & GunMuz & vbCr & "SAAT : " & Trim(TamSaat) & vbCr & "OGRETMENE ODENECEK TUTAR : " & Format(OgretmeneVerilecekTutar, "#,##0.00") & vbCr & UCase(Label17.Text) & vbCr & vbCr & "          Gerekli Kontrollerin Ardindan Grup Dersi Kaydedilecektir. Devam Edip Dersin Olusturulmasi Islemini Onayliyor musunuz?"

        TamaminaSorulacak = MsgBox(SorularMetni, MsgBoxStyle.YesNo, "Ders Olusturma Onayi")
        If TamaminaSorulacak = vbNo Then
            Exit Sub
        End If

        ' Refresh forces the wait panel to paint before the long checks block the UI thread.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Dim i As Integer

        'Once tum listede ogr=E yap.
        For i = 0 To Me.DataGridView3.Rows.Count - 1
            ' Column 4 holds the include flag (E/H), column 5 holds the conflict kind ("Grup" or
            ' "1-1"), columns 6–8 hold details of a 1-1 clash, and column 9 holds a clashing group
            ' lesson's key. They are cleared here so values from an earlier click cannot carry
            ' over.
            Me.DataGridView3.Rows(i).Cells(4).Value = "E"
            Me.DataGridView3.Rows(i).Cells(5).Value = ""
            Me.DataGridView3.Rows(i).Cells(6).Value = ""
            Me.DataGridView3.Rows(i).Cells(7).Value = ""
            Me.DataGridView3.Rows(i).Cells(8).Value = ""
            Me.DataGridView3.Rows(i).Cells(9).Value = ""
        Next

        Dim SecimAylikKotaOgrenciTemp, SecimAdOgrenciTemp, SecimSoyadOgrenciTemp As String
        Dim KalanHakTemp, TopFarkHak, VerilmisHak As Integer
        Dim Cakisan1T As Date
        Dim Cakisan1Ad, Cakisan1Soyad As String
        Dim Cakisan1Gst As Integer
        Dim SoruVerildi As Boolean

        SoruVerildi = False
        TopFarkHak = 0
        ' This first pass only writes into DataGridView3 and never into the database. Aborting
        ' with option 3 at any point therefore leaves stored data unchanged.
        For i = 0 To Me.DataGridView3.Rows.Count - 1
            SecimAylikKotaOgrenciTemp = Trim(Me.DataGridView3.Rows(i).Cells(0).Value)
            SecimAdOgrenciTemp = Trim(Me.DataGridView3.Rows(i).Cells(1).Value)
            SecimSoyadOgrenciTemp = Trim(Me.DataGridView3.Rows(i).Cells(2).Value)

            ' FillBy loads the student by key, and the remaining group-lesson count is read from
            ' column 12 of the first grid row.
            Me.OgrencilerTableAdapter.FillBy(Me.Database3DataSet.Ogrenciler, Trim(SecimAylikKotaOgrenciTemp))
            KalanHakTemp = Me.OgrencilerDataGridView.Rows(0).Cells(12).Value
            ' With fewer than one right left, the dialog defaults to keeping the student, which
            ' lets the count go negative. Removing the student marks the row "H", counts it in
            ' TopFarkHak, and skips the clash checks for that student.
            If KalanHakTemp < 1 Then
                Form103.Label1.Text = "          " & SecimAdOgrenciTemp & " " & SecimSoyadOgrenciTemp & " Adli Ogrencinizin " & KalanHakTemp & " Adet Grup Ders Hakki Kalmis. Ne Yapmak Istediginizi Secip, 'Secimi Gerceklestir' Butonuna Basin."
                Form103.RadioButton1.Text = "OGRENCIYI GRUPTAN CIKART. (OGRENCIYE DERS YAZMA)"
                Form103.RadioButton2.Text = "OGRENCIYI YINE DE DERSE EKLE. (KALAN HAKKI NEGATIFE DUSSUN)"
                Form103.RadioButton3.Text = "TUM DERS YAZMA ISLEMINI IPTAL ET."
                Form103.RadioButton2.Checked = True
                Form103.ShowDialog()
                SoruVerildi = True
                If Form103.RadioButton1.Checked Then
                    Me.DataGridView3.Rows(i).Cells(4).Value = "H"
                    TopFarkHak = TopFarkHak + 1
                    GoTo DevamEt
                End If
                If Form103.RadioButton3.Checked Then
                    GoTo SonFork
                End If
            End If

            ' Looks for a group lesson the student already has on the same date and slot.
            Me.GrupDersTableAdapter.Cakisma(Me.Database3DataSet.GrupDers, Format(GunMuz, "Short date"), Trim(SecimAylikKotaOgrenciTemp), TamSecilmisSaat)
            If Me.GrupDersDataGridView.Rows.Count > 0 Then
                Cakisan1Ad = Trim(Me.GrupDersDataGridView.Rows(0).Cells(9).Value)
                Cakisan1Soyad = Trim(Me.GrupDersDataGridView.Rows(0).Cells(10).Value)
                Form103.Label1.Text = "          " & SecimAdOgrenciTemp & " " & SecimSoyadOgrenciTemp & " Adli Ogrenciniz Ayni Tarih ve Saate, " & Cakisan1Ad & " " & Cakisan1Soyad & " Adli Ogretmenin Baska Bir Grup Dersine Kayitlidir. Ogrenci Ayni Tarih ve Saatte Iki Farkli Grup Dersine Katilamaz. Ne Yapmak Istediginizi Secip, 'Secimi Gerceklestir' Butonuna Basin."
                Form103.RadioButton1.Text = "OGRENCIYI YAZMAKTA OLDUGUNUZ GRUP DERSTEN CIKART, ESKI YAZILAN GRUP DERSI KALSIN."
                Form103.RadioButton2.Text = "OGRENCI YAZMAKTA OLDUGUNUZ GRUP DERSTE KALSIN. ESKI YAZILAN GRUP DERSINI SIL."
                Form103.RadioButton3.Text = "TUM DERS YAZMA ISLEMINI IPTAL ET."
                Form103.RadioButton1.Checked = True
                Form103.ShowDialog()
                SoruVerildi = True
                If Form103.RadioButton1.Checked Then
                    Me.DataGridView3.Rows(i).Cells(4).Value = "H"
                    TopFarkHak = TopFarkHak + 1
                    GoTo DevamEt
                End If
                ' Keeping the student here marks the old group lesson for deletion. Its key is
                ' taken from column 0 of the clash grid and stored in column 9, where the second
                ' pass reads it.
                If Form103.RadioButton2.Checked Then
                    Me.DataGridView3.Rows(i).Cells(5).Value = "Grup"
                    Me.DataGridView3.Rows(i).Cells(9).Value = Trim(Me.GrupDersDataGridView.Rows(0).Cells(0).Value)
                End If
                If Form103.RadioButton3.Checked Then
                    GoTo SonFork
                End If
            End If

            ' Checks the same date and slot for a 1-1 lesson. Removing the student here needs no
            ' jump, because DevamEt follows immediately.
            Me.DerslerTableAdapter.DersCakismasiKontrol(Me.Database3DataSet.Dersler, Format(GunMuz, "Short date"), Trim(SecimAylikKotaOgrenciTemp), TamSecilmisSaat)
            If Me.DerslerDataGridView.Rows.Count > 0 Then
                Cakisan1Ad = Trim(Me.DerslerDataGridView.Rows(0).Cells(5).Value)
                Cakisan1Soyad = Trim(Me.DerslerDataGridView.Rows(0).Cells(6).Value)
                Form103.Label1.Text = "          " & SecimAdOgrenciTemp & " " & SecimSoyadOgrenciTemp & " Adli Ogrencinizin Ayni Tarih ve Saate, " & Cakisan1Ad & " " & Cakisan1Soyad & " Adli Ogretmen Ile 1-1 Dersi Vardir. Ogrenci Ayni Tarih ve Saatte Iki Farkli Derse Katilamaz. Ne Yapmak Istediginizi Secip, 'Secimi Gerceklestir' Butonuna Basin."
                Form103.RadioButton1.Text = "OGRENCIYI YAZMAKTA OLDUGUNUZ GRUP DERSTEN CIKART, ESKI YAZILAN 1-1 DERSI KALSIN."
                Form103.RadioButton2.Text = "OGRENCI YAZMAKTA OLDUGUNUZ GRUP DERSTE KALSIN. ESKI YAZILAN 1-1 DERSINI SIL."
                Form103.RadioButton3.Text = "TUM DERS YAZMA ISLEMINI IPTAL ET."
                Form103.RadioButton1.Checked = True
                Form103.ShowDialog()
                SoruVerildi = True
                If Form103.RadioButton1.Checked Then
                    Me.DataGridView3.Rows(i).Cells(4).Value = "H"
                    TopFarkHak = TopFarkHak + 1
                Else
                    If Form103.RadioButton2.Checked Then
                        ' Columns 0, 8 and 2 of the clashing 1-1 lesson are stored in columns 6, 7
                        ' and 8. Later they become the Date, the Integer and the text passed to
                        ' BireBirDersSil.
                        Me.DataGridView3.Rows(i).Cells(5).Value = "1-1"
                        Me.DataGridView3.Rows(i).Cells(6).Value = Me.DerslerDataGridView.Rows(0).Cells(0).Value
                        Me.DataGridView3.Rows(i).Cells(7).Value = Me.DerslerDataGridView.Rows(0).Cells(8).Value
                        Me.DataGridView3.Rows(i).Cells(8).Value = Me.DerslerDataGridView.Rows(0).Cells(2).Value
                    End If
                    If Form103.RadioButton3.Checked Then
                        GoTo SonFork
                    End If
                End If
            End If
DevamEt:
        Next

        ' The second confirmation is asked only if at least one Form103 dialog was shown. The wait
        ' panel is hidden so it does not cover the question.
        If SoruVerildi = True Then
            BeklePanel.Visible = False
            Cevap = MsgBox("          Kontrol Islemi Bazi Uyarilarla Tamamlandi. Kontrol Esnasinda Size Sorulan Sorulara Verdiginiz Cevaplar Dahilinde Grup Dersiniz Olusturulacaktir." & vbCr & vbCr & "          Grup Ders Olusturma Islemini Onayliyor musunuz?", vbYesNo, "Onay Alma")
            If Cevap = vbNo Then
                GoTo SonFork
            End If
        End If

        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' TopFarkHak counts the rows marked "H". With three students, all three removed, 3 equals
        ' 3 and nothing would be written.
        If TopFarkHak = Me.DataGridView3.Rows.Count Then
            MsgBox("          Verdiginiz Cevaplarda, Listedeki Hicbir Ogrencinin, Olusturmak Istediginiz Grup Derse Katilmasini Istemediniz. Dolayisiyla Grup Dersi Olusturulamadi", MsgBoxStyle.OkOnly, "Grup Dersine Katilacak Ogrenci Yok")
            GoTo SonFork
        End If

        ' The parts after the year are zero-padded to two digits, so month 3, day 5 and time 9:07:04
        ' contribute "0305090704". Every row written for this lesson shares this key.
        Dim Dizi(5) As String, YaziIlk As String
        ' The year is not padded, so a four-digit year gives a 14-character key. It links the
        ' per-student rows and the teacher row of this lesson.
        Dizi(0) = Today.Date.Year
        Dizi(1) = Today.Date.Month.ToString("00")
        Dizi(2) = Today.Date.Day.ToString("00")
        Dizi(3) = Date.Now.Hour.ToString("00")
        Dizi(4) = Date.Now.Minute.ToString("00")
        Dizi(5) = Date.Now.Second.ToString("00")
        YaziIlk = Join(Dizi, "")

        'KONU KONTROLU
        Dim KonuAdi As String
        ' Topics longer than 30 characters are replaced: first by column 1 of a matching Konular
        ' row if KonuBul finds one, otherwise by Kisaltmaca's result. Shorter topics are used as
        ' typed.
        If Len(Trim(Me.TextBox25.Text)) > 30 Then
            Me.KonularTableAdapter.KonuBul(Me.Database2DataSet.Konular, Trim(Me.TextBox25.Text))
            If Me.KonularDataGridView.Rows.Count > 0 Then
                KonuAdi = Trim(Me.KonularDataGridView.Rows(0).Cells(1).Value)
            Else
                KonuAdi = Kisaltmaca(Trim(Me.TextBox25.Text))
            End If
        Else
            KonuAdi = Trim(Me.TextBox25.Text)
        End If

        For i = 0 To Me.DataGridView3.Rows.Count - 1
            SecimAylikKotaOgrenciTemp = Trim(Me.DataGridView3.Rows(i).Cells(0).Value)
            SecimAdOgrenciTemp = Trim(Me.DataGridView3.Rows(i).Cells(1).Value)
            SecimSoyadOgrenciTemp = Trim(Me.DataGridView3.Rows(i).Cells(2).Value)

            ' Only rows still flagged "E" are written. For each such student, any lesson chosen
            ' for removal is deleted before the new rows are inserted.
            If Trim(Me.DataGridView3.Rows(i).Cells(4).Value) = "E" Then
                If Trim(Me.DataGridView3.Rows(i).Cells(5).Value) = "Grup" Then
                    GrupDersiSil(Trim(Me.DataGridView3.Rows(i).Cells(0).Value), Trim(Me.DataGridView3.Rows(i).Cells(9).Value), Trim(SecimAdOgrenciTemp), Trim(SecimSoyadOgrenciTemp))
                End If

                If Trim(Me.DataGridView3.Rows(i).Cells(5).Value) = "1-1" Then
                    'CakisanDersCakisanT
                    Cakisan1T = Me.DataGridView3.Rows(i).Cells(6).Value
                    'CakisanDersCakisanGST
                    Cakisan1Gst = Me.DataGridView3.Rows(i).Cells(7).Value
                    BireBirDersSil(Cakisan1T, Trim(SecimAylikKotaOgrenciTemp), Trim(Me.DataGridView3.Rows(i).Cells(8).Value), Cakisan1Gst, Trim(SecimAdOgrenciTemp), Trim(SecimSoyadOgrenciTemp))
                End If
                ' Each included student gets one GrupDers row and one GrupDersOgrenci row. The
                ' teacher fields come from the current row of OgretmenlerDataGridView.
                Me.GrupDersTableAdapter.Insert(Trim(YaziIlk), Format(GunMuz, "Short date"), Trim(TamSaat), TamSecilmisSaat, Trim(Me.ComboBox2.Text), Trim(SecimAylikKotaOgrenciTemp), Trim(SecimAdOgrenciTemp), Trim(SecimSoyadOgrenciTemp), Trim(Me.Label2.Text), Trim(OgretmenlerDataGridView.CurrentRow.Cells(1).Value), Trim(OgretmenlerDataGridView.CurrentRow.Cells(2).Value), Trim(Me.Label214.Text), Trim(Me.Label218.Text), Trim(KonuAdi), "GELDI")

                Me.GrupDersOgrenciTableAdapter.Insert(Trim(YaziIlk), Format(GunMuz, "Short date"), Trim(TamSaat), TamSecilmisSaat, Trim(Me.ComboBox2.Text), Trim(Label214.Text), Trim(Label218.Text), Trim(Me.DataGridView3.Rows(i).Cells(10).Value), Trim(SecimAylikKotaOgrenciTemp), Trim(SecimAdOgrenciTemp), Trim(SecimSoyadOgrenciTemp), Trim(KonuAdi), Trim(OgretmenlerDataGridView.CurrentRow.Cells(1).Value), Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value), Trim(OgretmenlerDataGridView.CurrentRow.Cells(2).Value), "GELDI")

                ' The value -1 is passed to GrupDersVersSil, so every written student is charged
                ' one group lesson. This happens even when the count was already below one and the
                ' user chose to keep the student.
                VerilmisHak = -1
                Me.OgrencilerTableAdapter.GrupDersVersSil(VerilmisHak, Trim(SecimAylikKotaOgrenciTemp))
                ' A student history entry records the date, the click-time string and the current
                ' user.
                Me.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(SecimAylikKotaOgrenciTemp), Trim(SecimAdOgrenciTemp), Trim(SecimSoyadOgrenciTemp), "Ders Olusturma", Format(Today.Date, "Short Date"), Trim(StSa), "GRUP DERS YAZILDI. (Grup: " & Trim(Me.Label214.Text) & ", Tarih: " & Format(GunMuz, "Short date") & ", Saat: " & Trim(TamSaat) & ", Ogretmen: " & Trim(Me.Label15.Text) & ")", Trim(Form5.Kullanici))
            End If
        Next

        Dim ArkadasSaat As String
        ArkadasSaat = Microsoft.VisualBasic.Left(Me.Label214.Text, 24)
        ' Only one teacher row is written per lesson, after all students. The amount is stored as
        ' text in "#,##0.00" form, so 1234.5 becomes "1,234.50" under the current culture's
        ' separators.
        Me.GrupDersOgretmenTableAdapter.Insert(Trim(YaziIlk), Format(GunMuz, "Short date"), Trim(TamSaat), TamSecilmisSaat, Trim(Me.ComboBox2.Text), Trim(Me.Label214.Text), Trim(Me.Label218.Text), Format(OgretmeneVerilecekTutar, "#,##0.00"), Trim(Me.Label2.Text), Trim(Me.OgretmenlerDataGridView.CurrentRow.Cells(1).Value), Trim(Me.OgretmenlerDataGridView.CurrentRow.Cells(2).Value), Trim(KonuAdi))
        Me.IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(Me.OgretmenlerDataGridView.CurrentRow.Cells(0).Value), Trim(Me.OgretmenlerDataGridView.CurrentRow.Cells(1).Value), Trim(Me.OgretmenlerDataGridView.CurrentRow.Cells(2).Value), "Ders Olusturma", Format(Today.Date, "Short Date"), Trim(StSa), "GRUP DERS YAZILDI. (Grup: " & Trim(Me.Label214.Text) & ", Tarih: " & Format(GunMuz, "Short date") & ", Saat: " & Trim(TamSaat) & ")", Trim(Form5.Kullanici))

        ' TabloDoldur runs only after every insert, so the grid shows the new lesson and any
        ' deleted ones.
        TabloDoldur()
        BeklePanel.Visible = False
        MsgBox("          Grup Dersiniz Basariyla Olusturuldu.", MsgBoxStyle.OkOnly, "Ders Olusturma Basarili")
' Every GoTo exit lands here so the wait panel is always hidden. The plain Exit Sub paths leave
' before the panel is shown.
SonFork:
        BeklePanel.Visible = False
    End Sub

End Class
