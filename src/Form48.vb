' Builds the window frame for this form out of picture boxes. Giydir places the title-bar pieces,
' the close and help buttons, the date label and the bottom-left strip according to the form's
' current size. The close and help pictures swap images on hover; clicking them closes the form or
' opens a web address with the default handler. Pressing on any of the three title pieces records
' the cursor's offset in X and Y. Dragging with the left button then moves the form so that this
' offset stays fixed.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe

Partial Public Class Form48
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reused holder for the new form location computed during a drag; only the MouseMove handlers
    ''' write it.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' Cursor offset from the form's top-left corner in screen pixels. Any title piece's MouseDown
    ''' sets it and every title piece's MouseMove reads it, so the three pieces share one drag
    ''' state.
    ''' </summary>
    Dim X, Y As Integer

    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GrupDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    Friend WithEvents GrupDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Konu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents IslemGecmisiOgretmenYeniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IslemGecmisiOgretmenYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
    Friend WithEvents TableAdapterManager2 As WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OGRETMENAD As System.Windows.Forms.Label
    Friend WithEvents OGRETMENSOYAD As System.Windows.Forms.Label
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
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Positions each frame element from Me.Width and Me.Height as they are at the moment of the
    ''' call, so the layout does not follow a later resize unless this runs again. Example with
    ''' Width 500: Baslik_Orta spans 355 pixels starting at x 42, Baslik_Sag starts at 397, Kapat
    ''' sits at 460 and Soru at 443.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece stretches with the form while the left and right pieces keep fixed
        ' positions around it.
        Baslik_Orta.Width = Me.Width - 145

        ' Places the right piece directly at the middle piece's right edge, so this line must come
        ' after the width is set.
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        Soru.Top = 6
        Soru.Left = Me.Width - 57

        ' Reparenting makes Zaman's Top and Left relative to Alt_Sol rather than the form, so the
        ' label moves wherever Alt_Sol is placed.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        ' Shows today's date in the long date format of the current culture.
        Zaman.Text = Today.Date.ToLongDateString

        ' As with Zaman, the title label's coordinates become relative to Baslik_Orta.
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the bottom strip 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    ''' <summary>
    ''' The hover handlers swap between the active and passive button images from the project
    ''' resources. Enter and leave must stay paired for each button, or the active image remains
    ''' after the cursor leaves.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Soru_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub
    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Disposing after Close releases the form and its controls, so this instance cannot be
        ' shown again; a new Form48 must be created.
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click
        Dim adres As String
        adres = "https://videos.example/yardim-videolari/odeme-alma-ders-ucretli"

        ' Any exception from launching the address is caught and discarded, so a failed launch
        ' leaves the form as it is and shows no message.
        Try
            System.Diagnostics.Process.Start(adres)
        Catch ex As Exception
        End Try
    End Sub
    '*********************SAYFAYI TAŞIMA**************************************************************************************

    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Offset between the cursor and the form's top-left corner in screen coordinates. For
        ' example, a form at (100,50) with a press at (130,60) gives X=30 and Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form. The pressed control keeps mouse capture, so move
        ' events keep arriving here even when the cursor leaves the piece.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            ' Subtracts the stored offset from the cursor position. Continuing the example, a
            ' cursor at (200,90) places the form at (170,80), which keeps the grab point under the
            ' cursor.
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as Baslik_Sol, so a drag can start on any title piece.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        ' Same move logic as Baslik_Sol; any change to drag behaviour must be repeated in all
        ' three pieces' handlers.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Third copy of the offset capture, for the right title piece.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        ' Third copy of the move logic; it reads the X and Y written by whichever MouseDown ran
        ' last.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
End Class
