' Lets the user choose a date range with two date pickers and shows results in a set of labels and
' grids. Quick-range labels shift or set both pickers together, and any range change blanks the
' result labels and empties both grids through LabelTemizle, so figures for an old range are never
' left on screen. Label42 starts the calculation through TarihlerArasiHerseyHesapla. Loading fills
' the Bilgiler table, colours the label groups, places overlay labels on picture boxes and clears
' the results. The grid sort handlers order cells by number or by date instead of by text.
Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below, such as the one on DateTimePicker1/2
    ''' ValueChanged, can bind to these controls.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Label31 and Label32 are hidden both on load and by every LabelTemizle call.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Reparented onto PictureBox26 during load and drawn at that box's top-left corner.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label

    ''' <summary>
    ''' Resets the result area by emptying the value labels, removing every grid row and hiding
    ''' Label31/32. With no declared return type it returns Object, always 1; callers ignore the
    ''' value and use it only for its side effects.
    ''' </summary>
    Function LabelTemizle()
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        Label13.Text = ""
        Label14.Text = ""
        Label15.Text = ""
        Label16.Text = ""
        Label17.Text = ""
        Label18.Text = ""
        Label19.Text = ""
        Label20.Text = ""
        Label22.Text = ""
        Label24.Text = ""
        Label25.Text = ""
        Label26.Text = ""
        Label27.Text = ""
        Label45.Text = ""
        Label46.Text = ""
        Label47.Text = ""
        Label48.Text = ""

        ' Rows.Clear suits rows added directly to the grid; on a grid bound to a data source it
        ' raises an exception, so these grids have to stay unbound.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()

        Label31.Visible = False
        Label32.Visible = False
        Return 1

    End Function


    ''' <summary>
    ''' The order is skin (Giydir), icon, hidden wait panel, table fill, colours, overlay placement
    ''' and finally LabelTemizle. This leaves the form with an empty result area before the user
    ''' picks a range.
    ''' </summary>
    Private Sub Form69_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Giydir()
        Me.Icon = My.Resources.MLogo
        BeklePanel.Visible = False
        ' Loads the Bilgiler table into the typed dataset when the form opens, before any range
        ' calculation can run.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        ' renk1 to renk5 are local colours, each given to one group of labels below. The New Color
        ' values are replaced straight away by FromArgb.
        Dim renk2 As New Color
        Dim renk1 As New Color
        renk1 = Color.FromArgb(238, 232, 170)
        renk2 = Color.FromArgb(219, 214, 239)

        Dim renk3 As New Color
        Dim renk4 As New Color
        renk4 = Color.FromArgb(249, 172, 176)
        renk3 = Color.FromArgb(225, 245, 165)

        Dim renk5 As New Color
        renk5 = Color.FromArgb(255, 228, 196)

        ' Rows alternate between two light greys; both grids use the same pair so they look alike.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        Label31.Visible = False
        Label32.Visible = False

        ' Sets the default choices before the results are cleared at the end of the method.
        RadioButton1.Checked = True
        CheckBox1.Checked = True
        ' Labels that share a colour form one visual group, a header label together with its value
        ' labels. For example, Label3 heads the renk1 group and Label10/13/16/19 hold its values,
        ' which LabelTemizle empties.
        Label3.BackColor = renk1
        Label10.BackColor = renk1
        Label13.BackColor = renk1
        Label16.BackColor = renk1
        Label19.BackColor = renk1

        Label4.BackColor = renk2
        Label11.BackColor = renk2
        Label14.BackColor = renk2
        Label17.BackColor = renk2
        Label20.BackColor = renk2

        Label9.BackColor = renk4
        Label12.BackColor = renk4
        Label15.BackColor = renk4
        Label18.BackColor = renk4
        Label22.BackColor = renk4

        Label23.BackColor = renk3
        Label24.BackColor = renk3
        Label25.BackColor = renk3
        Label26.BackColor = renk3
        Label27.BackColor = renk3

        ' Label5 to Label8 share renk5 and are not cleared by LabelTemizle, so their text stays
        ' fixed.
        Label5.BackColor = renk5
        Label6.BackColor = renk5
        Label7.BackColor = renk5
        Label8.BackColor = renk5

        ' Setting Parent to the picture box puts the label in the box's coordinate space, so
        ' Left/Top 0 means the box's corner, not the form's. The label is then drawn over the
        ' image instead of behind it.
        Label2.Parent = PictureBox26
        Label2.Left = 0
        Label2.Top = 0

        Label28.Parent = PictureBox30
        Label28.Left = 0
        Label28.Top = 0

        Label33.Parent = PictureBox18
        Label33.Left = 0
        Label33.Top = 0

        Label34.Parent = PictureBox22
        Label34.Left = 0
        Label34.Top = 0

        ' Runs last so any text the designer put in the value labels is cleared before the form is
        ' shown.
        LabelTemizle()

    End Sub

    ''' <summary>
    ''' Draws a two-pixel grey frame as two nested rectangles. DrawRectangle covers width+1 pixels,
    ''' hence the -1. On a form 400 wide, the first rectangle spans x 0 to 399 and the second, inset
    ''' by one, spans x 1 to 398.
    ''' </summary>
    Private Sub Form69_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Label29 to Label43 act as buttons. Each one's MouseEnter/MouseLeave pair switches between a
    ''' blue-grey highlight and the 242 grey that the grids also use, and the handlers below repeat
    ''' this pattern for every such label.
    ''' </summary>
    Private Sub Label29_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.MouseEnter
        Label29.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label29_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.MouseLeave
        Label29.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label30_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.MouseEnter
        Label30.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label30_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.MouseLeave
        Label30.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label35_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.MouseEnter
        Label35.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label35_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.MouseLeave
        Label35.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label36_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.MouseEnter
        Label36.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label36_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.MouseLeave
        Label36.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label37_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.MouseEnter
        Label37.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label37_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.MouseLeave
        Label37.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label38_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.MouseEnter
        Label38.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label38_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.MouseLeave
        Label38.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label39_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.MouseEnter
        Label39.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label39_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.MouseLeave
        Label39.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label40_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.MouseEnter
        Label40.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label40_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.MouseLeave
        Label40.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label41_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.MouseEnter
        Label41.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label41_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.MouseLeave
        Label41.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label42_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.MouseEnter
        Label42.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label42_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.MouseLeave
        Label42.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label43_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.MouseEnter
        Label43.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label43_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.MouseLeave
        Label43.BackColor = Color.FromArgb(242, 242, 242)

    End Sub


    ''' <summary>
    ''' Changing either end of the range clears the results, so the user has to run the calculation
    ''' again for the new range.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        LabelTemizle()

    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        LabelTemizle()

    End Sub

    ''' <summary>
    ''' The cell type is chosen from CellValue1 only. If CellValue1 is numeric, both values are
    ''' converted to Decimal; when CellValue2 will not convert, the exception is swallowed, Handled
    ''' stays False and the grid's default text comparison is used. The result is ascending, and the
    ''' grid reverses it for a descending sort. For example, "10" against "9" gives 1 here, whereas
    ''' a text comparison would put "10" first.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare

        If IsNumeric(e.CellValue1) Then
            Try
                Dim A As Decimal = CDec(e.CellValue1)
                Dim B As Decimal = CDec(e.CellValue2)
                If A = B Then
                    e.SortResult = 0
                ElseIf B > A Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If

        ' The date check runs after the numeric one. Dates shown as text then sort in time order
        ' and not alphabetically.
        If IsDate(e.CellValue1) Then
            Try
                Dim A As Date = CDate(e.CellValue1)
                Dim B As Date = CDate(e.CellValue2)
                If A = B Then
                    e.SortResult = 0
                ElseIf B > A Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Uses the same number-then-date comparison as DataGridView1's handler, applied to the second
    ''' grid.
    ''' </summary>
    Private Sub DataGridView2_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView2.SortCompare

        If IsNumeric(e.CellValue1) Then
            Try
                Dim A As Decimal = CDec(e.CellValue1)
                Dim B As Decimal = CDec(e.CellValue2)
                If A = B Then
                    e.SortResult = 0
                ElseIf B > A Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If

        If IsDate(e.CellValue1) Then
            Try
                Dim A As Date = CDate(e.CellValue1)
                Dim B As Date = CDate(e.CellValue2)
                If A = B Then
                    e.SortResult = 0
                ElseIf B > A Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Uses the same comparison again for DataGridView3, which is declared in another part of this
    ''' class.
    ''' </summary>
    Private Sub DataGridView3_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare

        If IsNumeric(e.CellValue1) Then
            Try
                Dim A As Decimal = CDec(e.CellValue1)
                Dim B As Decimal = CDec(e.CellValue2)
                If A = B Then
                    e.SortResult = 0
                ElseIf B > A Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If

        If IsDate(e.CellValue1) Then
            Try
                Dim A As Date = CDate(e.CellValue1)
                Dim B As Date = CDate(e.CellValue2)
                If A = B Then
                    e.SortResult = 0
                ElseIf B > A Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Moves the whole range back one day while keeping its length. Each date is read back by
    ''' parsing the picker's displayed text with CDate, so the picker's text format must be one that
    ''' CDate accepts under the current culture. A range of day 5 to day 9 becomes day 4 to day 8.
    ''' </summary>
    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click
        DateTimePicker1.Text = DateAdd(DateInterval.Day, -1, CDate(DateTimePicker1.Text))
        DateTimePicker2.Text = DateAdd(DateInterval.Day, -1, CDate(DateTimePicker2.Text))

        LabelTemizle()
    End Sub

    ''' <summary>
    ''' Moves both ends forward one day, the mirror of Label29.
    ''' </summary>
    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click
        DateTimePicker1.Text = DateAdd(DateInterval.Day, 1, CDate(DateTimePicker1.Text))
        DateTimePicker2.Text = DateAdd(DateInterval.Day, 1, CDate(DateTimePicker2.Text))

        LabelTemizle()
    End Sub

    ''' <summary>
    ''' Moves both ends back seven days, which keeps the weekdays of the range unchanged.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click
        DateTimePicker1.Text = DateAdd(DateInterval.Day, -7, CDate(DateTimePicker1.Text))
        DateTimePicker2.Text = DateAdd(DateInterval.Day, -7, CDate(DateTimePicker2.Text))

        LabelTemizle()
    End Sub

    ''' <summary>
    ''' Moves both ends forward seven days.
    ''' </summary>
    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click
        DateTimePicker1.Text = DateAdd(DateInterval.Day, 7, CDate(DateTimePicker1.Text))
        DateTimePicker2.Text = DateAdd(DateInterval.Day, 7, CDate(DateTimePicker2.Text))

        LabelTemizle()
    End Sub

    ''' <summary>
    ''' DateAdd by month clamps to the last valid day. A 31st moved into a 30-day month becomes the
    ''' 30th, and moving back does not restore the 31st.
    ''' </summary>
    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        DateTimePicker1.Text = DateAdd(DateInterval.Month, -1, CDate(DateTimePicker1.Text))
        DateTimePicker2.Text = DateAdd(DateInterval.Month, -1, CDate(DateTimePicker2.Text))

        LabelTemizle()
    End Sub

    ''' <summary>
    ''' Moves both ends forward one month, with the same clamping at month ends.
    ''' </summary>
    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        DateTimePicker1.Text = DateAdd(DateInterval.Month, 1, CDate(DateTimePicker1.Text))
        DateTimePicker2.Text = DateAdd(DateInterval.Month, 1, CDate(DateTimePicker2.Text))

        LabelTemizle()
    End Sub

    ''' <summary>
    ''' Sets a one-day range, today to today, with the time part dropped.
    ''' </summary>
    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
        DateTimePicker1.Text = Today.Date
        DateTimePicker2.Text = Today.Date

        LabelTemizle()
    End Sub

    ''' <summary>
    ''' Builds the current Monday-to-Sunday week. The start goes back 0 days on Monday up to 6 on
    ''' Sunday. On a Thursday, the start is three days earlier, a Monday.
    ''' </summary>
    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
        If Today.DayOfWeek = DayOfWeek.Monday Then
            DateTimePicker1.Text = Today.Date
        End If
        If Today.DayOfWeek = DayOfWeek.Tuesday Then
            DateTimePicker1.Text = DateAdd(DateInterval.Day, -1, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Wednesday Then
            DateTimePicker1.Text = DateAdd(DateInterval.Day, -2, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Thursday Then
            DateTimePicker1.Text = DateAdd(DateInterval.Day, -3, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Friday Then
            DateTimePicker1.Text = DateAdd(DateInterval.Day, -4, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Saturday Then
            DateTimePicker1.Text = DateAdd(DateInterval.Day, -5, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Sunday Then
            DateTimePicker1.Text = DateAdd(DateInterval.Day, -6, Today.Date)
        End If
        ' The end is always start plus 6, the Sunday. It is computed from the picker's text after
        ' the start has been written, so it depends on the same text round trip.
        DateTimePicker2.Text = DateAdd(DateInterval.Day, 6, CDate(DateTimePicker1.Text))

        LabelTemizle()
    End Sub

    ''' <summary>
    ''' Sets the range to the current calendar month.
    ''' </summary>
    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
        DateTimePicker1.Text = DateSerial(Year(Today.Date), Month(Today.Date), 1)
        ' Day 0 of the next month gives the last day of this month. For month 2 this is
        ' DateSerial(y, 3, 0), which is February 28 or 29. In December, month 13 rolls into
        ' January of the next year, and day 0 of that gives December 31.
        DateTimePicker2.Text = DateSerial(Year(Today.Date), Month(Today.Date) + 1, 0)

        LabelTemizle()
    End Sub


    ''' <summary>
    ''' The only handler here that starts the calculation. Unlike the range buttons it does not call
    ''' LabelTemizle first, and it works on whatever range the pickers hold at that moment.
    ''' </summary>
    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click
        TarihlerArasiHerseyHesapla()

    End Sub

End Class
