''' <summary>
''' Lets the user replace the administrator password once an authorization code has been checked,
''' inside a borderless window that draws its own title bar and border. The user first types the
''' code into TextBox1 and clicks Label10. The code is checked against a stored digest through
''' Form28.SifreDogru, and only a match reveals Panel1. There the new password is typed twice and
''' Label11 validates it. The hashed result is written to the Bilgiler and Kullanicilar tables, then
''' control passes back to Form28. The title bar pieces share one drag offset so that any of them
''' moves the window.
''' </summary>
Public Class Form29
    ''' <summary>
    ''' The title bar MouseDown handlers store in X and Y the cursor's offset from the form's
    ''' top-left corner. The MouseMove handlers subtract that offset from the cursor to find the new
    ''' form position in NewPoint.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Places the title bar and footer pieces relative to the current form size. Load calls it once
    ''' and ignores the returned 1, so a later resize keeps the old layout unless this is called
    ''' again.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2


        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip stretches while both end pieces keep fixed positions. For a form 600
        ' wide, the strip is 455 wide starting at x=42, so Baslik_Sag starts at x=497, right at
        ' the strip's end.
        Baslik_Orta.Width = Me.Width - 145


        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        ' The buttons are anchored to the right edge. At width 600, Kapat sits at x=560 and Soru
        ' at x=543.
        Kapat.Left = Me.Width - 40
        Soru.Top = 6
        Soru.Left = Me.Width - 57

        ' Reparenting makes Top and Left relative to Alt_Sol, and the label draws over that
        ' control rather than over the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the footer 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Soru_MouseEnter(sender As Object, e As EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub
    Private Sub Soru_MouseLeave(sender As Object, e As EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub
    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    ''' <summary>
    ''' End stops the whole application immediately, not just this form.
    ''' </summary>
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        End
    End Sub
    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click
        Dim MyWebURL As String
        MyWebURL = "https://help.example/yardim-videolari/ilk-kurulum-islemleri"
        ' A failure to launch the help page is swallowed, so the click simply does nothing.
        Try
            System.Diagnostics.Process.Start(MyWebURL)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' All three title pieces write the same X and Y, so a drag may start on any of them. Example:
    ''' the cursor is at (500,300) and the form at (400,250), giving X=100 and Y=50. When the cursor
    ''' reaches (520,310), the form moves to (420,260).
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves the window only while the left button is held, using the offset saved at
        ' MouseDown.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Form29_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the Bilgiler table before anything else on the form is set up.
        Me.BilgilerTableAdapter1.Fill(Me.Database2DataSet.Bilgiler)
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Panel1 stays hidden until Label10_Click accepts the authorization code, so the
        ' new-password boxes cannot be used before that.
        Panel1.Visible = False
        TextBox1.Select()

        ' Placing the labels inside the picture boxes at (0,0) lets them draw on top of the
        ' images.
        Label9.Parent = PictureBox14
        Label9.Left = 0
        Label9.Top = 0

        Label4.Parent = PictureBox16
        Label4.Left = 0
        Label4.Top = 0
    End Sub
    Private Sub Form29_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel rectangles give a 2-pixel border. The -1 keeps the outer edge
        ' inside the client area, since a width of W-1 starting at 0 covers pixels 0 to W-1.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label10_MouseEnter(sender As Object, e As EventArgs) Handles Label10.MouseEnter
        ' Hover highlight for the clickable Label10 and Label11, restored to the light grey
        ' background on leave.
        Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label10_MouseLeave(sender As Object, e As EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label11_MouseEnter(sender As Object, e As EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(sender As Object, e As EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        ' While a box has focus it is tinted and its pair of hint labels is shown. LostFocus
        ' reverses both changes.
        TextBox1.BackColor = Color.PaleGoldenrod
        Label7.Visible = True
        Label8.Visible = True

    End Sub
    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label7.Visible = False
        Label8.Visible = False
    End Sub
    Private Sub TextBox2_GotFocus(sender As Object, e As EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label13.Visible = True
        Label14.Visible = True
    End Sub
    Private Sub TextBox2_LostFocus(sender As Object, e As EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False
    End Sub
    Private Sub TextBox3_GotFocus(sender As Object, e As EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
        Label5.Visible = True
        Label6.Visible = True
    End Sub

    Private Sub TextBox3_LostFocus(sender As Object, e As EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
        Label5.Visible = False
        Label6.Visible = False
    End Sub
    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        ' Trim makes input made only of spaces count as empty.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Lutfen Yetki Kodunuzu Giriniz.", , "Yetki Kodu Girilmemis.!")
            TextBox1.Select()
        Else
            ' The authorization code is kept only as its digest (Form28.SifreOzeti's form).
            If Not Form28.SifreDogru(Trim(TextBox1.Text), "$ZW0/HcjycLtPMUJ5LQ4ioyxYZrjx") Then
                MsgBox("          Yetki Kodunuzu Yanlis Girdiniz. Lutfen Duzeltiniz.", , "Yetki Kodu Hatali.!")
                TextBox1.Select()
            Else
                ' On a match, the new-password panel appears and focus moves into its first box.
                Panel1.Visible = True
                TextBox2.Select()
            End If
        End If
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        ' Each failed check shows a message and returns early, so nothing is written until all
        ' three checks pass.
        If Trim(TextBox2.Text) = "" Then
            MsgBox("          Yeni Yonetici Sifreniz Kutusunu Bos Biraktiniz. Lutfen Yeni Yonetici Sifrenizi Giriniz.", , "Yeni Yonetici Sifreniz Kutusu Bos!")
            TextBox2.Select()
            Return
        End If
        If Trim(TextBox3.Text) = "" Then
            MsgBox("          Yeni Yonetici Sifreniz (Tekrar) Kutusunu Bos Biraktiniz. Lutfen Yeni Yonetici Sifrenizi Giriniz.", , "Yeni Yonetici Sifreniz (Tekrar) Kutusu Bos!")
            TextBox3.Select()
            Return
        End If

        ' Both entries are compared after trimming. On a mismatch both are cleared so the user
        ' retypes them from the start.
        If Trim(TextBox2.Text) <> Trim(TextBox3.Text) Then
            MsgBox("          Girdiginiz Sifreler Birbirinden Farkli. Lutfen Her Iki Kutuya da Ayni Yeni Sifreyi Giriniz.", , "Sifreler Uyusmuyor.!")
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox2.Select()
            Return
        End If

        ' The trimmed password is hashed with Form28.SifreOzeti and written twice: to Bilgiler
        ' with 7 as the second argument, and to Kullanicilar for the user "Yonetici".
        BilgilerTableAdapter1.BilgiGuncelleme(Form28.SifreOzeti(Trim(TextBox2.Text)), 7)
        KullanicilarTableAdapter.Guncelle(Form28.SifreOzeti(Trim(TextBox2.Text)), "Yonetici")

        MsgBox("          Yeni Yonetici Sifreniz Basari Ile Guncellenmistir. Program Acilisinda Artik Yeni Yonetici Sifreniz Ile Giris Yapabilirsiniz.", , "Guncelleme Basarili.!")
        ' Brings Form28 back and then closes and disposes this form, so it cannot be reused.
        Form28.Show()
        Close() : Dispose()
    End Sub

End Class
