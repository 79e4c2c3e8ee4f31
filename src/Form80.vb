''' <summary>
''' Shows a small window that flips between five text panels, Label1 to Label5, and can be dragged
''' by its three-part title strip. Giydir lays out the title pieces, close button and footer from
''' the form's current size, and Yaziac shows one panel while tinting its tab. Gecerli holds the
''' page number that the tab clicks (Label6 to Label10) and the previous/next labels (Label11,
''' Label12) read and update. Each title piece's MouseDown stores the cursor's offset into the
''' shared X and Y, which its MouseMove then uses while the left button is held.
''' </summary>
Public Class Form80
    ''' <summary>
    ''' Scratch point for the drag handlers, refilled from the cursor on every move.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' Cursor offset from the form's top-left corner in screen coordinates, captured on MouseDown
    ''' and shared by all three title pieces.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' Current page, kept between 1 and 5 by the handlers so it always matches the panel Yaziac
    ''' last showed.
    ''' </summary>
    Private Gecerli As Byte
    Function Giydir()
        ' Places the title pieces from the form width: with a 600-pixel form the middle piece is
        ' 455 wide, the right piece starts at 497 and the close button at 560.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' Moving Zaman into Alt_Sol makes its Top and Left relative to the footer, not the form.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' The footer sits 25 pixels above the form's bottom edge, so it follows the height the
        ' form has when this runs.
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
        ' The close button has no hover state of its own beyond the image swaps above; clicking it
        ' closes the form and disposes it.
        Close() : Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Screen cursor minus form location gives the grab offset: form at (100,50) with the
        ' cursor at (130,60) stores X=30, Y=10.
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form; other buttons or plain hovering are ignored.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            ' Subtracting the stored offset keeps the grabbed point under the cursor: moving the
            ' cursor to (200,90) puts the form at (170,80).
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        ' Same offset capture as the left title piece, so a drag can start on any part of the
        ' strip.
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        ' Same offset capture as the other two title pieces.
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
 ''' <summary>
 ''' For LabelNo 1 to 5, shows the matching panel at fixed bounds, hides the other four, gives tab
 ''' Label(LabelNo+5) the stronger red tint and resets the other tabs to the lighter one. Any other
 ''' value leaves everything unchanged. It always returns 1.
 ''' </summary>
 Function Yaziac(ByVal LabelNo As Byte)
        If LabelNo = 1 Then
            ' Every panel is sized and placed the same way, so all five appear in one shared area.
            Label1.Width = 550 : Label1.Height = 243 : Label1.Left = 154 : Label1.Top = 115 : Label1.Visible = True
            Label2.Visible = False : Label3.Visible = False : Label4.Visible = False : Label5.Visible = False
            Label6.BackColor = Color.FromArgb(255, 128, 128)
            Label7.BackColor = Color.FromArgb(255, 192, 192)
            Label8.BackColor = Color.FromArgb(255, 192, 192)
            Label9.BackColor = Color.FromArgb(255, 192, 192)
            Label10.BackColor = Color.FromArgb(255, 192, 192)
        End If
        If LabelNo = 2 Then
            Label2.Width = 550 : Label2.Height = 243 : Label2.Left = 154 : Label2.Top = 115 : Label2.Visible = True
            Label1.Visible = False : Label3.Visible = False : Label4.Visible = False : Label5.Visible = False
            Label7.BackColor = Color.FromArgb(255, 128, 128)
            Label6.BackColor = Color.FromArgb(255, 192, 192)
            Label8.BackColor = Color.FromArgb(255, 192, 192)
            Label9.BackColor = Color.FromArgb(255, 192, 192)
            Label10.BackColor = Color.FromArgb(255, 192, 192)
        End If
        If LabelNo = 3 Then
            Label3.Width = 550 : Label3.Height = 243 : Label3.Left = 154 : Label3.Top = 115 : Label3.Visible = True
            Label1.Visible = False : Label2.Visible = False : Label4.Visible = False : Label5.Visible = False
            Label8.BackColor = Color.FromArgb(255, 128, 128)
            Label6.BackColor = Color.FromArgb(255, 192, 192)
            Label7.BackColor = Color.FromArgb(255, 192, 192)
            Label9.BackColor = Color.FromArgb(255, 192, 192)
            Label10.BackColor = Color.FromArgb(255, 192, 192)
        End If
        If LabelNo = 4 Then
            Label4.Width = 550 : Label4.Height = 243 : Label4.Left = 154 : Label4.Top = 115 : Label4.Visible = True
            Label1.Visible = False : Label2.Visible = False : Label3.Visible = False : Label5.Visible = False
            Label9.BackColor = Color.FromArgb(255, 128, 128)
            Label6.BackColor = Color.FromArgb(255, 192, 192)
            Label7.BackColor = Color.FromArgb(255, 192, 192)
            Label8.BackColor = Color.FromArgb(255, 192, 192)
            Label10.BackColor = Color.FromArgb(255, 192, 192)
        End If
        If LabelNo = 5 Then
            Label5.Width = 550 : Label5.Height = 243 : Label5.Left = 154 : Label5.Top = 115 : Label5.Visible = True
            Label1.Visible = False : Label2.Visible = False : Label3.Visible = False : Label4.Visible = False
            Label10.BackColor = Color.FromArgb(255, 128, 128)
            Label6.BackColor = Color.FromArgb(255, 192, 192)
            Label7.BackColor = Color.FromArgb(255, 192, 192)
            Label8.BackColor = Color.FromArgb(255, 192, 192)
            Label9.BackColor = Color.FromArgb(255, 192, 192)
        End If
        Return 1
    End Function
