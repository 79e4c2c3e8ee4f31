''' <summary>
''' Draws its own window chrome: three header pieces, a close button, a footer showing today's date,
''' and a grid sized to its row count. Load calls Giydir to lay out the chrome from the form's size,
''' then TelefonsuzlarTablo to size the grid; nothing shown calls either again, so a later resize
''' does not redo the layout. A mouse-down on any header piece stores the cursor's offset from the
''' form in X and Y, and a left-button mouse-move places the form at the cursor minus that offset.
''' Paint draws a two-pixel gray frame.
''' </summary>
Public Class Form78

    ''' <summary>
    ''' Only the middle header stretches with the form. For a 400-pixel-wide form it is 255 wide
    ''' from 42, so the right piece starts at 297 and the close button at 360.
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

        ' After reparenting, Top and Left are relative to Alt_Sol, not the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = DateAndTime.Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the footer 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub
    ''' <summary>
    ''' X and Y are shared by all three header pieces. A drag on any piece therefore uses the offset
    ''' from the last mouse-down on any of them.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Example: a cursor at (500,300) over a form at (420,280) gives an offset of (80,20). A
        ' move to (520,310) then places the form at (440,290).
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Without this check, hovering with no button held would also move the form.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Height grows 22 pixels per row, from 45 for one row to 177 for seven. Zero rows gives 157.
    ''' Beyond seven the height stays 177 and the width grows from 213 to 230.
    ''' </summary>
    Function TelefonsuzlarTablo()
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Width = 213
            DataGridView1.Height = 157
        End If
        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 213
            DataGridView1.Height = 45
        End If
        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 213
            DataGridView1.Height = 67
        End If
        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 213
            DataGridView1.Height = 89
        End If
        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 213
            DataGridView1.Height = 111
        End If
        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 213
            DataGridView1.Height = 133
        End If
        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 213
            DataGridView1.Height = 155
        End If
        If DataGridView1.Rows.Count = 7 Then
            DataGridView1.Width = 213
            DataGridView1.Height = 177
        End If
        If DataGridView1.Rows.Count > 7 Then
            DataGridView1.Width = 230
            DataGridView1.Height = 177
        End If
        Return 1
    End Function
    
    ''' <summary>
    ''' Giydir runs before the grid is styled and sized.
    ''' </summary>
    Private Sub Form78_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.Beige
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Bisque
        TelefonsuzlarTablo()
    End Sub

    Private Sub Form78_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Width minus 1 keeps the outer rectangle's right and bottom edges on the last pixel. The
        ' second rectangle is inset by one pixel on each side.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

End Class
