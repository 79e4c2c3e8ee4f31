' Sends the SMS list built in DataGridView3 and records the send in history. The click handler
' checks, in order, that the list has rows, the network is up, stored credentials are set and a
' sender name exists. It then verifies the account with a blocking POST to the provider and asks
' the user to confirm. Next it copies each row's number and cleaned text into the shared Numaralar
' and Mesajlar arrays, sets Mesaj_Adeti and calls Mesaj_Gonder. On success it inserts a row
' through Sms_GecmisiTableAdapter. Toggling either checkbox empties the list and resets the credit
' label.
Imports System.Data.SqlClient

Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Rows 8 and 9, column 1 of this grid supply the API username and password read in
    ''' Label11_Click.
    ''' </summary>
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

        ' An empty list exits before Panel5 is shown, so this is the only early exit that does not
        ' need to hide it.
        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Gonderilmeye Hazir Mesaj Listeniz Bos. Once Mesaj Gondereceginiz Derslerin Tarihini ve Ardindan Mesaj Gonderilecek Ogrencileri Secin. Ardindan Smsleri Olustur Butonuna Basarak Gonderilmeye Hazir Sms Listenizi Doldurun.", 0 + vbOKOnly, "Sms Listeniz Bos")
            Exit Sub
        End If

        ' Panel5 covers the form as a wait overlay. Every later early exit and the success path
        ' set it invisible again.
        Panel5.Visible = True
        Panel5.Left = 41
        Panel5.Top = 39
        Panel5.Height = 641
        Panel5.Width = 1038
        ' The handler blocks the UI thread through the synchronous HTTP calls, so the overlay is
        ' painted explicitly here or it would not appear.
        Panel5.Refresh()
        BeklePanel.Refresh()

        Dim xmlHttp As Object

        If Not My.Computer.Network.IsAvailable Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesaj Gonderme Islemi Basarisiz Oldu.", 0 + vbOKOnly, "Internet Baglantisi Yok")
            Panel5.Visible = False
            Exit Sub
        End If

        Kullanici_Adi = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Sifresi = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        Gonderen_Adi = Trim(Gonderen_adiComboBox.Text)

        Dim partyResponse As String

        ' When the stored values still equal this fixed pair, the request is refused before any
        ' network call.
        If Kullanici_Adi = "kadiilkgiris" And Sifresi = "sifreilkgiris" Then
            MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", 0 + vbOKOnly, "Kullanici Bilgileri Girilmemis")
            Panel5.Visible = False
            Exit Sub
        End If

        If Me.Gonderen_adiComboBox.Items.Count = 0 Then
            MsgBox("          Gonderen Adi Bilginizi Programa Tanitmamissiniz. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", 0 + vbOKOnly, "Gonderen Adi Bilgisi Girilmemis")
            Panel5.Visible = False
            Exit Sub
        End If

        Dim indexStart As Integer
        Dim MesajTuru As String
        Dim MesajDurumu As String

        ' False as the third Open argument makes the request synchronous, so ResponseText is ready
        ' right after send.
        xmlHttp = CreateObject("MSXML2.ServerXMLHTTP")
        xmlHttp.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/user/information", False)
        xmlHttp.setRequestHeader("Content-Type", "application/json")
        xmlHttp.send("{""api_id"":""" + Kullanici_Adi + """,""api_key"":""" + Sifresi + """}")
        partyResponse = xmlHttp.ResponseText
        ' The +9 skips the six letters of status plus the three characters ":" after it. For
        ' example, with a reply like {"status":"success"}, "status" sits at index 2, so indexStart
        ' is 11 and the five characters read are "succe". A missing key makes IndexOf return -1,
        ' giving 8, which the guard below rejects.
        indexStart = partyResponse.IndexOf("status", 0) + 9
        ' A reply with no "status" or too short for it gives no status.
        If indexStart >= 9 AndAlso indexStart + 5 <= partyResponse.Length Then MesajDurumu = partyResponse.Substring(indexStart, 5) Else MesajDurumu = ""

        If MesajDurumu <> "succe" Then
            MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Dogru Kaydettikten Sonra Tekrar Deneyin. Hata Devam Ederse Sunucudan Kaynakli Gecici Bir Sorun Olabilir, Lutfen Bir Muddet Bekleyip Tekrar Deneyin. Sorun Halen Devam Ediyorsa Bilgi Almak Icin Lutfen 05551234567 Numarali Telefonu Arayin. Sunucudan Gelen Yanit:" & vbCr & vbCr & partyResponse, 0 + vbOKOnly, "Hatali Uyelik Bilgisi")
            Panel5.Visible = False
            Exit Sub
        End If

        ' MesajTuru here is the long label shown in the confirmation dialog. It is overwritten
        ' later with a shorter label for the history row.
        If RadioButton1.Checked = True Then
            MesajTuru = "OGRENCI Cep - Ders Hatirlatma"
        End If

        If RadioButton2.Checked = True Then
            MesajTuru = "VELI Cep - Ders Hatirlatma"
        End If

        If RadioButton3.Checked = True Then
            MesajTuru = "OGRENCI Cep - Ders Katilim"
        End If

        If RadioButton4.Checked = True Then
            MesajTuru = "VELI Cep - Ders Katilim"
        End If

        Dim answer1 As String
        ' Label20 holds the total credit count, and Val turns its text into a number for display.
        answer1 = "- GONDERILECEK KISI SAYISI : " & DataGridView3.Rows.Count & vbCr & "- TOPLAM KONTOR SAYISI : " & Val(Label20.Text) & vbCr & "- GONDEREN ADINIZ : " & Gonderen_adiComboBox.Text & vbCr & "- MESAJLARIN TURU : " & MesajTuru & vbCr & vbCr & vbCr & "          Yukarida Verilen Bilgiler Dahilinde Mesajlariniz Gonderilecektir. (Mesajlariniz icin gerekli kontor sayisi, ozel karakterler kullanimina bagli olarak kucuk degisiklikler gosterebilir)." & vbCr & vbCr & "          Devam Edip Mesajlarin Gonderilmesi Islemini Onayliyor Musunuz?"
        If MsgBox(answer1, vbYesNo, "GONDERIM ONAYI ALMA!") = vbNo Then
            Me.Panel5.Visible() = False
            Exit Sub
        End If

        Dim i, j As Integer,
        mesaj_adet, AyailkHanesi, mesaj_saat1, mesaj_saat, mesaj_dk1, mesaj_dk As String
        Dim sentSMS As String
        Dim gonderilen_kisi_adedi As Integer
        Dim tum_veriler As String

        j = 0

        ' j always equals i, so array slot k holds grid row k, with the number from cell 2 and the
        ' body from cell 3.
        For i = 0 To Me.DataGridView3.Rows.Count - 1
            AyailkHanesi = Trim(Me.DataGridView3.Rows(i).Cells(2).Value)

            Dim messageBody As String = Trim(Me.DataGridView3.Rows(i).Cells(3).Value)

            ' Each body goes through TRKarakterTemizle first and then OzelKarakterTemizle before
            ' it is stored.
            messageBody = TRKarakterTemizle(messageBody)
            messageBody = OzelKarakterTemizle(messageBody)

            Numaralar(j) = AyailkHanesi
            Mesajlar(j) = messageBody
            j = j + 1
        Next

        Mesaj_Adeti = j

        ' A return of "Hata" means failure. The message box then shows Mesaj_ID as the server's
        ' reply.
        sentSMS = Mesaj_Gonder()
        If sentSMS = "Hata" Then
            MsgBox("MESAJLARINIZ GONDERILEMEDI.! KULLANICI BILGILERINIZI VE KALAN KONTOR MIKTARINIZI KONTROL EDIN. KONTOR MIKTARINIZ AZ ISE LUTFEN KONTOR YUKLEYIN. EGER BIR SORUN YOK ISE SUNUCUDAN KAYNAKLI YOGUNLUK OLABILIR, BIR SURE SONRA TEKRAR DENEYIN. SORUN DEVAM EDERSE 0 555 123 45 67 NUMARALI TELEFONU ARAYARAK PROGRAMCINIZDAN DESTEK ALABILIRSINIZ. MESAJLARIN GONDERILEMEMESININ SEBEBI OLARAK SUNUCUDAN GELEN YANIT ASAGIDA VERILMISTIR : " & vbCr & vbCr & Mesaj_ID)
            Panel5.Visible = False
            Exit Sub
        End If

        ' The date and time parts are concatenated without padding. The result becomes the first
        ' column of the history row.
        tum_veriler = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond

        If RadioButton1.Checked = True Or RadioButton3.Checked = True Then
            MesajTuru = "Ogrencinin Cebine"
        End If

        If RadioButton2.Checked = True Or RadioButton4.Checked = True Then
            MesajTuru = "Velinin Cebine"
        End If

        gonderilen_kisi_adedi = Mesaj_Adeti
        mesaj_saat1 = Now.Hour

        ' Single-digit values get a leading zero. For example, hour 7 and minute 5 become "07" and
        ' "05", so mesaj_adet ends up as "07:05".
        If Len(Trim(mesaj_saat1)) = 1 Then
            mesaj_saat = "0" & mesaj_saat1
        Else
            mesaj_saat = mesaj_saat1
        End If

        mesaj_dk1 = Now.Minute

        If Len(Trim(mesaj_dk1)) = 1 Then
            mesaj_dk = "0" & mesaj_dk1
        Else
            mesaj_dk = mesaj_dk1
        End If

        mesaj_adet = mesaj_saat & ":" & mesaj_dk

        ' Mesaj_ID is stored with the row so the send can be looked up later by that ID.
        Me.Sms_GecmisiTableAdapter.Insert(Trim(tum_veriler), Today.Date, mesaj_adet, MesajTuru, Mesaj_ID, gonderilen_kisi_adedi)
        Panel5.Visible = False
        MsgBox("BASARILI : MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" & vbCr & vbCr & "          SMS SORGULAMA NO : " & Mesaj_ID & vbCr & vbCr & "(Mesaj gonderim detaylarinizi, (SmsID Ile Gonderim Raporu Sorgulama) bolumunden inceleyebilirsiniz.)", 0 + vbOKOnly, "GONDERIM BASARILI")

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Any change to the checkbox invalidates the built list. The rows and the credit total are
        ' cleared before MesajTabloBoyut runs.
        Me.DataGridView3.Rows.Clear()
        Me.Label20.Text = "0"
        MesajTabloBoyut()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Me.DataGridView3.Rows.Clear()
        Me.Label20.Text = "0"
        MesajTabloBoyut()
    End Sub

End Class
