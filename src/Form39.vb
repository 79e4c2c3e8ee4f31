' Builds a borderless window that lists the Ogrenciler table in a grid and can pass one student's
' details back to Form1. On load, the table is filled, a custom title bar and footer are laid out
' by Giydir, and the grid is resized to fit its row count. Form1iDoldur copies the text boxes into
' Form1's fields, asks Form1 to refresh its own table, then loads a photo into Form1's picture
' box. The window is moved by drag code that shares the NewPoint, X and Y fields.
Partial Public Class Form39
    Inherits System.Windows.Forms.Form

    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OgrenciNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SoyadiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SinifiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CezaBaslangicDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CezaBitisDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents IleriTarihDersSiniriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DersHakkiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AldigiDersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OdemeTuruTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn195 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn196 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn197 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUT As System.Windows.Forms.Label
    Friend WithEvents SAT As System.Windows.Forms.Label
    Friend WithEvents MuhOgrenciDetayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhOgrenciDetayTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter
    Friend WithEvents MuhOgrenciDetayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn198 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn199 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn200 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn201 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn203 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn204 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn205 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn206 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn207 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn208 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn209 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn210 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn211 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn213 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn214 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn215 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn216 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn217 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn218 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn219 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn220 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Drag state: X and Y hold the cursor's offset from the form's top-left corner, taken on
    ''' MouseDown. A MouseMove that runs before any MouseDown uses the default offset of 0, which
    ''' snaps the form's corner to the cursor.
    ''' </summary>
    Dim NewPoint As Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Lays out the title-bar pieces, close button and footer from the current form size, so it
    ''' must run after the form has its final Width and Height. It returns 1, which callers in the
    ''' shown code ignore.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        ' The middle strip stretches to fill the space between the fixed end pieces. For example,
        ' a 500-pixel-wide form gives a strip 355 wide, the right piece at left 397, and the close
        ' button at left 460.
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' After reparenting, Top and Left are relative to Alt_Sol, so the date sits 1 pixel in
        ' from the footer's edge rather than the form's.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' Anchors the footer 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Swaps the close button's image on hover and restores it on leave.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2 : End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif : End Sub

    ''' <summary>
    ''' Close is followed by an explicit Dispose, so this form instance cannot be shown again after
    ''' the button is clicked.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose() : End Sub

    ''' <summary>
    ''' Each title piece uses the same pair of drag handlers: MouseDown records the offset, and
    ''' MouseMove with the left button held places the form at the cursor minus that offset. For
    ''' example, a press at screen (300,120) on a form at (250,100) stores (50,20), so dragging to
    ''' (400,200) moves the form to (350,180).
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        X = MousePosition.X - Me.Location.X : Y = MousePosition.Y - Me.Location.Y : End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then : NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Me.Location = NewPoint : End If : End Sub
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        X = MousePosition.X - Me.Location.X : Y = MousePosition.Y - Me.Location.Y : End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then : NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Me.Location = NewPoint : End If : End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        X = MousePosition.X - Me.Location.X : Y = MousePosition.Y - Me.Location.Y : End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then : NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Me.Location = NewPoint : End If : End Sub

    ''' <summary>
    ''' Pushes the currently shown student into Form1. Text values are trimmed first, and the picker
    ''' dates are copied as they are. SecilenOgrenciyiTabloyaDoldur is called only after every field
    ''' is set, so it sees the new values.
    ''' </summary>
    Public Function Form1iDoldur()

        Form1.OgrNumara.Text = Trim(OgrenciNoTextBox.Text)
        Form1.OgrAdi.Text = Trim(AdiTextBox.Text)
        Form1.OgrSoyadi.Text = Trim(SoyadiTextBox.Text)
        Form1.OgrSinifi.Text = Trim(SinifiTextBox.Text)
        Form1.OgrCezaBaslangic.Value = CezaBaslangicDateTimePicker.Value
        Form1.OgrCezaBitis.Value = CezaBitisDateTimePicker.Value
        Form1.OgrIleriTarihDersSiniri.Text = Trim(IleriTarihDersSiniriTextBox.Text)
        Form1.OgrKalanDersHakki.Text = Trim(DersHakkiTextBox.Text)
        Form1.OgrAldigiDersSayisi.Text = Trim(AldigiDersTextBox.Text)
        Form1.OdemeTurumuz.Text = Trim(OdemeTuruTextBox.Text)

        Form1.SecilenOgrenciyiTabloyaDoldur()

        ' FotoYok.jpg is loaded first as a fallback. The next line replaces it only if the
        ' student's own file loads, and any failure in either line is silently ignored.
        Try : Form1.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", "FotoYok.jpg")) : Catch ex As Exception : End Try
        ' The photo file name joins the trimmed value from row 5, column 1 of Form5's grid with
        ' the student number and ".bmp". For example, prefix "X" and number "1024" give
        ' Fotograflar\X1024.bmp under the current directory. A missing row or file throws, and the
        ' catch keeps the fallback image.
        Try : Form1.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows(5).Cells(1).Value) & Trim(OgrenciNoTextBox.Text) & ".bmp")) : Catch ex As Exception : End Try

        Return 1
    End Function
    ''' <summary>
    ''' Sizes the grid to its rows: the height is 45 + 22 × (rows − 1) for 1 to 10 rows, so 4 rows
    ''' gives 111. With more than 10 rows the height stays at 243 and the width grows from 403 to
    ''' 420. With 0 rows no branch matches, and the grid keeps its current size.
    ''' </summary>
    Public Function ListeBoyutlandir()
        If OgrencilerDataGridView.Rows.Count = 1 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 45 : End If
        If OgrencilerDataGridView.Rows.Count = 2 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 67 : End If
        If OgrencilerDataGridView.Rows.Count = 3 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 89 : End If
        If OgrencilerDataGridView.Rows.Count = 4 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 111 : End If
        If OgrencilerDataGridView.Rows.Count = 5 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 133 : End If
        If OgrencilerDataGridView.Rows.Count = 6 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 155 : End If
        If OgrencilerDataGridView.Rows.Count = 7 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 177 : End If
        If OgrencilerDataGridView.Rows.Count = 8 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 199 : End If
        If OgrencilerDataGridView.Rows.Count = 9 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 221 : End If
        If OgrencilerDataGridView.Rows.Count = 10 Then : OgrencilerDataGridView.Width = 403 : OgrencilerDataGridView.Height = 243 : End If
        If OgrencilerDataGridView.Rows.Count > 10 Then : OgrencilerDataGridView.Width = 420 : OgrencilerDataGridView.Height = 243 : End If
        Return 1
    End Function
    ''' <summary>
    ''' The fill must come before ListeBoyutlandir so the row count reflects the loaded data.
    ''' </summary>
    Private Sub Form39_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        Giydir()
        Me.Icon = My.Resources.MLogo
        ListeBoyutlandir()
        ' Selecting TextBox1 fires its GotFocus handler, which shows Label3 and Label14 as soon as
        ' the form opens.
        TextBox1.Select() : Label2.Visible = False
        ' Rows alternate between two light greys.
        OgrencilerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232) : OgrencilerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Draws a two-pixel grey frame around the borderless form. The −1 and −3 offsets keep each
    ''' outline inside the client area, because DrawRectangle covers width + 1 pixels.
    ''' </summary>
    Private Sub Form39_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1) : e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' While TextBox1 has focus it is tinted and Label3 and Label14 are shown. Losing focus
    ''' reverses both changes.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod : Label3.Visible = True : Label14.Visible = True : End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White : Label3.Visible = False : Label14.Visible = False : End Sub
End Class
