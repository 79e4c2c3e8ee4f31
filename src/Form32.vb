Public Class Form32
    Private Sub Form32_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ToplamGun As Integer
        Dim ToplamAy As Integer
        Dim ToplamYil As Integer
        Dim TarihOlusan As Date
        Dim BitisTarihi As Date
        Dim TarihKalan As Integer
        Dim ToplamSure As Integer

        ''İkone Logosunu Yükleme
        Icon = My.Resources.MLogo

        '****************************************
        '*** Sorgulama Bölümü ***
        '--- SQla Versyon Kontrolu Olusturalım !! Yoksa ihtimal ki alttakine hata verilebilir.

        Try
            Me.BilgiSonTableAdapter.BilgiBul(Me.Database2DataSet.BilgiSon, 2)
        Catch ex As Exception
            If Environment.Is64BitOperatingSystem = True Then
                Form108.ShowDialog()
            Else
                Process.Start(My.Computer.FileSystem.CurrentDirectory & "/Gerekli_Programlar/Sql_Server_Compact/Sql32.msi")
            End If
            End
        End Try

        '--- Ödeme ekranı ile ilgili olan Tablo (BilgiSon) eğer tabloda id='3' demo kısmı için kullanılacak veriler bulnmuyorsa. Yaratılır...
        Dim RandomN As New Random
        Dim SifrelemeKatsiyisiNMim As Integer = RandomN.Next(1200, 1600)
        Dim SifrelemeKatsiyisiNMiiim As Integer = RandomN.Next(2500, 5700)

        Dim genelkont As Boolean = True
        Label7.Visible = False
        Me.BilgiSonTableAdapter.BilgiBul(Me.Database2DataSet.BilgiSon, 3)
        Dim PrinterName2x As String = ""

        PrinterName2x = GetSetting("Printer", "Module", "Sis2", "6529")

        If Trim(Me.BilgiSonDataGridView.Rows(0).Cells(1).Value) = "E" And PrinterName2x = "6529" Then

            MsgBox("          Program Yeni Bir Bilgisayarda Calistiriliyor. (Veya 'Deep Freeze' Tarzi Bir Program Kullaniyorsaniz, Bu Program Lisans Bilgilerinizi Silmis Olabilir). Eger Daha Once Lisans Satin Aldiysaniz Bu Lisansi Su An Kullandiginiz Bilgisayara Tanimlamak veya Lisans Satin Almadiysaniz, Deneme Surumunu Bu Bilgisayara Tanitmak Icin Lutfen Programcinizi Arayin." + Chr(13) + Chr(13) + "IRTIBAT TELEFONU: 0 500 000 00 00", , "Lisans Tanimlanmamis")

            '''Sifreleme Şifreleme

            '--- Sifrelenecek GÜN, AY, YIL rakama cevirelim
            ToplamGun = Today.Date.Day
            ToplamAy = Today.Date.Month
            ToplamYil = Today.Date.Year '-- Yıl rakamını en son haline getirdiğimizde coğunlukla bütün sayılara tam bölünür. Bunu sadece degisik olsun diye yapiyoruyuz...
            ToplamGun = ToplamGun * 13 '--- cok asal bir sayi ile carpiyoralimki cok bicimde cozulemesin...
            ToplamAy = ToplamAy * 17 '-- Cok tabii buradaki sayılara yorum katmayınız , gereksiz..
            ToplamYil = ToplamYil * 7

            SaveSetting("Printer", "Module", "Sis8", ToplamGun)  '--- Bugün
            SaveSetting("Printer", "Module", "Sis9", ToplamAy) '--- Bugün
            SaveSetting("Printer", "Module", "Sis10", ToplamYil) '--- Bugün

            Dim PrinterNamex As String = ""

            PrinterNamex = GetSetting("Printer", "Module", "Sis11", "a")
            If PrinterNamex = "a" Then

                SaveSetting("Printer", "Module", "Sis11", SifrelemeKatsiyisiNMim.ToString)
                SaveSetting("Printer", "Module", "Sis12", SifrelemeKatsiyisiNMiiim.ToString)

            End If

            Form33.ShowDialog()

        Else

            Dim prn2 As String = GetSetting("Printer", "Module", "Sis1", "13092")

            If prn2 = "92012" Then

                Form28.Show()
                Me.Close()

            End If

            '''Sifreleme Şifreleme

            Dim prn1 As String = GetSetting("Printer", "Module", "Sis7", "9730") '--- Deneme serimi sürüm mü kontrolü.

            If prn1 = "9730" Then
                Label1.Text = "Deneme Surumu V.8.8"
            End If

            If prn1 = "11092" Then
                Label1.Text = "Lisansli Surum V.8.8"
            End If

            If ((prn2 <> "92012") And (prn2 <> "13092")) Then
                genelkont = False
            End If

            If ((prn1 <> "9730") And (prn1 <> "11092")) Then
                genelkont = False
            End If

            Dim PrinterName As String = ""

            PrinterName = GetSetting("Printer", "Module", "Sis2", "6529") '--- Kilit noktası eğer bu ayar mevcut değil ise program daha önce kurulmamış demektir.

            If PrinterName = 6529 Then


                ''Sifreleme Şifreleme

                '--- Sifrelenecek GÜN, AY, YIL rakama cevirelim
                ToplamGun = Today.Date.Day
                ToplamAy = Today.Date.Month
                ToplamYil = Today.Date.Year '-- Yıl rakamını en son haline getirdiğimizde coğunlukla bütün sayılara tam bölünür. Bunu sadece degisik olsun diye yapiyoruyuz...
                ToplamSure = 15

                ToplamGun = ToplamGun * 13 '--- cok asal bir sayi ile carpiyoralimki cok bicimde cozulemesin...
                ToplamAy = ToplamAy * 17 '-- Cok tabii buradaki sayılara yorym katmayınız , gereksiz..
                ToplamYil = ToplamYil * 7
                ToplamSure = ToplamSure * 19

                '''Sifreleme Şifreleme

                SaveSetting("Printer", "Module", "Sis3", ToplamGun) '--- Kurulmus tarihi
                SaveSetting("Printer", "Module", "Sis4", ToplamAy) '--- Kurulmus tarihi
                SaveSetting("Printer", "Module", "Sis5", ToplamYil) '--- Kurulmus tarihi
                SaveSetting("Printer", "Module", "Sis6", ToplamSure) '--- süre

                SaveSetting("Printer", "Module", "Sis2", 10011) '--- Daha önce açılmış kurulmuş
                SaveSetting("Printer", "Module", "Sis8", ToplamGun) '--- Kurulmus tarihi
                SaveSetting("Printer", "Module", "Sis9", ToplamAy) '--- Kurulmus tarihi
                SaveSetting("Printer", "Module", "Sis10", ToplamYil) '--- Kurulmus tarihi

                'Sifreleme Bolumu Soruna neden olmaması icin buraya aktarildi.
                SaveSetting("Printer", "Module", "Sis1", "13092") '--- Kilitleme 3 Ornek değeri
                SaveSetting("Printer", "Module", "Sis7", "9730") '--- Kilitleme 3 Ornek değeri

                SaveSetting("Printer", "Module", "Sis11", SifrelemeKatsiyisiNMim.ToString)
                SaveSetting("Printer", "Module", "Sis12", SifrelemeKatsiyisiNMiiim.ToString)

                Me.BilgiSonTableAdapter.BilgiGuncelle("E", 3) '--- Program bir kere açılmış yazılacak ki lisans hakkı sıfırlanamasın

            End If


            ' Hem saat hemde tarih doğru ise dosya sistem ayarlarından okunur. Bayrak kaldırılır.

            ToplamGun = GetSetting("Printer", "Module", "Sis8", "")
            ToplamAy = GetSetting("Printer", "Module", "Sis9", "")
            ToplamYil = GetSetting("Printer", "Module", "Sis10", "")

            If ((ToplamGun Mod 13) > 0) Or ((ToplamAy Mod 17) > 0) Or ((ToplamYil Mod 7) > 0) Or (genelkont = False) Then
                MsgBox("     Sisteminizin Kayit Ayarlarini Degistirdiginiz Icin Program Guvenlik Nedeniyle Calismayi Durdurmustur.", , "Sistem Ayarlari Degistirilmis.")

                ProgressBar1.Visible = False
                Exit Sub

            End If

            TarihOlusan = New Date(ToplamYil / 7, ToplamAy / 17, ToplamGun / 13, 0, 0, 0) ' Hazır dil fonksiyonlar kullanılabilsin diye tarihe donusturuldu. sayeişinde program gibiydi.

            '** Atlama Kontrolu * 4 Demek Tarihleri kontrol et diyor..
            If DateDiff(DateInterval.Day, TarihOlusan, Today.Date) < 0 Then
                MsgBox("     Sisteminizin Tarih Ayarlari Geriye Alinmis. Bu Durum Deneme Sürümünün Kendini Korumaya Almasina Neden Olur.", , "Tarih Ayarlari Korumasi")
                ProgressBar1.Visible = False
                Exit Sub

            End If

            '*** Eğer Atlama Kontrolu (zaman_hilesi) herhangi birimiz bu kısımdan geri geliyorsa - onaylamıyorsa alt kısmı uygulamıyoruz.

            '''Sifreleme Şifreleme

            '--- Sifrelenecek GÜN, AY, YIL rakama cevirelim
            ToplamGun = Today.Date.Day
            ToplamAy = Today.Date.Month
            ToplamYil = Today.Date.Year '-- Yıl rakamını en son haline getirdiğimizde coğunlukla bütün sayılara tam bölünür. Bunu sadece degisik olsun diye yapiyoruyuz...
            ToplamGun = ToplamGun * 13 '--- cok asal bir sayi ile carpiyoralimki cok bicimde cozulemesin...
            ToplamAy = ToplamAy * 17 '-- Cok tabii buradaki sayılara yorym katmayınız , gereksiz..
            ToplamYil = ToplamYil * 7

            SaveSetting("Printer", "Module", "Sis8", ToplamGun)  '--- Bugün
            SaveSetting("Printer", "Module", "Sis9", ToplamAy) '--- Bugün
            SaveSetting("Printer", "Module", "Sis10", ToplamYil) '--- Bugün

            '''Sifreleme Şifreleme

            ToplamGun = GetSetting("Printer", "Module", "Sis3", "")
            ToplamAy = GetSetting("Printer", "Module", "Sis4", "")
            ToplamYil = GetSetting("Printer", "Module", "Sis5", "")
            ToplamSure = GetSetting("Printer", "Module", "Sis6", "")

            If ((ToplamGun Mod 13) > 0) Or ((ToplamAy Mod 17) > 0) Or ((ToplamYil Mod 7) > 0) Or ((ToplamSure Mod 19) > 0) Then
                MsgBox("     Sisteminizin Kayit Ayarlarini Degistirdiginiz Icin Program Guvenlik Nedeniyle Calismayi Durdurmustur.", , "Sistem Ayarlari Degistirilmis.")

                ProgressBar1.Visible = False
                Exit Sub

            End If

            TarihOlusan = New Date(ToplamYil / 7, ToplamAy / 17, ToplamGun / 13, 0, 0, 0) ' Hazır dil fonksiyonlar kullanılabilsin diye tarihe donusturuldu. sayeişinde program gibiydi.
            ToplamSure = ToplamSure / 19
            BitisTarihi = DateAdd(DateInterval.Day, ToplamSure, TarihOlusan) '-- bitis tarihi bulundu Form üzerinde Gösterebilmek için TarihKalanı buluyoruz.
            TarihKalan = DateDiff(DateInterval.Day, Today.Date, BitisTarihi) '-- Yeni bir değişkende kalanı görmek için yapıyoruz..
            '-------- BOLUM SONU **** Ilk Kurulus Sonrasi Gecilecek Bolumaktadır**** --------

            If TarihKalan >= 0 Then '-- Tarih kalan kısmı >0 ise artisi varsa
                Label7.Visible = True
                Label2.Text = " Programinizin Süresi " + BitisTarihi + " Tarihinde Dolmaktadir."
                If (TarihKalan < 5) Then
                    Label3.ForeColor = Color.Red
                    Label3.Font = New Font(Label3.Font, FontStyle.Bold)
                End If
                Label3.Text = " Kalan Gün Sayisi : " + CStr(TarihKalan)
                If ToplamSure = 0 Then
                    ProgressBar1.Value = TarihKalan * 100
                Else
                    ProgressBar1.Value = TarihKalan * (100 / ToplamSure)
                End If
            End If

            If TarihKalan < 0 Then '--- Eger isteme farkliysa bu kuralı burada değiştirin. Oranı 2 olanları >= :-D felan falan.

                Label7.Visible = False

                Dim prn2xx As Integer = GetSetting("Printer", "Module", "Sis7", "") '--- Program kurulmus mu.

                If (prn2xx = 9730) Then
                    Label2.ForeColor = Color.Red
                    Label2.Text = "DENEME SURESINIZ Dolmustur. Devam Edebilmek Icin Lisans Kodu Almaniz Gerekmektedir."
                End If
                If (prn2xx = 11092) Then
                    Label2.ForeColor = Color.Red
                    Label2.Text = "LISANS SURESINIZ Dolmustur. Devam Edebilmek Icin Lisans Kodu Almaniz Gerekmektedir."
                End If
                '''Sifreleme Şifreleme
                Label3.Text = ""

                ProgressBar1.Value = 0

            End If


        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

        MsgBox("          Programi ilk calistirdiginiz andan itibaren 15 gun boyunca ucretsiz olarak deneyebilirsiniz. Bu deneme surecinde programin tum ozellikleri eksiksiz olarak kullaniminiza sunulacaktir. Bu sure doldugunda eger lisans kodu satin almadiysaniz program calismayi durduracaktir. Lisans kodu satin almak icin sag alt kosedeki 'Lisans Kodu Al' butonuna tiklayiniz. Izlemeniz gereken yol size aciklanacaktir. Lisans kodu satin aldiginizda, yuklediginiz verilerde hicbir degisiklik yasamadan, kaldiginiz yerden programi kullanmaya devam edebilirsiniz." + Chr(13) + Chr(13) + "Detayli Bilgi Icin : 0 500 000 00 00", , "Deneme Surumu Kontrolu - Yardim")


    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

        End

    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter

        Label4.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave

        Label4.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter

        Label5.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave

        Label5.BackColor = Color.FromArgb(242, 242, 242)

    End Sub
    Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter

        Label6.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave

        Label6.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter

        Label7.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave

        Label7.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Dim NewPoint As New Point
    Dim X, Y As Integer
    Private Sub Form32_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y

    End Sub

    Private Sub Form32_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint


        End If
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

        '-- 3 nolu durumda ** Siste kapatıslıyor bu da programin timerına takılıyor...
        Form28.Show()
        Me.Close()

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

        Form33.ShowDialog()

    End Sub
End Class
