' Drives a borderless window for backup and archive work: it draws its own title bar, border and
' hover effects, and lets the user drag the window by its header images. On load it fills two
' tables of the shared data set and sizes the archive grid to its row count. It then copies and
' deletes two .sdf files, which shows whether the database files are locked by another part of the
' program. TamponBolgeyeAl copies four folders from the path typed in TextBox3 into a fresh Gecici
' folder under the current directory, and reports success as a Boolean.
Imports System.IO
Imports System.Data.SqlServerCe
Partial Public Class Form27
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reused on every drag step as the form's next screen location. It is overwritten from
    ''' MousePosition before each use.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, in screen pixels. It is set on
    ''' MouseDown by each header image and read on MouseMove, so all three header parts share it.
    ''' The handlers write it as lowercase x and y, which refer to these same fields because Visual
    ''' Basic names are case-insensitive.
    ''' </summary>
    Dim X, Y As Integer

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses such as Label35_MouseEnter
    ''' can attach to them.
    ''' </summary>
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Lays out the custom title bar from the current form size, so call it after the size is
    ''' final. For a 600-pixel-wide form, Baslik_Orta spans 42 to 497 (width 455), Baslik_Sag starts
    ''' at 497 right where the middle part ends, Kapat sits at 560 and Soru at 543. The return value
    ''' 1 carries no meaning.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Soru.Top = 6
        Soru.Left = Me.Width - 57
        ' Zaman becomes a child of Alt_Sol, so its Top and Left are relative to that image, not to
        ' the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Anchors the bottom-left image 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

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

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose runs after Close, so the form instance cannot be shown again once the close
        ' image is clicked.
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.Click
        Dim Site As String
        Site = "https://help.example/yardim-videolari/yedekleme-arsiv"
        ' Opens the help page with the system's default handler; any failure to start it is
        ' ignored without telling the user.
        Try
            System.Diagnostics.Process.Start(Site)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores where inside the form the cursor was pressed. With the form at (100,100) and the
        ' cursor at (130,110), the offset is (30,10).
        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the window; other buttons leave it alone.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Keeps the grab offset constant: continuing the example, a cursor at (200,150) places
            ' the form at (170,140).
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - x
            NewPoint.Y = NewPoint.Y - y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        ' Same grab-offset capture as the left header part, so a drag can start anywhere on the
        ' title bar.
        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - x
            NewPoint.Y = NewPoint.Y - y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        ' Same grab-offset capture for the right header part.
        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - x
            NewPoint.Y = NewPoint.Y - y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Picks the grid size from its row count. Zero and one rows both give height 45; each extra
    ''' row up to five adds 22 pixels, so 3 rows give 89 and 5 rows give 133. Above five rows the
    ''' height stays at 133 and the width grows from 133 to 150. Call it again after rows change,
    ''' because it does not react to them by itself.
    ''' </summary>
    Public Function Boyutlandir()
        If ArsivDataGridView.Rows.Count = 0 Then
            ArsivDataGridView.Width = 133
            ArsivDataGridView.Height = 45
        End If
        If ArsivDataGridView.Rows.Count = 1 Then
            ArsivDataGridView.Width = 133
            ArsivDataGridView.Height = 45
        End If
        If ArsivDataGridView.Rows.Count = 2 Then
            ArsivDataGridView.Width = 133
            ArsivDataGridView.Height = 67
        End If
        If ArsivDataGridView.Rows.Count = 3 Then
            ArsivDataGridView.Width = 133
            ArsivDataGridView.Height = 89
        End If
        If ArsivDataGridView.Rows.Count = 4 Then
            ArsivDataGridView.Width = 133
            ArsivDataGridView.Height = 111
        End If
        If ArsivDataGridView.Rows.Count = 5 Then
            ArsivDataGridView.Width = 133
            ArsivDataGridView.Height = 133
        End If
        If ArsivDataGridView.Rows.Count > 5 Then
            ArsivDataGridView.Width = 150
            ArsivDataGridView.Height = 133
        End If
        Return 1
    End Function

    Private Sub Form27_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables must be filled before the sort and Boyutlandir below, which read the grid's
        ' rows.
        Me.BilgilerTableAdapter1.Fill(Me.Database2DataSet.Bilgiler)
        Me.ArsivTableAdapter1.Fill(Me.Database2DataSet.Arsiv)
        Giydir()
        Me.Icon = My.Resources.MLogo
        Surum = "8.6"
        ' Sorts ascending by the first grid column.
        ArsivDataGridView.Sort(ArsivDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' Reads its text from another form's default instance, Form5.
        Label1.Text = "Program Su Anda " + Form5.Label2.Text + "nda Calismaktadir"
        ' Builds three year ranges for year Y: "Y-1 - Y", "Y - Y+1" and "Y+1 - Y+2". In the third
        ' item, + binds tighter than &, so Year + 2 is added as a number before it is joined to
        ' the string.
        ComboBox1.Items.Add(CStr(Date.Today.Year - 1) + " - " & Date.Today.Year)
        ComboBox1.Items.Add(Date.Today.Year & " - " + CStr(Date.Today.Year + 1))
        ComboBox1.Items.Add(CStr(Date.Today.Year + 1) + " - " & Date.Today.Year + 2)
        ' Preselects the range that ends in the current year.
        ComboBox1.SelectedIndex = 0
        Boyutlandir()
        Try
            ' Copies both database files into Arsiv with overwrite on. If a file is held open
            ' elsewhere the copy throws, and the catch warns the user and closes the form.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "/VeriTabanlari/Database3.sdf", My.Computer.FileSystem.CurrentDirectory + "/Arsiv/Database3.sdf", True)
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "/VeriTabanlari/Database1.sdf", My.Computer.FileSystem.CurrentDirectory + "/Arsiv/Database1.sdf", True)
        Catch ex As Exception
            MsgBox("          Veritabani uzerinde islem yapabilmek icin, oncelikle veritabaninin kullanimda olmamasi gerekir. Bunun icin once tum programi kapatip tekrardan calistirin. Baska hicbir islem yapmadan 'Yedekleme ve Arsiv' bolumunu yani bu sayfayi acin.", MsgBoxStyle.OkOnly, "Veritabani Kullanimda.!")
            Close() : Me.Dispose()
        End Try
        Try
            ' Deletes the test copies again. Errors here are ignored, for example when the copy
            ' above never happened.
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "/Arsiv/Database3.sdf")
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "/Arsiv/Database1.sdf")
        Catch ex As Exception
        End Try
        ' Gives the grid light gray rows with an alternating lighter gray.
        ArsivDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        ArsivDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        ' Each label is moved into a picture box at its top-left corner, so it is drawn on top of
        ' that image.
        Label27.Parent = PictureBox18
        Label27.Left = 0
        Label27.Top = 0
        Label44.Parent = PictureBox26
        Label44.Left = 0
        Label44.Top = 0
        Label34.Parent = PictureBox30
        Label34.Left = 0
        Label34.Top = 0
        Label6.Parent = PictureBox34
        Label6.Left = 0
        Label6.Top = 0
        Label50.Parent = PictureBox38
        Label50.Left = 0
        Label50.Top = 0
    End Sub

    Private Sub Form27_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles draw a 2-pixel frame. Width-1 and Height-1 are used because
        ' DrawRectangle covers width+1 pixels, so the outer line lands exactly on the last pixel
        ' column and row.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        ' Hover highlight. The MouseLeave handler restores 242,242,242, the same gray used for
        ' alternating grid rows, and every other label pair below follows this pattern.
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label28_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.MouseEnter
        Label28.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label28_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.MouseLeave
        Label28.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label29_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.MouseEnter
        Label29.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label29_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.MouseLeave
        Label29.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label30_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.MouseEnter
        Label30.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label30_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.MouseLeave
        Label30.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label31_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.MouseEnter
        Label31.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label31_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.MouseLeave
        Label31.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label32_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.MouseEnter
        Label32.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label32_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.MouseLeave
        Label32.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label33_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.MouseEnter
        Label33.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label33_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.MouseLeave
        Label33.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label35_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.MouseEnter
        Label35.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label35_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.MouseLeave
        Label35.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label36_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.MouseEnter
        Label36.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label36_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.MouseLeave
        Label36.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label37_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.MouseEnter
        Label37.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label37_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.MouseLeave
        Label37.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label38_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.MouseEnter
        Label38.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label38_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.MouseLeave
        Label38.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label39_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.MouseEnter
        Label39.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label39_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.MouseLeave
        Label39.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label41_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.MouseEnter
        Label41.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label41_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.MouseLeave
        Label41.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label42_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.MouseEnter
        Label42.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label42_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.MouseLeave
        Label42.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub ComboBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ' Shows Label13 and Label14 only while the combo box has focus; LostFocus hides them and
        ' restores the white background.
        ComboBox1.BackColor = Color.PaleGoldenrod
        Label13.Visible = True
        Label14.Visible = True
    End Sub

    Private Sub ComboBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        ComboBox1.BackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False
    End Sub

    ''' <summary>
    ''' Returns False if creating Gecici or copying any of the four folders throws. Folders copied
    ''' before the failure stay in Gecici. Returns True only when all four copies succeed.
    ''' </summary>
    Public Function TamponBolgeyeAl() As Boolean
        Dim DosyaYolu As String
        Dim KullanilanVeritabani As String
        ' Trims spaces from the typed path and appends a backslash so the folder names below join
        ' onto it directly.
        KullanilanVeritabani = Trim(TextBox3.Text) + "\"
        DosyaYolu = My.Computer.FileSystem.CurrentDirectory + "\"
        Try
            ' Clears any earlier Gecici folder with all its contents. The error raised when it
            ' does not exist yet is ignored, so a first run still proceeds.
            My.Computer.FileSystem.DeleteDirectory(DosyaYolu + "Gecici", Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try
        Try
            My.Computer.FileSystem.CreateDirectory(DosyaYolu + "Gecici")
            ' Each copy overwrites files of the same name. A source folder that is missing under
            ' the typed path raises an exception, which makes the method return False.
            My.Computer.FileSystem.CopyDirectory(KullanilanVeritabani + "Arsiv", DosyaYolu + "Gecici\Arsiv", True)
            My.Computer.FileSystem.CopyDirectory(KullanilanVeritabani + "Fotograflar", DosyaYolu + "Gecici\Fotograflar", True)
            My.Computer.FileSystem.CopyDirectory(KullanilanVeritabani + "Logo", DosyaYolu + "Gecici\Logo", True)
            My.Computer.FileSystem.CopyDirectory(KullanilanVeritabani + "VeriTabanlari", DosyaYolu + "Gecici\VeriTabanlari", True)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
End Class
