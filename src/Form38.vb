''' <summary>
''' Lays out a custom title strip and footer, lets the user drag the window by any of the three
''' title pieces, sizes the grid to its row count, draws a double gray frame, and closes itself and
''' Form36 when Label3 is clicked. On load, Giydir places the pieces using the form's current Width
''' and Height. In each title piece, MouseDown stores the cursor's offset from the window corner in
''' X and Y, and MouseMove subtracts that offset to move the window.
''' </summary>
Public Class Form38
    ''' <summary>
    ''' X and Y are shared by all three title pieces, so a drag started on one piece keeps the same
    ''' offset.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X As Integer
    Dim Y As Integer
    ''' <summary>
    ''' Middle piece width is Width minus 145; with Width 500 it is 355 wide and the right piece
    ''' starts at 397. Always returns 1.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        ' After reparenting, Top and Left are measured inside Alt_Sol, not the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Footer sits 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Cursor at (300,210) with the form at (250,200) gives X=50, Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the window; hovering without pressing does nothing.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X = NewPoint.X - X
        NewPoint.Y = NewPoint.Y - Y
        ' Continuing the example, the cursor at (400,260) puts the form at (350,250), so the
        ' grabbed point stays under the cursor.
        Me.Location = NewPoint
    End Sub
    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X = NewPoint.X - X
        NewPoint.Y = NewPoint.Y - Y
        Me.Location = NewPoint
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X = NewPoint.X - X
        NewPoint.Y = NewPoint.Y - Y
        Me.Location = NewPoint
    End Sub
    ''' <summary>
    ''' Height follows 23 plus 22 per row, so 1 row gives 45 and 10 rows give 243. With zero rows no
    ''' branch matches and the size stays unchanged.
    ''' </summary>
    Public Function DgvBoyut()
        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 45
        End If
        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 67
        End If
        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 89
        End If
        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 111
        End If
        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 133
        End If
        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 155
        End If
        If DataGridView1.Rows.Count = 7 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 177
        End If
        If DataGridView1.Rows.Count = 8 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 199
        End If
        If DataGridView1.Rows.Count = 9 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 221
        End If
        If DataGridView1.Rows.Count = 10 Then
            DataGridView1.Width = 404
            DataGridView1.Height = 243
        End If
        ' Above ten rows, height stays at the ten-row value and width grows by 17 pixels.
        If DataGridView1.Rows.Count > 10 Then
            DataGridView1.Width = 404 + 17
            DataGridView1.Height = 243
        End If
        Return 1
    End Function

    Private Sub Form38_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Giydir must run here because it reads the form's size at load.
        Giydir()
        Me.Icon = My.Resources.MLogo
        DataGridView1.RowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Form38_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' DrawRectangle covers width plus one pixel, so Width-1 keeps the outer line inside the
        ' form; the second rectangle, inset by one, makes the frame two pixels thick.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Closes and disposes this form first, then closes Form36.
        Close() : Me.Dispose()
        Form36.Close()
    End Sub
End Class
