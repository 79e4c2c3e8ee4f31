Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Diagnostics

Public Class Form28
    Dim NewPoint As New Point       ' Suruklenen forma ait kod,bu satir baslikta
    Dim X As Integer                ' Suruklenen forma ait kod,bu satir baslikta
    Dim Y As Integer                ' Suruklenen forma ait kod,bu satir baslikta

    Function Giydir()
        Baslik_Sol.Left = 2   ' Kapsaminda "Baslik" olan tum objelere birtakim ayarlar tanimliyoruz
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6         ' Kapsaminda "Kapat" olan tum objelere birtakim ayarlar tanimliyoruz
        Kapat.Left = Me.Width - 40
        Soru.Top = 6          ' Kapsaminda "Soru" olan tum objelere birtakim ayarlar tanimliyoruz
        Soru.Left = Me.Width - 57

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return (1)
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

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        End
    End Sub


    Private Sub Soru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.Click
        Dim YardimAdresi As String = "https://yardim.example/yardim-videolari/ilk-kurulum-islemleri"
        Try
            Process.Start(YardimAdresi)
        Catch Ex As Exception
        End Try
    End Sub


    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub


    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub


    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Public Function OturumAc()

        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Lutfen Kullanici Sifrenizi Giriniz.", , "Kullanici Sifresi Girilmemis.!")
            TextBox1.Select()
            Return (1)
        End If

        KullanicilarTableAdapter.KullaniciBul(Database2DataSet.Kullanicilar, Trim(ComboBox1.Text))

        If Not SifreDogru(Trim(TextBox1.Text), Trim(KullanicilarDataGridView.Rows(0).Cells(1).Value)) Then
            MsgBox("          Yanlis Sifre Girdiniz. Lutfen Sifrenizi Duzeltiniz. (Eger 'Yonetici' Sifrenizi Unuttuysaniz, Sag Alt Kosedeki 'Sifre Islemleri' Butonuna Basiniz. Diger Kullanicilar Icin Sifre Degisiklikleri Sadece Yonetici Tarafindan, Ana Sayfadaki 'Kullanici Yonetimi' Bolumunden Yapilabilmektedir.)", , "Kullanici Sifresi Hatali.!")
            TextBox1.Text = ""
            TextBox1.Select()
            Return (1)
        End If


        Form5.Label3.Text = Trim(ComboBox1.Text)
        Form5.Kullanici = Trim(ComboBox1.Text)
        Form5.Show()
        Close() : Me.Dispose()
        Return (1)

    End Function

    ''' <summary>
    ''' The form a password is kept in: "$", a random salt and the password's PBKDF2 digest, 29 characters, so
    ''' that it fits the 30-character Sifresi column.
    ''' </summary>
    Friend Shared Function SifreOzeti(ByVal Sifre As String) As String
        Dim Tuz(8) As Byte
        Using Rastgele As New System.Security.Cryptography.RNGCryptoServiceProvider()
            Rastgele.GetBytes(Tuz)
        End Using
        Return "$" & Convert.ToBase64String(Tuz) & Ozet(Sifre, Tuz)
    End Function

    ''' <summary>
    ''' Whether a typed password fits the kept one. A password kept before digests were used (an older
    ''' database or backup) is compared as it is.
    ''' </summary>
    Friend Shared Function SifreDogru(ByVal Sifre As String, ByVal Kayitli As String) As Boolean
        If Len(Kayitli) <> 29 OrElse Mid(Kayitli, 1, 1) <> "$" Then Return Sifre = Kayitli
        Return Ozet(Sifre, Convert.FromBase64String(Mid(Kayitli, 2, 12))) = Mid(Kayitli, 14)
    End Function

    Private Shared Function Ozet(ByVal Sifre As String, ByVal Tuz As Byte()) As String
        Using Turetici As New System.Security.Cryptography.Rfc2898DeriveBytes(Sifre, Tuz, 100000, System.Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(Turetici.GetBytes(12))
        End Using
    End Function

    Private Sub Form28_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BilgilerTableAdapter1.Fill(Database2DataSet.Bilgiler)
        Icon = My.Resources.MLogo
        Giydir()
        TextBox1.Select()
        If BilgilerDataGridView.Rows(6).Cells(1).Value = "Girilmemistirilkyukleme" Then
            Form30.Show()
        ElseIf BilgilerDataGridView.Rows(5).Cells(1).Value = "Girilmemistirilkyukleme" Then
            Form31.Show()
        ElseIf BilgilerDataGridView.Rows(7).Cells(1).Value = "Girilmemistirilkyukleme" Then
            Form72.Show()
        Else
            KullanicilarTableAdapter.Fill(Database2DataSet.Kullanicilar)
            ComboBox1.Items.Add("Yonetici")
            For i As Integer = 0 To KullanicilarDataGridView.Rows.Count - 1
                If Trim(KullanicilarDataGridView.Rows(i).Cells(0).Value) <> "Yonetici" Then
                    ComboBox1.Items.Add(Trim(KullanicilarDataGridView.Rows(i).Cells(0).Value))
                End If
            Next
            ComboBox1.SelectedIndex = 0
        End If


    End Sub

    Private Sub Form28_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.ForeColor = Color.Red
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.ForeColor = Color.Black
    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
        Label13.Visible = True
        Label14.Visible = True
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            OturumAc()
        End If
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub

    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click
        OturumAc()
    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        If Trim(ComboBox1.Text) = "Yonetici" Then
            Form29.Show()
        Else
            MsgBox("          Bu Bolumunden Sadece Yonetici Sifresi Degistirilebilir. Eger Yonetici iseniz, Lutfen Once Kullanicilar Listesinden 'Yonetici' yi Seciniz ve Ardindan 'Sifre Islemleri' Butonuna Tekrar Basiniz. Diger Kullanicilar Icin Sifre Degisiklikleri Sadece Yonetici Tarafindan, Ana Sayfadaki 'Kullanici Islemleri' Bolumunden Yapilabilmektedir.", , "Yonetici Adli Kullaniciyi Seciniz.!")
            Exit Sub
        End If
        Close() : Me.Dispose()
    End Sub

End Class
