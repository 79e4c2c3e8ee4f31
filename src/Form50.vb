Partial Public Class Form50
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reused by every title-bar MouseMove handler to build the new form location before assigning
    ''' it.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, in screen pixels, captured on
    ''' MouseDown and subtracted on each MouseMove so the form keeps the same grip point while
    ''' dragging.
    ''' </summary>
    Dim X, Y As Integer

    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nosu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DersTrh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Borccu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YapilanOdemesi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TAKSITDGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents y1 As System.Windows.Forms.Label
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Lays out the borderless title bar and footer from the form's current Width and Height, so it
    ''' must run again after a resize for the pieces to line up. It has no As clause, so it returns
    ''' Object, always the value 1.
    ''' </summary>
    Function Giydir()
        Me.Baslik_Sol.Left = 2
        Me.Baslik_Sol.Top = 2

        ' The middle piece starts after the 40-pixel-wide region reserved for the left piece and
        ' stretches with the form. For example, Width 600 gives a middle width of 455.
        Me.Baslik_Orta.Left = 42
        Me.Baslik_Orta.Top = 2
        Me.Baslik_Orta.Width = Me.Width - 145

        ' Reads Baslik_Orta.Width, so it must follow the width assignment above. With Width 600
        ' this is 455 + 42 = 497.
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Me.Baslik_Sag.Top = 2

        Me.Kapat.Top = 6
        ' Anchored from the right edge, so with Width 600 the close image sits at 560 and the help
        ' image at 543.
        Me.Kapat.Left = Me.Width - 40

        Me.Soru.Top = 6
        Me.Soru.Left = Me.Width - 57

        ' Reparenting makes Top and Left relative to the footer image rather than the form.
        Me.Zaman.Parent = Me.Alt_Sol
        Me.Zaman.Top = 4
        Me.Zaman.Left = 1
        ' Set once per call to the long date format of the current culture. It does not update if
        ' the form stays open past midnight.
        Me.Zaman.Text = Today.Date.ToLongDateString

        ' Placing the caption inside the middle piece keeps it over the stretched image, with
        ' coordinates relative to that image.
        Me.Basligimiz.Parent = Baslik_Orta
        Me.Basligimiz.Left = 3
        Me.Basligimiz.Top = 3

        ' Keeps the footer 25 pixels above the bottom edge, so it tracks the current Height.
        Me.Alt_Sol.Top = Me.Height - 25
        Me.Alt_Sol.Left = 2

        Return 1
    End Function

    ''' <summary>
    ''' Hover handlers swap between active and passive resource images. Enter and Leave must stay
    ''' paired, or the button stays highlighted.
    ''' </summary>
    Private Sub Kapat_MouseEnter(sender As Object, e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Soru_MouseEnter(sender As Object, e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2

    End Sub

    Private Sub Soru_MouseLeave(sender As Object, e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As System.EventArgs) Handles Kapat.Click
        ' Close raises the closing events first. Dispose then releases the form and its controls,
        ' so the instance cannot be shown again.
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(sender As Object, e As System.EventArgs) Handles Soru.Click
        ' Clicking the help icon opens this address through Process.Start, which hands it to the
        ' system's default handler.
        Dim url1 As String = "https://videos.example/yardim-videolari/borcu-olan-ogrenciler"
        ' Any exception from the launch is caught and ignored, so a failed open leaves no visible
        ' effect.
        Try
            System.Diagnostics.Process.Start(url1)
        Catch ex As Exception

        End Try
    End Sub

#Region "Formu Sürükleme Kodları"
    ''' <summary>
    ''' Each of the three title-bar pieces has the same MouseDown and MouseMove pair, so the form
    ''' can be dragged from any of them. MousePosition is in screen coordinates, as is Location.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' For example, a form at (100,50) pressed at cursor (130,60) stores X=30 and Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only left-button drags move the form. Plain hovering also raises MouseMove, and this
        ' check ignores it.
        If e.Button = MouseButtons.Left Then
            ' Continuing the example, a cursor at (200,90) yields a location of (170,80), one
            ' pixel of form movement per pixel of cursor movement.
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same offset capture as the left piece. The fields are shared, so whichever piece was pressed
    ''' last defines the grip.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Same repositioning as the left piece, using the offset stored by the most recent MouseDown.
    ''' </summary>
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If

    End Sub

    ''' <summary>
    ''' Same offset capture for the right-hand piece.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown

        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Same repositioning for the right-hand piece.
    ''' </summary>
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
#End Region

End Class
