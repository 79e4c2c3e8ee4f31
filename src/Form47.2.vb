' Shows one student's payments and lessons, and lets the user print the payment list or a receipt,
' cancel a payment and choose the date range of the lesson table. The public OgrenciNomuz is the
' key for every query, and Form47_Load reads it, so it must be set before the form loads.
' OdemelerTablosuDoldur writes the payment total into Label28, and DerslerTablosunuDoldur reads
' that label as the money to spread over the lessons, so payments are always refilled before
' lessons. Label45 then shows the overall fees in Label47 minus the payments copied into Label46.
' The three title-bar pieces share the X and Y offset so the window can be dragged.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe

Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    Public Alan As String

    ''' <summary>
    ''' Every table adapter on this form fills a table of this dataset, and the code then reads the
    ''' rows back through the grids.
    ''' </summary>
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MuhMakbuzTakipTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter
    Friend WithEvents MuhOgrenciOdemeTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciOdemeTableAdapter
    ''' <summary>
    ''' Columns as this code reads them: 0 date, 1 amount, 2 receipt number, 3 payer, 4 receiver.
    ''' </summary>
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
    ''' <summary>
    ''' Unbound grid filled by Rows.Add: 0 date (as DateTime), 1 and 2 name parts, 3 to 5 detail
    ''' cells, 6 fee, 7 kind ("1-1" or "Grup").
    ''' </summary>
    Friend WithEvents TUMDERSLER As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Used only to write an audit row when a payment is cancelled.
    ''' </summary>
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter

    ''' <summary>
    ''' Users other than "Yonetici" need permission 26. Form5.YetkiBul is judged only by whether it
    ''' leaves rows in Form5.YetkilerDataGridView.
    ''' </summary>
    Private Sub Label61_Click(sender As Object, e As EventArgs) Handles Label61.Click

        Dim tutar As Decimal
        tutar = 0
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
            End If
        End If
        If MuhOgrenciOdemeDataGridView.Rows.Count = 0 Then MsgBox("Tabloda herhangi bir odeme bulunmamaktadir.", , "Odeme Yok") : Exit Sub
        Dim ii As Integer

        ' Sums column 1 of every payment row. For example, 100, 250.50 and 49.50 give 400.00.
        For ii = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
            tutar = tutar + MuhOgrenciOdemeDataGridView.Rows(ii).Cells(1).Value
        Next ii
        ' Paging is reset on every call, so Form57 always starts at page 1 with row 0.
        Form57.SayfaNo = 1
        Form57.SiraTut = 0
        Form57.VeriMiktari = MuhOgrenciOdemeDataGridView.Rows.Count
        Form57.OdemeToplami = Format(tutar, "#,##0.00")
        Form57.Adi = Trim(Label17.Text)
        Form57.Nosu = Trim(Label16.Text)
        Form57.Sinifi = Trim(Label18.Text)
        Form57.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a receipt on Form52 from the edit text boxes, not from the selected grid row. It
    ''' needs the same permission 26 as the list printout.
    ''' </summary>
    Private Sub Label62_Click(sender As Object, e As EventArgs) Handles Label62.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
            End If
        End If
        If MuhOgrenciOdemeDataGridView.Rows.Count = 0 Then Exit Sub
        Dim tutar As Decimal
        Dim kurus As Integer

        tutar = Trim(OdemeTutariTextBox.Text)
        kurus = Convert.ToInt32((tutar * 100) - (Int(tutar) * 100))
        Form52.OdenecekKurus = kurus
        ' Single-digit kuruş values are padded to two characters. Values from 10 to 99 are passed
        ' as they are.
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

    Private Sub Label63_Click(sender As Object, e As EventArgs) Handles Label63.Click
        ' Odeme iptali yap.
        Dim tutar As Decimal
        Dim saat, dak As Integer
        Dim dakika, saatimiz As String
        ' Builds an HH:mm stamp for the audit row. For example, 9 and 5 become "09:05".
        saat = Now.Hour : dak = Now.Minute : saatimiz = saat : dakika = dak
        If Len(saatimiz) = 1 Then saatimiz = "0" & saatimiz
        If Len(dakika) = 1 Then dakika = "0" & dakika
        saatimiz = saatimiz & ":" & dakika
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            ' Deleting payments needs permission 17, which is separate from the printing
            ' permission.
            Form5.YetkiBul(17)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Odemelerini Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
            End If
        End If
        If MuhOgrenciOdemeDataGridView.Rows.Count = 0 Then Exit Sub
        ' The cancel acts on the grid's current row, and the rest of the method keeps reading
        ' cells of that same row.
        tutar = MuhOgrenciOdemeDataGridView.CurrentRow.Cells(1).Value
        ' Answering No leaves before anything is written.
        If MsgBox("          Asagida detaylari verilen odeme iptal edilecektir. Iptal islemini onayliyor musunuz?" & Chr(13) & Chr(13) & " Ogrenci No: " & Trim(Label16.Text) & Chr(13) & " Adi ve Soyadi: " & Trim(Label17.Text) & Chr(13) & " Sinifi: " & Trim(Label18.Text) & Chr(13) & " Odeme Tarihi: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(0).Value) & Chr(13) & " Odeme Tutari: " & Format(tutar, "#,##0.00") & " ₺" & Chr(13) & " Makbuz No: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(2).Value) & Chr(13) & " Odemeyi Yapan: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(3).Value) & Chr(13) & " Odemeyi Alan: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(4).Value), vbYesNo, "IPTAL ONAYI") = vbNo Then Exit Sub
        ' The audit row is written before the delete, with the action "Silme", today's date, the
        ' time stamp, and the amount and receipt number of the row.
        IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Label16.Text), Trim(OGRAD.Text), Trim(OGRSOYAD.Text), "Silme", Format(Today.Date, "Short Date"), Trim(saatimiz), "Ogrencinin Odemesi Silinmistir. (Odeme Tutari: " & Format(tutar, "#,##0.00") & " ₺ Makbuz No: " & Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(2).Value) & ")", Trim(Form5.Kullanici))
        ' The payment is found by student number, date text, receipt number (through Val) and
        ' amount text, all taken from the current row.
        MuhOgrenciOdemeTableAdapter.OdemeSil(Trim(Label16.Text), Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(0).Value), Val(Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(2).Value)), Trim(MuhOgrenciOdemeDataGridView.CurrentRow.Cells(1).Value))
        MuhMakbuzTakipTableAdapter.Fill(Me.Database3DataSet.MuhMakbuzTakip)
        ' Payments are refilled first so that Label28 holds the new total before
        ' DerslerTablosunuDoldur spreads it over the lessons.
        OdemelerTablosuDoldur()
        AnaTabloBoyama()
        DerslerTablosunuDoldur()
        Label46.Text = Trim(Label28.Text)
        ' After the cancel, this is the overall fees minus the remaining payments.
        Label45.Text = Format(Label47.Text - Label46.Text, "#,##0.00")
        MsgBox("          Odeme iptal islemi basariyla tamamlanmistir.")
    End Sub

    ''' <summary>
    ''' Resets the date range to cover every lesson. TUMDERSLER is sorted latest first, so row 0
    ''' sets the end picker and the last row sets the start picker.
    ''' </summary>
    Private Sub Label64_Click(sender As Object, e As EventArgs) Handles Label64.Click
        ' Tum dersleri belirtilen tarihler arasinda filtrele.
        Dim adet As Integer
        adet = TUMDERSLER.Rows.Count
        If adet > 0 Then
            DateTimePicker2.Text = CDate(TUMDERSLER.Rows(0).Cells(0).Value)
            DateTimePicker1.Text = CDate(TUMDERSLER.Rows(adet - 1).Cells(0).Value)

            ' The refill rebuilds TUMDERSLER from the same data, so only DataGridView1 changes
            ' with the new range.
            DerslerTablosunuDoldur()
        End If
    End Sub

    ''' <summary>
    ''' Student number used as the key by every fill on this form.
    ''' </summary>
    Public OgrenciNomuz As String

    ''' <summary>
    ''' The order matters: payments first (Label28), then lessons, which read Label28, then the
    ''' balance labels, which read both.
    ''' </summary>
    Private Sub Form47_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        OdemelerTablosuDoldur()
        AnaTabloBoyama()
        ' Both lesson kinds count until the user leaves one out.
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        ' This first fill uses whatever dates the pickers hold, and it is needed so that
        ' TUMDERSLER has rows from which to read the full range.
        DerslerTablosunuDoldur()
        ' The table first shows every lesson, from the earliest to the latest, as Label64 does.
        If TUMDERSLER.Rows.Count > 0 Then
            DateTimePicker2.Text = CDate(TUMDERSLER.Rows(0).Cells(0).Value)
            DateTimePicker1.Text = CDate(TUMDERSLER.Rows(TUMDERSLER.Rows.Count - 1).Cells(0).Value)
            DerslerTablosunuDoldur()
        End If
        Label46.Text = Trim(Label28.Text)
        ' For example, fees of 1,500.00 and payments of 1,200.00 give 300.00.
        Label45.Text = Format(CDec(Label47.Text) - CDec(Label46.Text), "#,##0.00")
        ' The wait panel is hidden only after every fill above has finished.
        BeklePanel.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the payment list of the student and shows their count (Label27) and total (Label28).
    ''' </summary>
    Public Function OdemelerTablosuDoldur()
        MuhOgrenciOdemeTableAdapter.FillBy(Me.Database3DataSet.MuhOgrenciOdeme, Trim(OgrenciNomuz))
        Dim Toplam As Decimal = 0
        Dim i As Integer
        For i = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
            ' For example, payments of 100, 250.50 and 49.50 make Label28 "400.00".
            Toplam = Toplam + CDec(MuhOgrenciOdemeDataGridView.Rows(i).Cells(1).Value)
        Next
        Label27.Text = MuhOgrenciOdemeDataGridView.Rows.Count
        Label28.Text = Format(Toplam, "#,##0.00")
        ' The constant result is ignored by every caller in this file.
        Return 1
    End Function

    ''' <summary>
    ''' Gives the lesson and payment tables their alternating grey rows.
    ''' </summary>
    Public Function AnaTabloBoyama()
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        MuhOgrenciOdemeDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        MuhOgrenciOdemeDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        Return 1
    End Function

    ''' <summary>
    ''' Gathers the student's 1-1 and group lessons in TUMDERSLER, latest first, and spreads the
    ''' payments (Label28) over them from the earliest lesson on. DataGridView1 shows the lessons
    ''' between DateTimePicker1 and DateTimePicker2 with their fee, the part paid and the rest;
    ''' Label7, Label8, Label9 and Label24 total that table and Label47 holds the fee of every
    ''' lesson. With RadioButton4 checked only 1-1 lessons marked "GELDI" count; CheckBox1 and
    ''' CheckBox2 leave out the 1-1 or the group lessons.
    ''' </summary>
    Public Function DerslerTablosunuDoldur()
        If RadioButton4.Checked = True Then
            ' Only 1-1 lessons have the "GELDI" filter. Group lessons are queried the same way
            ' below in both cases.
            MuhDersOgrenciTableAdapter.GeldiGecmisGelecek(Me.Database3DataSet.MuhDersOgrenci, Trim(OgrenciNomuz), "GELDI")
        Else
            MuhDersOgrenciTableAdapter.FillBy(Me.Database3DataSet.MuhDersOgrenci, Trim(OgrenciNomuz))
        End If
        GrupDersOgrenciTableAdapter.OgrenciBul(Me.Database3DataSet.GrupDersOgrenci, Trim(OgrenciNomuz))

        ' Cleared on each call so that repeated refills do not duplicate lessons.
        TUMDERSLER.Rows.Clear()
        Dim k As Integer
        For k = 0 To MuhDersOgrenciDataGridView2.Rows.Count - 1
            ' An unchecked box ends the loop at once, so none of the 1-1 rows is added.
            If CheckBox1.Checked = False Then Exit For
            With MuhDersOgrenciDataGridView2.Rows(k)
                TUMDERSLER.Rows.Add(CDate(.Cells(0).Value), .Cells(1).Value, .Cells(2).Value, .Cells(3).Value, .Cells(4).Value, .Cells(5).Value, .Cells(6).Value, "1-1")
            End With
        Next
        For k = 0 To GrupDersOgrenciDataGridView.Rows.Count - 1
            If CheckBox2.Checked = False Then Exit For
            With GrupDersOgrenciDataGridView.Rows(k)
                ' Group grid cells are mapped into the same positions as the 1-1 rows (4 and 5
                ' name, 1, 3, 6, and 2 as fee). A change in either grid's column order must be
                ' mirrored here.
                TUMDERSLER.Rows.Add(CDate(.Cells(0).Value), .Cells(4).Value, .Cells(5).Value, .Cells(1).Value, .Cells(3).Value, .Cells(6).Value, .Cells(2).Value, "Grup")
            End With
        Next
        ' Column 0 holds DateTime values, so the descending sort is by date and not by text.
        TUMDERSLER.Sort(TUMDERSLER.Columns(0), System.ComponentModel.ListSortDirection.Descending)

        ' Label28 holds text formatted as "#,##0.00" and is parsed back with CDec under the
        ' current culture.
        Dim Kalan As Decimal = CDec(Label28.Text)
        Dim Borc, Odenen, GenelBorc, TabloBorc, TabloOdenen As Decimal
        Dim Baslangic As Date = DateTimePicker1.Value.Date
        Dim Bitis As Date = DateTimePicker2.Value.Date
        DataGridView1.Rows.Clear()
        ' Walks from the bottom row, the earliest lesson, upward so that payments are used up from
        ' the oldest lesson.
        For k = TUMDERSLER.Rows.Count - 1 To 0 Step -1
            With TUMDERSLER.Rows(k)
                Borc = 0
                ' A blank fee counts as 0, so such a lesson takes no payment.
                If Trim(.Cells(6).Value) <> "" Then Borc = CDec(.Cells(6).Value)
                ' Payments cover the lessons from the earliest on; a lesson the payments no
                ' longer reach gets only the remainder.
                If Kalan >= Borc Then
                    Odenen = Borc
                Else
                    Odenen = Kalan
                End If
                ' For example, 250 paid over three 100 fees, oldest first, gives paid amounts 100,
                ' 100 and 50 with remainders 0, 0 and 50. Later lessons get 0.
                Kalan = Kalan - Odenen
                ' Counts every lesson whatever the date range, so Label47 ignores the filter.
                GenelBorc = GenelBorc + Borc
                ' The range is inclusive and compares dates only. Allocation has already counted
                ' the earlier lessons, so a lesson's paid part does not depend on the range.
                If CDate(.Cells(0).Value).Date >= Baslangic And CDate(.Cells(0).Value).Date <= Bitis Then
                    ' Inserting at row 0 while walking from earliest to latest leaves
                    ' DataGridView1 latest first.
                    DataGridView1.Rows.Insert(0, Format(CDate(.Cells(0).Value), "Short date"), .Cells(7).Value, Trim(.Cells(1).Value) & " " & Trim(.Cells(2).Value), .Cells(3).Value, .Cells(4).Value, Format(Borc, "#,##0.00"), Format(Odenen, "#,##0.00"), Format(Borc - Odenen, "#,##0.00"))
                    TabloBorc = TabloBorc + Borc
                    TabloOdenen = TabloOdenen + Odenen
                End If
            End With
        Next
        Label7.Text = DataGridView1.Rows.Count
        Label8.Text = Format(TabloBorc, "#,##0.00")
        Label9.Text = Format(TabloOdenen, "#,##0.00")
        Label24.Text = Format(TabloBorc - TabloOdenen, "#,##0.00")
        Label47.Text = Format(GenelBorc, "#,##0.00")
        Return 1
    End Function

    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, shared by the three title pieces' drag
    ''' handlers.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Lays out the title bar from the form's size. For an 800-pixel-wide form: the middle piece is
    ''' 655 wide at 42, the right piece sits at 697, help at 743 and close at 760.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        Soru.Top = 6
        Soru.Left = Me.Width - 57

        ' Moves the date label into the bottom-left panel, which is placed 25 pixels above the
        ' form's bottom edge.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Soru_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub
    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click
        Dim adres As String
        ' Opens the help page with the shell's default handler.
        adres = "https://videos.example/yardim-videolari/odeme-alma-ders-ucretli"

        ' Any failure to start is ignored, so nothing is shown to the user.
        Try
            System.Diagnostics.Process.Start(adres)
        Catch ex As Exception
        End Try
    End Sub
    '*********************SAYFAYI TAŞIMA**************************************************************************************

    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Both values are in screen coordinates, taken when the button goes down.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' While the left button is held, the form follows the cursor at the stored offset. With an
        ' offset of (100,10) and the cursor at (500,300), the form moves to (400,290).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same as Baslik_Sol_MouseDown, for the middle title piece.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same as Baslik_Sol_MouseDown, for the right title piece.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

End Class
