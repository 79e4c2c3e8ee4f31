''' <summary>
''' Main menu form shown after sign-in. Load fills the Bilgiler table and reads its grid rows by
''' position to build the header labels, title and logo size. Hovering a menu picture swaps its
''' image and fills Label8 and Label7 with a title and help text, and leaving clears them. Clicking
''' a picture opens a dialog; several are gated by YetkiBul unless Kullanici is "Yonetici", and
''' PictureBox2 first runs a trial check stored in the VB settings store before opening Form101.
''' MouseDown and MouseMove share X and Y so the form can be dragged.
''' </summary>
Public Class Form5
    Public GeciciMi As Boolean
    ''' <summary>
    ''' User name set from outside before the menu is used. It is always trimmed before use: it is
    ''' shown in the logout prompt, passed to YetkiBul, and compared with "Yonetici" to skip
    ''' permission lookups.
    ''' </summary>
    Public Kullanici As String
    ''' <summary>
    ''' Reused by MouseMove to build each new form location.
    ''' </summary>
    Private NewPoint As New Point
    ''' <summary>
    ''' Offset from the form's top-left corner to the cursor, captured on MouseDown and subtracted
    ''' on every drag move.
    ''' </summary>
    Dim X, Y As Integer

    Private Sub indir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indir.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub indir_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles indir.MouseEnter
        ' Each hover pair follows this pattern: MouseEnter shows the "Aktif" image and MouseLeave
        ' restores the "Pasif" one.
        indir.Image = My.Resources.KucultAktif2

    End Sub

    Private Sub indir_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles indir.MouseLeave
        indir.Image = My.Resources.KucultPasif2

    End Sub

    Private Sub Soru_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.SoruAktif2

    End Sub

    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.SoruPasif2

    End Sub

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.KapatAktif2

    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.KapatPasif2

    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Answering No returns before anything changes. Otherwise Form28 is shown first, then this
        ' form is torn down.
        If MsgBox("          '" & Trim(Kullanici) & "' Oturumunu Kapatmak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Oturumu Kapat") = MsgBoxResult.No Then Exit Sub
        Form28.Show()
        ' Image.FromFile keeps logo.bmp open for the image's lifetime, so disposing it releases
        ' the file before the form goes away.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.Click
        Dim www As String
        www = "https://help.example/yardim-videolari"

        Try
            ' Any failure to launch the browser is swallowed, so the click simply does nothing.
            System.Diagnostics.Process.Start(www)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills Database2DataSet.Yetkiler with the grants that match the trimmed user and the given
    ''' code. Callers then read YetkilerDataGridView's row count, where zero means the user lacks
    ''' that permission. The returned 1 is not used by any caller.
    ''' </summary>
    Function YetkiBul(ByVal YetkiKodu As Integer)
        Me.YetkilerTableAdapter.YetkiBul(Me.Database2DataSet.Yetkiler, Trim(Kullanici), YetkiKodu)
        Return 1
    End Function

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo

        GeciciMi = False
        ' Shows today's date in the long date format of the current culture.
        Zaman.Text = Today.Date.ToLongDateString

        Try
            ' The Bilgiler grid is read by row position: rows 0 and 1 form the name, rows 3 and 4
            ' the logo width and height, and row 5 the school year.
            Me.BilgilerTableAdapter1.Fill(Me.Database2DataSet.Bilgiler)
            ' Overwrites logo.bmp with a copy of Gecici.bmp on every load, then loads the copy.
            ' Any exception here, such as a missing Gecici.bmp, skips the rest of this block and
            ' leaves the logo empty at its designer size.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", True)
            PictureBox1.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "logo.bmp"))
            ' Val reads the leading number and gives 0 when there is none, so "120px" becomes
            ' width 120 while "abc" becomes 0.
            PictureBox1.Width = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            PictureBox1.Height = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
        Catch ex As Exception
        End Try

        ' Outside the Try, so rows 0, 1 and 5 must exist in the Bilgiler grid or Load throws.
        Label1.Text = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        Me.Text = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value) & " " & "- Ders Takip Programi"

        Label2.Text = Trim(BilgilerDataGridView.Rows(5).Cells(1).Value) & " " & "Egitim Ogretim Yili"

        Label5.Text = "©" & " " & "2004" & " " & "-" & " " & Today.Year

        ' The help labels stay blank until a menu picture is hovered.
        Label7.Text = ""
        Label8.Text = ""

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens modally, so this form waits until Form9 closes.
        Form9.ShowDialog()
    End Sub

    Private Sub Form5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Records the cursor position relative to the form. For example, cursor X 500 with form X
        ' 420 gives X = 80.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub


    Private Sub Form5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Only a left-button drag moves the form. Continuing the example, cursor X 600 minus 80
        ' places the form at X 520, so the grab point stays under the cursor.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X -= X
        NewPoint.Y -= Y
        Me.Location = NewPoint
    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        ' Hover text: Label8 takes the section title and Label7 the longer description.
        PictureBox2.Image = My.Resources.Btn05_DersAktf
        Label8.Text = "DERS DUZENLEME"
        Label7.Text = "1-1 veya Grup Dersler Olusturabileceginiz, Daha Onceden Olusturlmus Dersler Uzerinde Guncellemeler Yapabileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        ' Clearing both labels on leave keeps text from one picture from lingering after the
        ' cursor moves to another.
        PictureBox2.Image = My.Resources.Btn05_DersPsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Image = My.Resources.Btn01_YeniKayitAktf
        Label8.Text = "YENI KAYIT"
        Label7.Text = "Sisteme Yeni Ogrenci ve Ogretmenler Kaydedebileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = My.Resources.Btn01_YeniKayitPsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter
        PictureBox4.Image = My.Resources.Btn02_KayitGncllAktf
        Label8.Text = "KAYIT GUNCELLE"
        Label7.Text = "Sisteme Daha Onceden Kaydetmis Oldugunuz Ogrenci ve Ogretmenlerin Bilgileri Uzerinde Guncellemeler Yapabileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.Image = My.Resources.Btn02_KayitGncllPsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub


    Private Sub PictureBox5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Btn03_SbtBilgilerAktf
        Label8.Text = "SABIT BILGILER"
        Label7.Text = "Derslik Adlari, Ogretmen Branslari, Ders Saatleri ve Gelir-Gider Kalemleri Gibi Kurumunuza Ozgu Sabit Bilgileri Sisteme Tanitabileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Btn03_SbtBilgilerPsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseEnter
        PictureBox6.Image = My.Resources.Btn07_RaporlarAktf
        Label8.Text = "RAPORLAR VE CIKTILAR"
        Label7.Text = "Yazilmis Derslere Ait Listeler ve Veli Raporlari Basta Olmak Uzere Bircok Konu Uzerine Raporlar Olusturup, Ciktilarini Alabileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        PictureBox6.Image = My.Resources.Btn07_RaporlarPsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseEnter
        PictureBox7.Image = My.Resources.Btn08_YoklamaAktf
        Label8.Text = "YOKLAMA"
        Label7.Text = "Islenen 1-1 ve Grup Derslerinin Ogrenci Yoklama Bilgilerini Sisteme Girebileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        PictureBox7.Image = My.Resources.Btn08_YoklamaPsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        PictureBox8.Image = My.Resources.Btn09_YedeklemeAktf
        Label8.Text = "YEDEKLEME VE ARSIV"
        Label7.Text = "Verilerinizi Bilgisayariniza veya Bir USB Bellege Yedekleyip, Geri Yukleyebileceginiz Bolumdur. Ayrica Yeni Egitim-Ogretim Yilina Gecis Islemleri De Bu Bolumden Yapilmaktadir."
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.Btn09_YedeklemePsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub


    Private Sub PictureBox9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseEnter
        PictureBox9.Image = My.Resources.Btn04_MuhasebeAktf
        Label8.Text = "MUHASEBE"
        Label7.Text = "Odeme, Makbuz ve Senet Islemlerinizi Yonetip, Muhasebe Raporlari Olusturabileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave
        PictureBox9.Image = My.Resources.Btn04_MuhasebePsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseEnter
        PictureBox10.Image = My.Resources.Btn10_SmsAktf
        Label8.Text = "SMS GONDER"
        Label7.Text = "Ogrenci, Ogretmen ve Velilerinizin Cep Telefonlarina Derslerle Alakali Veya Serbest Mesajlar Gonderebileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseLeave
        PictureBox10.Image = My.Resources.Btn10_SmsPsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseEnter
        ' Same hover pattern for the group editing section.
        PictureBox11.Image = My.Resources.Btn06_GrupAktf
        Label8.Text = "GRUP DUZENLEME"
        Label7.Text = "Grup Dersleri Olusturabilmek Icin Gerekli Olan Ogrenci Gruplarinizi Duzenleyebileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseLeave
        PictureBox11.Image = My.Resources.Btn06_GrupPsf
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseEnter
        ' Same hover pattern for the user management section.
        PictureBox12.Image = My.Resources.Btn11_KYonetAktf2
        Label8.Text = "KULLANICI YONETIMI"
        Label7.Text = "Yonetici Yada Yoneticinin Yetkilendirdigi Bir Kullanici Olarak, Yeni Kullanicilar Olusturabileceginiz Veya Mevcut Kullanicilarin Program Kullanim Yetkilerini Duzenleyebileceginiz Bolumdur."
    End Sub

    Private Sub PictureBox12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseLeave
        PictureBox12.Image = My.Resources.Btn11_KYonetPsf2
        Label7.Text = ""
        Label8.Text = ""
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        ' Opens without a permission lookup, unlike the gated pictures.
        Form73.ShowDialog()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' Permission gate: any user other than "Yonetici" needs at least one Yetkiler row for code
        ' 31, or the dialog is not opened.
        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(31)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Programin Muhasebe Bolumune Giris Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form45.ShowDialog()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        If Trim(Kullanici) <> "Yonetici" Then
            ' Gate for fixed institution data, code 7.
            YetkiBul(7)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kurumun Sabit Bilgilerini (Ders Saatleri, Derslikler vs.) Guncelleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' Sets Form7's NerdenGeldin text before the modal show so Form7 can see which screen
        ' opened it.
        Form7.NerdenGeldin.Text = "Ana Sayfa" : Form7.ShowDialog()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Opens without a permission lookup.
        Form8.ShowDialog()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Form27.ShowDialog()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        If Trim(Kullanici) <> "Yonetici" Then
            ' Gate for attendance entry, code 8.
            YetkiBul(8)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yoklama Bilgisi Girme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form4.ShowDialog()

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Form10.ShowDialog()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        If Trim(Kullanici) <> "Yonetici" Then
            ' Gate for new student and teacher records, code 4.
            YetkiBul(4)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yeni Bir Ogrenci veya Ogretmen Kaydi Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form6.ShowDialog()
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        If Trim(Kullanici) <> "Yonetici" Then
            ' Gate for group editing, code 38.
            YetkiBul(38)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Gruplarini Duzenleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form105.ShowDialog()

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Both tables are refilled on every click so the emptiness checks below use current data;
        ' lessons need at least one student and one teacher.
        Me.OgretmenlerTableAdapter1.Fill(Me.Database3DataSet.Ogretmenler)
        Me.OgrencilerTableAdapter1.Fill(Me.Database3DataSet.Ogrenciler)

        If OgrencilerDataGridView.Rows.Count = 0 Then
            MsgBox("      Sisteme kayitli hicbir ogrenci bulunamadi. Lutfen ders yazabilmek icin once ogrenci kaydediniz.", MsgBoxStyle.OkOnly, "Kayitli Ogrenci Yok.!")
            Exit Sub
        End If

        If OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("      Sisteme kayitli hicbir ogretmen bulunamadi. Lutfen ders yazabilmek icin once ogretmen kaydediniz.", MsgBoxStyle.OkOnly, "Kayitli Ogretmen Yok.!")
            Exit Sub
        End If

        ' Starts True and is cleared when Sis1 or Sis7 holds a value other than the ones accepted
        ' below, which later stops the click.
        Dim SistemVar As Boolean = True
        Dim Rnd As New Random
        ' Random values in fixed ranges, stored as Sis11 and Sis12 only while those settings are
        ' being seeded.
        Dim GeceBas As Integer = Rnd.Next(1200, 1600)
        Dim GeceBit As Integer = Rnd.Next(2500, 5700)

        ' Loads the BilgiSon row with key "3". Its cell 1 holds "E" once the settings below have
        ' been seeded and written back.
        BilgiSonTableAdapter.BilgiBul(Database2DataSet.BilgiSon, "3")
        Dim BirinciLogTutucu As String
        BirinciLogTutucu = GetSetting("Printer", "Module", "Sis2", "6529")

        ' The database flag is "E" but Sis2 still returns its default, meaning this machine's
        ' settings store was never seeded. The message is shown, the last-seen date is reseeded,
        ' Sis11 and Sis12 are written only if absent, Form33 opens, and Form101 is not reached.
        If Trim(BilgiSonDataGridView.Rows(0).Cells(1).Value) = "E" And BirinciLogTutucu = "6529" Then
            MsgBox("          Program Yeni Bir Bilgisayarda Calistiriliyor. (Veya 'Deep Freeze' Tarzi Bir Program Kullaniyorsaniz, Bu Program Lisans Bilgilerinizi Silmis Olabilir). Eger Daha Once Lisans Satin Aldiysaniz Bu Lisansi Su An Kullandiginiz Bilgisayara Tanimlamak veya Lisans Satin Almadiysaniz, Deneme Surumunu Bu Bilgisayara Tanitmak Icin Lutfen Programcinizi Arayin." & Chr(13) & _
            Chr(13) & "IRTIBAT TELEFONU: 0 555 000 00 00", MsgBoxStyle.OkOnly, "Lisans Tanimlanmamis")

            Dim A1, A3, A5 As Integer
            Dim xAlinanGun As Date = Today.Date

            A1 = xAlinanGun.Day
            xAlinanGun = Today.Date
            A3 = xAlinanGun.Month
            xAlinanGun = Today.Date
            A5 = xAlinanGun.Year

            ' Dates are stored as day times 13, month times 17 and year times 7, so day 10 is
            ' saved as 130 and month 4 as 68. The checks below rely on these multiples.
            A1 = A1 * 13
            A3 = A3 * 17
            A5 = A5 * 7

            SaveSetting("Printer", "Module", "Sis8", A1)
            SaveSetting("Printer", "Module", "Sis9", A3)
            SaveSetting("Printer", "Module", "Sis10", A5)

            Dim Gun1 As String
            Gun1 = GetSetting("Printer", "Module", "Sis11", "a")
            If Gun1 = "a" Then
                SaveSetting("Printer", "Module", "Sis11", GeceBas.ToString)
                SaveSetting("Printer", "Module", "Sis12", GeceBit.ToString)
            End If

            Form33.ShowDialog() : Exit Sub
        End If

        Dim A19 As Integer

        Dim SilmeVal As String
        ' When Sis1 equals "92012", every check below is skipped and Form101 opens directly. Any
        ' value other than that or the default "13092" clears SistemVar.
        SilmeVal = GetSetting("Printer", "Module", "Sis1", "13092")
        If SilmeVal = "92012" Then
        Else
            Dim UcuncuLogTutucu As String
            Dim TarihLog As DateTime
            Dim SonTarihLog As Date
            Dim GunFarkıLog As Integer

            ' Sis7 is accepted only as its default "9730" or as "11092".
            UcuncuLogTutucu = GetSetting("Printer", "Module", "Sis7", "9730")
            If SilmeVal <> "92012" And SilmeVal <> "13092" Then
                SistemVar = False
            End If

            If UcuncuLogTutucu <> "9730" And UcuncuLogTutucu <> "11092" Then
                SistemVar = False
            End If

            BirinciLogTutucu = GetSetting("Printer", "Module", "Sis2", "6529")

            ' First-run seeding while Sis2 still holds its default. It writes the encoded start
            ' date to Sis3–Sis5, the period to Sis6, and today as last-seen to Sis8–Sis10. It then
            ' moves Sis2 off its default so this branch runs once, resets Sis1 and Sis7 to their
            ' defaults, stores the random pair, and sets the database flag to "E".
            If BirinciLogTutucu = 6529 Then
                ''Kuruluk degilse program kuruluyor ve kendi kendini koruyor
                Dim A1, A2, A3 As Integer
                Dim AlinanGun As Date = Today.Date

                A1 = AlinanGun.Day
                AlinanGun = Today.Date
                A2 = AlinanGun.Month
                AlinanGun = Today.Date
                A3 = AlinanGun.Year

                ' 15 times 19 gives 285; it is divided by 19 again below, giving a 15-day period
                ' added to the start date.
                A19 = 15
                A1 = A1 * 13
                A2 = A2 * 17
                A3 = A3 * 7
                A19 = A19 * 19

                SaveSetting("Printer", "Module", "Sis3", A1)
                SaveSetting("Printer", "Module", "Sis4", A2)
                SaveSetting("Printer", "Module", "Sis5", A3)
                SaveSetting("Printer", "Module", "Sis6", A19)
                SaveSetting("Printer", "Module", "Sis2", "10011")
                SaveSetting("Printer", "Module", "Sis8", A1)
                SaveSetting("Printer", "Module", "Sis9", A2)
                SaveSetting("Printer", "Module", "Sis10", A3) 'gecikme icin
                SaveSetting("Printer", "Module", "Sis1", "13092")
                SaveSetting("Printer", "Module", "Sis7", "9730")
                SaveSetting("Printer", "Module", "Sis11", GeceBas.ToString)
                SaveSetting("Printer", "Module", "Sis12", GeceBit.ToString)

                BilgiSonTableAdapter.BilgiGuncelle("E", 3)

            End If

            ''''''' BURADAN SONRASI KORUMALAR

            'KOD KONTROLU GECIKTIRME
            Dim LogGun1, LogGun2, LogGun3 As Integer
            ' Reads the last-seen date written by the previous successful pass or by seeding.
            LogGun1 = GetSetting("Printer", "Module", "Sis8", "")
            LogGun2 = GetSetting("Printer", "Module", "Sis9", "")
            LogGun3 = GetSetting("Printer", "Module", "Sis10", "") 'gecikme icin

            ' Any stored part that is not an exact multiple of its factor counts as tampering and
            ' stops here. For example, 131 Mod 13 is 1.
            If LogGun1 Mod 13 > 0 Or LogGun2 Mod 17 > 0 Or LogGun3 Mod 7 > 0 Or SistemVar = False Then
                MsgBox("     Sisteminizin Kayit Ayarlarini Degistirdiginiz Icin Program Guvenlik Nedeniyle Calismayi Durdurmustur.", MsgBoxStyle.OkOnly, "Sistem Ayarlari Degistirilmis.")
                Exit Sub
            End If

            'TariheGuvenKontrol
            Dim Tarih As Date = New Date(LogGun3 / 7, LogGun2 / 17, LogGun1 / 13, 0, 0, 0)

            ' A last-seen date later than today means the clock was set back, so the click stops
            ' with a message.
            If DateDiff(DateInterval.Day, Tarih, Today.Date) < 0 Then
                MsgBox("     Sisteminizin Tarih Ayarlari Geriye Alinmis. Bu Durum Deneme Sürümünün Kendini Korumaya Almasina Neden Olur.", MsgBoxStyle.OkOnly, "Tarih Ayarlari Korumasi") : Exit Sub
            End If

            'TariheGuvenGuncelle
            Dim GunGun1, GunGun2, GunGun3 As Integer
            ' Today is stored as the new last-seen date, so the next click compares against this
            ' run and not an older one.
            Dim GunYedek1 As Date = Today.Date

            GunGun1 = GunYedek1.Day
            GunYedek1 = Today.Date
            GunGun2 = GunYedek1.Month
            GunYedek1 = Today.Date
            GunGun3 = GunYedek1.Year

            GunGun1 = GunGun1 * 13
            GunGun2 = GunGun2 * 17
            GunGun3 = GunGun3 * 7

            SaveSetting("Printer", "Module", "Sis8", GunGun1)
            SaveSetting("Printer", "Module", "Sis9", GunGun2)
            SaveSetting("Printer", "Module", "Sis10", GunGun3)

            'LisansGunSogutmaGetir
            Dim AlinanLog1, AlinanLog2, AlinanLog3, AlinanGunLog As Integer
            ' Reads the encoded start date and period seeded on first run; the same multiple
            ' checks apply, including 19 for the period.
            AlinanLog1 = GetSetting("Printer", "Module", "Sis3", "")
            AlinanLog2 = GetSetting("Printer", "Module", "Sis4", "")
            AlinanLog3 = GetSetting("Printer", "Module", "Sis5", "")
            AlinanGunLog = GetSetting("Printer", "Module", "Sis6", "")

            If AlinanLog1 Mod 13 > 0 Or AlinanLog2 Mod 17 > 0 Or AlinanLog3 Mod 7 > 0 Or AlinanGunLog Mod 19 > 0 Then
                MsgBox("     Sisteminizin Kayit Ayarlarini Degistirdiginiz Icin Program Guvenlik Nedeniyle Calismayi Durdurmustur.", MsgBoxStyle.OkOnly, "Sistem Ayarlari Degistirilmis.")
                Exit Sub
            End If

            ' The end date is the start date plus the decoded period, so 285 becomes 15 days after
            ' the start.
            TarihLog = New Date(AlinanLog3 / 7, AlinanLog2 / 17, AlinanLog1 / 13, 0, 0, 0)
            AlinanGunLog = AlinanGunLog / 19
            SonTarihLog = DateAdd(DateInterval.Day, AlinanGunLog, TarihLog)

            'BunGunVarMi
            GunFarkıLog = DateDiff(DateInterval.Day, Today.Date, SonTarihLog)

            If GunFarkıLog < 0 Then
                ' Past the end date the click returns without any message and Form101 is not
                ' opened.
                If GunFarkıLog < 0 Then Exit Sub

            End If
        End If

        ' Reached when Sis1 matched, or when every check above passed.
        Form101.ShowDialog()

    End Sub


    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(37)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kullanici Yonetim Paneline Giris Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form110.ShowDialog()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Dim www As String
        ' Like Soru_Click, opens a fixed page in the default browser, and any launch error is
        ' ignored; Label10 to Label12 repeat this with other pages.
        www = "https://www.facebook.com/example.page/?fref=ts"

        Try
            System.Diagnostics.Process.Start(www)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim www As String
        www = "https://twitter.com/example_account"

        Try
            System.Diagnostics.Process.Start(www)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim www As String
        www = "https://www.instagram.com/example.account/"

        Try
            System.Diagnostics.Process.Start(www)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim www As String
        www = "https://www.youtube.com/watch?v=EXAMPLE00000"

        Try
            System.Diagnostics.Process.Start(www)
        Catch ex As Exception
        End Try
    End Sub


End Class
