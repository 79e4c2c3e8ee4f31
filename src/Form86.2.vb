' Saves, edits and deletes "other income" entries through three clickable labels, each of which
' first checks the user's permission through Form5 unless the user is Yonetici. Saving validates
' the input, refuses an exact duplicate, takes the next receipt number from the MuhMakbuzTakip
' grid and writes it back, inserts the record, and mirrors it into DataGridView1. All three
' handlers share DataGridView1's column layout: date, category, payment type, description, amount,
' receipt id and receipt number. Label9 and Label13 hold a running row count and amount total,
' which saving and deleting adjust in step with the grid.
Partial Public Class Form86
    Inherits System.Windows.Forms.Form

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Only a user whose trimmed name is exactly Yonetici skips the check; anyone else needs
        ' YetkiBul(19) to leave at least one row in Form5's permission grid.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(19)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Diger Gelir ve Giderleri Kaydetme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If

        If Trim(TextBox1.Text) = "" Then MsgBox("          Kaydedilecek Gelir Tutarini Girmemissiniz.", , "Gelir Tutari Girilmemis.") : TextBox1.Select() : Exit Sub
        If Trim(TextBox2.Text) = "" Then MsgBox("          Gelirin Aciklamasini Girmemissiniz. Aciklama Girilmezse, Alinan Raporlarda Gelirin Neye Ait Oldugu Belirtilemez. Lutfen Gelirinizi Aciklayici Kisa Bir Not girin.", , "Aciklama Girilmemis") : TextBox2.Select() : Exit Sub

        Dim i As Integer, Gelir_Iciniz As Decimal, Makbuz_No_Yeni As Integer, k As String

        ' The whole part and the cents come from separate controls. For example, TextBox1 "125"
        ' and ComboBox1 "50" give 125 + 50/100 = 125.50. Val reads only the leading numeric text,
        ' so an empty or non-numeric entry counts as 0.
        Gelir_Iciniz = Math.Round(Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100, 2)

        ' Any state other than RadioButton4 checked is stored as the card payment type.
        If RadioButton4.Checked = True Then k = "NAKIT" Else k = "K.KARTI"

        ' The duplicate test matches the date, formatted amount, description, category and payment
        ' type. Any count above zero blocks the save.
        If DigerGelirlerTableAdapter.BuGelirVarmi(CDate(Format(DateTimePicker1.Text, "Short date")), Format(Gelir_Iciniz, "#,##0.00"), Trim(TextBox2.Text), Trim(ComboBox2.Text), Trim(k)) > 0 Then
            MsgBox("         Kaydetmeye Calistiginiz Gelir Tutari, Gelir Tarihi, Gelir Kalemi ve Aciklamasiyla; Ayni Tutar, Tarih, Kalem ve Aciklamaya Sahip Bir Gelir Daha Once Kaydedilmis. Yanlislikla Ayni Gelirin Mukerrer Kaydini Gerceklestirmemeniz Icin Kayit Isleminizi Yapamiyoruz. Farkli Bir Kayit Olabilmesi Icin Lutfen Aciklamayi Degistirin. (Ornegin 'Kitap Satisi' Yerine 'Kitap Satisi 2' Girin)", , "Bu Kayit Zaten Var")
            Exit Sub
        End If

        If MsgBox("          Asagida detaylari verilen gelir sisteme kaydedilecek. Devam etmek istiyor musunuz?" & vbCr & vbCr & "GELIR TUTARI: " & Format(Gelir_Iciniz, "#,##0.00") & " ₺" & vbCr & "GELIR KALEMI : " & Trim(ComboBox2.Text) & vbCr & "GELIR ACIKLAMASI: " & Trim(TextBox2.Text) & vbCr & "GELIRIN ODEME TURU: " & Trim(k) & vbCr, vbYesNo, "Gelir Kayit Onayi") = vbNo Then Exit Sub

        'Muhasebe Makbuz takibi icin Sonraki makbuz no'sunu belirleyip,
        'bir sonraki makbuz no'sunu bir artirarak,
        'Database'deki Makbuz_Takip tablosunda guncelleme yapalim
        '[Kaydedilecek Makbuzun yaratilis zamanina gore 'YIL AY GUN SAAT DAKIKA SANIYE' bilgilerinden olusturulan] Makbuz Idsi
        'icin Ayirici olarak "~" ile "Makbuz_No" bilgisini ardisik olarak birlestirelim
        Makbuz_No_Yeni = CInt(MuhMakbuzTakipDataGridView.Rows(0).Cells(1).Value)
        ' The last used receipt number is read from the first row of the tracking grid and
        ' incremented. It is written back before the insert, so the number is consumed even if a
        ' later step throws.
        Makbuz_No_Yeni = Makbuz_No_Yeni + 1
        MuhMakbuzTakipTableAdapter.MakbuzNoGuncelle(Val(MuhMakbuzTakipDataGridView.Rows(0).Cells(0).Value), Makbuz_No_Yeni)
        Dim Zaman_Etiketli_Makbuz_Id_Daha_Insert_Ederken As String
        ' The date and time parts are joined as plain numbers with no separators, then "~" and the
        ' receipt number are appended. This string becomes the key that the delete handler passes
        ' to GelirSil.
        Zaman_Etiketli_Makbuz_Id_Daha_Insert_Ederken = Today.Year & Today.Month & Today.Day & Now.Hour & Now.Minute & Now.Second & "~" & Makbuz_No_Yeni
        DigerGelirlerTableAdapter.Insert(CDate(Format(DateTimePicker1.Text, "Short date")), Format(Gelir_Iciniz, "#,##0.00"), Trim(TextBox2.Text), Trim(k), Trim(ComboBox2.Text), Trim(Zaman_Etiketli_Makbuz_Id_Daha_Insert_Ederken))
        ' The cell order here defines the column indexes that the edit and delete handlers read
        ' back.
        DataGridView1.Rows.Add(Format(DateTimePicker1.Text, "Short date"), Trim(ComboBox2.Text), Trim(k), Trim(TextBox2.Text), Format(Gelir_Iciniz, "#,##0.00"), Trim(Zaman_Etiketli_Makbuz_Id_Daha_Insert_Ederken), Makbuz_No_Yeni)
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Descending)

        ' Label9 and Label13 are parsed back from their text, so they must already hold a whole
        ' number and a formatted decimal.
        i = Label9.Text
        i = i + 1
        Dim Toplam_Gelir As Decimal
        Toplam_Gelir = CDec(Label13.Text)
        Toplam_Gelir = Toplam_Gelir + Gelir_Iciniz
        Label9.Text = i
        Label13.Text = Format(Toplam_Gelir, "#,##0.00")
        If CheckBox2.Checked = True Then
            MsgBox("          Gelir Kaydiniz Basariyla Gerceklestirilmistir.!" & vbCr & vbCr & "          Simdi Fatura Yazdirma Ekranina Yonlendirileceksiniz.")
            ' Form118's fields are preset before the modal invoice dialog opens, so the dialog can
            ' read them when it loads.
            Form118.kime = "-" : Form118.tarih = CDate(DateTimePicker1.Text) : Form118.miktar = "1" : Form118.geneltoplam = Format(Gelir_Iciniz, "#,##0.00") : Form118.ozelaciklama = TextBox2.Text : Form118.ShowDialog()
        Else
            MsgBox("          Gelir Kaydiniz Basariyla Gerceklestirilmistir.!")
        End If
        ' The refill reloads the tracking table, so the next save reads the receipt number just
        ' written rather than a stale one.
        Me.MuhMakbuzTakipTableAdapter.Fill(Me.Database3DataSet.MuhMakbuzTakip)
        ' ComboBox1 returns to its first item, which the edit handler treats as zero cents.
        TextBox1.Text = "" : TextBox2.Text = "" : ComboBox1.SelectedIndex = 0 : TextBox1.Select()
    End Sub
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(20)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Diger Gelir ve Giderleri Duzenleme (Silme) Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        ' With an empty grid there is no current row to read, so the handler leaves early.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Form34.Label18.Text = "Gelir Guncelleme"
        Form34.DateTimePicker1.Text = CDate(DataGridView1.CurrentRow.Cells(0).Value)
        Form34.TextBox2.Text = Trim(CStr(DataGridView1.CurrentRow.Cells(3).Value))
        Form34.Label1.Text = Trim(CStr(DataGridView1.CurrentRow.Cells(5).Value))

        Form34.GroupBox1.Visible = True : If Trim(CStr(DataGridView1.CurrentRow.Cells(2).Value)) = "NAKIT" Then Form34.RadioButton4.Checked = True Else Form34.RadioButton5.Checked = True

        Dim AranacakDegerItem As String, AranacakDegerIndexi As Integer, Degeri_Bulundu As Boolean, SonIndeks As Integer
        Dim GelirTutari As Decimal, NoktaliOlmayan As Integer
        ' Int drops the cents, for example 125.50 shows as 125.
        GelirTutari = Trim(CStr(DataGridView1.CurrentRow.Cells(4).Value)) : Form34.TextBox1.Text = Int(GelirTutari)
        ' The cents are recovered as hundredths: 12550 - 12500 = 50. Index 50 is then selected, so
        ' ComboBox1's item positions must match cent values.
        NoktaliOlmayan = CInt((GelirTutari * 100) - (Form34.TextBox1.Text * 100))
        Form34.ComboBox1.SelectedIndex = Int(NoktaliOlmayan)
        AranacakDegerItem = Trim(CStr(DataGridView1.CurrentRow.Cells(1).Value))
        Degeri_Bulundu = False
        ' The other form's list is cleared, then this form's items are copied into it.
        Form34.ComboBox2.Items.Clear()
        For AranacakDegerIndexi = 0 To ComboBox2.Items.Count - 1
            Form34.ComboBox2.Items.Add(ComboBox2.Items(AranacakDegerIndexi))
        Next
        ' The loop does not stop at a match, so if the category appears more than once, the last
        ' matching index wins.
        For AranacakDegerIndexi = 0 To Form34.ComboBox2.Items.Count - 1
            If AranacakDegerItem = Form34.ComboBox2.Items(AranacakDegerIndexi) Then SonIndeks = AranacakDegerIndexi : Degeri_Bulundu = True
        Next
        If Degeri_Bulundu = True Then
            Form34.ComboBox2.SelectedIndex = SonIndeks
        Else
            ' A category that no longer exists in this form's list is added at the end, so the
            ' stored value can still be shown and selected.
            Form34.ComboBox2.Items.Add(AranacakDegerItem) : Form34.ComboBox2.SelectedIndex = Form34.ComboBox2.Items.Count - 1
        End If
        Form34.Label4.Text = "Gelir"
        ' Form34 is opened modally with Label1 carrying the receipt id, and this form does not
        ' refresh its grid or totals afterwards.
        Form34.ShowDialog()
    End Sub
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(20)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Diger Gelir ve Giderleri Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        ' The values are captured before the confirmation prompt because the row is removed right
        ' after the delete.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim GelirTarihi As Date, GelirKalemi As String, GelirTutari As String, GelirAciklamasi As String, SilenMakbuzId As String, SilenNumara As Integer, Toplam_Gelir As Decimal
        GelirTarihi = CDate(DataGridView1.CurrentRow.Cells(0).Value)
        GelirTutari = Trim(CStr(DataGridView1.CurrentRow.Cells(4).Value))
        GelirAciklamasi = Trim(CStr(DataGridView1.CurrentRow.Cells(3).Value))
        GelirKalemi = Trim(CStr(DataGridView1.CurrentRow.Cells(1).Value))
        SilenMakbuzId = Trim(CStr(DataGridView1.CurrentRow.Cells(5).Value))

        If MsgBox("GELIR TARIHI : " & GelirTarihi & vbCr & "GELIR KALEMI : " & GelirKalemi & vbCr & "GELIR TUTARI : " & GelirTutari & vbCr & "ACIKLAMA : " & GelirAciklamasi & vbCr & vbCr & "          Yukarida Detaylari Verilen Geliri Silmek Istediginizden Emin misiniz?", vbYesNo, "Silme Onayi") = vbNo Then Exit Sub

        ' Deletion is keyed only by the receipt id from column 5, not by the other fields shown in
        ' the prompt.
        DigerGelirlerTableAdapter.GelirSil(Trim(SilenMakbuzId))
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        SilenNumara = Label9.Text
        SilenNumara = SilenNumara - 1
        Toplam_Gelir = CDec(Label13.Text)
        ' GelirTutari is the formatted text from the grid, and it is converted implicitly to a
        ' decimal before being subtracted from the displayed total.
        Toplam_Gelir = Toplam_Gelir - GelirTutari
        Label9.Text = SilenNumara
        Label13.Text = Format(Toplam_Gelir, "#,##0.00")
        MsgBox("          Gelir, Basariyla Silinmistir.", , "Silme Islemi Basarili")
        TextBox1.Select()
    End Sub
End Class
