Public Class Form9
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
    Dim YeniLogo As Image
    ''' <summary>
    ''' The image file is read into memory, so the file on disk stays free to be written over.
    ''' </summary>
    Function ResimOku(ByVal Dosya As String) As Image
        Dim Okunan As Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Dosya)))
        Return Okunan
    End Function
    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        ' Bilgiler rows 0 and 1 hold the institution name, rows 3 and 4 the logo size.
        BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        TextBox1.Text = Trim(Me.Database2DataSet.Bilgiler.Rows(0).Item(1))
        TextBox2.Text = Trim(Me.Database2DataSet.Bilgiler.Rows(1).Item(1))
        NumericUpDown1.Value = Val(Trim(Me.Database2DataSet.Bilgiler.Rows(3).Item(1)))
        NumericUpDown2.Value = Val(Trim(Me.Database2DataSet.Bilgiler.Rows(4).Item(1)))
        Dim Dosya As String = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "logo.bmp")
        If Form5.GeciciMi = True Then Dosya = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp")
        If IO.File.Exists(Dosya) Then PictureBox1.Image = ResimOku(Dosya)
        YeniLogo = Nothing
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        YeniLogo = ResimOku(OpenFileDialog1.FileName)
        PictureBox1.Image = YeniLogo
        NumericUpDown1.Value = Math.Min(YeniLogo.Width, 1000)
        NumericUpDown2.Value = Math.Min(YeniLogo.Height, 1000)
    End Sub
    ''' <summary>
    ''' Saves the name and the logo size into Bilgiler (ids 1, 2, 4, 5), and a new logo as
    ''' Logo/Gecici.bmp: logo.bmp is held open by the main menu, which copies Gecici.bmp over it on its
    ''' next start, and until then GeciciMi makes the printouts take Gecici.bmp. The main menu shows
    ''' the new name and logo at once.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        YazilanSayiyiAl(NumericUpDown1, NumericUpDown2)
        If Trim(TextBox1.Text) = "" Then MsgBox("          Kurumunuzun Adini Girmemissiniz.", , "Kurum Adi Girilmemis") : TextBox1.Select() : Exit Sub
        BilgilerTableAdapter.BilgiGuncelleme(Trim(TextBox1.Text), 1)
        BilgilerTableAdapter.BilgiGuncelleme(Trim(TextBox2.Text), 2)
        BilgilerTableAdapter.BilgiGuncelleme(CStr(NumericUpDown1.Value), 4)
        BilgilerTableAdapter.BilgiGuncelleme(CStr(NumericUpDown2.Value), 5)
        If YeniLogo IsNot Nothing Then
            IO.Directory.CreateDirectory(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo"))
            Dim Kopya As New Bitmap(YeniLogo)
            Kopya.Save(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp"), System.Drawing.Imaging.ImageFormat.Bmp)
            Kopya.Dispose()
            Form5.GeciciMi = True
            Form5.PictureBox1.Image = ResimOku(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp"))
        End If
        Form5.BilgilerTableAdapter1.Fill(Form5.Database2DataSet.Bilgiler)
        Form5.PictureBox1.Width = NumericUpDown1.Value
        Form5.PictureBox1.Height = NumericUpDown2.Value
        Form5.Label1.Text = Trim(TextBox1.Text) & " " & Trim(TextBox2.Text)
        Form5.Text = Trim(TextBox1.Text) & " " & Trim(TextBox2.Text) & " " & "- Ders Takip Programi"
        MsgBox("          Kurum Bilgileriniz Basariyla Kaydedilmistir.", , "Kayit Basarili")
        Close() : Me.Dispose()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter, Label6.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave, Label6.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
