''' <summary>
''' A dialog that asks for a name for a contract text and passes it to Form7.Sozlesme_Kayit. Its
''' title bar and footer are built from labels and pictures that Giydir positions on Load, before
''' the icon is set and the name box takes focus. The three title pieces all drag the window with
''' the same pattern: MouseDown records where the cursor sits relative to the form, and MouseMove
''' keeps that offset while the left button is held. Paint adds a gray frame, and the close button
''' and Label7 give hover feedback by swapping the image or back colour.
''' </summary>
Public Class Form59
    Public GeciciMi As Boolean
    Dim NewPoint As Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner. Every title piece's
    ''' MouseDown sets them, and every MouseMove reads them.
    ''' </summary>
    Dim X, Y As Integer

    Public Function Giydir()

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip fills the width left between the edge pieces, and the right piece is
        ' placed right after it. For example, a form 400 wide gets a middle strip 255 wide and a
        ' right piece at left 297.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = (Today.Date).ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' The footer strip is pinned 25 pixels above the bottom, using the height at call time, so
        ' a later resize would need another Giydir call.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        ' Form59_Load ignores this return value.
        Return 1

    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' For example, a cursor at (500,300) over a form at (450,280) gives an offset of (50,20).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y

    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The form moves so the grab offset stays fixed. With an offset of (50,20), a cursor
            ' at (520,310) puts the form at (470,290).
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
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
            NewPoint.X -= X
            NewPoint.Y -= Y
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
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Form59_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        TextBox26.Select()

    End Sub
    Private Sub Form59_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two rectangles, each inset one pixel from the last, draw a two-pixel gray border.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Labels 13 and 14 are shown only while the name box has focus.
    ''' </summary>
    Private Sub TextBox26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.GotFocus
        TextBox26.BackColor = Color.PaleGoldenrod
        Label14.Visible = True
        Label13.Visible = True
    End Sub
    Private Sub TextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.LostFocus
        TextBox26.BackColor = Color.White
        Label14.Visible = False
        Label13.Visible = False
    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

        ' A name made only of spaces counts as empty, so the form warns, refocuses the box and
        ' stays open.
        If Len(Trim$(TextBox26.Text)) = 0 Then
            MsgBox("          Sozlesme Metninize Bir Ad Vermeniz Gerekmektedir." _
                    , vbOKOnly, "Metin Adi Girilmemis")
            TextBox26.Select()
            Exit Sub
        End If

        ' The trimmed name is handed over before the form closes and disposes itself.
        Form7.Sozlesme_Kayit(Trim$(TextBox26.Text))
        Close() : Me.Dispose()


    End Sub
End Class
