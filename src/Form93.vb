Public Class Form93
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Lays out the drawn title bar and footer from the current form size.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Cerceve_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form93_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        DateTimePicker1.Text = Today.Date
        ComboBox1.SelectedIndex = 0
        ' Form46 has set the student and plan labels before ShowDialog.
        TablolariDoldur()
        TextBox1.Select()
    End Sub
    ''' <summary>
    ''' Reloads the remaining instalments and the payments of the plan in Label11 for the student in
    ''' Label8, and shows the last payment as the selected one. Form96 calls it after deleting a payment.
    ''' </summary>
    Public Function TablolariDoldur()
        TaksitPlanlariTableAdapter.OgrencininPlani(Me.Database3DataSet.TaksitPlanlari, Trim(Label8.Text), Trim(Label11.Text))
        TaksitPlanlariDataGridView.Rows.Clear()
        For Each Satir As Database3DataSet.TaksitPlanlariRow In Me.Database3DataSet.TaksitPlanlari.Rows
            TaksitPlanlariDataGridView.Rows.Add(Format(Satir.VadeTarihi, "Short date"), Trim(Satir.VadeTutari), Trim(Satir.Aciklama))
        Next
        TaksitOdemeleriTableAdapter.OgrencininPlanOdemeleri(Me.Database3DataSet.TaksitOdemeleri, Trim(Label8.Text), Trim(Label11.Text))
        TaksitOdemeleriDataGridView.Rows.Clear()
        For Each Satir As Database3DataSet.TaksitOdemeleriRow In Me.Database3DataSet.TaksitOdemeleri.Rows
            TaksitOdemeleriDataGridView.Rows.Add(Format(Satir.OdemeTarihi, "Short date"), Trim(Satir.OdemeTutari), Satir.MakbuzNo, Trim(Satir.OdemeyiYapan), Trim(Satir.OdemeyiAlan), Trim(Satir.Aciklama), Trim(Satir.PesinKart))
        Next
        OdemeTutariTextBox.Text = "" : MakbuzNoTextBox.Text = ""
        If TaksitOdemeleriDataGridView.Rows.Count > 0 Then
            TaksitOdemeleriDataGridView.CurrentCell = TaksitOdemeleriDataGridView.Rows(TaksitOdemeleriDataGridView.Rows.Count - 1).Cells(0)
            SeciliOdemeyiGoster()
        End If
        MuhMakbuzTakipTableAdapter.Fill(Me.Database3DataSet.MuhMakbuzTakip)
        Return 1
    End Function
    Function SeciliOdemeyiGoster()
        ' While a row is being added its cells are still empty.
        If TaksitOdemeleriDataGridView.CurrentRow Is Nothing Then Return 1
        If Not IsDate(TaksitOdemeleriDataGridView.CurrentRow.Cells(0).Value) Then Return 1
        OdemeTarihiDateTimePicker.Value = CDate(TaksitOdemeleriDataGridView.CurrentRow.Cells(0).Value)
        OdemeTutariTextBox.Text = Trim(CStr(TaksitOdemeleriDataGridView.CurrentRow.Cells(1).Value))
        MakbuzNoTextBox.Text = Trim(CStr(TaksitOdemeleriDataGridView.CurrentRow.Cells(2).Value))
        Return 1
    End Function
    Private Sub TaksitOdemeleriDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaksitOdemeleriDataGridView.SelectionChanged
        SeciliOdemeyiGoster()
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub
    ''' <summary>
    ''' Takes a payment on the plan: the payment row with the next receipt number, the instalments paid
    ''' off from the earliest due date on (a part-paid instalment keeps the rest), the plan totals, and
    ''' the student's history; then the receipt and the invoice if they are ticked.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(15)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenciden Odeme Alma Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        Dim Tutar As Decimal = Math.Round(Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100, 2)
        If Tutar <= 0 Then MsgBox("          Odeme Tutarini Girmemissiniz.", , "Tutar Girilmemis") : TextBox1.Select() : Exit Sub
        Dim ToplamBorc As Decimal = CDec(Trim(Label12.Text))
        Dim ToplamOdeme As Decimal = CDec(Trim(Label13.Text))
        If Tutar > ToplamBorc - ToplamOdeme Then MsgBox("          Girdiginiz Odeme Tutari, Taksit Planinin Kalan Borcundan (" & Format(ToplamBorc - ToplamOdeme, "#,##0.00") & " ₺) Fazladir.", , "Tutar Kalan Borctan Fazla") : TextBox1.Select() : Exit Sub
        If MsgBox("          " & Trim(Label9.Text) & " Adli Ogrencinizin " & Trim(Label11.Text) & " Adli Taksit Planina " & Format(Tutar, "#,##0.00") & " ₺ Tutarinda Odeme Kaydedilecek. Devam Etmek Istiyor musunuz?", vbYesNo, "Odeme Onayi") = vbNo Then Exit Sub
        Dim Odeme As String = "NAKIT"
        If RadioButton5.Checked = True Then Odeme = "K.KARTI"
        If RadioButton8.Checked = True Then Odeme = "EFT"
        ' The receipt number is the student counter of MuhMakbuzTakip plus one, written back at once.
        Dim MakbuzNo As Integer = CInt(Me.Database3DataSet.MuhMakbuzTakip.Rows(0).Item("Ogrenci")) + 1
        MuhMakbuzTakipTableAdapter.MakbuzNoGuncelle(CInt(Me.Database3DataSet.MuhMakbuzTakip.Rows(0).Item("Ogretmen")), MakbuzNo)
        TaksitOdemeleriTableAdapter.Insert(Trim(Label8.Text), Trim(OgrenciAd.Text), Trim(OgrenciSoyad.Text), Trim(Label10.Text), Format(DateTimePicker1.Text, "Short date"), Format(Tutar, "#,##0.00"), MakbuzNo, Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text), Trim(Label11.Text), Trim(Odeme))
        ' The instalments are paid off in due-date order; the plan is then written again from what is
        ' left, the way Form96 writes it back after a deletion.
        Dim Kalan As Decimal = Tutar
        Dim VadeTutari As Decimal
        For i As Integer = 0 To TaksitPlanlariDataGridView.Rows.Count - 1
            If Kalan <= 0 Then Exit For
            VadeTutari = CDec(TaksitPlanlariDataGridView.Rows(i).Cells(1).Value)
            If Kalan >= VadeTutari Then
                Kalan = Kalan - VadeTutari
                TaksitPlanlariDataGridView.Rows(i).Cells(1).Value = Format(0, "#,##0.00")
            Else
                TaksitPlanlariDataGridView.Rows(i).Cells(1).Value = Format(VadeTutari - Kalan, "#,##0.00")
                Kalan = 0
            End If
        Next
        TaksitPlanlariTableAdapter.TaksitPlaniSil(Trim(Label8.Text), Trim(Label11.Text))
        For i As Integer = 0 To TaksitPlanlariDataGridView.Rows.Count - 1
            If CDec(TaksitPlanlariDataGridView.Rows(i).Cells(1).Value) > 0 Then
                TaksitPlanlariTableAdapter.Insert(Trim(Label8.Text), Trim(OgrenciAd.Text), Trim(OgrenciSoyad.Text), Trim(Label10.Text), Format(CDate(TaksitPlanlariDataGridView.Rows(i).Cells(0).Value), "Short date"), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(1).Value), Trim(Label12.Text), Trim(CStr(TaksitPlanlariDataGridView.Rows(i).Cells(2).Value)), Trim(Label11.Text))
            End If
        Next
        TaksitKalanBorclarTableAdapter.BorcOdemeGuncelleme(Format(ToplamOdeme + Tutar, "#,##0.00"), Format(ToplamBorc - ToplamOdeme - Tutar, "#,##0.00"), Trim(Label8.Text), Trim(Label11.Text))
        Label13.Text = Format(ToplamOdeme + Tutar, "#,##0.00")
        Label14.Text = Format(ToplamBorc - ToplamOdeme - Tutar, "#,##0.00")
        Dim Saat As String = Format(Now, "HH:mm")
        IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Label8.Text), Trim(OgrenciAd.Text), Trim(OgrenciSoyad.Text), "Taksit Odeme", Format(Today.Date, "Short Date"), Trim(Saat), "Ogrenciye Tanimlanan " & Trim(Label11.Text) & " Adindaki Taksit Planina Muteakip " & Format(Tutar, "#,##0.00") & " ₺ Tutarinda Bir Odeme Alinmistir. (MAKBUZ NO: " & MakbuzNo & ")", Trim(Form5.Kullanici))
        TablolariDoldur()
        MsgBox("          Odeme Basariyla Kaydedilmistir.", , "Kayit Basarili")
        If CheckBox1.Checked = True Then
            Form52.OdenecekTutar = Int(Tutar)
            Form52.OdenecekKurus = Format(Tutar * 100 - Int(Tutar) * 100, "00")
            Form52.TeslimAlan = Trim(TextBox3.Text)
            Form52.TeslimEden = Trim(TextBox2.Text)
            Form52.Notumuz = Trim(TextBox4.Text)
            Form52.MakbuzNo = MakbuzNo
            Form52.OgrenciNo = Trim(Label8.Text)
            Form52.AdiSoyadi = Trim(Label9.Text)
            Form52.Sinifi = Trim(Label10.Text)
            Form52.Tarihimiz = Format(DateTimePicker1.Text, "Short date")
            Form52.ShowDialog()
        End If
        If CheckBox2.Checked = True Then
            Form118.kime = Trim(TextBox2.Text)
            Form118.tarih = CDate(DateTimePicker1.Text)
            Form118.miktar = "1"
            Form118.geneltoplam = Format(Tutar, "#,##0.00")
            Form118.ozelaciklama = ""
            Form118.ShowDialog()
        End If
        TextBox1.Text = "" : ComboBox1.SelectedIndex = 0 : TextBox4.Text = ""
    End Sub
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(17)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenci Odemesini Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        If Trim(MakbuzNoTextBox.Text) = "" Then MsgBox("          Silinecek Odemeyi Listeden Seciniz.", , "Odeme Secilmemis") : Exit Sub
        ' Form96 reads the amount from its Label9 and the receipt number from its Label10; Label8
        ' shows the payment date and Label7 tells where the amount goes back in the plan.
        Form96.Label8.Text = Format(OdemeTarihiDateTimePicker.Text, "Short date")
        Form96.Label9.Text = Format(CDec(Trim(OdemeTutariTextBox.Text)), "#,##0.00")
        Form96.Label10.Text = Trim(MakbuzNoTextBox.Text)
        Form96.Label7.Text = "          Silinen Odemenin Tutari, Ogrencinin Taksit Planina Asagida Sectiginiz Tarihte Geri Eklenecektir. Bu Tarihte Bir Taksit Varsa Tutar O Taksitin Ustune Eklenir, Yoksa Bu Tarihli Yeni Bir Taksit Olusturulur."
        Form96.ShowDialog()
    End Sub
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        If TaksitOdemeleriDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim Tutar As Decimal = CDec(Trim(CStr(TaksitOdemeleriDataGridView.CurrentRow.Cells(1).Value)))
        Form52.OdenecekTutar = Int(Tutar)
        Form52.OdenecekKurus = Format(Tutar * 100 - Int(Tutar) * 100, "00")
        Form52.TeslimEden = Trim(CStr(TaksitOdemeleriDataGridView.CurrentRow.Cells(3).Value))
        Form52.TeslimAlan = Trim(CStr(TaksitOdemeleriDataGridView.CurrentRow.Cells(4).Value))
        Form52.Notumuz = Trim(CStr(TaksitOdemeleriDataGridView.CurrentRow.Cells(5).Value))
        Form52.MakbuzNo = Trim(CStr(TaksitOdemeleriDataGridView.CurrentRow.Cells(2).Value))
        Form52.OgrenciNo = Trim(Label8.Text)
        Form52.AdiSoyadi = Trim(Label9.Text)
        Form52.Sinifi = Trim(Label10.Text)
        Form52.Tarihimiz = Trim(CStr(TaksitOdemeleriDataGridView.CurrentRow.Cells(0).Value))
        Form52.ShowDialog()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter, Label16.MouseEnter, Label17.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave, Label16.MouseLeave, Label17.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
