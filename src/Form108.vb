''' <summary>
''' A window with its own drawn title bar, footer and border: on load it sets its icon and calls
''' Giydir to position the title pieces, close button and date footer from the form's current size.
''' Pressing any of the three title pieces records the cursor's offset from the window corner, and
''' moving with the left button held keeps that offset fixed, so the window follows the cursor.
''' Label5 and Label6 are hover-highlighted links that each start an installer package from a
''' subfolder of the current directory. Label7 and the close button stop the whole program.
''' </summary>
Public Class Form108
    Public GeciciMi As Boolean
    ''' <summary>
    ''' Reused on each drag move to build the window's new top-left corner.
    ''' </summary>
    Dim NewPoint As Point = New Point 'sürükleme için kullanıyruz butonu sürükleyebilmek için yeni yolunu kaydediyoruz

    Public Function Giydir()

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The layout is derived from the width at call time, e.g. a 400 px wide form gives a 255
        ' px middle piece, the right piece at 297 and the close button at 360.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        ' After reparenting, Top and Left are relative to Alt_Sol, not to the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the footer 25 px above the form's bottom edge.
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

    ''' <summary>
    ''' End stops the entire program at once, not just this window.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click

        End

    End Sub

    ''' <summary>
    ''' Cursor offset from the window's top-left corner, captured on press and shared by all three
    ''' title pieces.
    ''' </summary>
    Dim X, Y As Integer 'Bunu Sürüklemek için kullanıyoruz

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown

        ' Screen coordinates are used, e.g. window at (100,50) and cursor at (130,60) gives X=30,
        ' Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y ' Kısacası bunlar Sürüklemek için kullanıyoruz daha fazlasın araştırın tabi

    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then 'Eğer sol tuşa basılıysa hareket ettiyoruz
            ' Subtracting the stored offset keeps the grabbed point under the cursor, e.g. the
            ' cursor at (200,90) moves the window to (170,80).
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint 'Burayada hareket ettirdiğimizin yeni noktasını kaydediyoruz.
        End If

    End Sub

    ''' <summary>
    ''' Same offset capture as the left piece, so a drag behaves alike from any title segment.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown

        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y ' Kısacası bunlar Sürüklemek için kullanıyoruz daha fazlasın araştırın tabi

    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then 'Eğer sol tuşa basılıysa hareket ettiyoruz
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint 'Burayada hareket ettirdiğimizin yeni noktasını kaydediyoruz.
        End If

    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown

        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y ' Kısacası bunlar Sürüklemek için kullanıyoruz daha fazlasın araştırın tabi

    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then 'Eğer sol tuşa basılıysa hareket ettiyoruz
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint 'Burayada hareket ettirdiğimizin yeni noktasını kaydediyoruz.
        End If

    End Sub

    Private Sub Form108_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.MLogo
        ' Giydir runs only here, so a later resize does not move the title pieces.
        Giydir() 'Açılışta formun görünümünü dizayn ediyoruz.

    End Sub

    Private Sub Form108_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Two nested gray outlines give a 2 px frame, and the minus-one widths keep each outline's
        ' right and bottom edges inside the client area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)

    End Sub

    Private Sub Label5_MouseEnter(sender As Object, e As EventArgs) Handles Label5.MouseEnter
        ' The hover highlight is undone in the matching MouseLeave handler.
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


    Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label7_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(sender As Object, e As EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' The path starts from the current working directory, not necessarily the program's own
        ' folder, and Process.Start opens the package through its shell association.
        System.Diagnostics.Process.Start(My.Computer.FileSystem.CurrentDirectory & "/Gerekli_Programlar/Sql_Server_Compact/Sql32.msi")
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        System.Diagnostics.Process.Start(My.Computer.FileSystem.CurrentDirectory & "/Gerekli_Programlar/Sql_Server_Compact/Sql64.msi")
    End Sub

    ''' <summary>
    ''' Acts like the close button and ends the whole program.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        End
    End Sub
End Class
