' Lays out and runs a borderless window whose title bar is built from three pieces (Baslik_Sol,
' Baslik_Orta, Baslik_Sag) with close and help buttons, and lists one teacher's lessons in a grid.
' Giydir places every chrome control from the form's current Width and Height, so it has to run
' once the size is final. The three title pieces share the X and Y drag offset: a MouseDown stores
' it and the matching MouseMove uses it to move the form. ListeDoldur reloads the lesson table
' through DerslerTableAdapter, then copies the sorted rows from DerslerDataGridView into
' DataGridView1.
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Data.SqlServerCe
Partial Public Class Form54
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reused by every title-bar MouseMove handler to build the form's new screen position before
    ''' it is assigned to Location.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset from the form's top-left corner to the cursor, in screen pixels, taken at the last
    ''' title-bar MouseDown; all three title pieces share it.
    ''' </summary>
    Dim X, Y As Integer

    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents IslemGecmisiOgrenciYeniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter
    Friend WithEvents TableAdapterManager2 As WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents IslemGecmisiOgretmenYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
    Friend WithEvents IslemGecmisiOgrenciYeniDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IslemGecmisiOgretmenYeniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IslemGecmisiOgretmenYeniDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Positions are absolute pixels taken from the form size at call time, so a later resize
    ''' leaves the chrome where it was until this runs again. The return value is always 1.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece fills what the side pieces and buttons leave free. For a form 800 wide
        ' this gives 800 - 120 - 25 = 655, and the right piece then starts at 655 + 42 = 697.
        Baslik_Orta.Width = Width - (40 * 3) - 25
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        ' Both buttons are anchored to the right edge. At width 800 Kapat sits at x 760 and Soru
        ' at x 743, 17 pixels to its left.
        Kapat.Left = Width - 40
        Soru.Top = 6
        Soru.Left = Width - 57
        ' Reparenting makes Top and Left relative to the bottom strip, not to the form. The date
        ' text is set once here and does not update while the form stays open.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString()
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the bottom strip 25 pixels above the form's lower edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    ''' <summary>
    ''' Each button has an active image on MouseEnter and a passive image on MouseLeave, so the
    ''' enter and leave handlers must stay paired.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Soru_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub
    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose follows Close, so this instance cannot be shown again after the button is used;
        ' a new Form54 is needed.
        Close() : Me.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the help page with the system's default handler. Any failure to launch is caught and
    ''' ignored, so nothing is shown to the user.
    ''' </summary>
    Private Sub Soru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.Click
        Dim Yol As String = "https://yardim.example/yardim-videolari/birebir-ders-olusturma"
        Try
            Process.Start(Yol)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stores where inside the form the cursor grabbed, using screen coordinates. Example: form at
    ''' (100,50) and cursor at (130,60) give X=30 and Y=10.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' Only drags while the left button is held. Continuing the example, a cursor at (200,90) moves
    ''' the form to (170,80), so the grab point stays under the cursor. It relies on the offset from
    ''' the latest MouseDown on any title piece.
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition()
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same offset capture as the left title piece. Each piece needs its own handler because a drag
    ''' starts on whichever piece was pressed.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' Same drag as on the left piece, reading the shared X and Y.
    ''' </summary>
    Private Sub Baslik_Orta_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition()
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same offset capture for the right title piece.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' Same drag for the right title piece. A change to the drag logic has to be repeated in all
    ''' three MouseMove handlers.
    ''' </summary>
    Private Sub Baslik_Sag_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition()
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1 from scratch on each call, so rows are never duplicated. Label13 is
    ''' reset to "0" each time. The result depends on the field OgretmenNo, which is trimmed before
    ''' it reaches the query. Always returns 1.
    ''' </summary>
    Public Function ListeDoldur()
        DataGridView1.Rows.Clear()
        Label13.Text = "0"
        ' Fills Database3DataSet.Dersler, and through binding DerslerDataGridView, with only the
        ' rows the adapter query returns for that number.
        Me.DerslerTableAdapter.OgretmenNoyaGoreDersBul(Database3DataSet.Dersler, Trim(OgretmenNo))
        ' Sorting before the copy puts DataGridView1 rows in ascending column-0 order, because the
        ' loop reads rows by display index.
        Me.DerslerDataGridView.Sort(Me.DerslerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        If Me.DerslerDataGridView.Rows.Count > 0 Then
            For i = 0 To Me.DerslerDataGridView.Rows.Count - 1
                ' The new row's cells in order are: False; source cell 0 formatted as a short
                ' date; cells 5 and 8; cells 2 and 3 joined with a space; cells 1 and 4; then
                ' cells 2 and 3 again as separate values. Any change to DataGridView1's column
                ' order or to the query's column order must be matched here.
                Me.DataGridView1.Rows.Add(False, Format(Me.DerslerDataGridView.Rows.Item(i).Cells(0).Value, "Short Date"), Trim(Me.DerslerDataGridView.Rows.Item(i).Cells(5).Value), Trim(Me.DerslerDataGridView.Rows.Item(i).Cells(8).Value), Trim(Me.DerslerDataGridView.Rows.Item(i).Cells(2).Value) & " " & Trim(Me.DerslerDataGridView.Rows.Item(i).Cells(3).Value), Trim(Me.DerslerDataGridView.Rows.Item(i).Cells(1).Value), Trim(Me.DerslerDataGridView.Rows.Item(i).Cells(4).Value), Trim(Me.DerslerDataGridView.Rows.Item(i).Cells(2).Value), Trim(Me.DerslerDataGridView.Rows.Item(i).Cells(3).Value))
            Next
        End If
        Return 1
    End Function

End Class
