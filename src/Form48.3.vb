' Shows one teacher's payments and lessons, and how far the payments cover the lesson fees.
' Payments are loaded first, because their total in Label28 is what the lesson fill spreads over
' the lessons. Label47 holds the fee of every lesson, Label46 the amount paid and Label45 the
' balance still owed. Users other than "Yonetici" must pass a permission check through Form5
' before they can print, open a receipt or delete a payment. Deleting a payment logs it and then
' refreshes the payments, the row colours and the lessons, in that order.
Partial Public Class Form48
    Inherits System.Windows.Forms.Form

    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MuhOgretmenOdemeTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenOdemeTableAdapter
    Friend WithEvents MuhOgretmenOdemeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MuhMakbuzTakipTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter
    Friend WithEvents NotuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TUMDERSLER As System.Windows.Forms.DataGridView

    Public Notumuz As String

    Private Sub Label61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label61.Click
        ' For any user but "Yonetici", Form5.YetkiBul(26) is expected to fill
        ' Form5.YetkilerDataGridView, and an empty grid means the right is missing.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If MuhOgretmenOdemeDataGridView.Rows.Count = 0 Then MsgBox("Tabloda herhangi bir odeme bulunmamaktadir.", , "Odeme Yok") : Exit Sub
        ' The print form starts on page 1 at position 0 each time, so a second print does not
        ' resume where the last one stopped.
        Form58.SayfaNo = 1
        Form58.SiraTut = 0
        Form58.VeriMiktari = MuhOgretmenOdemeDataGridView.Rows.Count
        Form58.OdemeToplami = Trim(Label28.Text)
        Form58.Adi = Trim(Label17.Text)
        Form58.Nosu = Trim(Label16.Text)
        Form58.Bransi = Trim(Label18.Text)
        Form58.ShowDialog()
    End Sub

    ''' <summary>
    ''' Passes the selected payment to Form53 as a receipt, splitting the amount into whole lira and
    ''' two-digit kuruş.
    ''' </summary>
    Private Sub Label62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If MuhOgretmenOdemeDataGridView.Rows.Count = 0 Then Exit Sub
        Dim Sayi As Decimal
        Sayi = CDec(Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(1).Value))
        Dim Sayfa As Integer
        ' Takes the fractional part as a whole number of kuruş: 1234.56 gives 123456 - 123400 =
        ' 56.
        Sayfa = (Sayi * 100) - (Int(Sayi) * 100)
        Form53.OdenecekKurus = Sayfa
        ' Single-digit kuruş are padded to two characters, so 1234.05 shows as "05" rather than
        ' "5".
        If Sayfa = 0 Then Form53.OdenecekKurus = "00"
        If Sayfa = 1 Then Form53.OdenecekKurus = "01"
        If Sayfa = 2 Then Form53.OdenecekKurus = "02"
        If Sayfa = 3 Then Form53.OdenecekKurus = "03"
        If Sayfa = 4 Then Form53.OdenecekKurus = "04"
        If Sayfa = 5 Then Form53.OdenecekKurus = "05"
        If Sayfa = 6 Then Form53.OdenecekKurus = "06"
        If Sayfa = 7 Then Form53.OdenecekKurus = "07"
        If Sayfa = 8 Then Form53.OdenecekKurus = "08"
        If Sayfa = 9 Then Form53.OdenecekKurus = "09"
        ' Int drops the fraction, so 1234.56 passes 1234 as the lira part.
        Form53.OdenecekTutar = Int(Sayi)
        Form53.TeslimAlan = Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(4).Value)
        Form53.TeslimEden = Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(3).Value)
        Form53.Notumuz = Trim(NotuTextBox.Text)
        Form53.MakbuzNo = Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(2).Value)
        Form53.OgretmenNo = Trim(Label16.Text)
        Form53.AdiSoyadi = Trim(Label17.Text)
        Form53.Bransi = Trim(Label18.Text)
        Form53.Tarihimiz = Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(0).Value)
        Form53.ShowDialog()
    End Sub

    Private Sub Label63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label63.Click
        Dim Saat, Dakika As Integer
        Dim Dand, DAkst As String
        Dim Tutar As Decimal
        ' Builds the time as "HH:mm" for the history log; 9:05 becomes "09" & ":" & "05".
        Saat = Now.Hour
        Dakika = Now.Minute
        Dand = Saat
        If Len(Dand) = 1 Then Dand = "0" & Dand
        DAkst = Dakika
        If Len(DAkst) = 1 Then DAkst = "0" & DAkst
        Dand = Dand & ":" & DAkst
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            ' Deleting a payment needs right 18 instead of the printing right 26.
            Form5.YetkiBul(18)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogretmene Yapilan Odemeyi Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If MuhOgretmenOdemeDataGridView.Rows.Count = 0 Then Exit Sub
        ' Only the selected row's payment is cancelled, and its amount is read before the
        ' confirmation so it can be shown formatted.
        Tutar = CDec(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(1).Value)
        If MsgBox("          Asagida detaylari verilen odeme iptal edilecektir. Iptal islemini onayliyor musunuz?" & vbCr & vbCr & " Ogretmen No: " & Trim(Label16.Text) & vbCr & " Adi ve Soyadi: " & Trim(Label17.Text) & vbCr & " Bransi: " & Trim(Label18.Text) & vbCr & " Odeme Tarihi: " & Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(0).Value) & vbCr & " Odeme Tutari: " & Format(Tutar, "#,##0.00") & " ₺" & vbCr & " Makbuz No: " & Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(2).Value) & vbCr & " Odemeyi Yapan: " & Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(3).Value) & vbCr & " Odemeyi Alan: " & Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(4).Value), vbYesNo, "IPTAL ONAYI") = vbNo Then Exit Sub
        ' The row to delete is matched on teacher number, payment date, receipt number and amount.
        ' Val turns a non-numeric receipt number into 0.
        MuhOgretmenOdemeTableAdapter.OdemeSil(Trim(Label16.Text), CDate(Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(0).Value)), CInt(Val(Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(2).Value))), Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(1).Value))
        ' Logs the deletion under the current user, with today's date and the time built above.
        IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(Label16.Text), Trim(OGRETMENAD.Text), Trim(OGRETMENSOYAD.Text), "Silme", CDate(Format(Today.Date, "Short Date")), Trim(Dand), "Ogretmene Daha Once Yapilmis Olan " & Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(1).Value) & " ₺ Tutarindaki Ders Ucreti Odemesi, Sistemden Silindi. (MAKBUZ NO: " & Trim(MuhOgretmenOdemeDataGridView.CurrentRow.Cells(2).Value) & ")", Trim(Form5.Kullanici))
        MuhMakbuzTakipTableAdapter.Fill(Database3DataSet.MuhMakbuzTakip)
        ' Payments must be refilled before the lessons, because DerslerTablosunuDoldur reads the
        ' new total from Label28.
        OdemelerTablosuDoldur()
        AnaTabloBoyama()
        DerslerTablosunuDoldur()
        Label46.Text = Trim(Label28.Text)
        ' Balance is all lesson fees minus all payments, for example 1,500.00 - 1,200.00 = 300.00.
        Label45.Text = Format(CDbl(Label47.Text) - CDbl(Label46.Text), "#,##0.00")
        MsgBox("          Odeme iptal islemi basariyla tamamlanmistir.")
    End Sub

    ''' <summary>
    ''' Widens the date range to every lesson. TUMDERSLER is sorted latest first, so row 0 sets the
    ''' end date and the last row sets the start date.
    ''' </summary>
    Private Sub Label64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label64.Click
        Dim Ksayi As Integer
        Ksayi = TUMDERSLER.Rows.Count
        If Ksayi <= 0 Then Exit Sub
        DateTimePicker2.Text = CDate(TUMDERSLER.Rows.Item(0).Cells(0).Value)
        DateTimePicker1.Text = CDate(TUMDERSLER.Rows.Item(Ksayi - 1).Cells(0).Value)
        DerslerTablosunuDoldur()
    End Sub
    ''' <summary>
    ''' Teacher number the caller sets before the form loads. Every fill filters by it after
    ''' trimming.
    ''' </summary>
    Public OgretmenNomuz As String

    Private Sub Form48_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Fills Bilgiler before the payment and lesson tables are built.
        BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        ' Fills payments first, so Label28 holds the paid total that the lesson fill spreads over
        ' the lessons.
        OdemelerTablosuDoldur()
        AnaTabloBoyama()
        ' Both lesson kinds count until the user leaves one out.
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        DerslerTablosunuDoldur()
        ' The table first shows every lesson, from the earliest to the latest, as Label64 does.
        If TUMDERSLER.Rows.Count > 0 Then
            DateTimePicker2.Text = CDate(TUMDERSLER.Rows(0).Cells(0).Value)
            DateTimePicker1.Text = CDate(TUMDERSLER.Rows(TUMDERSLER.Rows.Count - 1).Cells(0).Value)
            DerslerTablosunuDoldur()
        End If
        ' Label46 copies the paid total so that Label45 can show the amount still owed.
        Label46.Text = Trim(Label28.Text)
        Label45.Text = Format(CDec(Label47.Text) - CDec(Label46.Text), "#,##0.00")
        ' The wait panel is hidden only once all tables and totals are filled.
        BeklePanel.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the payment list of the teacher and shows their count (Label27) and total (Label28).
    ''' </summary>
    Public Function OdemelerTablosuDoldur()
        ' The sum below reads column 1 of the grid, so the grid must show the rows just filled.
        ' With no payments the count is 0 and the total is 0.00.
        MuhOgretmenOdemeTableAdapter.FillBy(Me.Database3DataSet.MuhOgretmenOdeme, Trim(OgretmenNomuz))
        Dim Toplam As Decimal = 0
        Dim i As Integer
        For i = 0 To MuhOgretmenOdemeDataGridView.Rows.Count - 1
            Toplam = Toplam + CDec(MuhOgretmenOdemeDataGridView.Rows(i).Cells(1).Value)
        Next
        Label27.Text = MuhOgretmenOdemeDataGridView.Rows.Count
        Label28.Text = Format(Toplam, "#,##0.00")
        Return 1
    End Function

    ''' <summary>
    ''' Gives the lesson and payment tables their alternating grey rows.
    ''' </summary>
    Public Function AnaTabloBoyama()
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        MuhOgretmenOdemeDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        MuhOgretmenOdemeDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        Return 1
    End Function

    ''' <summary>
    ''' Gathers the teacher's 1-1 and group lessons in TUMDERSLER, latest first, and spreads the
    ''' payments (Label28) over them from the earliest lesson on. DataGridView1 shows the lessons
    ''' between DateTimePicker1 and DateTimePicker2 with their fee, the part paid and the rest;
    ''' Label7, Label8, Label9 and Label24 total that table and Label47 holds the fee of every
    ''' lesson. With RadioButton4 checked only 1-1 lessons marked "GELDI" count; CheckBox1 and
    ''' CheckBox2 leave out the 1-1 or the group lessons.
    ''' </summary>
    Public Function DerslerTablosunuDoldur()
        ' RadioButton4 limits the 1-1 lessons to those marked "GELDI"; group lessons are always
        ' filled the same way.
        If RadioButton4.Checked = True Then
            MuhDersOgretmenTableAdapter.GeldiGecmisGelecek(Me.Database3DataSet.MuhDersOgretmen, Trim(OgretmenNomuz), "GELDI")
        Else
            MuhDersOgretmenTableAdapter.FillBy(Me.Database3DataSet.MuhDersOgretmen, Trim(OgretmenNomuz))
        End If
        GrupDersOgretmenTableAdapter.OgretmenBul(Me.Database3DataSet.GrupDersOgretmen, Trim(OgretmenNomuz))

        ' TUMDERSLER is rebuilt from empty on every call, so repeated calls never duplicate rows.
        TUMDERSLER.Rows.Clear()
        Dim k As Integer
        For k = 0 To MuhDersOgretmenDataGridView.Rows.Count - 1
            ' An unchecked box skips every 1-1 lesson, yet the grid above is still filled.
            If CheckBox1.Checked = False Then Exit For
            With MuhDersOgretmenDataGridView.Rows(k)
                TUMDERSLER.Rows.Add(CDate(.Cells(0).Value), .Cells(1).Value, .Cells(2).Value, .Cells(3).Value, .Cells(4).Value, .Cells(5).Value, .Cells(6).Value, "1-1")
            End With
        Next
        For k = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1
            If CheckBox2.Checked = False Then Exit For
            With GrupDersOgretmenDataGridView.Rows(k)
                ' Group rows have no values for columns 2, 3 and 5, so blanks keep the fee in
                ' column 6 and the kind in column 7, matching the 1-1 rows.
                TUMDERSLER.Rows.Add(CDate(.Cells(0).Value), .Cells(1).Value, "", "", .Cells(2).Value, "", .Cells(3).Value, "Grup")
            End With
        Next
        ' Sorting latest first lets the loop below run from the last row back to the first and so
        ' visit lessons from the earliest.
        TUMDERSLER.Sort(TUMDERSLER.Columns(0), System.ComponentModel.ListSortDirection.Descending)

        ' Kalan starts as the whole paid total and is used up lesson by lesson.
        Dim Kalan As Decimal = CDec(Label28.Text)
        Dim Borc, Odenen, GenelBorc, TabloBorc, TabloOdenen As Decimal
        Dim Baslangic As Date = DateTimePicker1.Value.Date
        Dim Bitis As Date = DateTimePicker2.Value.Date
        DataGridView1.Rows.Clear()
        For k = TUMDERSLER.Rows.Count - 1 To 0 Step -1
            With TUMDERSLER.Rows(k)
                Borc = 0
                ' An empty fee cell counts as a fee of 0, which takes nothing from the payments.
                If Trim(.Cells(6).Value) <> "" Then Borc = CDec(.Cells(6).Value)
                ' Payments cover the lessons from the earliest on; a lesson the payments no
                ' longer reach gets only the remainder.
                If Kalan >= Borc Then
                    Odenen = Borc
                Else
                    Odenen = Kalan
                End If
                ' With 250 paid and three fees of 100, the lessons get 100, 100 and 50; every
                ' later lesson gets 0 and keeps its whole fee unpaid.
                Kalan = Kalan - Odenen
                ' GenelBorc adds every lesson, including those outside the date range, so Label47
                ' is the fee of all lessons.
                GenelBorc = GenelBorc + Borc
                ' Both dates are compared without their time, and both ends of the range are
                ' included.
                If CDate(.Cells(0).Value).Date >= Baslangic And CDate(.Cells(0).Value).Date <= Bitis Then
                    ' Inserting at the top while visiting earliest first leaves the latest lesson
                    ' at the top of the table.
                    DataGridView1.Rows.Insert(0, Format(CDate(.Cells(0).Value), "Short date"), .Cells(7).Value, Trim(.Cells(1).Value) & " " & Trim(.Cells(2).Value), .Cells(3).Value, .Cells(4).Value, Format(Borc, "#,##0.00"), Format(Odenen, "#,##0.00"), Format(Borc - Odenen, "#,##0.00"))
                    TabloBorc = TabloBorc + Borc
                    TabloOdenen = TabloOdenen + Odenen
                End If
            End With
        Next
        ' Label7 to Label24 count and total only the lessons inside the range.
        Label7.Text = DataGridView1.Rows.Count
        Label8.Text = Format(TabloBorc, "#,##0.00")
        Label9.Text = Format(TabloOdenen, "#,##0.00")
        Label24.Text = Format(TabloBorc - TabloOdenen, "#,##0.00")
        Label47.Text = Format(GenelBorc, "#,##0.00")
        Return 1
    End Function

End Class
