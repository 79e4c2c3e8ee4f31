' Lets the user pick teachers and a date range, then opens Form18 modally for the lessons found.
' Loading fills the two datasets, sorts the teacher grid and both binding sources, sets the range
' to today through seven days later, and resets the selection state. When Label4 holds
' "DersYazmadan", the teacher row whose column 4 matches GelenOgrtNo is checked and colored.
' SecilenMiktar records whether any teacher is checked and gates Label9_Click, which checks the
' dates, calls DataGridDoldur and primes Form18's paging fields before showing it. IslemYap is set
' False around programmatic CheckBox3 changes.
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    Private Sub Form17_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo

        ' Both tables are filled before the grid is sorted and scanned, so the sort and the
        ' teacher match below see loaded rows.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.OgretmenlerTableAdapter1.Fill(Me.Database3DataSet.Ogretmenler)

        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        DerslerBindingSource.Sort = "DersTarihi, DersSaati"
        GrupDersOgretmenBindingSource.Sort = "Tarih, Saat"
        TabloBoyutlandir()

        DateTimePicker1.Text = Today.Date
        ' The end date is the start plus seven days, so a start of 10 March gives 17 March.
        DateTimePicker2.Text = DateAdd(DateInterval.Day, 7, DateTimePicker1.Value)

        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False

        Me.IslemYap = True
        RadioButton2.Checked = True
        ' With SecilenMiktar at 0, Label9_Click refuses to continue until a teacher is marked.
        SecilenMiktar = 0
        DataGridView3.Rows.Clear()
        BeklePanel.Visible = False

        OgretmenlerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgretmenlerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        If Label4.Text = "DersYazmadan" Then
            Dim i As Integer
            For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
                ' Both sides are trimmed, so padded values still match. A match sets SecilenMiktar
                ' to 1 rather than counting, so several matches still leave it at 1.
                If Trim(OgretmenlerDataGridView.Rows(i).Cells(4).Value) = Trim(GelenOgrtNo) Then
                    OgretmenlerDataGridView.Rows(i).Cells(0).Value = True
                    OgretmenlerDataGridView.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    OgretmenlerDataGridView.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(i).Cells(4).Style.BackColor = SecAltRenk
                    SecilenMiktar = 1
                End If
            Next
            ' Clearing the current cell's selection keeps the default selection highlight from
            ' covering the colors just applied.
            If OgretmenlerDataGridView.CurrentCell IsNot Nothing Then
                OgretmenlerDataGridView.CurrentCell.Selected = False
            End If


            ' A single teacher row leaves CheckBox3 checked and any other count leaves it
            ' unchecked. IslemYap is False only while the box changes.
            If OgretmenlerDataGridView.Rows.Count = 1 Then
                Me.IslemYap = False
                CheckBox3.Checked = True
                Me.IslemYap = True
            Else
                Me.IslemYap = False
                CheckBox3.Checked = False
                Me.IslemYap = True
            End If
        End If



        ' The label is reparented onto the picture box and placed at its top-left corner.
        Label3.Parent = PictureBox16
        Label3.Left = 0
        Label3.Top = 0

        Label8.Parent = PictureBox12
        Label8.Left = 0
        Label8.Top = 0
    End Sub
    Private Sub Form17_Paint(sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two gray rectangles one pixel apart draw a two-pixel frame. The -1 and -3 keep each
        ' outline's right and bottom edges inside the form's width and height.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label9_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label9.MouseEnter
        Label9.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label9_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label9.MouseLeave
        Label9.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label10_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label10_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub DateTimePicker1_GotFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker1.GotFocus
        ' The calendar title and the label pair highlight only while this picker has focus and
        ' reset on LostFocus.
        Me.DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Me.Label68.Visible = True
        Me.Label69.Visible = True
    End Sub
    Private Sub DateTimePicker1_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker1.LostFocus
        Me.DateTimePicker1.CalendarTitleBackColor = Color.White
        Me.Label68.Visible = False
        Me.Label69.Visible = False
    End Sub
    Private Sub DateTimePicker2_GotFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker2.GotFocus
        Me.DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod
        Me.Label5.Visible = True
        Me.Label6.Visible = True
    End Sub
    Private Sub DateTimePicker2_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker2.LostFocus
        Me.DateTimePicker2.CalendarTitleBackColor = Color.White
        Me.Label5.Visible = False
        Me.Label6.Visible = False
    End Sub
    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click

        If SecilenMiktar = 0 Then
            MsgBox("          Hicbir ogretmen secmemissiniz. Lutfen once en az 1 ogretmen seciniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
        Else
            ' The pickers' text is converted with CDate, so equal start and end dates pass and
            ' cover a single day.
            If CDate(DateTimePicker1.Text) > CDate(DateTimePicker2.Text) Then
                MsgBox("          Baslangic tarihini, bitis tarihinden daha ileri bir tarih olarak secmissiniz. Lutfen Duzeltiniz.", MsgBoxStyle.OkOnly, "Lutfen Tarih Bilgilerini Duzeltiniz.!")
            Else
                DataGridDoldur()
                ' Zero rows after DataGridDoldur means the chosen teachers have no lessons in the
                ' range.
                If DataGridView1.Rows.Count = 0 Then
                    MsgBox("         Sectiginiz Ogretmenlerin, Sectiginiz Tarih Araliginda Hicbir Dersi Yoktur.!", MsgBoxStyle.OkOnly, "Ders Bulunamadi.!")
                Else
                    Form18.EskiTarih = Trim(DataGridView1.Rows(0).Cells(0).Value)
                    Form18.SiraTut = 0
                    Form18.SayfaNo = 1
                    Form18.YazilacakSatirNo = 1
                    Form18.ShowDialog()
                End If

            End If
        End If
    End Sub
End Class
