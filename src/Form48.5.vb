' Adds a teacher-payment panel and a lesson printout to Form48. Label58 checks the user's
' permission, resets the entry boxes and shows Panel4 on top. Label67 builds the amount, takes the
' next teacher receipt number, and stores the payment and a history line. It then refreshes the
' tables and balances and, when ticked, opens Form53, while Label68 hides the panel. Label66
' checks permission 26, fills Form60's fields from the lesson grid and balance labels, and shows
' it modally.
Partial Public Class Form48
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label

    ''' <summary>
    ''' Opens the payment panel over the payment list. Making a payment to a teacher is permission 16
    ''' ("Ogretmene Odeme Yapma").
    ''' </summary>
    Private Sub Label58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label58.Click
        ' Yonetici bypasses the check; for others, an empty YetkilerDataGridView after
        ' YetkiBul(16) means the user may not pay, and the panel stays closed.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(16)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogretmene Odeme Yapma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        DateTimePicker3.Value = Today.Date
        TextBox1.Text = ""
        ComboBox1.SelectedIndex = 0
        TextBox4.Text = ""
        Panel4.Visible = True
        Panel4.BringToFront()
        TextBox1.Select()
    End Sub

    ''' <summary>
    ''' Saves the payment with the next teacher receipt number of MuhMakbuzTakip, logs it, refills the
    ''' payment and lesson tables as the cancel does, and prints the receipt when it is ticked.
    ''' </summary>
    Private Sub Label67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label67.Click
        ' Uses the same amount rule as the student payment: "300" and "25" give 300.25. A blank or
        ' non-numeric whole part counts as 0, so the amount passes only if the cents are set, and
        ' a total of 0 is rejected.
        Dim Tutar As Decimal = Math.Round(Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100, 2)
        If Tutar <= 0 Then
            MsgBox("          Odeme Tutarini Girmemissiniz.", , "Tutar Girilmemis")
            TextBox1.Select()
            Exit Sub
        End If
        MuhMakbuzTakipTableAdapter.Fill(Database3DataSet.MuhMakbuzTakip)
        ' Teacher receipts count on the Ogretmen column of row 0, so a stored 17 gives 18.
        ' MakbuzNoGuncelle takes the teacher count first, so the new number goes first here and
        ' Ogrenci is passed back unchanged. Row 0 must exist.
        Dim MakbuzNo As Integer = CInt(Database3DataSet.MuhMakbuzTakip.Rows(0).Item("Ogretmen")) + 1
        MuhMakbuzTakipTableAdapter.MakbuzNoGuncelle(MakbuzNo, CInt(Database3DataSet.MuhMakbuzTakip.Rows(0).Item("Ogrenci")))
        MuhOgretmenOdemeTableAdapter.Insert(Trim(Label16.Text), DateTimePicker3.Value.Date, Format(Tutar, "#,##0.00"), MakbuzNo, Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text))
        ' The log date goes in as a Date parsed back from its short-date text.
        IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(Label16.Text), Trim(OGRETMENAD.Text), Trim(OGRETMENSOYAD.Text), "Ders Ucreti Odeme", CDate(Format(Today.Date, "Short Date")), Format(Now, "HH:mm"), "Ogretmene " & Format(Tutar, "#,##0.00") & " ₺ Tutarinda Ders Ucreti Odemesi Yapildi. (MAKBUZ NO: " & MakbuzNo & ")", Trim(Form5.Kullanici))
        MuhMakbuzTakipTableAdapter.Fill(Database3DataSet.MuhMakbuzTakip)
        OdemelerTablosuDoldur()
        AnaTabloBoyama()
        DerslerTablosunuDoldur()
        Label46.Text = Trim(Label28.Text)
        ' Runs after the refills, so Label46 takes Label28's value at that point. Remaining is
        ' total minus paid, for example 2,000.00 - 600.00 = 1,400.00, parsed with CDbl.
        Label45.Text = Format(CDbl(Label47.Text) - CDbl(Label46.Text), "#,##0.00")
        Panel4.Visible = False
        MsgBox("          Odeme Basariyla Kaydedilmistir.", , "Kayit Basarili")
        If CheckBox3.Checked = True Then
            Form53.OdenecekTutar = Int(Tutar)
            ' Gives the fraction as two digits: 300.25 gives 30025 - 30000 = 25, shown as "25".
            Form53.OdenecekKurus = Format(Tutar * 100 - Int(Tutar) * 100, "00")
            Form53.TeslimEden = Trim(TextBox2.Text)
            Form53.TeslimAlan = Trim(TextBox3.Text)
            Form53.Notumuz = Trim(TextBox4.Text)
            Form53.MakbuzNo = MakbuzNo
            Form53.OgretmenNo = Trim(Label16.Text)
            Form53.AdiSoyadi = Trim(Label17.Text)
            Form53.Bransi = Trim(Label18.Text)
            Form53.Tarihimiz = Format(DateTimePicker3.Value.Date, "Short date")
            Form53.ShowDialog()
        End If
    End Sub

    Private Sub Label68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label68.Click
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Prints the teacher's 1-1 lessons (MuhDersOgretmenDataGridView) with the overall debt figures
    ''' through Form60, which starts from page 1 and row 0.
    ''' </summary>
    Private Sub Label66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label66.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' An empty lesson grid stops here with a message, so Form60 is never shown with zero rows.
        If MuhDersOgretmenDataGridView.Rows.Count = 0 Then MsgBox("Tabloda herhangi bir ders bulunmamaktadir.", , "Ders Yok") : Exit Sub
        Form60.SayfaNo = 1
        Form60.SiraTut = 0
        Form60.BilgiTasmasi = False
        ' Form60 gets the row count and the three balance texts as they stand now, including their
        ' thousands separators, so all of them must be set before ShowDialog.
        Form60.VeriMiktari = MuhDersOgretmenDataGridView.Rows.Count
        Form60.ToplamBorc = Trim(Label47.Text)
        Form60.YapilanOdemeler = Trim(Label46.Text)
        Form60.KalanBorc = Trim(Label45.Text)
        Form60.Adi = Trim(Label17.Text)
        Form60.Nosu = Trim(Label16.Text)
        Form60.Bransi = Trim(Label18.Text)
        ' Cleared first, so a note left on Form60 from an earlier showing does not stay when
        ' RadioButton4 is off.
        Form60.Metinim = ""
        If RadioButton4.Checked = True Then Form60.Metinim = "(Sadece yoklama durumu 'Geldi' olarak kaydedilen dersler hesaba katilmistir.)"
        Form60.ShowDialog()
    End Sub

    Private Sub Label66_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label66.MouseEnter, Label67.MouseEnter, Label68.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    ''' <summary>
    ''' Restores grey 242, 242, 242 after the 193, 208, 227 hover colour; the nested casts leave the
    ''' values unchanged.
    ''' </summary>
    Private Sub Label66_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label66.MouseLeave, Label67.MouseLeave, Label68.MouseLeave
        CType(sender, Label).BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
