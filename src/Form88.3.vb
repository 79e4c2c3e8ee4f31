Partial Public Class Form88
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the prepared list (DataGridView2: name, number, cleaned text) to the SMS provider in
    ''' one request through Mesaj_Gonder, after the same account and sender checks as Form75 and
    ''' Form76, and logs the batch in Sms_Gecmisi.
    ''' </summary>
    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("          Gonderilmeye Hazir Mesaj Listeniz Bos. Once Mesaj Gondereceginiz Ogrenci ve Ogretmenleri Secip Mesaj Metninizi Yazin. Ardindan Smsleri Olustur Butonuna Basarak Gonderilmeye Hazir Sms Listenizi Doldurun.", 0 + vbOKOnly, "Sms Listeniz Bos")
            Exit Sub
        End If

        ' Refresh paints the busy panel now, because the requests below are synchronous and block
        ' the window until they finish. Each exit path below hides the panel again.
        Panel5.Visible = True
        Panel5.Refresh()

        If Not My.Computer.Network.IsAvailable Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesaj Gonderme Islemi Basarisiz Oldu.", 0 + vbOKOnly, "Internet Baglantisi Yok")
            Panel5.Visible = False
            Exit Sub
        End If

        ' The account values come from rows 8 and 9 of BilgilerDataGridView, and the sender name
        ' comes from the combo box text; they are kept in class fields.
        Kullanici_Adi = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Sifresi = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        Gonderen_Adi = Trim(Sms_Gonderen_AdlariComboBox.Text)

        ' The send stops when both stored values still equal this fixed pair.
        If Kullanici_Adi = "kadiilkgiris" And Sifresi = "sifreilkgiris" Then
            MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", 0 + vbOKOnly, "Kullanici Bilgileri Girilmemis")
            Panel5.Visible = False
            Exit Sub
        End If

        If Me.Sms_Gonderen_AdlariComboBox.Items.Count = 0 Then
            MsgBox("          Gonderen Adi Bilginizi Programa Tanitmamissiniz. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", 0 + vbOKOnly, "Gonderen Adi Bilgisi Girilmemis")
            Panel5.Visible = False
            Exit Sub
        End If

        ' This synchronous POST checks the account before anything is sent.
        Dim xmlHttp As Object = CreateObject("MSXML2.ServerXMLHTTP")
        xmlHttp.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/user/information", False)
        xmlHttp.setRequestHeader("Content-Type", "application/json")
        xmlHttp.send("{""api_id"":""" + Kullanici_Adi + """,""api_key"":""" + Sifresi + """}")
        Dim partyResponse As String = xmlHttp.ResponseText
        ' The value starts 9 characters after "status" (the word plus the quote, colon and quote
        ' that follow it). In {"status":"success"} that gives index 11 and the 5 characters
        ' "succe". IndexOf returns -1 when the word is missing, which makes indexStart 8, and the
        ' test below catches that as a failure.
        Dim indexStart As Integer = partyResponse.IndexOf("status", 0) + 9
        If indexStart < 9 OrElse indexStart + 5 > partyResponse.Length OrElse partyResponse.Substring(indexStart, 5) <> "succe" Then
            MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Dogru Kaydettikten Sonra Tekrar Deneyin. Sunucudan Gelen Yanit:" & vbCr & vbCr & partyResponse, 0 + vbOKOnly, "Hatali Uyelik Bilgisi")
            Panel5.Visible = False
            Exit Sub
        End If

        ' Students get the message on their own phone (RadioButton1) or their parent's, as Label35
        ' chose the numbers; teachers on their own phone.
        Dim Hedef_Kitle As String = ""
        ' With students on their own phone and teachers both counted, the text reads "Ogrencinin
        ' Cebine ve Ogretmenin Cebine"; if both counts are 0, it stays empty.
        If Val(Label13.Text) > 0 Then
            If RadioButton1.Checked = True Then Hedef_Kitle = "Ogrencinin Cebine" Else Hedef_Kitle = "Velinin Cebine"
        End If
        If Val(Label14.Text) > 0 Then
            If Hedef_Kitle <> "" Then Hedef_Kitle = Hedef_Kitle & " ve "
            Hedef_Kitle = Hedef_Kitle & "Ogretmenin Cebine"
        End If

        Dim answer1 As String
        answer1 = "- GONDERILECEK KISI SAYISI : " & DataGridView2.Rows.Count & vbCr & "- GONDEREN ADINIZ : " & Sms_Gonderen_AdlariComboBox.Text & vbCr & "- MESAJLARIN GIDECEGI YER : " & Hedef_Kitle & vbCr & vbCr & "          Devam Edip Mesajlarin Gonderilmesi Islemini Onayliyor Musunuz?"
        If MsgBox(answer1, vbYesNo, "GONDERIM ONAYI ALMA!") = vbNo Then
            Panel5.Visible = False
            Exit Sub
        End If

        ' Label35 has already cleaned the texts of Turkish and special characters.
        Dim i As Integer
        ' The arrays are filled from index 0 in grid order, and Mesaj_Adeti is set to the same
        ' number of rows.
        For i = 0 To DataGridView2.Rows.Count - 1
            Numaralar(i) = Trim(DataGridView2.Rows(i).Cells(1).Value)
            Mesajlar(i) = Trim(DataGridView2.Rows(i).Cells(2).Value)
        Next
        Mesaj_Adeti = DataGridView2.Rows.Count

        ' On failure, Mesaj_ID is shown as the server's reply. On success, the same field is shown
        ' below as the SMS query number.
        If Mesaj_Gonder() = "Hata" Then
            MsgBox("MESAJLARINIZ GONDERILEMEDI.! KULLANICI BILGILERINIZI VE KALAN KONTOR MIKTARINIZI KONTROL EDIN. MESAJLARIN GONDERILEMEMESININ SEBEBI OLARAK SUNUCUDAN GELEN YANIT ASAGIDA VERILMISTIR : " & vbCr & vbCr & Mesaj_ID)
            Panel5.Visible = False
            Exit Sub
        End If

        ' The history key is the current time's parts written one after another down to
        ' milliseconds, stored with the date, the HH:mm time, the target text, the ID and the
        ' count.
        Dim tum_veriler As String = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
        Me.Sms_GecmisiTableAdapter.Insert(Trim(tum_veriler), Today.Date, Format(Now, "HH:mm"), Hedef_Kitle, Mesaj_ID, Mesaj_Adeti)
        Panel5.Visible = False
        MsgBox("BASARILI : MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" & vbCr & vbCr & "          SMS SORGULAMA NO : " & Mesaj_ID & vbCr & vbCr & "(Mesaj gonderim detaylarinizi, (SmsID Ile Gonderim Raporu Sorgulama) bolumunden inceleyebilirsiniz.)", 0 + vbOKOnly, "GONDERIM BASARILI")
    End Sub

End Class
