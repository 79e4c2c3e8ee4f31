' Form for choosing teachers from a sorted, database-filled list, with its own drawn title bar,
' close and help buttons. Giydir lays out the title bar pieces against the form width when the
' form loads. Any of the three title pieces can be dragged to move the form: MouseDown stores the
' cursor's offset in X and Y, and MouseMove reuses that offset. CheckBox26 marks or clears every
' teacher and rebuilds DataGridView1, the list of chosen teachers, whose count Label2 shows.
' DGVSIL takes the current teacher out of that list again, matching on the value that CheckBox26
' copies into its last column.
Partial Public Class Form116
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reused on every drag move to build the form's new screen position.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, taken at MouseDown and kept for the
    ''' whole drag.
    ''' </summary>
    Dim X, Y As Integer

    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Sinifi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Adi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Soyadi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrenciNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Sec As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrupDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    Friend WithEvents GrupDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Places the title bar pieces relative to the form width. For an 800-pixel-wide form the
    ''' middle piece starts at 42 and is 655 wide, the right piece starts at 697, Kapat sits at 760
    ''' and Soru at 743. Reparenting Zaman and Basligimiz makes their Left and Top values relative
    ''' to the bottom-left and middle title pieces. The returned 1 is ignored by Load.
    ''' </summary>
    Function Giydir()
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

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the bottom-left strip 25 pixels above the form's lower edge, so it moves with the
        ' form height.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return (1)
    End Function
    ''' <summary>
    ''' The MouseEnter and MouseLeave pairs swap between active and passive images to give the
    ''' buttons a hover effect.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Soru_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub
    Private Sub Soru_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose after Close frees the form's controls, so the instance cannot be shown again.
        Close() : Me.Dispose()
    End Sub
    Private Sub Soru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.Click
        Dim GidilecekYer As String = "https://help.example/yardim-videolari/raporlar-genel-tanitim"
        ' Process.Start hands the address to the system's default handler. A launch failure is
        ' swallowed, so the form stays as it was.
        Try
            System.Diagnostics.Process.Start(GidilecekYer)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' The offset is taken in screen coordinates from MousePosition, not from e.Location. This
        ' keeps it the same whichever title piece got the click.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form. With the form at (100,50) and a press at
        ' (130,60), the offset is (30,10). Moving the cursor to (200,90) then puts the form at
        ' (170,80).
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same offset capture as the left title piece, so a drag behaves the same on any of the three.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same offset capture as the other title pieces.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Removes from DataGridView1 only the first row whose column 3 equals the current teacher's
    ''' column 4. Those are the same field, because CheckBox26 adds teacher cells 1 to 4 as chosen
    ''' columns 0 to 3.
    ''' </summary>
    Function DGVSIL()
        Dim i As Integer
        ' The row count is read once before the loop. Once a row is removed, dur makes AndAlso
        ' skip the cell read, so the stale bound is never used to index a row.
        Dim MaxSatir As Integer = DataGridView1.Rows.Count

        Dim isim2 As String = Trim(OgretmenlerDataGridView.CurrentRow.Cells(4).Value)
        Dim dur As Boolean = False
        For i = 0 To MaxSatir - 1
            If dur = False AndAlso Trim(DataGridView1.Rows(i).Cells(3).Value) = isim2 Then
                DataGridView1.Rows.RemoveAt(i)
                dur = True
            End If

        Next
        Return (1)
    End Function
    Private Sub Form116_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo

        ' The grids bound to these tables show data only after the fills, so filling comes before
        ' sorting and counting.
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.SaatlerTableAdapter.Fill(Me.Database3DataSet.Saatler)
        ' Sorting by column 1 sets the order in which CheckBox26 later copies teachers into
        ' DataGridView1.
        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        Label2.Text = "Secilen Ogretmen Sayisi: " & DataGridView1.Rows.Count

        ' DayOfWeek runs from Sunday = 0 to Saturday = 6; Sunday is counted as 7, so these two
        ' offsets select the Monday to Sunday week of the picked day. On a Wednesday (temp = 3)
        ' the start moves back 2 days and the end forward 4.
        Dim temp As Integer = MonthCalendar1.SelectionStart.DayOfWeek
        If temp = 0 Then temp = 7
        With MonthCalendar1.SelectionStart
            MonthCalendar1.SelectionStart = .AddDays(1 - temp)
            MonthCalendar1.SelectionEnd = .AddDays(7 - temp)
        End With

        ' The labels show the Monday and Sunday dates computed just above, turned into text
        ' through the implicit Date-to-String conversion.
        Label18.Text = MonthCalendar1.SelectionStart
        Label19.Text = MonthCalendar1.SelectionEnd

        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox4.Checked = False
        CheckBox3.Checked = False

        CheckBox10.Checked = True
        RadioButton1.Checked = True
        ' CheckBox26 acts only while IslemYap is True, and this is where it is first switched on.
        IslemYap = True

        ' The two shades alternate the row colours of the chosen-teachers grid.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)


        ' Reparenting the labels onto the picture boxes makes them draw over those images, with
        ' the labels at the pictures' top-left.
        Label6.Parent = PictureBox15
        Label6.Left = 0
        Label6.Top = 0

        Label15.Parent = PictureBox6
        Label15.Left = 0
        Label15.Top = 0
        BeklePanel.Visible = False
    End Sub

    Private Sub Form116_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel rectangles give a two-pixel gray border. The extents are reduced by
        ' one and three because DrawRectangle covers width plus one pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        ' With no teachers loaded, the handler returns and leaves both grids and the count
        ' unchanged.
        If OgretmenlerDataGridView.Rows.Count = 0 Then Exit Sub
        If IslemYap = True Then
            ' DataGridView1 is emptied in both branches. After checking it holds exactly the
            ' teachers now listed, and after unchecking it stays empty.
            DataGridView1.Rows.Clear()
            Dim i As Integer
            If CheckBox26.Checked = True Then
                For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
                    ' Cell 0 holds the selection tick. Marked rows are tinted with SecAnaRenk on
                    ' that cell and SecAltRenk on the data cells.
                    OgretmenlerDataGridView.Rows(i).Cells(0).Value = True
                    OgretmenlerDataGridView.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    OgretmenlerDataGridView.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(i).Cells(4).Style.BackColor = SecAltRenk

                    ' The values are trimmed before copying, so DGVSIL's trimmed comparison
                    ' against column 3 matches these rows.
                    DataGridView1.Rows.Add(Trim(OgretmenlerDataGridView.Rows(i).Cells(1).Value), Trim(OgretmenlerDataGridView.Rows(i).Cells(2).Value), Trim(OgretmenlerDataGridView.Rows(i).Cells(3).Value), Trim(OgretmenlerDataGridView.Rows(i).Cells(4).Value))
                Next
                ' SecilenMiktar follows the number of marked teachers: all rows here, zero when
                ' cleared below.
                SecilenMiktar = OgretmenlerDataGridView.Rows.Count

                Label2.Text = "Secilen Ogretmen Sayisi: " & DataGridView1.Rows.Count
            Else

                For i = 0 To OgretmenlerDataGridView.Rows.Count - 1

                    OgretmenlerDataGridView.Rows(i).Cells(0).Value = False
                    ' Setting the style BackColor to Nothing drops the tint and lets the grid's
                    ' default row colours show again.
                    OgretmenlerDataGridView.Rows(i).Cells(0).Style.BackColor = Nothing
                    OgretmenlerDataGridView.Rows(i).Cells(1).Style.BackColor = Nothing
                    OgretmenlerDataGridView.Rows(i).Cells(2).Style.BackColor = Nothing
                    OgretmenlerDataGridView.Rows(i).Cells(3).Style.BackColor = Nothing
                    OgretmenlerDataGridView.Rows(i).Cells(4).Style.BackColor = Nothing

                Next
                SecilenMiktar = 0

                ' DataGridView1 was cleared above, so this always shows a count of 0.
                Label2.Text = "Secilen Ogretmen Sayisi: " & DataGridView1.Rows.Count
            End If
        End If


    End Sub
End Class
