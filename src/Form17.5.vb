' Keeps the teacher grid's check column (cell 0), the back colors of each row's first five cells
' and the count SecilenMiktar in step, whether rows are toggled one at a time or all at once
' through CheckBox3. After a row click, the count is compared with the row count to set CheckBox3.
' IslemYap is cleared around that assignment so the CheckBox3 handler skips its all-rows loop.
' Grid selection is cleared on every change, so only the back colors show which rows are chosen.
Partial Public Class Form17
    Inherits System.Windows.Forms.Form


    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' With no rows there is nothing to mark, and SecilenMiktar keeps its value.
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If
        ' IslemYap is False only while the row-click handler syncs this box, so one row click
        ' cannot re-mark or clear every row.
        If IslemYap = True Then
            Dim SayaÇ As Integer
            If CheckBox3.Checked = True Then
                For SayaÇ = 0 To OgretmenlerDataGridView.Rows.Count - 1
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(0).Value = True
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(0).Style.BackColor = SecAnaRenk
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(1).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(2).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(3).Style.BackColor = SecAltRenk
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(4).Style.BackColor = SecAltRenk
                Next
                ' Every row is now checked, so the count equals the row count. For example, 12
                ' rows gives 12, which the row-click handler compares against.
                SecilenMiktar = OgretmenlerDataGridView.Rows.Count
            Else

                For SayaÇ = 0 To OgretmenlerDataGridView.Rows.Count - 1
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(0).Value = False
                    ' Color.Empty drops the custom back color so the cell shows its inherited
                    ' style again.
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(0).Style.BackColor = Color.Empty
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(1).Style.BackColor = Color.Empty
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(2).Style.BackColor = Color.Empty
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(3).Style.BackColor = Color.Empty
                    OgretmenlerDataGridView.Rows(SayaÇ).Cells(4).Style.BackColor = Color.Empty
                Next

                SecilenMiktar = 0
            End If
        End If
    End Sub

    Private Sub OgretmenlerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellContentClick
        ' Clicks on the column header (row index -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Works on CurrentRow: a checked row is unchecked, reset to default colors and subtracted
        ' from the count; otherwise it is checked, colored and added.
        If OgretmenlerDataGridView.CurrentRow.Cells(0).Value = True Then

            OgretmenlerDataGridView.CurrentRow.Cells(0).Value = False

            OgretmenlerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            OgretmenlerDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            OgretmenlerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            OgretmenlerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            OgretmenlerDataGridView.CurrentRow.Cells(4).Style.BackColor = Color.Empty

            SecilenMiktar = SecilenMiktar - 1

        Else
            OgretmenlerDataGridView.CurrentRow.Cells(0).Value = True
            OgretmenlerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            OgretmenlerDataGridView.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            OgretmenlerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            OgretmenlerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            OgretmenlerDataGridView.CurrentRow.Cells(4).Style.BackColor = SecAltRenk

            SecilenMiktar = SecilenMiktar + 1
        End If

        'Burada bir satırın fazladan seçili olma durumu engellendi. Yani çift satır seçilmez.

        OgretmenlerDataGridView.CurrentCell.Selected = False

        ' Example: with 5 rows and 4 checked, checking the fifth makes SecilenMiktar 5, so
        ' CheckBox3 turns on; unchecking any row turns it off.
        If OgretmenlerDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox3.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox3.Checked = False
            IslemYap = True
        End If


    End Sub

    Private Sub OgretmenlerDataGridView_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OgretmenlerDataGridView.SelectionChanged
        ' Clearing at once keeps the default selection highlight from covering the SecAnaRenk and
        ' SecAltRenk colors.
        OgretmenlerDataGridView.ClearSelection()
    End Sub
End Class
