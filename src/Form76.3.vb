Partial Public Class Form76
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gathers the 1-1 and group lessons of the chosen day in DataGridView4 (date, lesson, teacher
    ''' code, teacher, hour, student or group, classroom, topic, kind). With TabloDoldur it also
    ''' lists each teacher of those lessons once in DataGridView2, with the count of their lessons.
    ''' </summary>
    Function TariheGoreOgretmenBul(ByVal TabloDoldur As Boolean)
        ' Hidden on every call; only the filling branch shows it again, when the chosen day has no
        ' lessons at all.
        Label18.Visible = False
        Dim Gun As Date = DateTimePicker1.Value.Date
        ' Start and end are the same day, so only that day's 1-1 lessons come into
        ' Database3DataSet.Dersler.
        DerslerTableAdapter.IkiTarihArasiTumDersler(Database3DataSet.Dersler, Gun, Gun)
        ' Group lessons are loaded with no date filter and narrowed to the chosen day in the loop
        ' below, comparing only the date part.
        GrupDersOgretmenTableAdapter.Fill(Database3DataSet.GrupDersOgretmen)

        ' DataGridView4 cells, which MesajOlustur and the teacher list read by index: 0 date, 1
        ' lesson, 2 teacher code, 3 teacher name, 4 hour, 5 student or group, 6 classroom, 7
        ' topic, 8 kind. Each value is joined with "" before Trim, so a DBNull field becomes empty
        ' text.
        DataGridView4.Rows.Clear()
        Dim Satir As DataRow
        For Each Satir In Database3DataSet.Dersler.Rows
            DataGridView4.Rows.Add(Format(CDate(Satir("DersTarihi")), "Short date"), Trim(Satir("DersinAdi") & ""), Trim(Satir("OgretmenNo") & ""), Trim(Satir("OgretmenAdi") & "") & " " & Trim(Satir("OgretmenSoyadi") & ""), Trim(Satir("DersSaati") & ""), Trim(Satir("OgrenciAdi") & "") & " " & Trim(Satir("OgrenciSoyadi") & ""), Trim(Satir("DersinSinifi") & ""), Trim(Satir("Konu") & ""), "1-1")
        Next
        For Each Satir In Database3DataSet.GrupDersOgretmen.Rows
            If CDate(Satir("Tarih")).Date = Gun Then
                DataGridView4.Rows.Add(Format(CDate(Satir("Tarih")), "Short date"), Trim(Satir("DersAdi") & ""), Trim(Satir("OgretmenKodu") & ""), Trim(Satir("OgretmenAd") & "") & " " & Trim(Satir("OgretmenSoyad") & ""), Trim(Satir("Saat") & ""), Trim(Satir("GrupAdi") & ""), "", Trim(Satir("Konu") & ""), "Grup")
            End If
        Next
        ' Sorting on the hour text puts each teacher's lessons in hour order in the reminder. It
        ' also makes the first lesson met for a teacher below the earliest one.
        DataGridView4.Sort(DataGridView4.Columns(4), System.ComponentModel.ListSortDirection.Ascending)

        If TabloDoldur = True Then
            DataGridView2.Rows.Clear()
            If DataGridView4.Rows.Count = 0 Then
                Label18.Visible = True
                Return 1
            End If
            Dim i, j As Integer
            Dim Bulundu As Boolean
            ' Groups by teacher code. A code already in DataGridView2 only raises that row's count
            ' in cell 6; otherwise a new unticked row is added from this lesson. Example: lessons
            ' of code T1 at 09:00 and 11:00 give one row with count 2 and hour 09:00, because the
            ' sort put 09:00 first.
            For i = 0 To DataGridView4.Rows.Count - 1
                Bulundu = False
                ' Codes in DataGridView2 stay unique, so at most one row matches, though the loop
                ' always runs to the end.
                For j = 0 To DataGridView2.Rows.Count - 1
                    If Trim(DataGridView2.Rows(j).Cells(3).Value) = Trim(DataGridView4.Rows(i).Cells(2).Value) Then
                        DataGridView2.Rows(j).Cells(6).Value = DataGridView2.Rows(j).Cells(6).Value + 1
                        Bulundu = True
                    End If
                Next
                If Bulundu = False Then
                    ' DataGridView2 cells: 0 tick, 1 lesson, 2 teacher name, 3 teacher code, 4
                    ' classroom, 5 hour, 6 lesson count.
                    DataGridView2.Rows.Add(False, DataGridView4.Rows(i).Cells(1).Value, DataGridView4.Rows(i).Cells(3).Value, DataGridView4.Rows(i).Cells(2).Value, DataGridView4.Rows(i).Cells(6).Value, DataGridView4.Rows(i).Cells(4).Value, 1)
                End If
            Next
            ' Sorted by teacher name once all counts are final.
            DataGridView2.Sort(DataGridView2.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        End If
        ' Returns 1 on every path; the callers here ignore the value.
        Return 1
    End Function

    ''' <summary>
    ''' Shows how many teachers are chosen, under the list of chosen teachers.
    ''' </summary>
    Function SecilenSayisiYaz()
        Label12.Text = "Secilen Ogretmen Sayisi: " & DataGridView1.Rows.Count
        Return 1
    End Function

    ''' <summary>
    ''' Resets the screen for the chosen day. It empties the chosen teachers, the teacher list and
    ''' the built messages, rebuilds the teacher list, and sets the counters and the select-all box
    ''' back to zero. SecilenMiktar is zeroed after CheckBox7 is unticked, so it ends at 0 whatever
    ''' that box's handler did.
    ''' </summary>
    Function Temizle()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        TariheGoreOgretmenBul(True)
        SecilenSayisiYaz()
        Label20.Text = "0"
        CheckBox7.Checked = False
        SecilenMiktar = 0
        Return 1
    End Function

    Private Sub Form76_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the SMS sender names and the Bilgiler settings table; Label11_Click later reads
        ' the provider login from BilgilerDataGridView.
        Sms_Gonderen_AdlariTableAdapter.Fill(Database1DataSet.Sms_Gonderen_Adlari)
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        ' Panel5 is the wait panel, shown only while Label11_Click talks to the SMS provider.
        Panel5.Visible = False
        Giydir()
        Icon = My.Resources.MLogo
        ' Setting the date may raise ValueChanged and run Temizle already; the call below builds
        ' the lists even when the value was already today.
        DateTimePicker1.Value = Today.Date

        Temizle()

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(&HE8, &HE8, &HE8)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(&HF2, &HF2, &HF2)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(&HE8, &HE8, &HE8)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(&HF2, &HF2, &HF2)
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(&HE8, &HE8, &HE8)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(&HF2, &HF2, &HF2)

        ' Turns on CheckBox7's handler; the row-click handler switches it off briefly while it
        ' sets the box to match the ticks.
        IslemYap = True

        ' Each label is moved into its picture box at the top-left corner, so it is drawn over the
        ' picture rather than over the form.
        Label91.Parent = PictureBox35
        Label91.Left = 0
        Label91.Top = 0

        Label113.Parent = PictureBox21
        Label113.Left = 0
        Label113.Top = 0

        Label1.Parent = PictureBox18
        Label1.Left = 0
        Label1.Top = 0

        Label2.Parent = PictureBox12
        Label2.Left = 0
        Label2.Top = 0
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Any date change throws away the choice and the built messages, because they belong to
        ' the previous day's lessons.
        Temizle()
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        ' With no teachers for the day there is nothing to tick or untick.
        If DataGridView2.Rows.Count = 0 Then Exit Sub
        ' IslemYap is False while DataGridView2_CellContentClick sets this box to match the ticks,
        ' so that change does not rebuild the chosen list.
        If IslemYap = True Then
            ' Any change to the choice makes the built messages and their credit total stale, so
            ' both are cleared.
            DataGridView1.Rows.Clear()
            DataGridView3.Rows.Clear()
            Label20.Text = "0"

            Dim SondanAlinacakSatir As Integer
            ' Ticking selects every teacher: each row is ticked and coloured, and DataGridView1 is
            ' rebuilt from cells 1 to 3 (lesson, name, code).
            If CheckBox7.Checked = True Then
                For SondanAlinacakSatir = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(0).Value = True
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(3).Style.BackColor = SecAltRenk
                    DataGridView1.Rows.Add(Trim(CType(DataGridView2.Rows(SondanAlinacakSatir).Cells(1).Value, String)), Trim(CType(DataGridView2.Rows(SondanAlinacakSatir).Cells(2).Value, String)), Trim(CType(DataGridView2.Rows(SondanAlinacakSatir).Cells(3).Value, String)))
                Next
                SecilenMiktar = DataGridView2.Rows.Count
            Else
                ' Unticking only clears ticks and colours; DataGridView1 was already emptied
                ' above.
                For SondanAlinacakSatir = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(0).Value = False
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(0).Style.BackColor = Color.Empty
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(1).Style.BackColor = Color.Empty
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(2).Style.BackColor = Color.Empty
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(3).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0
            End If
            SecilenSayisiYaz()
        End If
    End Sub

    ''' <summary>
    ''' A click on a teacher's row ticks or unticks it and adds it to, or takes it from, the chosen
    ''' teachers (DataGridView1), matched by teacher code.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' A negative row index means the header was clicked.
        If e.RowIndex < 0 Then Exit Sub
        ' Messages built earlier no longer match the choice, so they and the credit total are
        ' cleared.
        DataGridView3.Rows.Clear()
        Label20.Text = "0"

        ' A ticked row is unticked and its colours are cleared. The DataGridView1 row with the
        ' same teacher code (cell 2 there, cell 3 here) is removed, searching from the end and
        ' stopping at the first match.
        If DataGridView2.CurrentRow.Cells(0).Value = True Then
            DataGridView2.CurrentRow.Cells(0).Value = False
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
            Dim i As Integer
            For i = DataGridView1.Rows.Count - 1 To 0 Step -1
                If Trim(DataGridView1.Rows(i).Cells(2).Value) = Trim(DataGridView2.CurrentRow.Cells(3).Value) Then
                    DataGridView1.Rows.RemoveAt(i)
                    Exit For
                End If
            Next
        Else
            ' An unticked row is ticked, coloured and added to DataGridView1 as lesson, name and
            ' code.
            DataGridView2.CurrentRow.Cells(0).Value = True
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            SecilenMiktar = SecilenMiktar + 1
            DataGridView1.Rows.Add(Trim(CType(DataGridView2.CurrentRow.Cells(1).Value, String)), Trim(CType(DataGridView2.CurrentRow.Cells(2).Value, String)), Trim(CType(DataGridView2.CurrentRow.Cells(3).Value, String)))
        End If
        SecilenSayisiYaz()
        DataGridView2.CurrentCell.Selected = False
        ' CheckBox7 is set to show whether every row is ticked, with IslemYap off so that its
        ' handler neither rebuilds nor clears DataGridView1. Example: with 3 teachers, ticking the
        ' third makes SecilenMiktar 3 and ticks the box; unticking any one makes it 2 and unticks
        ' the box.
        If DataGridView2.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox7.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox7.Checked = False
            IslemYap = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the reminder for the teacher in the given row of DataGridView1 from that teacher's
    ''' lessons of the chosen day (DataGridView4): hour, lesson and student or group of each.
    ''' </summary>
    Function MesajOlustur(ByVal GelenSatirNo As Integer) As String
        Dim Kod, Dersler, Tarih As String
        Dim i As Integer
        Kod = Trim(DataGridView1.Rows(GelenSatirNo).Cells(2).Value)
        Tarih = Format(DateTimePicker1.Value, "Short date")
        Dersler = ""
        ' Scans all of DataGridView4 for the teacher's code, so it must hold the chosen day's
        ' lessons; Label25_Click refreshes it first. Example: lessons at 09:00 Fizik with Grup A
        ' and 11:00 Kimya with Grup B give "09:00 Fizik (Grup A), 11:00 Kimya (Grup B)", in hour
        ' order from the sort.
        For i = 0 To DataGridView4.Rows.Count - 1
            If Trim(DataGridView4.Rows(i).Cells(2).Value) = Kod Then
                If Dersler <> "" Then Dersler = Dersler & ", "
                Dersler = Dersler & Trim(DataGridView4.Rows(i).Cells(4).Value) & " " & Trim(DataGridView4.Rows(i).Cells(1).Value) & " (" & Trim(DataGridView4.Rows(i).Cells(5).Value) & ")"
            End If
        Next
        ' With no matching lesson, the list part is empty but a message is still returned.
        Return "Degerli Ogretmenimiz; " & Tarih & " tarihinde saat " & Dersler & " dersiniz vardir."
    End Function

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        ' Sms Gönderilecek Ögretmenlerin Cep Telefonu Belirleniyor
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Sms Gondermek Icin Hicbir Ogretmen Secmediniz. Oncelikle Sol Taraftaki Tabloda Yer Alan Ogretmenlerden Sms Gondermek Istediginiz Ogretmenin Uzerine Tiklayarak, Sag Taraftaki Tabloya Aktarilmasini Saglayiniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmedi")
            Exit Sub
        End If

        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        ' Refreshes the lessons table without touching DataGridView2, so the ticks stay as they
        ' are.
        TariheGoreOgretmenBul(False)
        Dim BosCepOlanOgretmenVarmi As Boolean = False
        Dim SondanAlinacakSatir As Integer
        Dim Mesaj As String
        Dim SmsTuru As Integer
        Dim CepNumarasi As String
        Dim ToplamKontor As Integer = 0

        For SondanAlinacakSatir = 0 To DataGridView1.Rows.Count - 1
            ' The phone is looked up by teacher code, taken from cell 2 of DataGridView1. Only the
            ' first row found is used, and a missing or empty number counts as none.
            OgretmenTelTableAdapter.FillBy(Database3DataSet.OgretmenTel, Trim(DataGridView1.Rows(SondanAlinacakSatir).Cells(2).Value))
            CepNumarasi = ""
            If Database3DataSet.OgretmenTel.Rows.Count > 0 Then CepNumarasi = Trim(Database3DataSet.OgretmenTel.Rows(0)("Telno") & "")
            ' TelnoTextBox ends up showing the number looked up last.
            TelnoTextBox.Text = CepNumarasi
            If CepNumarasi <> "" Then
                Mesaj = MesajOlustur(SondanAlinacakSatir)
                SmsTuru = KontorBul(Mesaj)
                ' DataGridView3 cells: 0 lesson, 1 teacher name, 2 phone, 3 message, 4 credits;
                ' Label11_Click reads cells 2 and 3.
                DataGridView3.Rows.Add(DataGridView1.Rows(SondanAlinacakSatir).Cells(0).Value, DataGridView1.Rows(SondanAlinacakSatir).Cells(1).Value, CepNumarasi, Trim(Mesaj), SmsTuru)
                ToplamKontor = ToplamKontor + SmsTuru
            Else
                ' Teachers without a phone get no message. Their names are gathered in Form78's
                ' list, which is shown once after the loop.
                BosCepOlanOgretmenVarmi = True
                Form78.DataGridView1.Rows.Add(DataGridView1.Rows(SondanAlinacakSatir).Cells(1).Value)
            End If
        Next

        ' Label20 holds the credit total, which the send confirmation reads back with Val.
        Label20.Text = ToplamKontor
        If BosCepOlanOgretmenVarmi = True Then
            Form78.ShowDialog()
        End If
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Gonderilmeye Hazir Mesaj Listeniz Bos. Once Mesaj Gondereceginiz Derslerin Tarihini ve Ardindan Mesaj Gonderilecek Ogretmenleri Secin. Ardindan Smsleri Olustur Butonuna Basarak Gonderilmeye Hazir Sms Listenizi Doldurun.", 0 + vbOKOnly, "Sms Listeniz Bos")
            Exit Sub
        End If

        ' The panels are repainted at once because the HTTP calls below are synchronous and block
        ' the UI thread until the provider answers. Every exit after this point hides Panel5
        ' again.
        Panel5.Visible = True
        Panel5.Refresh()
        BeklePanel.Refresh()

        If Not My.Computer.Network.IsAvailable Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesaj Gonderme Islemi Basarisiz Oldu.", 0 + vbOKOnly, "Internet Baglantisi Yok")
            Panel5.Visible = False
            Exit Sub
        End If

        ' The provider login comes from cell 1 of rows 8 and 9 of BilgilerDataGridView. These
        ' values and Gonderen_Adi are also used by Mesaj_Gonder.
        Kullanici_Adi = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Sifresi = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        Gonderen_Adi = Trim(Sms_Gonderen_AdlariComboBox.Text)

        ' If both values still match these first-run texts, the provider settings are taken as
        ' never saved.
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

        ' Checks the login with a synchronous account request before anything is sent.
        Dim xmlHttp As Object = CreateObject("MSXML2.ServerXMLHTTP")
        xmlHttp.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/user/information", False)
        xmlHttp.setRequestHeader("Content-Type", "application/json")
        xmlHttp.send("{""api_id"":""" + Kullanici_Adi + """,""api_key"":""" + Sifresi + """}")
        Dim partyResponse As String = xmlHttp.ResponseText
        ' IndexOf gives -1 when "status" is missing, so the start becomes 8 and the < 9 test
        ' catches it. Adding 9 skips status, its closing quote, the colon and the opening quote of
        ' the value. Only five characters of the value are compared with "succe", after checking
        ' that five exist.
        Dim indexStart As Integer = partyResponse.IndexOf("status", 0) + 9
        If indexStart < 9 OrElse indexStart + 5 > partyResponse.Length OrElse partyResponse.Substring(indexStart, 5) <> "succe" Then
            MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Dogru Kaydettikten Sonra Tekrar Deneyin. Sunucudan Gelen Yanit:" & vbCr & vbCr & partyResponse, 0 + vbOKOnly, "Hatali Uyelik Bilgisi")
            Panel5.Visible = False
            Exit Sub
        End If

        Dim answer1 As String
        ' The credit total comes back from Label20, as Label25_Click set it.
        answer1 = "- GONDERILECEK KISI SAYISI : " & DataGridView3.Rows.Count & vbCr & "- TOPLAM KONTOR SAYISI : " & Val(Label20.Text) & vbCr & "- GONDEREN ADINIZ : " & Sms_Gonderen_AdlariComboBox.Text & vbCr & "- MESAJLARIN TURU : OGRETMEN Cep - Ders Hatirlatma" & vbCr & vbCr & "          Devam Edip Mesajlarin Gonderilmesi Islemini Onayliyor Musunuz?"
        If MsgBox(answer1, vbYesNo, "GONDERIM ONAYI ALMA!") = vbNo Then
            Panel5.Visible = False
            Exit Sub
        End If

        Dim i As Integer
        ' Row i of DataGridView3 fills slot i of Numaralar and Mesajlar, and Mesaj_Adeti tells
        ' Mesaj_Gonder how many slots to read. Turkish letters are replaced first, then the
        ' special characters.
        For i = 0 To DataGridView3.Rows.Count - 1
            Numaralar(i) = Trim(DataGridView3.Rows(i).Cells(2).Value)
            Mesajlar(i) = OzelKarakterTemizle(TRKarakterTemizle(Trim(DataGridView3.Rows(i).Cells(3).Value)))
        Next
        Mesaj_Adeti = DataGridView3.Rows.Count

        ' On failure Mesaj_ID holds the provider's whole reply, which is shown. On success it
        ' holds the reply's id, shown below as the query number.
        If Mesaj_Gonder() = "Hata" Then
            MsgBox("MESAJLARINIZ GONDERILEMEDI.! KULLANICI BILGILERINIZI VE KALAN KONTOR MIKTARINIZI KONTROL EDIN. MESAJLARIN GONDERILEMEMESININ SEBEBI OLARAK SUNUCUDAN GELEN YANIT ASAGIDA VERILMISTIR : " & vbCr & vbCr & Mesaj_ID)
            Panel5.Visible = False
            Exit Sub
        End If

        ' The history key is the current year, month, day, hour, minute, second and millisecond
        ' written one after another. The record also stores the date, the HH:mm time, the kind of
        ' send, the reply id and the message count.
        Dim tum_veriler As String = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
        Me.Sms_GecmisiTableAdapter.Insert(Trim(tum_veriler), Today.Date, Format(Now, "HH:mm"), "Ogretmenin Cebine", Mesaj_ID, Mesaj_Adeti)
        Panel5.Visible = False
        MsgBox("BASARILI : MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" & vbCr & vbCr & "          SMS SORGULAMA NO : " & Mesaj_ID, 0 + vbOKOnly, "GONDERIM BASARILI")
    End Sub

    ''' <summary>
    ''' Sends the first Mesaj_Adeti pairs of Numaralar and Mesajlar to the SMS provider in one
    ''' request, as Form75 does. Returns "Basari" or "Hata"; on "Hata" Mesaj_ID holds the reply.
    ''' </summary>
    Public Function Mesaj_Gonder()
        Dim webRequest As Object = CreateObject("MSXML2.ServerXMLHTTP")
        ' Passing False to Open makes send wait for the reply, so ResponseText is complete when it
        ' is read.
        webRequest.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/NtoN", False)
        webRequest.setRequestHeader("Content-Type", "application/json")
        Dim POSTDataString As String = ""
        ' Each number and message pair becomes one object in the phones array, joined with ", ".
        ' Each message goes through Form74.JsonMetni first.
        For i = 0 To Mesaj_Adeti - 1
            If POSTDataString <> "" Then POSTDataString = POSTDataString & ", "
            POSTDataString = POSTDataString & "{""phone"":""" & Numaralar(i) & """,""message"":""" & Form74.JsonMetni(Mesajlar(i)) & """}"
        Next
        webRequest.send("{""api_id"":""" & Kullanici_Adi & """,""api_key"":""" & Sifresi & """,""sender"":""" & Gonderen_Adi & """,""message_type"":""normal"",""message_content_type"":""bilgi"",""phones"": [ " & POSTDataString & " ] }")
        Dim DonenMesaj As String = webRequest.ResponseText
        ' Same status parse as in Label11_Click: a missing status, or a reply too short for five
        ' value characters, fails and keeps the whole reply.
        Dim Durum_Bas As Integer = DonenMesaj.IndexOf("status", 0) + 9
        If Durum_Bas < 9 OrElse Durum_Bas + 5 > DonenMesaj.Length Then
            Mesaj_ID = DonenMesaj
            Return "Hata"
        End If
        Dim Durum As String = DonenMesaj.Substring(Durum_Bas, 5)
        ' The id runs from four characters after the first "id" to two characters before "status",
        ' so the id must come right before the status. Example: {"id":123,"status":"success"}
        ' gives ID_Bas 6 and Durum_Bas 20, so the length is 20 - 11 - 6 = 3 and the id is "123".
        Dim ID_Bas As Integer = DonenMesaj.IndexOf("id", 0) + 4
        Mesaj_ID = ""
        ' A zero or negative length leaves Mesaj_ID empty instead of calling Substring.
        If ((Durum_Bas - 11) - ID_Bas) > 0 Then
            Mesaj_ID = DonenMesaj.Substring(ID_Bas, (Durum_Bas - 11) - ID_Bas)
        End If
        If Durum = "succe" Then
            Return "Basari"
        End If
        Mesaj_ID = DonenMesaj
        Return "Hata"
    End Function

    ''' <summary>
    ''' Maps twelve Turkish letters to plain Latin ones with one Replace per letter; dotless ı
    ''' becomes i, and all other text stays unchanged. Example: "Öğretmen" becomes "Ogretmen".
    ''' </summary>
    Public Function TRKarakterTemizle(ByVal GelenStr As String) As String
        Dim GidenStr As String
        GidenStr = Replace(GelenStr, "İ", "I")
        GidenStr = Replace(GidenStr, "Ö", "O")
        GidenStr = Replace(GidenStr, "ö", "o")
        GidenStr = Replace(GidenStr, "ı", "i")
        GidenStr = Replace(GidenStr, "Ğ", "G")
        GidenStr = Replace(GidenStr, "ğ", "g")
        GidenStr = Replace(GidenStr, "Ş", "S")
        GidenStr = Replace(GidenStr, "ş", "s")
        GidenStr = Replace(GidenStr, "Ç", "C")
        GidenStr = Replace(GidenStr, "ç", "c")
        GidenStr = Replace(GidenStr, "Ü", "U")
        GidenStr = Replace(GidenStr, "ü", "u")
        Return GidenStr
    End Function

    ''' <summary>
    ''' Replaces &amp;, &lt; and &gt; with the tokens |31|, |42| and |44|, and double quotes with
    ''' single quotes. Example: a&lt;b &amp; "c" becomes a|42|b |31| 'c'.
    ''' </summary>
    Public Function OzelKarakterTemizle(ByVal Gelen As String) As String
        Dim Giden As String
        Giden = Replace(Gelen, "&", "|31|")
        Giden = Replace(Giden, "<", "|42|")
        Giden = Replace(Giden, ">", "|44|")
        Giden = Replace(Giden, """", "'")
        Return Giden
    End Function

    'Mesaj Karakter Sayisina Gore Kac Kontor Olacagina Karar Veriliyor.
    Public Function KontorBul(ByVal Gelensms As String) As Integer
        ' Length ranges: 1-160 gives 1, 161-306 gives 2, 307-459 gives 3, 460-612 gives 4, 613-765
        ' gives 5 and 766-918 gives 6. Empty text, or text over 918 characters, gives 0. Example:
        ' a 200-character message costs 2.
        Dim x As Integer = Len(Gelensms)
        If x > 0 And x < 161 Then Return 1
        If x > 160 And x < 307 Then Return 2
        If x > 306 And x < 460 Then Return 3
        If x > 459 And x < 613 Then Return 4
        If x > 612 And x < 766 Then Return 5
        If x > 765 And x < 919 Then Return 6
        Return 0
    End Function

End Class
