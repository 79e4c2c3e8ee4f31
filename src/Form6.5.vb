Partial Public Class Form6

    ''' <summary>
    ''' Saves the teacher's weekly grid as a named plan in DersKapatmaSinif, with the slot layout
    ''' the teacher save uses: slot row + 20 * day, "a" for an open (Bos) hour and "k" otherwise.
    ''' </summary>
    Private Sub Label269_Click(sender As Object, e As EventArgs) Handles Label269.Click
        If (Trim(TextBox26.Text) = "") Then
            MsgBox("          Kaydedeceginiz Haftalik Plana Bir 'Plan Adi' Vermemissiniz. Lutfen Plan Icin Bir Ad Giriniz.", , "Plan Adi Girilmemis")
            TextBox26.Select()
            Exit Sub
        End If

        Dim asb(139) As String
        Dim iii As Integer
        For iii = 0 To 139
            asb(iii) = "k"
        Next
        For iii = 0 To (DataGridView1.Rows.Count - 1)
            For Gun As Integer = 0 To 6
                If (DataGridView1.Rows(iii).Cells(Gun).ToolTipText = "Bos") Then
                    asb(iii + (20 * Gun)) = "a"
                End If
            Next
        Next
        DersKapatmaSinifTableAdapter.Insert(Trim(TextBox26.Text), asb(0), asb(1), asb(2), asb(3), asb(4), asb(5), asb(6), asb(7), asb(8), asb(9), asb(10), asb(11), asb(12), asb(13), asb(14), asb(15), asb(16), asb(17), asb(18), asb(19), asb(20), asb(21), asb(22), asb(23), asb(24), asb(25), asb(26), asb(27), asb(28), asb(29), asb(30), asb(31), asb(32), asb(33), asb(34), asb(35), asb(36), asb(37), asb(38), asb(39), asb(40), asb(41), asb(42), asb(43), asb(44), asb(45), asb(46), asb(47), asb(48), asb(49), asb(50), asb(51), asb(52), asb(53), asb(54), asb(55), asb(56), asb(57), asb(58), asb(59), asb(60), asb(61), asb(62), asb(63), asb(64), asb(65), asb(66), asb(67), asb(68), asb(69), asb(70), asb(71), asb(72), asb(73), asb(74), asb(75), asb(76), asb(77), asb(78), asb(79), asb(80), asb(81), asb(82), asb(83), asb(84), asb(85), asb(86), asb(87), asb(88), asb(89), asb(90), asb(91), asb(92), asb(93), asb(94), asb(95), asb(96), asb(97), asb(98), asb(99), asb(100), asb(101), asb(102), asb(103), asb(104), asb(105), asb(106), asb(107), asb(108), asb(109), asb(110), asb(111), asb(112), asb(113), asb(114), asb(115), asb(116), asb(117), asb(118), asb(119), asb(120), asb(121), asb(122), asb(123), asb(124), asb(125), asb(126), asb(127), asb(128), asb(129), asb(130), asb(131), asb(132), asb(133), asb(134), asb(135), asb(136), asb(137), asb(138), asb(139))

        Panel15.Visible = False
        MsgBox("         Haftalik plan '" & Trim(TextBox26.Text) & "' adiyla kaydedildi.", , "Kayit Basarili.!")
    End Sub

    Private Sub Label270_Click(sender As Object, e As EventArgs) Handles Label270.Click
        Panel15.Visible = False
    End Sub

    ''' <summary>
    ''' Puts the plan selected in DataGridView5 on the teacher's weekly grid: cell 1 + row + 20 * day
    ''' of the plan row holds that hour's state.
    ''' </summary>
    Private Sub Label272_Click(sender As Object, e As EventArgs) Handles Label272.Click
        If (DataGridView5.CurrentRow Is Nothing) Then Exit Sub
        Dim Plan As DataGridViewRow = DataGridView5.CurrentRow
        For iii As Integer = 0 To (DataGridView1.Rows.Count - 1)
            For Gun As Integer = 0 To 6
                If (Trim(Plan.Cells(1 + iii + (20 * Gun)).Value) = "a") Then
                    DataGridView1.Rows(iii).Cells(Gun).Value = My.Resources.Bos20
                    DataGridView1.Rows(iii).Cells(Gun).ToolTipText = "Bos"
                Else
                    DataGridView1.Rows(iii).Cells(Gun).Value = My.Resources.Dolu20
                    DataGridView1.Rows(iii).Cells(Gun).ToolTipText = "Dolu"
                End If
            Next
        Next
        Panel16.Visible = False
    End Sub

    Private Sub Label273_Click(sender As Object, e As EventArgs) Handles Label273.Click
        Panel16.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the import of students from an Excel file (Form35, which fills and opens Form36).
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Form35.ShowDialog()
    End Sub

    ''' <summary>
    ''' A click on one hour of the teacher's week turns it between open (Bos) and closed (Dolu), with
    ''' the image and ToolTipText that "Tumu Dolu" and "Tumu Bos" give the whole week.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Dim Hucre As DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        If (Hucre.ToolTipText = "Bos") Then
            Hucre.Value = My.Resources.Dolu20
            Hucre.ToolTipText = "Dolu"
        Else
            Hucre.Value = My.Resources.Bos20
            Hucre.ToolTipText = "Bos"
        End If
    End Sub

    ''' <summary>
    ''' As on Form1's week grids: the hour (weekday hours for columns 0 to 4, weekend hours for 5 and
    ''' 6) and the day of the cell under the mouse are marked, and the cell is selected.
    ''' </summary>
    Private Sub DataGridView1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseMove
        Dim HTInfo As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        Dim Sat As Integer = HTInfo.RowIndex
        Dim Sut As Integer = HTInfo.ColumnIndex
        If Sat < 0 Or Sut < 0 Then Exit Sub

        DataGridView1_MouseLeave(DataGridView1, EventArgs.Empty)
        If Sut < 5 Then
            HficiLabel(Sat).BackColor = Color.Maroon
            HficiLabel(Sat).ForeColor = Color.White
        Else
            HfsonuLabel(Sat).BackColor = Color.Maroon
            HfsonuLabel(Sat).ForeColor = Color.White
        End If
        Gunlabel(Sut).BackColor = Color.Maroon
        Gunlabel(Sut).ForeColor = Color.White
        DataGridView1.Rows(Sat).Cells(Sut).Selected = True
        OncekiSat = Sat
        OncekiSut = Sut
    End Sub

    ''' <summary>
    ''' Leaving the grid clears the marks of the last cell (back to the labels' own colours) and its
    ''' selection.
    ''' </summary>
    Private Sub DataGridView1_MouseLeave(sender As Object, e As EventArgs) Handles DataGridView1.MouseLeave
        If OncekiSut < 5 Then
            HficiLabel(OncekiSat).BackColor = Color.Empty
            HficiLabel(OncekiSat).ForeColor = Color.Empty
        Else
            HfsonuLabel(OncekiSat).BackColor = Color.Empty
            HfsonuLabel(OncekiSat).ForeColor = Color.Empty
        End If
        Gunlabel(OncekiSut).BackColor = Color.Empty
        Gunlabel(OncekiSut).ForeColor = Color.Empty
        DataGridView1.Rows(OncekiSat).Cells(OncekiSut).Selected = False
        DataGridView1.InvalidateCell(DataGridView1.Rows(OncekiSat).Cells(OncekiSut))
    End Sub

    ''' <summary>
    ''' Entering a tab from its header puts the cursor in its first box, as the saves and Temizle do; a
    ''' click straight into one of its boxes keeps that box. The box is selected once the tab has
    ''' taken the focus, which would otherwise stay on the tab.
    ''' </summary>
    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        If ActiveControl Is TabControl1 Then BeginInvoke(New MethodInvoker(AddressOf TextBox1.Select))
    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        If ActiveControl Is TabControl1 Then BeginInvoke(New MethodInvoker(AddressOf TextBox4.Select))
    End Sub

    ' The fee boxes take the whole part of an amount and the phone box a number: only the digits and
    ' backspace get through, as in Form86's amount box. A click on a fee box selects its amount, so
    ' typing replaces the 0 it starts with.
    Private Sub TextBox7_Click(sender As Object, e As EventArgs) Handles TextBox7.Click
        TextBox7.SelectAll()
    End Sub

    Private Sub TextBox7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub

    Private Sub TextBox8_Click(sender As Object, e As EventArgs) Handles TextBox8.Click
        TextBox8.SelectAll()
    End Sub

    Private Sub TextBox8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub

    Private Sub TextBox9_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub

    Private Sub TextBox27_Click(sender As Object, e As EventArgs) Handles TextBox27.Click
        TextBox27.SelectAll()
    End Sub

    Private Sub TextBox27_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox27.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub

    Private Sub TextBox28_Click(sender As Object, e As EventArgs) Handles TextBox28.Click
        TextBox28.SelectAll()
    End Sub

    Private Sub TextBox28_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub

End Class
