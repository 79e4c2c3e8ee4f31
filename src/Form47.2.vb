Imports System.Data.OleDb
Imports System.Data.SqlServerCe

Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    Public Alan As String

    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MuhMakbuzTakipTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter
    Friend WithEvents MuhOgrenciOdemeTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciOdemeTableAdapter
    Friend WithEvents MuhOgrenciOdemeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OdemeTutariTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OdemeTarihiDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MakbuzNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OdemeyiYapanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OdemeyiAlanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents OGRAD As System.Windows.Forms.Label
    Friend WithEvents OGRSOYAD As System.Windows.Forms.Label
    Friend WithEvents TUMDERSLER As System.Windows.Forms.DataGridView
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter

    Private Sub Label61_Click(sender As Object, e As EventArgs)

        Dim tutar As Decimal
        tutar = 0
        ' The "Yonetici" user skips the permission lookup. Everyone else needs permission 26 to
        ' return at least one row.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
            End If
        End If
        If MuhOgrenciOdemeDataGridView.Rows.Count = 0 Then MsgBox("Tabloda herhangi bir odeme bulunmamaktadir.", , "Odeme Yok") : Exit Sub
        Dim ii As Integer

        ' Column 1 holds the payment amount, so the total covers every row in the grid.
        For ii = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
            tutar = tutar + MuhOgrenciOdemeDataGridView.Rows(ii).Cells(1).Value
        Next ii
        ' Page and row counters start fresh each time, before the dialog opens.
        Form57.SayfaNo = 1
        Form57.SiraTut = 0
        Form57.VeriMiktari = MuhOgrenciOdemeDataGridView.Rows.Count
        Form57.OdemeToplami = Format(tutar, "#,##0.00")
        Form57.Adi = Trim(Label17.Text)
        Form57.Nosu = Trim(Label16.Text)
        Form57.Sinifi = Trim(Label18.Text)
        Form57.ShowDialog()
    End Sub

    Private Sub Label62_Click(sender As Object, e As EventArgs)
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
            End If
        End If
        If MuhOgrenciOdemeDataGridView.Rows.Count = 0 Then Exit Sub
        Dim tutar As Decimal
        Dim kurus As Integer

        ' The receipt uses the amount in the text box, not the grid's current row.
        tutar = Trim(OdemeTutariTextBox.Text)
        ' Only the fractional part in kuruş remains, rounded by Convert.ToInt32; for example,
        ' 125.50 gives 12550 - 12500 = 50.
        kurus = Convert.ToInt32((tutar * 100) - (Int(tutar) * 100))
        Form52.OdenecekKurus = kurus
        ' Values 0 to 9 are padded to two digits, so 5 prints as "05". Values 10 to 99 stay as the
        ' integer.
        If kurus = 0 Then Form52.OdenecekKurus = "00"
        If kurus = 1 Then Form52.OdenecekKurus = "01"
        If kurus = 2 Then Form52.OdenecekKurus = "02"
        If kurus = 3 Then Form52.OdenecekKurus = "03"
        If kurus = 4 Then Form52.OdenecekKurus = "04"
        If kurus = 5 Then Form52.OdenecekKurus = "05"
        If kurus = 6 Then Form52.OdenecekKurus = "06"
        If kurus = 7 Then Form52.OdenecekKurus = "07"
        If kurus = 8 Then Form52.OdenecekKurus = "08"
        If kurus = 9 Then Form52.OdenecekKurus = "09"
        ' Only the whole lira part goes here, because the kuruş are passed separately above.
        Form52.OdenecekTutar = Int(tutar)
        Form52.TeslimAlan = Trim(OdemeyiAlanTextBox.Text)
        Form52.TeslimEden = Trim(OdemeyiYapanTextBox.Text)
        Form52.Notumuz = Trim(NotuTextBox.Text)
        Form52.MakbuzNo = Trim(MakbuzNoTextBox.Text)
        Form52.OgrenciNo = Trim(Label16.Text)
        Form52.AdiSoyadi = Trim(Label17.Text)
        Form52.Sinifi = Trim(Label18.Text)
        Form52.Tarihimiz = Format(OdemeTarihiDateTimePicker.Text, "Short date")
        Form52.ShowDialog()
    End Sub

    Private Sub Label63_Click(sender As Object, e As EventArgs)
        ' Odeme iptali yap.
        Dim tutar As Decimal
        Dim saat, dak As Integer
        Dim dakika, saatimiz As String
        ' Hour and minute are padded to two digits for the log, so 9:05 is stored as "09:05".
        saat = Now.Hour : dak = Now.Minute : saatimiz = saat : dakika = dak
        If Len(saatimiz) = 1 Then saatimiz = "0" & saatimiz
        If Len(dakika) = 1 Then dakika = "0" & dakika
        saatimiz = saatimiz & ":" & dakika
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(17)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Odemelerini Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
            End If
        End If
        If MuhOgrenciOdemeDataGridView.Rows.Count = 0 Then Exit Sub
        tutar = MuhOgrenciOdemeDataGridView.CurrentRow.Cells(1).Value
        ' Answering No exits before anything is logged or deleted.
        If MsgBox("          Asagida detaylari verilen odeme iptal edilecektir. Iptal islemini onayliyor musunuz?" & Chr(13) & Chr(13) & " Ogrenci No: " & Trim(Label16.Text) & Chr(13) & " Adi ve Soyadi: " & Trim(Label17.Text) & Chr(13) & " Sinifi: " & Trim(Label18.Text) & Chr(13) & " Odeme Tarihi: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(0).Value) & Chr(13) & " Odeme Tutari: " & Format(tutar, "#,##0.00") & " ₺" & Chr(13) & " Makbuz No: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(2).Value) & Chr(13) & " Odemeyi Yapan: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(3).Value) & Chr(13) & " Odemeyi Alan: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(4).Value), vbYesNo, "IPTAL ONAYI") = vbNo Then Exit Sub
        ' The log entry and the delete both read CurrentRow, so they must run before the tables
        ' are refilled below.
        IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Label16.Text), Trim(OGRAD.Text), Trim(OGRSOYAD.Text), "Silme", Format(Today.Date, "Short Date"), Trim(saatimiz), "Ogrencinin Odemesi Silinmistir. (Odeme Tutari: " & Format(tutar, "#,##0.00") & " ₺ Makbuz No: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(2).Value) & ")", Trim(Form5.Kullanici))
        ' The payment row is matched by student number, date, receipt number and amount, all taken
        ' from the selected grid row.
        MuhOgrenciOdemeTableAdapter.OdemeSil(Trim(Label16.Text), Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(0).Value), Val(Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(2).Value)), Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(1).Value))
        MuhMakbuzTakipTableAdapter.Fill(Me.Database3DataSet.MuhMakbuzTakip)
        OdemelerTablosuDoldur()
        AnaTabloBoyama()
        DerslerTablosunuDoldur()
        Label46.Text = Trim(Label28.Text)
        ' The remaining balance is Label47 minus Label46, computed after the refill; for example,
        ' 1,000.00 - 250.00 shows 750.00.
        Label45.Text = Format(Label47.Text - Label46.Text, "#,##0.00")
        MsgBox("          Odeme iptal islemi basariyla tamamlanmistir.")
    End Sub

    Private Sub Label64_Click(sender As Object, e As EventArgs)
        ' Tum dersleri belirtilen tarihler arasinda filtrele.
        Dim adet As Integer
        adet = TUMDERSLER.Rows.Count
        ' An empty lesson grid leaves both dates and the table unchanged.
        If adet > 0 Then
            ' The first row's date fills DateTimePicker2 and the last row's fills DateTimePicker1,
            ' so the range runs from the grid's first row to its last.
            DateTimePicker2.Text = CDate(TUMDERSLER.Rows(0).Cells(0).Value)
            DateTimePicker1.Text = CDate(TUMDERSLER.Rows(adet - 1).Cells(0).Value)

            DerslerTablosunuDoldur()
        End If
    End Sub

End Class
