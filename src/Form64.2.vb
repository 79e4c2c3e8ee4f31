' Drives a window that draws its own frame and title-bar pieces, lets the user drag it by those
' pieces, and reports students per selected class within a date range. On load it lays out the
' chrome, fills the data sets and builds a checkbox list of distinct classes in DataGridView3.
' Checking classes changes a running count kept as text in Label11, and changing dates or the
' selection always clears the result grids through Temizle. Label16 then runs one query per
' checked class, filling DataGridView1 with class totals and DataGridView2 with student rows. The
' drag handlers share the X, Y and NewPoint fields.
Partial Public Class Form64
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places the title pieces by fixed offsets, with the middle piece stretched to the form width.
    ''' For a 500-pixel-wide form the middle is 355 wide, the right piece starts at 397 and the
    ''' close button at 460. It always returns 1, and the callers ignore that value.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1
        ' ToLongDateString follows the current culture's long date format.
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' Keeps the bottom-left strip 25 pixels above the bottom edge, so this layout must be
        ' rerun if the form height changes.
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
        Close() : Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores the cursor's offset from the form's corner so that the later MouseMove keeps the
        ' same grab point under the cursor. With the cursor at (300,200) and the form at
        ' (250,180), the offset is (50,20).
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Moves the form only while the left button is held. Continuing the example, a cursor
            ' at (320,240) puts the form at (270,220).
            NewPoint = Control.MousePosition : NewPoint.X = NewPoint.X - X : NewPoint.Y = NewPoint.Y - Y : Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Writes the same X and Y fields as the other title pieces, so a drag behaves the same
    ''' whichever piece is grabbed.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition : NewPoint.X = NewPoint.X - X : NewPoint.Y = NewPoint.Y - Y : Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition : NewPoint.X = NewPoint.X - X : NewPoint.Y = NewPoint.Y - Y : Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Builds the distinct class list by sorting students on column 3, descending, and adding a row
    ''' only when a value differs from the previous one. This works only because the sort puts equal
    ''' values next to each other. For the values 9B, 10A, 9B, the sorted order is 9B, 9B, 10A,
    ''' which yields the rows 9B and 10A, both unchecked.
    ''' </summary>
    Public Function SiniflariDoldur()
        DataGridView3.Rows.Clear()
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        ' Returns before row 0 is read, leaving DataGridView3 empty when there are no students.
        If OgrencilerDataGridView.Rows.Count = 0 Then Return 1
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns.Item(3), System.ComponentModel.ListSortDirection.Descending)
        Dim mevcut As String = OgrencilerDataGridView.Rows.Item(0).Cells(3).Value
        DataGridView3.Rows.Add(False, Trim(mevcut))
        For i = 1 To OgrencilerDataGridView.Rows.Count - 1
            Dim yeni As String = Trim(OgrencilerDataGridView.Rows.Item(i).Cells(3).Value)
            If Trim(yeni) <> Trim(mevcut) Then
                DataGridView3.Rows.Add(False, Trim(yeni))
            End If
            ' The previous value advances on every pass, so each comparison is with the row
            ' directly above.
            mevcut = yeni
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Clears both result grids and their totals so that stale results are never shown against a
    ''' changed class selection or date range.
    ''' </summary>
    Public Function Temizle()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        Label6.Text = "0"
        Label7.Text = "0"
        Return 1
    End Function
    Private Sub Form64_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Layout runs first, then the data fills, then the class list is built from the freshly
        ' filled student table.
        Giydir()
        Me.Icon = My.Resources.MLogo
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        SiniflariDoldur()
        Label6.Text = "0"
        Label7.Text = "0"
        Label11.Text = "0"
        BeklePanel.Visible = False
        BeklePanel2.Visible = False

        ' Gives each grid alternating row shading.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Reparents each label onto its picture box at the box's origin so the text sits on top of
        ' the image.
        Label15.Parent = PictureBox18 : Label15.Left = 0 : Label15.Top = 0
        Label4.Parent = PictureBox12 : Label4.Left = 0 : Label4.Top = 0
        Label1.Parent = PictureBox23 : Label1.Left = 0 : Label1.Top = 0
        Label2.Parent = PictureBox27 : Label2.Left = 0 : Label2.Top = 0
    End Sub
    Private Sub Form64_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles make a 2-pixel border. Subtracting 1 and 3 keeps each outline
        ' inside the client area, because DrawRectangle covers one pixel more than the given width
        ' and height.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    ''' <summary>
    ''' Any change to either end of the date range invalidates the shown results.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Temizle()
    End Sub
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        Temizle()
    End Sub
    ''' <summary>
    ''' Hover highlight for the clickable labels, and the MouseLeave handler restores the base
    ''' background.
    ''' </summary>
    Private Sub Label10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseEnter
        Label14.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseLeave
        Label14.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.MouseEnter
        Label18.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.MouseLeave
        Label18.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Toggles column 0 of the current row by hand and keeps the checked count in Label11, which is
    ''' parsed back from its text on each click. Header clicks, where RowIndex is negative, are
    ''' ignored.
    ''' </summary>
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        If DataGridView3.Rows.Count = 0 Then Label11.Text = "0" : Temizle() : Exit Sub
        Dim say As Integer = CInt(Label11.Text)
        If DataGridView3.CurrentRow.Cells(0).Value = False Then
            DataGridView3.CurrentRow.Cells(0).Value = True
            ' Checked rows are marked by color because the selection highlight is suppressed.
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            say += 1
        Else
            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            say -= 1
        End If
        Label11.Text = say
        Temizle()
        ' Removes the focus highlight so that only the checked-row colors remain visible.
        DataGridView3.CurrentCell.Selected = False
    End Sub
    Private Sub DataGridView3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged
        ' Clearing the selection on every change means the grid never shows a selection highlight.
        DataGridView3.ClearSelection()
    End Sub
    ''' <summary>
    ''' Checks every class and sets the count straight to the row count instead of adding per row.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.Click
        If DataGridView3.Rows.Count = 0 Then Label11.Text = "0" : Temizle() : Exit Sub
        For i = 0 To DataGridView3.Rows.Count - 1
            DataGridView3.Rows(i).Cells(0).Value = True
            DataGridView3.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.Rows(i).Cells(1).Style.BackColor = SecAltRenk
        Next
        Label11.Text = DataGridView3.Rows.Count
        Temizle()
    End Sub
    ''' <summary>
    ''' Unchecks every class and resets the count to zero.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.Click
        If DataGridView3.Rows.Count = 0 Then Label11.Text = "0" : Temizle() : Exit Sub
        For i = 0 To DataGridView3.Rows.Count - 1
            DataGridView3.Rows(i).Cells(0).Value = False
            DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Empty
            DataGridView3.Rows(i).Cells(1).Style.BackColor = Color.Empty
        Next
        Label11.Text = "0"
        Temizle()
    End Sub
    ''' <summary>
    ''' Sorts students on column 11, descending, and sets the range from the last row to the first,
    ''' so the range spans every record. Setting Text fires ValueChanged when the value actually
    ''' changes, which also clears the results.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.Click
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        If OgrencilerDataGridView.Rows.Count = 0 Then MsgBox("          Sisteme Kayitli Hicbir Ogrenci Bulunamadi.", MsgBoxStyle.OkOnly, "Kayitli Ogrenci Yok") : Temizle() : Exit Sub

        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns.Item(11), System.ComponentModel.ListSortDirection.Descending)
        DateTimePicker2.Text = CDate(OgrencilerDataGridView.Rows(0).Cells(11).Value)
        DateTimePicker1.Text = CDate(OgrencilerDataGridView.Rows(OgrencilerDataGridView.Rows.Count - 1).Cells(11).Value)
        Temizle()
    End Sub
    ''' <summary>
    ''' Runs the report, and it needs at least one student and a nonzero Label11 count before it
    ''' queries anything.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.Click
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        Label6.Text = "0"
        Label7.Text = "0"
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        If OgrencilerDataGridView.Rows.Count = 0 Then MsgBox("          Sisteme Kayitli Hicbir Ogrenci Bulunamadi.", MsgBoxStyle.OkOnly, "Kayitli Ogrenci Yok") : Exit Sub
        ' The check relies on Label11 matching the real number of checked rows, which the click
        ' handlers maintain.
        If Trim(Label11.Text) = "0" Then MsgBox("          Incelemek Uzere Hicbir Sinif Secilmedi.", MsgBoxStyle.OkOnly, "Secili Sinif Yok") : Exit Sub

        Dim sinifsayisi As Integer = 0
        Dim bagsayisi As Integer = 0
        For i = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                Dim sinif As String = Trim(DataGridView3.Rows(i).Cells(1).Value)
                ' Each call refills the shared student table with only this class's records in the
                ' date range, so the grid bound to it now holds just those rows. The grid's
                ' contents at the end are whatever the last checked class returned.
                OgrencilerTableAdapter.IkiTarihArasiAlinanKayitlar(Database3DataSet.Ogrenciler, Trim(sinif), CDate(Format(DateTimePicker1.Text, "Short date")), CDate(Format(DateTimePicker2.Text, "Short date")))
                ' The count is read from the grid after the refill, and it can be 0, which still
                ' adds a class row with a count of 0.
                Dim kisisayisi As Integer = OgrencilerDataGridView.Rows.Count
                DataGridView1.Rows.Add(Trim(sinif), kisisayisi)
                sinifsayisi += kisisayisi
                If kisisayisi > 0 Then
                    For a = 0 To kisisayisi - 1
                        ' Adds one row per student, joining columns 1 and 2 with a space and
                        ' pairing them with column 3.
                        DataGridView2.Rows.Add(Trim(OgrencilerDataGridView.Rows(a).Cells(1).Value) & " " & Trim(OgrencilerDataGridView.Rows(a).Cells(2).Value), Trim(OgrencilerDataGridView.Rows(a).Cells(3).Value))
                        bagsayisi += 1
                    Next
                End If
            End If
        Next
        ' Both totals count the same rows, so they are always equal. Classes returning 3 and 0
        ' students give two rows in DataGridView1, three rows in DataGridView2, and totals of 3
        ' and 3.
        Label6.Text = sinifsayisi
        Label7.Text = bagsayisi
    End Sub
End Class
