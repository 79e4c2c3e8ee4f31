Public Class YeniDersYazForm
    ''' <summary>
    ''' Which grid of Form1 opened this dialog: "Ogretmen" (the teacher's table) or "Ogrenci" (the student's table).
    ''' </summary>
    Public NerdenGeldinki As String
    Dim NewPoint As New Point
    Dim X, Y As Integer
    Public Function Giydir()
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
    Private Sub YeniDersYazForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub YeniDersYazForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KonularTableAdapter.Fill(Me.Database2DataSet.Konular)
        Me.DersliklerTableAdapter.Fill(Me.Database2DataSet.Derslikler)
        Giydir()
        Me.Icon = My.Resources.MLogo

        Label11.Text = Trim(Form1.OgrNumara.Text) & " - " & Trim(Form1.OgrAdi.Text) & " " & Trim(UCase(Form1.OgrSoyadi.Text)) & " (" & Trim(Form1.OgrSinifi.Text) & ")"
        Label12.Text = Trim(Form1.OgrtAdi.Text) & " " & Trim(UCase(Form1.OgrtSoyadi.Text)) & " (" & Trim(Form1.ComboBox1.Text) & ")"
        Label13.Text = Format(Form1.SeciliTarih, "Long Date") & "  /  " & Form1.SeciliSaatNo & ". Saat (" & Trim(Form1.SeciliSaat) & ")"
        Label14.Text = Trim(Form1.OgrKalanDersHakki.Text)

        ComboBox1.Items.Clear()
        For Each Satir As DataRow In Me.Database2DataSet.Konular.Rows
            ComboBox1.Items.Add(Trim(Satir(0)))
        Next
        ComboBox1.Text = Trim(Form1.ComboBox1.Text)

        ' "-" means no classroom is booked, as Form40 reads it.
        ComboBox2.Items.Clear()
        ComboBox2.Items.Add("-")
        For Each Satir As DataRow In Me.Database2DataSet.Derslikler.Rows
            ComboBox2.Items.Add(Trim(Satir(0)))
        Next
        ComboBox2.SelectedIndex = 0

        TextBox1.Text = Trim(Form1.OgrtKurumaGelen.Text)
        TextBox2.Text = Trim(Form1.OgrtOgretmeneVerilecek.Text)
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Writes the 1-1 lesson at Form1's chosen date and hour for the chosen student and teacher.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim OgrNo As String = Trim(Form1.OgrNumara.Text)
        Dim OgrtNo As String = Trim(Form1.OgrtKodu.Text)
        Dim Tarih As Date = CDate(Format(Form1.SeciliTarih, "Short date"))
        Dim SaatNo As Integer = Form1.SeciliSaatNo

        If Trim(ComboBox1.Text) = "" Then
            MsgBox("          Lutfen Dersin Konusunu Seciniz veya Yaziniz.", , "Konu Girilmemis.!")
            ComboBox1.Select()
            Exit Sub
        End If
        If Not IsNumeric(Trim(TextBox1.Text)) Or Not IsNumeric(Trim(TextBox2.Text)) Then
            MsgBox("          Ders Ucretlerini Rakam Olarak Giriniz.", , "Ucret Hatali.!")
            TextBox1.Select()
            Exit Sub
        End If

        ' The grids of Form1 show one week; the database is asked again for this date and hour.
        Form1.OgrenciCakismaBul(Tarih, OgrNo, SaatNo)
        If Form1.Database3DataSet.Dersler.Rows.Count > 0 Then
            MsgBox("          Ogrencinin Sectiginiz Saatte Baska Bir Dersi Oldugundan Ders Yazilamaz.", , "Ogrencinin Dersi Var")
            Exit Sub
        End If
        Form1.OgretmenCakismaBul(Tarih, OgrtNo, SaatNo)
        If Form1.Database3DataSet.Dersler.Rows.Count > 0 Then
            MsgBox("          Ogretmenin Sectiginiz Saatte Baska Bir Dersi Oldugundan Ders Yazilamaz.", , "Ogretmenin Dersi Var")
            Exit Sub
        End If
        Form1.OgrenciCakismaBulGrup(Tarih, OgrNo, SaatNo)
        Form1.OgretmenCakismaBulGrup(Tarih, OgrtNo, SaatNo)
        If Form1.Database3DataSet.GrupDers.Rows.Count > 0 Or Form1.Database3DataSet.GrupDersOgretmen.Rows.Count > 0 Then
            MsgBox("          Ogrencinin veya Ogretmenin Sectiginiz Saatte Grup Dersi Oldugundan 1-1 Ders Yazilamaz.", , "Grup Dersi Var")
            Exit Sub
        End If
        If Trim(ComboBox2.Text) <> "-" Then
            If Me.DerslerTableAdapter.DerslikCakismaKontrol(Tarih, SaatNo, Trim(ComboBox2.Text)) > 0 Then
                MsgBox("          " & Trim(ComboBox2.Text) & " Adli Derslikte Sectiginiz Saatte Baska Bir Ders Oldugundan Ders Yazilamaz.", , "Derslik Dolu")
                ComboBox2.Select()
                Exit Sub
            End If
        End If

        DersiYaz(OgrtNo, Trim(Form1.OgrtAdi.Text), Trim(Form1.OgrtSoyadi.Text), StrConv(LCase(Trim(ComboBox1.Text)), VbStrConv.ProperCase), Trim(Form1.ComboBox1.Text), Trim(ComboBox2.Text), CDec(Trim(TextBox1.Text)), CDec(Trim(TextBox2.Text)))
        Close() : Me.Dispose()
    End Sub
    ''' <summary>
    ''' Writes a 1-1 lesson of Form1's student with the given teacher at Form1's chosen date and hour: the lesson, its
    ''' two fee records, the lesson counters and both history records; then refreshes Form1's grids. Form3 adds a
    ''' student to a teacher's lesson through it.
    ''' </summary>
    Public Function DersiYaz(ByVal OgrtNo As String, ByVal OgrtAdi As String, ByVal OgrtSoyadi As String, ByVal Konu As String, ByVal DersinAdi As String, ByVal Derslik As String, ByVal OgrenciUcreti As Decimal, ByVal OgretmenUcreti As Decimal)
        Dim OgrNo As String = Trim(Form1.OgrNumara.Text)
        Dim Tarih As Date = CDate(Format(Form1.SeciliTarih, "Short date"))
        Dim SaatNo As Integer = Form1.SeciliSaatNo
        Dim OgrencidenAlinacak As String = Format(OgrenciUcreti, "#,##0.00")
        Dim OgretmeneVerilecek As String = Format(OgretmenUcreti, "#,##0.00")

        Me.DerslerTableAdapter.Insert(Tarih, OgrNo, OgrtNo, Trim(Form1.OgrAdi.Text), Trim(Form1.OgrSoyadi.Text), OgrtAdi, OgrtSoyadi, Konu, SaatNo, Trim(Form1.SeciliSaat), Trim(Form1.OgrSinifi.Text), Derslik, "GELDI", DersinAdi)
        Me.MuhDersOgrenciTableAdapter.Insert(OgrNo, OgrtNo, OgrtAdi, OgrtSoyadi, Tarih, SaatNo, Konu, OgrencidenAlinacak, "GELDI", DersinAdi, Trim(Form1.OdemeTurumuz.Text))
        Me.MuhDersOgretmenTableAdapter.Insert(OgrNo, OgrtNo, Trim(Form1.OgrAdi.Text), Trim(Form1.OgrSoyadi.Text), Tarih, SaatNo, Konu, OgretmeneVerilecek, "GELDI", Trim(Form1.OgrSinifi.Text))
        Me.OgrencilerTableAdapter.QueryOgrenciyeDersEkle(OgrNo)
        Me.OgretmenlerTableAdapter.QueryOgretmeneDersEkle(OgrtNo)

        Dim dakka1 As String = Format(Now, "HH:mm")
        Form1.IslemGecmisiOgrenciYeniTableAdapter.Insert(OgrNo, Trim(Form1.OgrAdi.Text), Trim(Form1.OgrSoyadi.Text), "Ders Olusturma", Format(Today.Date, "Short Date"), dakka1, "1-1 DERS YAZILDI (OGRETMEN: " & OgrtAdi & " " & OgrtSoyadi & ". DERS TARIHI: " & Format(Tarih, "Short Date") & ". DERS SAATI: " & Trim(Form1.SeciliSaat) & ". DERS: " & DersinAdi & ")", Trim(Form5.Kullanici))
        Form1.IslemGecmisiOgretmenYeniTableAdapter.Insert(OgrtNo, OgrtAdi, OgrtSoyadi, "Ders Olusturma", Format(Today.Date, "Short Date"), dakka1, "1-1 DERS YAZILDI (OGRENCI: " & Trim(Form1.OgrAdi.Text) & " " & Trim(Form1.OgrSoyadi.Text) & ". DERS TARIHI: " & Format(Tarih, "Short Date") & ". DERS SAATI: " & Trim(Form1.SeciliSaat) & ")", Trim(Form5.Kullanici))

        ' The lesson uses one of the student's remaining lessons, as Form3 gives one back on deleting.
        Form1.OgrKalanDersHakki.Text = Val(Form1.OgrKalanDersHakki.Text) - 1

        Form1.SecilenOgretmeniTabloyaDoldur()
        Form1.SecilenOgrenciyiTabloyaDoldur()
        Return 1
    End Function
End Class
