''' <summary>
''' Form44 is a window that lays out its own title bar from three panels and a close button, lets
''' the user drag the window by any title piece, shows today's date in a bottom panel and fits a
''' grid's size to its row count. On load, Giydir places the title and bottom pieces, the grid gets
''' alternating row shading, and TabloBoyutlandir sizes the grid. The three mouse-down handlers
''' store the cursor's offset from the form in X and Y, and the matching move handlers read it, so a
''' drag must begin with a mouse-down on the same form. Paint draws a two-pixel gray frame.
''' </summary>
Public Class Form44

    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, captured on mouse-down and subtracted
    ''' while dragging.
    ''' </summary>
    Dim X, Y As Integer

    ''' <summary>
    ''' Positions are computed from the form's current size only once, so a later resize needs
    ''' another call. For example, with Me.Width 500 the middle piece becomes 355 wide, the right
    ''' piece starts at 397 and Kapat at 460. The function always returns 1.
    ''' </summary>
    Public Function Giydir()

        'Pencere Ust Panel Icin Tasarim'
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        'Pencere Alt Panel Icin Tasarim'

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString()

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        'Pencere Alt Panel Icin Tasarim'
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

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    '    'Tasima butonlari'

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' For example, a cursor at screen (300,200) over a form at (250,180) gives X=50 and Y=20.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the window.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' MousePosition is in screen coordinates. If the cursor then reaches (320,210), the
            ' form moves to (270,190), which keeps the grabbed point under the cursor.
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the left title piece, so dragging works from the middle piece too.
    ''' </summary>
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

    ''' <summary>
    ''' Same offset capture for the right title piece.
    ''' </summary>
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

#Region "Tablo boyutlandirma"
    ''' <summary>
    ''' Heights are 20 for an empty grid and 45 for one row, then grow by 22 per row up to ten rows,
    ''' so three rows give 89. Above ten rows the height stays at 243 and the grid and Label1 widen
    ''' to 450. Always returns 1.
    ''' </summary>
    Public Function TabloBoyutlandir()

        ' Resetting first lets the label shrink back after an earlier call widened it.
        Label1.Width = 433

        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 20
        End If

        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 45
        End If

        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 67
        End If

        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 89
        End If

        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 111
        End If

        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 133
        End If

        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 155
        End If

        If DataGridView1.Rows.Count = 7 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 177
        End If

        If DataGridView1.Rows.Count = 8 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 199
        End If

        If DataGridView1.Rows.Count = 9 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 221
        End If

        If DataGridView1.Rows.Count = 10 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 243
        End If

        If DataGridView1.Rows.Count > 10 Then
            DataGridView1.Width = 450
            DataGridView1.Height = 243
            Label1.Width = 450
        End If

        Return 1

    End Function
#End Region

    ''' <summary>
    ''' Giydir runs before the grid styling and sizing. The grid is sized only for the rows present
    ''' at load.
    ''' </summary>
    Private Sub Form44_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Giydir()

        Me.Icon = My.Resources.MLogo

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        TabloBoyutlandir()

    End Sub

    Private Sub Form44_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested rectangles make a two-pixel frame. The minus one and minus three keep each
        ' outline inside the form's edges.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
End Class
