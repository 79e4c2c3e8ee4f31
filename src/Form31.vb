''' <summary>
''' A custom-drawn setup window that lays out its own title bar and bottom strip, lets the user drag
''' it by the title bar and saves a chosen year range. On load it fills the Bilgiler table, disposes
''' Form28, positions controls through Giydir and offers three consecutive year ranges in ComboBox1.
''' Dragging works through the fields X and Y: each title piece's MouseDown stores the cursor's
''' offset from the form's corner, and its MouseMove moves the form so that offset stays the same.
''' Clicking Label11 saves the selected range, confirms it, opens Form72 and closes this form.
''' </summary>
Public Class Form31
    Public Function Giydir()
        Baslik_Sol.Left = 2 'Panel Giydir
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' Positions come from the form's width when Giydir runs, and only Load calls it. For a
        ' form 600 wide, Baslik_Orta is 455 wide and Baslik_Sag starts at 497, just after it.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6 'Panel Giydir
        ' Kapat and Soru are placed from the right edge, so they follow the form's width.
        Kapat.Left = Me.Width - 40
        Soru.Top = 6
        Soru.Left = Me.Width - 57

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' This keeps Alt_Sol's top 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        ' The returned 1 is ignored by Load.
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
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        End
    End Sub
    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click
        Dim url As String
        url = "https://help.example/yardim-videolari/ilk-kurulum-islemleri"
        Try
            ' If the help page fails to open, the error is silently ignored.
            Process.Start(url)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' All three title pieces share these fields, so a drag started on any piece uses the same
    ''' offset.
    ''' </summary>
    Dim X, Y As Integer
    Dim NewPoint As New Point
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' When the mouse is clicked set the coordinates
        X = MousePosition.X - Me.Location.X
        ' With the cursor at (500,300) and the form at (450,280), the offset is X=50, Y=20.
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' When the form is moved, change its location
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' MousePosition and Location are both screen coordinates. Continuing the example, a
            ' cursor at (600,350) moves the form to (550,330), so the grabbed point stays under
            ' the cursor.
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
    Private Sub Form31_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BilgilerTableAdapter1.Fill(Me.Database2DataSet.Bilgiler)
        Form28.Dispose()
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' If the current year is N, the entries read "N-1 - N", "N - N+1" and "N+1 - N+2". Index 0
        ' preselects the first one.
        Me.ComboBox1.Items.Add(Today.Year - 1 & " - " & Today.Date.Year)
        Me.ComboBox1.Items.Add(Today.Date.Year & " - " & Today.Year + 1)
        Me.ComboBox1.Items.Add(Today.Date.Year + 1 & " - " & Today.Year + 2)
        Me.ComboBox1.SelectedIndex = 0

        ' After reparenting, Label9's Left and Top are relative to PictureBox14, not to the form.
        Me.Label9.Parent = Me.PictureBox14
        Me.Label9.Left = 0
        Me.Label9.Top = 0
    End Sub
    Private Sub Form31_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Drawing two nested one-pixel rectangles gives a two-pixel frame. The sizes are reduced
        ' by 1 and 3 because DrawRectangle covers width+1 pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label11_MouseEnter(sender As Object, e As EventArgs) Handles Label11.MouseEnter
        Me.Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(sender As Object, e As EventArgs) Handles Label11.MouseLeave
        Me.Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub ComboBox1_GotFocus(sender As Object, e As EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.BackColor = Color.PaleGoldenrod
        ' These two labels are visible only while ComboBox1 has focus.
        Me.Label84.Visible = True
        Me.Label85.Visible = True
    End Sub
    Private Sub ComboBox1_LostFocus(sender As Object, e As EventArgs) Handles ComboBox1.LostFocus
        ComboBox1.BackColor = Color.White
        Me.Label84.Visible = False
        Me.Label85.Visible = False
    End Sub
    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        ' The text of the selected range is saved together with the fixed value 6.
        Me.BilgilerTableAdapter1.BilgiGuncelleme(ComboBox1.Text, 6)
        MsgBox("          Egitim - Ögretim Yili Bilginiz Basariyla Kaydedilmistir. Program " &
               ComboBox1.Text &
               " Egitim - Ögretim Yili Veritabani Ile Calismaya Hazirdir.", , "Kurulum Basariyla Tamamlandi.!")
        Form72.Show()
        ' The form is closed and disposed only after Form72 is shown.
        Close() : Me.Dispose()
    End Sub
End Class
