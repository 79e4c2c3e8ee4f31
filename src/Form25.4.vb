' Prepares and sends a batch of SMS messages to students or their guardians. Clicking Label25
' builds a preview in DataGridView3 from the students listed in DataGridView1, reading each
' student's phone number after refilling the detail table, and totals the credit counts into
' Label22. Clicking Label21 needs that preview to be filled first. It then checks connectivity,
' the stored credentials and the account through a POST to the provider, and asks the user to
' confirm. Next it copies each row into the shared Numaralar/Mesajlar arrays with the count in
' Mesaj_Adeti, calls Mesaj_Gonder, and logs a success in the SMS history table. RadioButton3
' chooses the guardian's number over the student's in both handlers.
Partial Public Class Form25
    Inherits System.Windows.Forms.Form

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Sms Gondermek Icin Hicbir Ogrenci Secmediniz. Oncelikle Sol Taraftaki Tabloda Yer Alan Ogrencilerden Sms Gondermek Istediginiz Ogrencinin Uzerine Tiklayarak, Sag Taraftaki Tabloya Aktarilmasini Saglayiniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmedi")
            Exit Sub
        End If
        ' The preview and its total are rebuilt from scratch on each click, so earlier runs never
        ' add to the new totals.
        DataGridView3.Rows.Clear()
        Label22.Text = "0"

        Dim Kriter As Boolean = False
        Dim Mesaj As String
        Dim kontor_sayisi As Int32
        Dim Hedef_Numara As String
        Dim Toplam_Kontor As Int32 = 0
        Hedef_Numara = ""
        For a = 0 To DataGridView1.Rows.Count - 1
            ' This refill has to happen before the phone text boxes are read on the next line,
            ' because the number is taken from those boxes for the current student.
            MuhOgrenciDetayTableAdapter.FillBy(Database3DataSet.MuhOgrenciDetay, DataGridView1.Rows(a).Cells(0).Value)
            If RadioButton3.Checked Then Hedef_Numara = Trim(VeliCepTextBox.Text) Else Hedef_Numara = Trim(OgrenciCepTextBox.Text)
            If Hedef_Numara <> "" Then
                Mesaj = MesajOlustur(a)
                kontor_sayisi = KontorBul(Mesaj)
                DataGridView3.Rows.Add(DataGridView1.Rows(a).Cells(3).Value, DataGridView1.Rows(a).Cells(1).Value & " " & DataGridView1.Rows(a).Cells(2).Value, Hedef_Numara, Trim(Mesaj), kontor_sayisi)
                Toplam_Kontor = Toplam_Kontor + kontor_sayisi
            Else
                ' Students with an empty number are skipped rather than failing the batch. Their
                ' names are collected in Form78, which is shown once after the loop.
                Kriter = True
                Form78.DataGridView1.Rows.Add(DataGridView1.Rows(a).Cells(1).Value & " " & DataGridView1.Rows(a).Cells(2).Value)
            End If
        Next
        MesajTabloBoyut()
        Label22.Text = Toplam_Kontor
        If Kriter Then Form78.ShowDialog()
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Gonderilmeye Hazir Mesaj Listeniz Bos. Once 'Hesapla' Butonuna Basarak Kriterlere Uyan Ogrencilerin Listelenmesini Saglayin. Ardindan Mesaj Gondereceginiz Ogrencileri Secin ve 'Smsleri Olustur' Butonuna Basarak Gonderilmeye Hazir Sms Listenizi Doldurun.", MsgBoxStyle.OkOnly, "Sms Listeniz Bos")
            Exit Sub
        End If
        Panel10.Visible = True
        ' The panel covers the form as a wait screen. It is repainted right away because the
        ' synchronous HTTP calls below block the UI thread, and every early exit hides it again.
        Panel10.Left = 41 : Panel10.Top = 39 : Panel10.Height = 641 : Panel10.Width = 1038
        Panel10.Refresh() : BeklePanel.Refresh()

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesaj Gonderme Islemi Basarisiz Oldu.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            Panel10.Visible = False
            Exit Sub
        End If
        ' Credentials come from fixed rows 8 and 9, column 1, of the settings grid.
        Kullanici_Adi = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Sifresi = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        Gonderen_Adi = Sms_Gonderen_AdlariComboBox.Text
        ' Sending is refused while both fields still hold the built-in default pair.
        If Kullanici_Adi = "kadiilkgiris" And Sifresi = "sifreilkgiris" Then
            MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Kullanici Bilgileri Girilmemis")
            Panel10.Visible = False
            Exit Sub
        End If
        If Sms_Gonderen_AdlariComboBox.Items.Count = 0 Then
            MsgBox("          Gonderen Adi Bilginizi Programa Tanitmamissiniz. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Gonderen Adi Bilgisi Girilmemis")
            Panel10.Visible = False
            Exit Sub
        End If

        Dim xmlHTTP : Dim result As String : Dim Hedef_Kitle As String
        Dim a As Int32 : Dim cevap As String
        Dim index As Int32 : Dim Mesaj As String
        Dim Mesaj_Adet As Int32 : Dim tarih As String
        Dim dakika As String : Dim ID_No As String : Dim b As String
        xmlHTTP = CreateObject("MSXML2.ServerXMLHTTP")
        ' With the third argument False, send blocks until the provider answers, so ResponseText
        ' is ready on the next line.
        xmlHTTP.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/user/information", False)
        xmlHTTP.setRequestHeader("Content-Type", "application/json")
        xmlHTTP.send("{""api_id"":""" & Kullanici_Adi & """,""api_key"":""" & Sifresi & """}")
        result = xmlHTTP.ResponseText
        ' The offset of 9 skips `status":"`, so for `"status":"success"` the five characters taken
        ' are "succe". If "status" is missing, IndexOf gives -1 and index becomes 8, which fails
        ' the >= 9 test and leaves cevap empty.
        index = result.IndexOf("status", 0) + 9
        If index >= 9 AndAlso index + 5 <= result.Length Then cevap = result.Substring(index, 5) Else cevap = ""
        If cevap <> "succe" Then
            MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Dogru Kaydettikten Sonra Tekrar Deneyin. Hata Devam Ederse Sunucudan Kaynakli Gecici Bir Sorun Olabilir, Lutfen Bir Muddet Bekleyip Tekrar Deneyin. Sorun Halen Devam Ediyorsa Bilgi Almak Icin Lutfen 05550000000 Numarali Telefonu Arayin. Sunucudan Gelen Yanit:" & vbCr & vbCr & result, MsgBoxStyle.OkOnly, "Hatali Uyelik Bilgisi")
            Panel10.Visible = False
            Exit Sub
        End If

        If RadioButton3.Checked Then Hedef_Kitle = "VELI Cep Telefonu" Else Hedef_Kitle = "OGRENCI Cep Telefonu"

        If MsgBox("- GONDERILECEK KISI SAYISI : " & DataGridView3.Rows.Count & vbCr & "- TOPLAM KONTOR SAYISI : " & Val(Label22.Text) & vbCr & "- GONDEREN ADINIZ : " & Sms_Gonderen_AdlariComboBox.Text & vbCr & "- MESAJLARIN GIDECEGI YER : " & Hedef_Kitle & vbCr & vbCr & vbCr & "          Yukarida Verilen Bilgiler Dahilinde Mesajlariniz Gonderilecektir. (Mesajlariniz icin gerekli kontor sayisi, ozel karakterler kullanimina bagli olarak kucuk degisiklikler gosterebilir)." & vbCr & vbCr & "          Devam Edip Mesajlarin Gonderilmesi Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "GONDERIM ONAYI ALMA!") = MsgBoxResult.No Then
            Panel10.Visible = False
            Exit Sub
        End If

        Mesaj_Adet = 0
        For a = 0 To DataGridView3.Rows.Count - 1
            Hedef_Kitle = Trim(DataGridView3.Rows(a).Cells(2).Value)
            Mesaj = Trim(DataGridView3.Rows(a).Cells(3).Value)
            ' Each message passes through both character filters before it is stored.
            Mesaj = TRKarakterTemizle(Mesaj)
            Mesaj = OzelKarakterTemizle(Mesaj)
            ' Numaralar, Mesajlar and Mesaj_Adeti are filled in the same order, indexed from 0,
            ' just before Mesaj_Gonder is called without arguments.
            Numaralar(Mesaj_Adet) = Hedef_Kitle
            Mesajlar(Mesaj_Adet) = Mesaj
            Mesaj_Adet = Mesaj_Adet + 1
        Next
        Mesaj_Adeti = Mesaj_Adet
        result = Mesaj_Gonder()

        ' On "Hata" the dialog appends Mesaj_ID as the server's reply. On success the same
        ' Mesaj_ID is shown as the query number and saved to the history.
        If result = "Hata" Then
            MsgBox("MESAJLARINIZ GONDERILEMEDI.! KULLANICI BILGILERINIZI VE KALAN KONTOR MIKTARINIZI KONTROL EDIN. KONTOR MIKTARINIZ AZ ISE LUTFEN KONTOR YUKLEYIN. EGER BIR SORUN YOK ISE SUNUCUDAN KAYNAKLI YOGUNLUK OLABILIR, BIR SURE SONRA TEKRAR DENEYIN. SORUN DEVAM EDERSE 0 555 000 00 00 NUMARALI TELEFONU ARAYARAK PROGRAMCINIZDAN DESTEK ALABILIRSINIZ. MESAJLARIN GONDERILEMEMESININ SEBEBI OLARAK SUNUCUDAN GELEN YANIT ASAGIDA VERILMISTIR : " & vbCr & vbCr & Mesaj_ID)
            Panel10.Visible = False
            Exit Sub
        End If

        ' The date and time parts are joined without padding, so 9:05 becomes "95" in the middle
        ' of the ID.
        ID_No = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
        If RadioButton3.Checked Then Hedef_Kitle = "Velinin Cebine" Else Hedef_Kitle = "Ogrencinin Cebine"
        Mesaj_Adet = Mesaj_Adeti
        ' Hour and minute are padded to two digits, so 9:05 is stored as "09:05".
        dakika = Now.Hour : If Len(Trim(dakika)) = 1 Then dakika = "0" & dakika
        b = Now.Minute : If Len(Trim(b)) = 1 Then b = "0" & b
        tarih = dakika & ":" & b
        ' The history row stores the ID, today's date, the time, the recipient label, the
        ' provider's Mesaj_ID and the message count.
        Sms_GecmisiTableAdapter.Insert(Trim(ID_No), Today.Date, tarih, Hedef_Kitle, Mesaj_ID, Mesaj_Adet)

        Panel10.Visible = False
        MsgBox("BASARILI : MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" & vbCr & vbCr & "          SMS SORGULAMA NO : " & Mesaj_ID & vbCr & vbCr & "(Mesaj gonderim detaylarinizi, (SmsID Ile Gonderim Raporu Sorgulama) bolumunden inceleyebilirsiniz.)", MsgBoxStyle.OkOnly, "GONDERIM BASARILI")
    End Sub
End Class
