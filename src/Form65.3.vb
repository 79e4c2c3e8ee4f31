Imports System.ComponentModel
Partial Public Class Form65
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DataGridView1 with one checked row per distinct value in column 4 of the DigerGelirler
    ''' grid, and returns 1 on both paths. Only neighbouring rows are compared, so the ascending
    ''' sort on that column must come first for duplicates to end up next to each other.
    ''' </summary>
    Function GelirKalemleriDoldur()

        Dim EskiDeger As String
        Dim YeniDeger As String
        Dim i As Integer
        Dim j As Integer
        ' j counts the rows added so far. It starts at 1 because row 0 is added before the loop,
        ' and it is also the index of the next row to colour. The final j becomes the shown
        ' selection count.
        j = 1


        ' Reloads the table before reading the grid, so the list reflects the current database
        ' contents rather than an earlier fill.
        Me.DigerGelirlerTableAdapter.Fill(Me.Database3DataSet.DigerGelirler)
        DigerGelirlerDataGridView.Sort(DigerGelirlerDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)

        DataGridView1.Rows.Clear()

        ' Clearing IslemYap around the Checked change makes CheckBox7_CheckedChanged skip its
        ' body, so unticking the box does not try to update rows.
        IslemYap = False
        CheckBox7.Checked = False
        IslemYap = True

        ' The last grid row is never read (the loop stops at Count - 2), so a count of 1 means no
        ' data rows and the list stays empty with a zero count.
        If DigerGelirlerDataGridView.Rows.Count = 1 Then
            Label9.Text = "0"
            SecilenMiktar = 0
            Return 1
        End If

        ' Row 0 is added before the loop so the loop always has a previous value to compare
        ' against.
        EskiDeger = DigerGelirlerDataGridView.Rows(0).Cells(4).Value

        Me.DataGridView1.Rows.Add(True, Trim(EskiDeger))
        DataGridView1.Rows(0).Cells(0).Style.BackColor = SecAnaRenk
        DataGridView1.Rows(0).Cells(1).Style.BackColor = SecAltRenk

        ' Example: sorted values A, A, B, C, C plus the final row give Count 6. The loop runs i =
        ' 1 to 4, adds B at i = 2 and C at i = 3, and ends with j = 3.
        For i = 1 To DigerGelirlerDataGridView.Rows.Count - 2

            YeniDeger = Trim(DigerGelirlerDataGridView.Rows(i).Cells(4).Value)
            ' EskiDeger from row 0 was read untrimmed, so both sides are trimmed to stop a value
            ' with padding from counting as a new one.
            If Trim(YeniDeger) <> Trim(EskiDeger) Then
                Me.DataGridView1.Rows.Add(True, Trim(YeniDeger))
                DataGridView1.Rows(j).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView1.Rows(j).Cells(1).Style.BackColor = SecAltRenk
                j = j + 1
            End If
            EskiDeger = YeniDeger

        Next

        ' Every added row starts checked, so the selected count equals the number of distinct
        ' values, and CheckBox7 is ticked silently to match.
        Label9.Text = j
        SecilenMiktar = j
        IslemYap = False
        CheckBox7.Checked = True
        IslemYap = True

        Return 1
    End Function

    ''' <summary>
    ''' Same distinct-value build as GelirKalemleriDoldur, but it reads column 1 of the
    ''' DigerGiderler grid into DataGridView2. It uses CheckBox8, IslemYap2, SecilenMiktar2 and
    ''' Label10 for the same roles.
    ''' </summary>
    Function GiderKalemleriDoldur()

        Dim EskiDeger As String
        Dim YeniDeger As String
        Dim i As Integer
        Dim j As Integer
        j = 1


        Me.DigerGiderlerTableAdapter.Fill(Me.Database3DataSet.DigerGiderler)
        DigerGiderlerDataGridView.Sort(DigerGiderlerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        DataGridView2.Rows.Clear()

        IslemYap2 = False
        CheckBox8.Checked = False
        IslemYap2 = True

        ' Again the final grid row is excluded, so a count of 1 is handled as an empty table.
        If DigerGiderlerDataGridView.Rows.Count = 1 Then
            Label10.Text = "0"
            SecilenMiktar2 = 0
            Return 1
        End If

        EskiDeger = DigerGiderlerDataGridView.Rows(0).Cells(1).Value

        Me.DataGridView2.Rows.Add(True, Trim(EskiDeger))
        DataGridView2.Rows(0).Cells(0).Style.BackColor = SecAnaRenk
        DataGridView2.Rows(0).Cells(1).Style.BackColor = SecAltRenk

        For i = 1 To DigerGiderlerDataGridView.Rows.Count - 2

            YeniDeger = Trim(DigerGiderlerDataGridView.Rows(i).Cells(1).Value)
            If Trim(YeniDeger) <> Trim(EskiDeger) Then
                Me.DataGridView2.Rows.Add(True, Trim(YeniDeger))
                DataGridView2.Rows(j).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView2.Rows(j).Cells(1).Style.BackColor = SecAltRenk
                j = j + 1
            End If
            EskiDeger = YeniDeger

        Next

        Label10.Text = j
        SecilenMiktar2 = j
        IslemYap2 = False
        CheckBox8.Checked = True
        IslemYap2 = True

        Return 1
    End Function

    ''' <summary>
    ''' The order matters: the wait panel is shown and refreshed before the blocking fills, so it is
    ''' painted while both lists are built. The panel is hidden only after all loading ends.
    ''' </summary>
    Private Sub Form65_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Giydir()
        Me.Icon = My.Resources.MLogo

        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Call GelirKalemleriDoldur()
        Call GiderKalemleriDoldur()

        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = True
        CheckBox4.Checked = True
        CheckBox5.Checked = True
        CheckBox6.Checked = True

        ' These are the default colours for unselected rows; picked rows carry their own per-cell
        ' SecAnaRenk/SecAltRenk colours, which take precedence.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)




        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        ' Reparenting makes each label a child of its picture box, so Left/Top 0 place it at the
        ' picture box's top-left corner and it draws over the image.
        Label18.Parent = PictureBox18
        Label18.Left = 0
        Label18.Top = 0
        Label1.Parent = PictureBox6
        Label1.Left = 0
        Label1.Top = 0
        Label7.Parent = PictureBox30
        Label7.Left = 0
        Label7.Top = 0

        BeklePanel.Visible = False
        DateTimePicker1.Select()
    End Sub

    ''' <summary>
    ''' Draws a two-pixel gray frame around the form. The sizes are reduced by 1 and 3 because
    ''' DrawRectangle includes its far edge, so a Width-wide rectangle starting at 0 would fall
    ''' outside the visible area.
    ''' </summary>
    Private Sub Form65_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' While the picker has focus its calendar title is highlighted and Label13/Label14 are shown;
    ''' LostFocus reverses both.
    ''' </summary>
    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus

        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Label13.Visible = True
        Label14.Visible = True

    End Sub

    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False

    End Sub

    Private Sub DateTimePicker2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.GotFocus
        DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod
        Label3.Visible = True
        Label4.Visible = True
    End Sub

    Private Sub DateTimePicker2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.LostFocus
        DateTimePicker2.CalendarTitleBackColor = Color.White
        Label3.Visible = False
        Label4.Visible = False
    End Sub


    ''' <summary>
    ''' Applies the "select all" box to every row of DataGridView1. The body runs only when IslemYap
    ''' is True, so changes made in code with the flag cleared are ignored here.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

        Dim i As Integer


        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        If IslemYap = True Then
            If CheckBox7.Checked = True Then
                For i = 0 To DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(i).Cells(0).Value = True
                    DataGridView1.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView1.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                Next
                ' With every row checked, the count is simply the row count; CellContentClick
                ' later compares against this same value.
                SecilenMiktar = DataGridView1.Rows.Count
            Else
                For i = 0 To DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(i).Cells(0).Value = False
                    DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.Empty
                    DataGridView1.Rows(i).Cells(1).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0

            End If


            Label9.Text = SecilenMiktar

        End If

    End Sub

    ''' <summary>
    ''' Mirror of CheckBox7_CheckedChanged for DataGridView2, guarded by IslemYap2 and keeping
    ''' SecilenMiktar2 in step.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged

        Dim i As Integer


        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If

        If IslemYap2 = True Then
            If CheckBox8.Checked = True Then
                For i = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(i).Cells(0).Value = True
                    DataGridView2.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView2.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                Next
                SecilenMiktar2 = DataGridView2.Rows.Count
            Else
                For i = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(i).Cells(0).Value = False
                    DataGridView2.Rows(i).Cells(0).Style.BackColor = Color.Empty
                    DataGridView2.Rows(i).Cells(1).Style.BackColor = Color.Empty
                Next
                SecilenMiktar2 = 0

            End If


            Label10.Text = SecilenMiktar2

        End If

    End Sub

    ''' <summary>
    ''' Toggles the checked state of the current row, adjusts SecilenMiktar by one and recolours the
    ''' row. The counter stays correct only if every check change goes through this handler or the
    ''' CheckBox7 handler.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        If DataGridView1.Rows.Count = 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If

        ' Reads the row through CurrentRow rather than e.RowIndex, relying on the clicked row
        ' having become current.
        If DataGridView1.CurrentRow.Cells(0).Value = False Then
            DataGridView1.CurrentRow.Cells(0).Value = True
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            SecilenMiktar = SecilenMiktar + 1

        Else
            DataGridView1.CurrentRow.Cells(0).Value = False
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
        End If

        DataGridView1.CurrentCell.Selected = False

        Label9.Text = SecilenMiktar

        ' Keeps CheckBox7 in step without running its handler. Example: with 3 rows all checked,
        ' unticking one gives SecilenMiktar 2, which is not 3, so the box is cleared silently.
        If DataGridView1.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox7.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox7.Checked = False
            IslemYap = True
        End If

    End Sub

    ''' <summary>
    ''' Mirror of DataGridView1_CellContentClick for DataGridView2, keeping SecilenMiktar2 and
    ''' CheckBox8 in step.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        If DataGridView2.Rows.Count = 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If

        If DataGridView2.CurrentRow.Cells(0).Value = False Then
            DataGridView2.CurrentRow.Cells(0).Value = True
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            SecilenMiktar2 = SecilenMiktar2 + 1

        Else
            DataGridView2.CurrentRow.Cells(0).Value = False
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            SecilenMiktar2 = SecilenMiktar2 - 1
        End If

        DataGridView2.CurrentCell.Selected = False

        Label10.Text = SecilenMiktar2

        If DataGridView2.Rows.Count = SecilenMiktar2 Then
            IslemYap2 = False
            CheckBox8.Checked = True
            IslemYap2 = True
        Else
            IslemYap2 = False
            CheckBox8.Checked = False
            IslemYap2 = True
        End If

    End Sub

    ''' <summary>
    ''' Clearing every selection means no row is drawn with the selection highlight, so only the
    ''' per-cell back colours show which rows are picked.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        Me.DataGridView1.ClearSelection()
    End Sub

    Private Sub DataGridView2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.SelectionChanged
        Me.DataGridView2.ClearSelection()
    End Sub

    ''' <summary>
    ''' Custom comparison used when the first value parses as a date, so dates sort by calendar
    ''' order rather than as text. Date.Compare(value2, value1) &gt; 0 means value1 is earlier,
    ''' which gives -1 and an ascending order.
    ''' </summary>
    Private Sub DigerGelirTut_SortCompare(sender As Object, e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DigerGelirTut.SortCompare
        If IsDate(e.CellValue1) Then
            Try
                Dim value1 As Date
                Dim value2 As Date

                value1 = CDate(e.CellValue1)
                value2 = CDate(e.CellValue2)


                If Date.Compare(value1, value2) = 0 Then
                    e.SortResult = 0
                ElseIf Date.Compare(value2, value1) > 0 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If

                ' e.Handled is set only after both conversions succeed. If CellValue2 is not a
                ' date, CDate throws, the exception is swallowed, Handled stays False and the grid
                ' falls back to its own comparison for that pair.
                e.Handled = True
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same date-aware comparison as DigerGelirTut_SortCompare, applied to the DigerGiderTut grid.
    ''' </summary>
    Private Sub DigerGiderTut_SortCompare(sender As Object, e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DigerGiderTut.SortCompare
        If IsDate(e.CellValue1) Then
            Try
                Dim value1 As Date
                Dim value2 As Date

                value1 = CDate(e.CellValue1)
                value2 = CDate(e.CellValue2)


                If Date.Compare(value1, value2) = 0 Then
                    e.SortResult = 0
                ElseIf Date.Compare(value2, value1) > 0 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If

                e.Handled = True
            Catch ex As Exception

            End Try
        End If
    End Sub
End Class
