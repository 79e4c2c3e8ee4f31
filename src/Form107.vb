''' <summary>
''' Form107 is a splash-style window: loading lays out its title-bar pieces, any of three title
''' pieces drags the window, and after 15 timer ticks it opens Form32 modally and closes itself.
''' Dragging shares the X/Y cursor offset set on MouseDown and used on MouseMove. P counts ticks,
''' and HataVarmi records a failed layout.
''' </summary>
Public Class Form107
    Public GeciciMi As Boolean
    Dim HataVarmi As Boolean = False
    Dim NewPoint As New Point
    Dim X, Y, P As Integer
    Function Giydir()
        ' Positions are fixed pixel values, but the middle piece's width follows the form: a
        ' 900-pixel-wide form gives 755.
        Baslik_Sol.Left = 652 : Baslik_Sol.Top = 54
        Baslik_Orta.Left = 692 : Baslik_Orta.Top = 54 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = 781 : Baslik_Sag.Top = 54
        Kapat.Top = 6 : Kapat.Left = Me.Width + 50
        Zaman.Parent = Alt_Sol : Zaman.Top = 110 : Zaman.Left = 670 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 689 : Basligimiz.Top = 54
        Alt_Sol.Top = 108 : Alt_Sol.Left = 667
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores the cursor's offset from the window origin: cursor (500,300) over a form at
        ' (400,250) gives X=100, Y=50.
        X = Control.MousePosition.X - Me.Location.X : Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' With left button held, the form moves to cursor minus the stored offset, so cursor
        ' (520,310) puts it at (420,260).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X : NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = Control.MousePosition.X - Me.Location.X : Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X : NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X : Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X : NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form107_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Redrawn on every paint at fixed coordinates near x=850.
        e.Graphics.DrawLine(Pens.SlateGray, 850, 14, 851, 14)
        e.Graphics.DrawRectangle(Pens.Black, 850, 00, 2, 2)
    End Sub

    Private Sub Form107_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo
        Try
            ' P is reset before layout so the tick count starts from zero.
            P = 0 : Giydir()
        Catch ex As Exception
            ' On any layout exception, it launches the setup program under the current directory,
            ' and End terminates the application.
            HataVarmi = True
            Process.Start(My.Computer.FileSystem.CurrentDirectory & "/Gerekli_Programlar/Framework/dotNetFx40_Full_setup.exe")
            End
        End Try
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        P = P + 1
        ' P keeps rising past 15, so this equality test succeeds only once.
        If P = 15 And HataVarmi = False Then Form32.ShowDialog() : Close() : Me.Dispose()
    End Sub
End Class
