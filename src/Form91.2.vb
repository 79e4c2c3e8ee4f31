' Lets the user turn a student's debt and the installment table in DataGridView1 into a set of
' promissory notes or a saved installment plan, and opens the list of the student's plans. The
' note and save handlers both need a non-empty table and a total in Label18. Both refuse while
' Label36 is red, which the message text ties to the table sum differing from the remaining debt.
' Saving writes a debt summary, a history entry and one plan row per table row. When there is a
' down payment it also writes a payment row and updates the receipt counter, and may open receipt
' and invoice forms before the form closes. Changing the plan mode or NumericUpDown2 clears the
' lists through listeleriTemizle.
Partial Public Class Form91
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckBox1 asks for the receipt screen (Form52) after a down payment is saved, and CheckBox2
    ''' asks for the invoice screen (Form118).
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The installment table: cell 0 is the due date, cell 1 the amount and cell 2 a third value
    ''' stored with each plan row. Every handler reads the cells by these positions.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label36 shows the table total. Its ForeColor is also checked as a flag: when it is red, both
    ''' action handlers stop with an explanation instead of proceeding.
    ''' </summary>
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox5 holds the plan name. It is required before saving and must not already exist for
    ''' the student number in Label15.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TaksitKalanBorclarTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.TaksitKalanBorclarTableAdapter
    Friend WithEvents TaksitOdemeleriTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.TaksitOdemeleriTableAdapter
    Friend WithEvents TaksitPlanlariTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.TaksitPlanlariTableAdapter
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton

    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click 'Senet Olustur
        ' Any user other than "Yonetici" needs permission 25. After Form5.YetkiBul(25) runs, an
        ' empty Form5.YetkilerDataGridView is taken as lacking that right.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(25)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Senet Duzenleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        
        ' Without installment rows or a total debt there is nothing to build, and these exits show
        ' no message.
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        If Trim(Label18.Text) = "" Then
            Exit Sub
        End If

        If Label36.ForeColor = Color.Red Then
            MsgBox("          " + Trim(Label18.Text) + " ₺ toplam borcun, " + Trim(Label19.Text) + " ₺ si pesin odenince geriye " + Trim(Label20.Text) + " ₺ borc kaliyor. Ancak Taksit Tablosundaki taksitlerin toplam tutari " + Trim(Label36.Text) + " oldugundan, kalan borc ile taksit toplami birbirine esit degildir. Lutfen tablodaki taksitlerin uzerine cift tiklayarak cikan ekranda taksit tutarlarini duzenleyerek, kalan borc ve tablo toplaminin esit olmasini saglayin.", MsgBoxStyle.OkOnly, "Tutarlar Farkli")
        Else
            'Senetleri Olustur ekranini gosterirken ilk senet tutarini olustur.
            Dim x As Decimal = Trim(Label36.Text)
            ' Splits the table total into lira and kuruş for Form66. For 1250.75, TextBox1 gets
            ' 1250 and Kurus is 125075 - 125000 = 75, which is used directly as ComboBox1's index,
            ' so that combo's index must equal the kuruş value.
            Form66.TextBox1.Text = Int(x)
            Dim Kurus As Integer = (x * 100) - Form66.TextBox1.Text * 100
            Form66.ComboBox1.SelectedIndex = Int(Kurus)
            'ilk senet tarihini ver
            Form66.DateTimePicker1.Text = CDate(DataGridView1.Rows(0).Cells(0).Value)
            'Senet sayisini ver
            Form66.NumericUpDown1.Value = DataGridView1.Rows.Count
            'Taksit donemini ver
            If RadioButton1.Checked = True Then
                Form66.RadioButton1.Checked = True
            End If
            If RadioButton2.Checked = True Then
                Form66.RadioButton2.Checked = True
            End If
            If RadioButton3.Checked = True Then
                Form66.RadioButton3.Checked = True
            End If
            Form66.DateTimePicker3.Text = Today.Date 'Senedin duzenleme tarihini ver
            ' Form66 is used through its default instance, so its grid is cleared first to drop
            ' rows left from an earlier opening.
            Form66.DataGridView1.Rows.Clear() 'Senet listesini temizle
            For L = 0 To DataGridView1.Rows.Count - 1 'Senet listesini doldur
                Form66.DataGridView1.Rows.Add(Trim(DataGridView1.Rows(L).Cells(0).Value), Trim(DataGridView1.Rows(L).Cells(1).Value))
            Next
            ' TabloTopla is called only after every row is copied, so any total it computes covers
            ' the full list. ShowDialog then blocks until Form66 closes.
            Form66.TabloTopla()
            Form66.TextBox5.Select()
            Form66.ShowDialog() 'Goster
        End If
    End Sub

    Private Sub Label48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label48.Click 'Taksit Planini Kaydet
        ' YazilanSayiyiAl runs on NumericUpDown1 before its Value is read for the confirmation and
        ' history texts.
        YazilanSayiyiAl(NumericUpDown1)
        If Trim(TextBox5.Text) = "" Then
            MsgBox("          Olusturmak istediginiz taksit planina ait bir 'Plan Adi' belirlememissiniz. Lutfen ogrenciye tanimlayacaginiz bu taksit planina bir isim verin", MsgBoxStyle.OkOnly, "Taksit Plan Adi Tanimlanmamis")
            TextBox5.Select()
            Exit Sub
        End If

        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        If Trim(Label18.Text) = "" Then
            Exit Sub
        End If

        If Label36.ForeColor = Color.Red Then
            MsgBox("          " + Trim(Label18.Text) + " ₺ toplam borcun, " + Trim(Label19.Text) + " ₺ si pesin odenince geriye " + Trim(Label20.Text) + " ₺ borc kaliyor. Ancak Taksit Tablosundaki taksitlerin toplam tutari " + Trim(Label36.Text) + " oldugundan, kalan borc ile taksit toplami birbirine esit degildir. Lutfen tablodaki taksitlerin uzerine cift tiklayarak cikan ekranda taksit tutarlarini duzenleyerek, kalan borc ve tablo toplaminin esit olmasini saglayin.", MsgBoxStyle.OkOnly, "Tutarlar Farkli")
        Else
            'BU PLAN DAHA ONCE KAYDEDILMIS MI KONTROL ET
            Dim PlanKayitKontrol As Integer = TaksitKalanBorclarTableAdapter.PlanAdiVarmi(Trim(Label15.Text), Trim(TextBox5.Text))
            If PlanKayitKontrol > 0 Then
                MsgBox("          Bu ogrencinizin uzerine daha once yine " + Trim(TextBox5.Text) + " adiyla baska bir taksit plani kaydedilmis. Lutfen Taksit Planinizin adini degistirin.", MsgBoxStyle.OkOnly, "Taksit Plani Daha Once Kaydedilmis")
                Exit Sub
            End If
            ' KAYDET

            If MsgBox("          Asagidaki Bilgileri Verilen Taksit Planini Ogrencinize Kaydetmek Uzeresiniz. Bu Islemi Onayliyor Musunuz?" + vbNewLine + vbNewLine + "TAKSIT PLANI ADI : " + Trim(TextBox5.Text) + vbNewLine + "TOPLAM BORC TUTARI : " + Trim(Label18.Text) + vbNewLine + "ODENEN PESINAT TUTARI : " + Trim(Label19.Text) + vbNewLine + "KALAN BORC TUTARI : " + Trim(Label20.Text) + vbNewLine + "TAKSIT SAYISI : " & NumericUpDown1.Value, MsgBoxStyle.YesNo, "Kayit Onayi") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' Builds an HH:mm stamp for the history rows. At 9:05, Saat and Dakika give "9" and
            ' "5", which are padded to "09:05".
            Dim Saat, Dakika As Integer
            Saat = Now.Hour
            Dakika = Now.Minute
            Dim strSaat, strDakika, strSaatDakika As String
            strSaat = Saat
            If Len(strSaat) = 1 Then strSaat = "0" + strSaat
            strDakika = Dakika
            If Len(strDakika) = 1 Then strDakika = "0" + strDakika
            strSaatDakika = strSaat + ":" + strDakika

            ' Writes the debt summary and a history entry. Then each table row becomes one
            ' TaksitPlanlari row with its date as a short date, its amount, cell 2, the plan total
            ' from Label18 and the plan name.
            TaksitKalanBorclarTableAdapter.Insert(Trim(Label15.Text), Trim(Label40.Text), Trim(Label41.Text), Trim(Label17.Text), Trim(Label18.Text), Trim(Label19.Text), Trim(Label20.Text), Trim(TextBox5.Text))
            IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Label15.Text), Trim(Label40.Text), Trim(Label41.Text), "Kayit", Format(Today.Date, "Short Date"), Trim(strSaatDakika), "Ogrenciye " & Trim(TextBox5.Text) & " Adinda, " & NumericUpDown1.Value & " Ay Vadeli ve Toplam " & Trim(Label18.Text) & " ₺ Tutarinda Bir Taksit Plani Tanimlanmistir.", Trim(Form5.Kullanici))
            For I = 0 To DataGridView1.Rows.Count - 1
                TaksitPlanlariTableAdapter.Insert(Trim(Label15.Text), Trim(Label40.Text), Trim(Label41.Text), Trim(Label17.Text), Format(DataGridView1.Rows(I).Cells(0).Value, "Short date"), Trim(DataGridView1.Rows(I).Cells(1).Value), Trim(Label18.Text), Trim(DataGridView1.Rows(I).Cells(2).Value), Trim(TextBox5.Text))
            Next
            ' Label19 holds the down payment. Converting it to Decimal throws if the label text is
            ' not a number.
            Dim PesinatTutar As Decimal = Label19.Text
            Dim Odeme As String
            ' The payment method comes from RadioButton4, 5 or 8. If more than one were checked,
            ' the later test would win.
            If RadioButton4.Checked = True Then Odeme = "NAKIT"
            If RadioButton5.Checked = True Then Odeme = "K.KARTI"
            If RadioButton8.Checked = True Then Odeme = "EFT"
            ' Only a positive down payment records a payment. The receipt number is
            ' Val(OgrenciTextBox)+1, for example 41 when the box shows 40. The same expression is
            ' recomputed for the counter update, the history text and Form52, so all of them must
            ' change together.
            If PesinatTutar > 0 Then
                'Taksit Odeme Tablosuna Kayit Yap
                TaksitOdemeleriTableAdapter.Insert(Trim(Label15.Text), Trim(Label40.Text), Trim(Label41.Text), Trim(Label17.Text), Format(DateTimePicker2.Text, "Short date"), Format(PesinatTutar, "#,##0.00"), Val(Trim(OgrenciTextBox.Text)) + 1, Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(Odeme))
                'Makbuz No Bir Artir
                MuhMakbuzTakipTableAdapter.MakbuzNoGuncelle(Val(Trim(OgretmenTextBox.Text)), Val(Trim(OgrenciTextBox.Text)) + 1)
                IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Label15.Text), Trim(Label40.Text), Trim(Label41.Text), "Taksit Odeme", Format(Today.Date, "Short Date"), Trim(strSaatDakika), "Ogrenciye Tanimlanan " & Trim(TextBox5.Text) & " Adindaki Taksit Planina Muteakip " & Format(PesinatTutar, "#,##0.00") & " ₺ Tutarinda Bir Pesinat Alinmistir. (MAKBUZ NO: " & Val(Trim(OgrenciTextBox.Text)) + 1 & ")", Trim(Form5.Kullanici))
            End If

            If PesinatTutar > 0 Then
                ' The four checkbox combinations each pick one success message that names the
                ' print screens about to open.
                If CheckBox1.Checked = True And CheckBox2.Checked = True Then
                    MsgBox("          Taksit Plani, Ogrenciye Basariyla Kaydedilmistir. Simdi Pesin Aldiginiz Odemeye Ait Tahsilat Makbuzunu ve Faturanizi Yazdirma Ekranlarina Yonlendirileceksiniz.", , "Kayit Basarili")
                End If
                If CheckBox1.Checked = True And CheckBox2.Checked = False Then
                    MsgBox("          Taksit Plani, Ogrenciye Basariyla Kaydedilmistir. Simdi Pesin Aldiginiz Odemeye Ait Tahsilat Makbuzu Yazdirma Ekranina Yonlendirileceksiniz.", , "Kayit Basarili")
                End If
                If CheckBox1.Checked = False And CheckBox2.Checked = True Then
                    MsgBox("          Taksit Plani, Ogrenciye Basariyla Kaydedilmistir. Simdi Pesin Aldiginiz Odemeye Ait Faturanizi Yazdirma Ekranina Yonlendirileceksiniz.", , "Kayit Basarili")
                End If
                If CheckBox1.Checked = False And CheckBox2.Checked = False Then
                    MsgBox("          Taksit Plani, Ogrenciye Basariyla Kaydedilmistir.", , "Kayit Basarili")
                End If
                ' Form52 receives the receipt details. The amount is passed split, as TextBox7 for
                ' the whole part and ComboBox3 for kuruş, rather than taken from Label19.
                If CheckBox1.Checked = True Then
                    Form52.OdenecekTutar = Trim(TextBox7.Text)
                    Form52.OdenecekKurus = Trim(ComboBox3.Text)
                    Form52.TeslimAlan = Trim(TextBox3.Text)
                    Form52.TeslimEden = Trim(TextBox2.Text)
                    Form52.Notumuz = Trim(TextBox4.Text)
                    Form52.MakbuzNo = Val(Trim(OgrenciTextBox.Text)) + 1
                    Form52.OgrenciNo = Trim(Label15.Text)
                    Form52.AdiSoyadi = Trim(Label16.Text)
                    Form52.Sinifi = Trim(Label17.Text)
                    Form52.Tarihimiz = Today.Date
                    Form52.ShowDialog()
                End If
                ' Form118 gets the recipient from TextBox2, the payment date, a quantity of "1"
                ' and the down payment as the grand total.
                If CheckBox2.Checked = True Then
                    Form118.kime = Trim(TextBox2.Text)
                    Form118.tarih = CDate(DateTimePicker2.Text)
                    Form118.miktar = "1"
                    Form118.geneltoplam = Label19.Text
                    Form118.ozelaciklama = ""
                    Form118.ShowDialog()
                End If
            Else
                ' With no down payment, no payment row, receipt number or print screen is
                ' produced.
                MsgBox("          Taksit Plani, Ogrenciye Basariyla Kaydedilmistir.", , "Kayit Basarili")
            End If

            ' The form closes and disposes itself after every confirmed save, whether or not a
            ' down payment was taken.
            Close() : Me.Dispose()
        End If
    End Sub


    Private Sub Label49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label49.Click 'Ogrenciye Ait Tum Borc Planlari
        ' Passes the student number to Form55 before showing it modally.
        Form55.OGRNO = Trim(Label15.Text)
        Form55.ShowDialog()
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ' The lists are cleared both on checking and on unchecking, since CheckedChanged fires for
        ' either. NumericUpDown2 and its label are visible only while RadioButton6 is unchecked.
        listeleriTemizle()
        If RadioButton6.Checked = True Then
            Label51.Visible = False
            NumericUpDown2.Visible = False
        Else
            Label51.Visible = True
            NumericUpDown2.Visible = True
        End If
        
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Any change of NumericUpDown2 clears the lists through listeleriTemizle, just as a mode
        ' change does.
        listeleriTemizle()
    End Sub


End Class
