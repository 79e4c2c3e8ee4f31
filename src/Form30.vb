Public Class Form30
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
    Private Sub Form30_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    ''' <summary>
    ''' This is the first step of the first start, so closing it stops the program as Form31 does.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        End
    End Sub
    Private Sub Form30_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Form28.Dispose()
        Giydir()
        Me.Icon = My.Resources.MLogo
        TextBox1.Select()
    End Sub
    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Yonetici Sifreniz Kutusunu Bos Biraktiniz. Lutfen Yonetici Sifrenizi Giriniz.", , "Yonetici Sifreniz Kutusu Bos!")
            TextBox1.Select()
            Return
        End If
        If Trim(TextBox2.Text) = "" Then
            MsgBox("          Yonetici Sifreniz (Tekrar) Kutusunu Bos Biraktiniz. Lutfen Yonetici Sifrenizi Tekrar Giriniz.", , "Yonetici Sifreniz (Tekrar) Kutusu Bos!")
            TextBox2.Select()
            Return
        End If
        If Trim(TextBox1.Text) <> Trim(TextBox2.Text) Then
            MsgBox("          Girdiginiz Sifreler Birbirinden Farkli. Lutfen Her Iki Kutuya da Ayni Sifreyi Giriniz.", , "Sifreler Uyusmuyor.!")
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox1.Select()
            Return
        End If

        ' Bilgiler row 6 (code 7) holds the Yonetici password's digest; Form28 reads the marker there.
        BilgilerTableAdapter.BilgiGuncelleme(Form28.SifreOzeti(Trim(TextBox1.Text)), 7)
        KullanicilarTableAdapter.Guncelle(Form28.SifreOzeti(Trim(TextBox1.Text)), "Yonetici")

        MsgBox("          Yonetici Sifreniz Basari Ile Kaydedilmistir. Program Acilisinda Yonetici Olarak Bu Sifre Ile Giris Yapabilirsiniz.", , "Kayit Basarili.!")
        ' Form28's order of first-start steps: the education year (Form31), then the accounting mode (Form72).
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        If BilgilerDataGridView.Rows(5).Cells(1).Value = "Girilmemistirilkyukleme" Then
            Form31.Show()
        ElseIf BilgilerDataGridView.Rows(7).Cells(1).Value = "Girilmemistirilkyukleme" Then
            Form72.Show()
        Else
            Form28.Show()
        End If
        Close() : Me.Dispose()
    End Sub
End Class
