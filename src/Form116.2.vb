' Lets the user pick teachers by clicking rows of one grid, copying each picked row into a second
' grid and keeping a running count. The same click handler clears the pick again, resetting its
' colours and calling DGVSIL. After each click it syncs CheckBox26 with whether every row is
' picked. Both grids drop their selection as soon as it changes, so the back colours set on picked
' rows stay visible. It also stretches a calendar pick to a whole Monday-to-Sunday week and gives
' Label3 a hover colour.
Imports System.Data.OleDb
Partial Public Class Form116
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Running count of rows whose column 0 flag is True; compared with the grid's row count to
    ''' drive CheckBox26.
    ''' </summary>
    Public SecilenMiktar As Integer
    Public IslemYap As Boolean
    ''' <summary>
    ''' Column 0 of a picked row is painted with SecAnaRenk and columns 1 to 4 with SecAltRenk.
    ''' </summary>
    Dim SecAnaRenk As Color
    Dim SecAltRenk As Color


    Private Sub OgretmenlerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellContentClick

        ' Column 0 holds the pick flag, so each click flips the row between picked and not picked.
        If OgretmenlerDataGridView.CurrentRow.Cells(0).Value = True Then
            OgretmenlerDataGridView.CurrentRow.Cells(0).Value = False
            OgretmenlerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            OgretmenlerDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            OgretmenlerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            OgretmenlerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            OgretmenlerDataGridView.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
            DGVSIL()
            ' The label counts rows in DataGridView1, not SecilenMiktar.
            Label2.Text = "Secilen Ogretmen Sayisi: " & DataGridView1.Rows.Count
        Else
            OgretmenlerDataGridView.CurrentRow.Cells(0).Value = True
            OgretmenlerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            OgretmenlerDataGridView.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            OgretmenlerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            OgretmenlerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            OgretmenlerDataGridView.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            SecilenMiktar = SecilenMiktar + 1
            ' Copies the trimmed values of columns 1 to 4 into DataGridView1 as a new row.
            DataGridView1.Rows.Add(Trim(OgretmenlerDataGridView.CurrentRow.Cells(1).Value), Trim(OgretmenlerDataGridView.CurrentRow.Cells(2).Value), Trim(OgretmenlerDataGridView.CurrentRow.Cells(3).Value), Trim(OgretmenlerDataGridView.CurrentRow.Cells(4).Value))
            Label2.Text = "Secilen Ogretmen Sayisi: " & DataGridView1.Rows.Count
        End If
        OgretmenlerDataGridView.CurrentCell.Selected = False

        ' CheckBox26 is checked only when every row is picked, and unchecked otherwise.
        If OgretmenlerDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False ' buna suan ihtiyacim yok
            CheckBox26.Checked = True
            IslemYap = True ' buna suan ihtiyacim yok
        Else
            IslemYap = False '  buna suan ihtiyacim yok
            CheckBox26.Checked = False
            IslemYap = True ' buna suan ihtiyacim yok
        End If

    End Sub

    Private Sub OgretmenlerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OgretmenlerDataGridView.SelectionChanged
        OgretmenlerDataGridView.ClearSelection()
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Dim DayOfWeek As Integer
        Dim d As DateTime
        DayOfWeek = MonthCalendar1.SelectionStart.DayOfWeek
        ' Sunday (0) becomes 7, so the week runs Monday to Sunday; for a Wednesday (3), start is d
        ' minus 2 days and end is d plus 4.
        If DayOfWeek = 0 Then DayOfWeek = 7
        d = MonthCalendar1.SelectionStart
        'add the days to satisfy for starting the calendar's start of the week
        MonthCalendar1.SelectionStart = d.AddDays(1 - CInt(DayOfWeek))
        MonthCalendar1.SelectionEnd = d.AddDays(7 - CInt(DayOfWeek))
        Label18.Text = MonthCalendar1.SelectionStart
        Label19.Text = MonthCalendar1.SelectionEnd
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

End Class
