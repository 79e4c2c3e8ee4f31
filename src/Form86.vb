' Runs a borderless Windows Forms window with its own title bar, close button and border, and
' lists the DigerGelirler records in a grid with a count and a summed amount. Load positions the
' title-bar pieces with Giydir, checks a permission through Form5, fills several table adapters,
' loads ComboBox2 with GelirTuruDoldur, and then fills DataGridView1 with EskileriDoldur. Dragging
' works through the shared X, Y and NewPoint fields: any title-bar MouseDown stores the cursor
' offset, and the matching MouseMove reads it. DataGridView1 sorts its columns through a custom
' numeric and date comparison, and Label15 opens Form7 modally after trimming its tabs.
Imports System.Data.SqlClient
Partial Public Class Form86
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below, such as Label4_MouseEnter, attach to
    ''' these controls.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents y1 As System.Windows.Forms.Label
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents MuhMakbuzTakipBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Load fills this adapter into Database3DataSet.MuhMakbuzTakip before any other data is
    ''' loaded.
    ''' </summary>
    Friend WithEvents MuhMakbuzTakipTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter
    Friend WithEvents MuhMakbuzTakipDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label62 As System.Windows.Forms.Label

    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, taken at mouse-down, and
    ''' NewPoint is scratch space for the next location.
    ''' </summary>
    Dim NewPoint As Point, X As Integer, Y As Integer

    ''' <summary>
    ''' Lays out the custom title bar from the current form size, so it must run before anything
    ''' reads those positions. It always returns 1, and callers ignore the value.
    ''' </summary>
    Function Giydir()
        'ARAYÜZÜ GİYDİR
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        ' The middle strip fills whatever the fixed pieces leave. For a form 600 wide, Baslik_Orta
        ' becomes 455 wide.
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        ' The right cap starts where the middle strip ends. With the 600-wide example, that is 455
        ' + 42 = 497.
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        ' Keeps the close button 40 pixels in from the right edge, at 560 for a 600-wide form.
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40

        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString '"bugün tarihi uzun olarak"
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose after Close releases the form's controls and resources straight away.
        Close() : Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Example: with the cursor at (300,200) and the form at (250,180), X=50 and Y=20, so a
        ' later cursor at (320,210) moves the form to (270,190).
        X = MousePosition.X - Me.Location.X : Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Without the left button held, mouse movement over the title bar must not move the form.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        ' Subtracting the stored offset keeps the same point of the title bar under the cursor
        ' during the whole drag.
        NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Me.Location = NewPoint
    End Sub
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X : Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Me.Location = NewPoint
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X : Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Me.Location = NewPoint
    End Sub
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ' SelectAll lets new typing replace the old value. Label25 and Label26 are shared with
        ' ComboBox1's focus handlers.
        TextBox1.SelectAll() : TextBox1.BackColor = Color.PaleGoldenrod : Label11.BackColor = Color.PaleGoldenrod
        Label25.Visible = True : Label26.Visible = True
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Allows only the digit characters 0-9 (codes 48-57) and Backspace (code 8). Setting
        ' Handled to True discards every other key.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White : Label11.BackColor = Color.White
        Label25.Visible = False : Label26.Visible = False
    End Sub
    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.BackColor = Color.PaleGoldenrod : Label12.BackColor = Color.PaleGoldenrod
        Label25.Visible = True : Label26.Visible = True
    End Sub
    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        ComboBox1.BackColor = Color.White : Label12.BackColor = Color.White
        Label25.Visible = False : Label26.Visible = False
    End Sub
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label27.Visible = True : Label28.Visible = True
    End Sub
    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label27.Visible = False : Label28.Visible = False
    End Sub
    ''' <summary>
    ''' Reloads DigerGelirler and rebuilds DataGridView1 from the bound grid. It then updates the
    ''' row count in Label9 and the total in Label13. It always returns 1.
    ''' </summary>
    Function EskileriDoldur()
        'DİĞER GELİR FATURALARI

        y1.Visible = False : BeklePanel.Visible = True : BeklePanel.Refresh()

        'FATURA NO'ya göre Fatura Geçmişini Doldur
        DigerGelirlerTableAdapter.Fill(Me.Database3DataSet.DigerGelirler)
        ' Sorting the source grid first, descending on its first column, decides the order in
        ' which rows are copied into DataGridView1.
        DigerGelirlerDataGridView.Sort(Me.DigerGelirlerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)

        Dim FatkacYeri As Integer
        Dim Bol As Integer = DigerGelirlerDataGridView.Rows.Count
        Dim TekParca() As String
        Dim Aciklama As String, TeslimatsekliSatir As String
        Dim ToplamTutar As Decimal
        ToplamTutar = 0
        ' Clearing first stops repeated calls from appending duplicate rows.
        DataGridView1.Rows.Clear()
        If Bol > 0 Then
            For FatkacYeri = 0 To Bol - 1
                ' The text in cell 5 may hold a second part after a "~". For "Kira~Havale",
                ' TekParca is {"Kira","Havale"} and column 6 gets "Havale".
                Aciklama = Trim(DigerGelirlerDataGridView.Rows(FatkacYeri).Cells(5).Value)
                TekParca = Aciklama.Split("~"c)

                ' Text with no "~", including an empty string, splits into one element, so "-" is
                ' shown. Any parts after the second are ignored.
                If TekParca.Length = 1 Then
                    TeslimatsekliSatir = "-"
                Else
                    TeslimatsekliSatir = TekParca(1)
                End If
                ' Cell 1 is added to the total as an amount and is also copied into the new row.
                ToplamTutar = ToplamTutar + DigerGelirlerDataGridView.Rows(FatkacYeri).Cells(1).Value
                ' Columns are copied in the order 0, 4, 3, 2, 1, then the full description, then
                ' the extracted part. Load hides column 5, which holds that full description.
                DataGridView1.Rows.Add(Trim(DigerGelirlerDataGridView.Rows(FatkacYeri).Cells(0).Value), Trim(DigerGelirlerDataGridView.Rows(FatkacYeri).Cells(4).Value), Trim(DigerGelirlerDataGridView.Rows(FatkacYeri).Cells(3).Value), Trim(DigerGelirlerDataGridView.Rows(FatkacYeri).Cells(2).Value), Trim(DigerGelirlerDataGridView.Rows(FatkacYeri).Cells(1).Value), Aciklama, TeslimatsekliSatir)
            Next
        End If
        Label9.Text = Bol
        ' Formats with thousands grouping and two decimals, so 1234.5 shows as "1,234.50" under a
        ' culture that uses those separators.
        Label13.Text = Format(ToplamTutar, "#,##0.00")

        BeklePanel.Visible = False

        Return 1
    End Function
    ''' <summary>
    ''' Fills ComboBox2 with the trimmed first-column values of DigerGelirTurleri and always returns
    ''' 1.
    ''' </summary>
    Function GelirTuruDoldur()
        DigerGelirTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGelirTurleri)
        ComboBox2.Items.Clear()
        Dim YerTutucu As Integer
        Dim Bol As Integer = DigerGelirTurleriDataGridView.Rows.Count
        ' Returning early on an empty table avoids setting SelectedIndex to 0 on an empty list,
        ' which throws.
        If Bol = 0 Then Return 1
        For YerTutucu = 0 To Bol - 1
            ComboBox2.Items.Add(Trim(DigerGelirTurleriDataGridView.Rows(YerTutucu).Cells(0).Value))
        Next
        ComboBox2.SelectedIndex = 0
        Return 1
    End Function
    Private Sub Form86_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()

        ' Any user other than "Yonetici" gets a permission lookup for 41 through Form5. Panel2 is
        ' shown only when that lookup leaves Form5.YetkilerDataGridView with no rows.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(41)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then Panel2.Visible = True Else Panel2.Visible = False
        Else
            Panel2.Visible = False
        End If

        MuhMakbuzTakipTableAdapter.Fill(Me.Database3DataSet.MuhMakbuzTakip)

        CheckBox2.Checked = True

        Icon = My.Resources.MLogo
        'FİRMA BİLGİLERİNİ BİLGİLER DATABASE'SİNDEN ÇEK
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        'TARİHLERİ DOLDUR
        DateTimePicker1.Text = Today.Date
        ' This relies on ComboBox1 already having items from the designer. Setting index 0 on an
        ' empty list throws.
        ComboBox1.SelectedIndex = 0
        RadioButton4.Checked = True
        BeklePanel.Visible = False

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        ' Column 5 holds the full description text, and column 6 the part after "~" that
        ' EskileriDoldur extracts.
        DataGridView1.Columns(5).Visible = False : DataGridView1.Columns(6).Visible = True

        ' Re-parenting the labels onto the picture boxes places them at the images' top-left
        ' corners.
        Label1.Parent = PictureBox6 : Label1.Left = 0 : Label1.Top = 0
        Label59.Parent = PictureBox18 : Label59.Left = 0 : Label59.Top = 0

        GelirTuruDoldur()

        ' The grid is filled last. Focus then goes to TextBox1, whose GotFocus handler highlights
        ' it.
        EskileriDoldur()
        TextBox1.Select()

    End Sub
    Private Sub Form86_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel rectangles make a 2-pixel gray border. The -1 and -3 are needed
        ' because DrawRectangle covers width+1 pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        ' Each label in this group turns light blue on hover and returns to light gray on leave.
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.MouseEnter
        Label18.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.MouseLeave
        Label18.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseEnter
        Label19.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        Label19.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label62_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label62.MouseEnter
        Label62.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label62_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label62.MouseLeave
        Label62.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Compares cells as numbers or dates instead of text, so "9" sorts before "10". When e.Handled
    ''' stays False, the grid falls back to its default comparison.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        'kolona sayı yazıyorsa o kolonu Sayı olarak sıralar..
        If IsNumeric(e.CellValue1) Then
            ' Only the first value is tested. If the second does not convert, the exception is
            ' swallowed, e.Handled stays False and the default comparison applies.
            Try
                Dim int1, int2 As Decimal
                int1 = CDec(e.CellValue1)
                int2 = CDec(e.CellValue2)
                If int1 = int2 Then
                    e.SortResult = 0
                ElseIf int2 > int1 Then
                    ' A negative result places CellValue1 before CellValue2, giving ascending
                    ' order.
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
        'kolona tarih yazıyorsa o kolonu Tarih olarak sıralar..
        If IsDate(e.CellValue1) Then
            Try
                Dim int1, int2 As Date
                int1 = CDate(e.CellValue1)
                int2 = CDate(e.CellValue2)
                If int1 = int2 Then
                    e.SortResult = 0
                ElseIf int2 > int1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        ' Removes five tab pages from Form7's TabControl1 and sets NerdenGeldin to "Diger Gelir".
        ' It then hides Panel16, moves Panel17, and shows Form7 modally, which blocks this form
        ' until Form7 closes.
        Form7.TabControl1.Controls.Remove(Form7.TabPage1)
        Form7.TabControl1.Controls.Remove(Form7.TabPage2)
        Form7.TabControl1.Controls.Remove(Form7.TabPage3)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        Form7.NerdenGeldin.Text = "Diger Gelir"
        Form7.Panel16.Visible = False
        Form7.Panel17.Left = 237
        Form7.ShowDialog()
    End Sub
End Class