Private Sub Form80_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Layout runs first so the title pieces are in place before page 1 is shown.
    Giydir()
    Icon = My.Resources.MLogo
    Yaziac(1)
    ' Gecerli is set to match the panel just shown, so the previous/next buttons start from page
    ' 1.
    Gecerli = 1
End Sub

    Private Sub Form80_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two nested gray rectangles form a two-pixel frame; the sizes are reduced by 1 and 3
        ' because a drawn rectangle covers one pixel more than its width and height.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)

    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        ' Hover highlight for the previous button, cleared back to light gray on leave.
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' Each tab click stores its page number before showing it, so the previous/next buttons
        ' continue from that page.
        Gecerli = 1
        Yaziac(Gecerli)
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Gecerli = 2
        Yaziac(Gecerli)
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Gecerli = 3
        Yaziac(Gecerli)
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Gecerli = 4
        Yaziac(Gecerli)
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Gecerli = 5
        Yaziac(Gecerli)
    End Sub

    Private Sub Label6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        ' A new Font is built from the current one because a control's font style cannot be
        ' changed on the existing object; leaving restores regular weight.
        Label6.Font = New Font(Label6.Font, FontStyle.Bold)
    End Sub

    Private Sub Label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.Font = New Font(Label6.Font, FontStyle.Regular)
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.Font = New Font(Label7.Font, FontStyle.Bold)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.Font = New Font(Label7.Font, FontStyle.Regular)
    End Sub

    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        Label8.Font = New Font(Label8.Font, FontStyle.Bold)
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.Font = New Font(Label8.Font, FontStyle.Regular)
    End Sub

    Private Sub Label9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        Label9.Font = New Font(Label9.Font, FontStyle.Bold)
    End Sub

    Private Sub Label9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseLeave
        Label9.Font = New Font(Label9.Font, FontStyle.Regular)
    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.Font = New Font(Label10.Font, FontStyle.Bold)
    End Sub

    Private Sub Label10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.Font = New Font(Label10.Font, FontStyle.Regular)
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        ' At page 1 there is no previous page, so the click does nothing and Gecerli stays at 1.
        If Gecerli = 1 Then Exit Sub
        Gecerli = Gecerli - 1
        Yaziac(Gecerli)
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        ' At page 5 the click is ignored; otherwise, from page 3, for example, Gecerli becomes 4
        ' and panel 4 is shown.
        If Gecerli = 5 Then Exit Sub
        Gecerli = Gecerli + 1
        Yaziac(Gecerli)
    End Sub
End Class
