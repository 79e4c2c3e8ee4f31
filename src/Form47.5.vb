' Adds a student-payment panel to Form47. Label33 checks the user's permission, clears the entry
' boxes and shows Panel3 on top. Label73 turns the entered amount into a decimal, takes the next
' receipt number, and stores the payment and a history line. It then refreshes the tables and
' balances and, when ticked, opens Form52 and Form118. Label74 only hides the panel, and the
' controls declared here are the ones those handlers read and reset.
Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label

    ''' <summary>
    ''' Opens the payment panel over the payment list. Taking a payment from a student is permission 15
    ''' ("Ogrenciden Odeme Alma").
    ''' </summary>
    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
        ' Users named Yonetici skip the check; for anyone else, an empty YetkilerDataGridView
        ' after YetkiBul(15) means no permission, and the panel stays closed.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(15)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenciden Odeme Alma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        DateTimePicker3.Value = Today.Date
        TextBox1.Text = ""
        ' Index 0 puts ComboBox1 on its first item; its text is the fraction that the save adds as
        ' hundredths.
        ComboBox1.SelectedIndex = 0
        TextBox4.Text = ""
        Panel3.Visible = True
        Panel3.BringToFront()
        TextBox1.Select()
    End Sub

    ''' <summary>
    ''' Saves the payment with the next student receipt number of MuhMakbuzTakip, logs it, refills the
    ''' payment and lesson tables as the cancel does, and offers the receipt and the invoice as Form93 does.
    ''' </summary>
    Private Sub Label73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label73.Click
        ' Adds the whole part to ComboBox1 as hundredths, so "12" and "50" give 12 + 0.50 = 12.50.
        ' Val reads only a leading number, so text such as "abc" becomes 0 and is rejected below.
        Dim Tutar As Decimal = Math.Round(Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100, 2)
        If Tutar <= 0 Then
            MsgBox("          Odeme Tutarini Girmemissiniz.", , "Tutar Girilmemis")
            TextBox1.Select()
            Exit Sub
        End If
        Dim Odeme As String = "NAKIT"
        If RadioButton7.Checked = True Then Odeme = "K.KARTI"
        If RadioButton8.Checked = True Then Odeme = "EFT"
        ' The counter is reloaded just before use, so the number builds on the stored value: row
        ' 0's Ogrenci of 41 gives receipt 42. MakbuzNoGuncelle takes the Ogretmen count first,
        ' passed back unchanged, and the new student number second. Row 0 must exist, and the
        ' counter is written before the payment is inserted.
        MuhMakbuzTakipTableAdapter.Fill(Database3DataSet.MuhMakbuzTakip)
        Dim MakbuzNo As Integer = CInt(Database3DataSet.MuhMakbuzTakip.Rows(0).Item("Ogrenci")) + 1
        MuhMakbuzTakipTableAdapter.MakbuzNoGuncelle(CInt(Database3DataSet.MuhMakbuzTakip.Rows(0).Item("Ogretmen")), MakbuzNo)
        MuhOgrenciOdemeTableAdapter.Insert(Trim(Label16.Text), DateTimePicker3.Value.Date, Format(Tutar, "#,##0.00"), MakbuzNo, Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text), Odeme, Trim(OGRAD.Text), Trim(OGRSOYAD.Text), Trim(Label18.Text))
        IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Label16.Text), Trim(OGRAD.Text), Trim(OGRSOYAD.Text), "Ders Ucreti Odeme", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "Ogrenciden " & Format(Tutar, "#,##0.00") & " ₺ Tutarinda Ders Ucreti Odemesi Alinmistir. (MAKBUZ NO: " & MakbuzNo & ")", Trim(Form5.Kullanici))
        MuhMakbuzTakipTableAdapter.Fill(Database3DataSet.MuhMakbuzTakip)
        OdemelerTablosuDoldur()
        AnaTabloBoyama()
        DerslerTablosunuDoldur()
        ' This runs after the refills, so Label46 takes whatever Label28 holds at that point. The
        ' balance is total minus paid, for example 1,000.00 - 250.00 = 750.00.
        Label46.Text = Trim(Label28.Text)
        Label45.Text = Format(CDec(Label47.Text) - CDec(Label46.Text), "#,##0.00")
        Panel3.Visible = False
        MsgBox("          Odeme Basariyla Kaydedilmistir.", , "Kayit Basarili")
        If CheckBox3.Checked = True Then
            Form52.OdenecekTutar = Int(Tutar)
            ' Gives the kurus as two digits: 12.50 gives 1250 - 1200 = 50, shown as "50", and
            ' 12.05 gives "05".
            Form52.OdenecekKurus = Format(Tutar * 100 - Int(Tutar) * 100, "00")
            Form52.TeslimAlan = Trim(TextBox3.Text)
            Form52.TeslimEden = Trim(TextBox2.Text)
            Form52.Notumuz = Trim(TextBox4.Text)
            Form52.MakbuzNo = MakbuzNo
            Form52.OgrenciNo = Trim(Label16.Text)
            Form52.AdiSoyadi = Trim(Label17.Text)
            Form52.Sinifi = Trim(Label18.Text)
            Form52.Tarihimiz = Format(DateTimePicker3.Value.Date, "Short date")
            Form52.ShowDialog()
        End If
        If CheckBox4.Checked = True Then
            Form118.kime = Trim(TextBox2.Text)
            Form118.tarih = DateTimePicker3.Value.Date
            Form118.miktar = "1"
            Form118.geneltoplam = Format(Tutar, "#,##0.00")
            Form118.ozelaciklama = ""
            Form118.ShowDialog()
        End If
    End Sub

    Private Sub Label74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label74.Click
        Panel3.Visible = False
    End Sub

End Class
