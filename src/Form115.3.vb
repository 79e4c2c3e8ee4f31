' Keeps a student grid (OgrencilerDataGridView), a list of chosen students (DataGridView1) and a
' label count in step as rows are ticked one by one, all at once through CheckBox26, or in bulk
' from the ticked names in DataGridView3 when Label16 is clicked. Column 0 of the student grid
' holds the tick, columns 1 to 4 are copied into DataGridView1, and ticked rows are painted with
' SecAnaRenk and SecAltRenk. SecilenMiktar counts ticked rows and is compared with the grid's row
' count to keep CheckBox26 in step. IslemYap is set False around code-driven changes to CheckBox26
' so that its handler does not redo the bulk work. A calendar handler widens any picked day to its
' Monday-to-Sunday week.
Partial Public Class Form115
    Inherits System.Windows.Forms.Form


    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        ' With no student rows there is nothing to tick or clear, so the handler stops before
        ' touching DataGridView1.
        If OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub

        ' IslemYap is False only while the other handlers set CheckBox26 to match the row count,
        ' and in that case the grid is already correct and must not be rebuilt.
        If IslemYap = True Then
            ' DataGridView1 is emptied in both branches, so ticking all rebuilds it from every row
            ' and unticking all leaves it empty.
            DataGridView1.Rows.Clear()
            If CheckBox26.Checked = True Then
                For k As Integer = 0 To OgrencilerDataGridView.Rows.Count - 1
                    OgrencilerDataGridView.Rows(k).Cells(0).Value = True
                    OgrencilerDataGridView.Rows(k).Cells(0).Style.BackColor = SecAnaRenk
                    OgrencilerDataGridView.Rows(k).Cells(1).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(k).Cells(2).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(k).Cells(3).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(k).Cells(4).Style.BackColor = SecAltRenk
                    DataGridView1.Rows.Add(Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(1).Value)), Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(2).Value)), Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(3).Value)), Trim(CStr(OgrencilerDataGridView.Rows(k).Cells(4).Value)))
                Next
                ' Every row is now ticked, so the count equals the row count, which the click
                ' handlers later compare against.
                SecilenMiktar = OgrencilerDataGridView.Rows.Count
                Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
            Else
                For k As Integer = 0 To OgrencilerDataGridView.Rows.Count - 1
                    OgrencilerDataGridView.Rows(k).Cells(0).Value = False
                    OgrencilerDataGridView.Rows(k).Cells(0).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(1).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(2).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(3).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(k).Cells(4).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0
                ' DataGridView1 was cleared above, so this always shows a count of 0.
                Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
            End If
        End If
    End Sub

    Private Sub OgrencilerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellContentClick

        ' The click toggles whatever tick the current row already has, so the same click both adds
        ' and removes a student.
        If OgrencilerDataGridView.CurrentRow.Cells(0).Value = True Then
            OgrencilerDataGridView.CurrentRow.Cells(0).Value = False
            OgrencilerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            ' DGVSIL is called after the decrement and before the label is refreshed, so the label
            ' shows DataGridView1's count after that call.
            SecilenMiktar -= 1
            DGVSIL()
            Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        Else

            OgrencilerDataGridView.CurrentRow.Cells(0).Value = True
            OgrencilerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            OgrencilerDataGridView.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            SecilenMiktar += 1

            ' Trimmed text from columns 1 to 4 is appended in the same column order that the bulk
            ' handlers use.
            DataGridView1.Rows.Add(Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(1).Value)), Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(2).Value)), Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(3).Value)), Trim(CStr(OgrencilerDataGridView.CurrentRow.Cells(4).Value)))
            Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        End If

        ' Deselecting the clicked cell keeps the grid's selection colour from covering the back
        ' colours just set.
        OgrencilerDataGridView.CurrentCell.Selected = False

        ' For example, with 5 rows and SecilenMiktar reaching 5, CheckBox26 becomes ticked. Any
        ' lower count clears it. IslemYap is dropped around each change so the CheckedChanged
        ' handler leaves the grid as it is.
        If OgrencilerDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox26.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox26.Checked = False
            IslemYap = True
        End If
    End Sub

    Private Sub OgrencilerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OgrencilerDataGridView.SelectionChanged
        ' Selection is cleared on every change so the tick colours, not the selection highlight,
        ' show which rows are chosen. The two handlers below do the same for their grids.
        OgrencilerDataGridView.ClearSelection()
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub

    Private Sub DataGridView3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        ' A negative RowIndex means the header was clicked, and that has no tick to toggle.
        If DataGridView3.Rows.Count = 0 OrElse e.RowIndex < 0 Then Exit Sub


        ' Only columns 0 and 1 of DataGridView3 are coloured, and its tick is used only by
        ' Label16_Click.
        If DataGridView3.CurrentRow.Cells(0).Value = False Then
            DataGridView3.CurrentRow.Cells(0).Value = True
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
        Else
            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        End If
        DataGridView3.CurrentCell.Selected = False

    End Sub

    ''' <summary>
    ''' Replaces the current selection with the students whose column 1 text, after trimming,
    ''' matches a ticked name in DataGridView3.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.Click
        If DataGridView3.Rows.Count = 0 Or OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub
        ' All ticks, colours and the count are reset first, so only matches from this run remain.
        DataGridView1.Rows.Clear()

        For k As Integer = 0 To OgrencilerDataGridView.Rows.Count - 1
            OgrencilerDataGridView.Rows(k).Cells(0).Value = False
            OgrencilerDataGridView.Rows(k).Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(1).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(3).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(k).Cells(4).Style.BackColor = Color.Empty
        Next

        SecilenMiktar = 0

        For dongu As Integer = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(dongu).Cells(0).Value = True Then
                Dim OgrLableAdi As String = DataGridView3.Rows(dongu).Cells(1).Value
                ' The inner loop does not stop at the first match, so every student row with that
                ' name is ticked, added to DataGridView1 and counted.
                For OgrMiktar As Integer = 0 To OgrencilerDataGridView.Rows.Count - 1
                    If Trim(OgrLableAdi) = Trim(OgrencilerDataGridView.Rows(OgrMiktar).Cells(1).Value) Then
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(0).Value = True
                        DataGridView1.Rows.Add(Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(1).Value)), Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(2).Value)), Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(3).Value)), Trim(CStr(OgrencilerDataGridView.Rows(OgrMiktar).Cells(4).Value)))
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(0).Style.BackColor = SecAnaRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(1).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(2).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(3).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(OgrMiktar).Cells(4).Style.BackColor = SecAltRenk
                        SecilenMiktar += 1
                    End If
                Next
            End If
        Next

        ' CheckBox26 is set to match the new count just as in the cell click handler, with
        ' IslemYap guarding against a rebuild.
        If OgrencilerDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox26.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox26.Checked = False
            IslemYap = True
        End If
        Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        ' DayOfWeek gives Sunday as 0. Mapping it to 7 makes Monday 1 through Sunday 7, so the
        ' week runs Monday to Sunday.
        Dim gun As Integer = MonthCalendar1.SelectionStart.DayOfWeek
        If gun = 0 Then gun = 7
        ' The With expression is read once, so both lines offset the clicked date even after
        ' SelectionStart changes. For example, a Wednesday gives gun 3, a start 2 days back and an
        ' end 4 days ahead. A Sunday gives gun 7, a start 6 days back and an end on that same day.
        With MonthCalendar1.SelectionStart
            MonthCalendar1.SelectionStart = .AddDays(1 - gun)
            MonthCalendar1.SelectionEnd = .AddDays(7 - gun)
        End With
        ' The dates are converted to text in the current culture's format.
        Label18.Text = MonthCalendar1.SelectionStart
        Label19.Text = MonthCalendar1.SelectionEnd
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        ' Label3 and Label16 act as buttons: each turns one colour while the mouse is over it and
        ' returns to another when the mouse leaves.
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


End Class
