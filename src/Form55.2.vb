' Builds a borderless window that shows one record's payment and installment totals and its photo,
' selected by the shared OGRNO value. On load, Giydir lays out the custom title bar and footer,
' the table adapters fill the datasets, and three loops sum grid column 1 into labels. FotoBul
' then loads an image. The three title-bar pieces share the X, Y and NewPoint fields, so a
' MouseDown on any of them sets the offset that the matching MouseMove uses to drag the form. The
' form draws its own border in Paint and closes itself from the Kapat image.
Partial Public Class Form55
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Positions the title bar from the current form width, so it must run after the form has its
    ''' final size; returns 1 only as a placeholder value.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2
        ' For a 600-pixel form the middle strip is 600 - 145 = 455 wide, the right piece sits at
        ' 455 + 42 = 497, and Kapat sits at 560.
        Baslik_Orta.Width = Me.Width - (16 + 16 + 73 + 40)
        Baslik_Sag.Left = Baslik_Orta.Width + (16 + 26)
        Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - (40 + 0)
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4 : Zaman.Left = 1
        ' The long date format follows the current culture.
        Zaman.Text = (Today.Date).ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' Places the footer 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return (1)
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Close runs the closing events first, then Dispose releases the form.
        Close() : Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores the cursor's offset from the form's top-left corner in screen coordinates, for
        ' example a click at (130,60) on a form at (100,50) gives X=30, Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Subtracting the stored offset keeps the grabbed point under the cursor, so moving to
        ' (200,80) places the form at (170,70).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Function FotoBul()
        ' The default image loads first, so it stays visible if the record's own file is missing
        ' or unreadable; load errors are ignored.
        Try : PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", "FotoYok.jpg")) : Catch ex As Exception : End Try
        ' The file name joins trimmed cell (5,1) of Form5's grid with OGRNO, adding ".bmp".
        Try : PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows(5).Cells(1).Value) & Trim(OGRNO) & ".bmp")) : Catch ex As Exception : End Try
        Return (1)
    End Function
    Private Sub Form55_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BeklePanel.Visible = True
        Call Giydir()
        Me.Icon = My.Resources.MLogo
        CheckBox1.Checked = True
        ' Every query is filtered by OGRNO, and all fills must finish before the grids bound to
        ' these tables are summed below.
        Me.OgrencilerTableAdapter.FillBy(Me.Database3DataSet.Ogrenciler, OGRNO)
        Me.MuhOgrenciOdemeTableAdapter.FillBy(Me.Database3DataSet.MuhOgrenciOdeme, OGRNO)
        Me.TaksitOdemeleriTableAdapter.TumOdemeleri(Me.Database3DataSet.TaksitOdemeleri, OGRNO)
        Me.TaksitPlanlariTableAdapter.TumKalanVadeler(Me.Database3DataSet.TaksitPlanlari, OGRNO)
        Me.MuhOgrenciDetayTableAdapter.FillBy(Me.Database3DataSet.MuhOgrenciDetay, OGRNO)
        Me.SozlesmelerTableAdapter.Fill(Me.Database2DataSet.Sozlesmeler)
        Dim K As Integer
        Dim TT As Decimal = 0
        ' Adds column 1 of each row, and an empty grid leaves the total at 0.
        If TaksitPlanlariDataGridView.Rows.Count > 0 Then
            For K = 0 To TaksitPlanlariDataGridView.Rows.Count - 1
                TT = TT + TaksitPlanlariDataGridView.Rows(K).Cells(1).Value
            Next
        End If
        ' For example, 1234.5 becomes "1,234.50", using the culture's separators.
        Label3.Text = Format(TT, "#,##0.00")
        TT = 0
        If TaksitOdemeleriDataGridView.Rows.Count > 0 Then
            For K = 0 To TaksitOdemeleriDataGridView.Rows.Count - 1
                TT = TT + TaksitOdemeleriDataGridView.Rows(K).Cells(1).Value
            Next
        End If
        Label7.Text = Format(TT, "#,##0.00")
        TT = 0
        If MuhOgrenciOdemeDataGridView.Rows.Count > 0 Then
            For K = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
                TT = TT + MuhOgrenciOdemeDataGridView.Rows(K).Cells(1).Value
            Next
        End If
        Label9.Text = Format(TT, "#,##0.00")

        ' Moving each label into a picture box at (0,0) draws it on top of that image.
        Label4.Parent = PictureBox5
        Label4.Left = 0 : Label4.Top = 0
        Label1.Parent = PictureBox20
        Label1.Left = 0 : Label1.Top = 0
        Label5.Parent = PictureBox14
        Label5.Left = 0 : Label5.Top = 0
        Label6.Parent = PictureBox28
        Label6.Left = 0 : Label6.Top = 0

        BeklePanel.Visible = False

        Call FotoBul()
    End Sub
    Private Sub Form55_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel rectangles form a 2-pixel gray frame; the -1 and -3 keep the right
        ' and bottom edges inside the form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label23.MouseEnter
        ' Highlights the label while the pointer is over it, and MouseLeave restores the light
        ' gray.
        Label23.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label23.MouseLeave
        Label23.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


End Class
