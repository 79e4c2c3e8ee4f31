''' <summary>
''' Shows a small window with its own title bar and border, lets the user drag it and accepts one
''' line of text from TextBox1. On load, Giydir sizes and places the title pieces, close button,
''' date label and bottom strip from the form's current size. The three title pieces share the X and
''' Y fields as the drag offset: each MouseDown records where the cursor sits inside the window, and
''' the matching MouseMove needs that value to move the form. Label4 copies the trimmed text to
''' Form7's Button13 and closes the window, while Label2 and Kapat close it without writing
''' anything.
''' </summary>
Public Class Kisaltma
    ''' <summary>
    ''' The layout is computed from Me.Width and Me.Height, so it must run after the form has its
    ''' final size. For example, with Width 400, Baslik_Orta is 255 wide, Baslik_Sag starts at 297
    ''' and Kapat at 360. The function always returns 1, and Load ignores that value.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = (Me.Width - 145)
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        ' After reparenting, Zaman's Top and Left are measured from Alt_Sol's corner, not from the
        ' form's.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' This keeps the bottom strip 25 pixels above the form's lower edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub
    'Sol Başlık Sürükleme ve Bırakma
    Private NewPoint As New Point
    Private X As Integer
    Private Y As Integer
    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' For example, with the cursor at (500,300) and the form at (400,250), X becomes 100 and Y
        ' becomes 50.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only the left button drags. Subtracting the stored offset keeps the pressed point under
        ' the cursor, so (520,310) moves the form to (420,260).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If

    End Sub
    'Orta Başlık Sürükleme-Bırakma İşlemi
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
    'Sağ Başlık sürüklem-Bırakma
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

    Private Sub Kisaltma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
    End Sub

    Private Sub Kisaltma_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The two gray rectangles, one inset by a pixel, give a 2-pixel frame. The -1 and -3 keep
        ' each right and bottom edge inside the client area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        ' This is the hover highlight, and MouseLeave restores the normal background.
        Label2.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ' Label13 and Label14 are visible only while TextBox1 has focus.
        TextBox1.BackColor = Color.PaleGoldenrod
        Label13.Visible = True
        Label14.Visible = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Empty or whitespace-only input leaves the window open and changes nothing.
        If Trim(TextBox1.Text) = "" Then
            Exit Sub
        End If
        ' The trimmed text goes to Button13 on the default Form7 instance before this window
        ' closes.
        Form7.Button13.Text = Trim(TextBox1.Text)
        Close() : Me.Dispose()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Close() : Me.Dispose()
    End Sub
End Class
