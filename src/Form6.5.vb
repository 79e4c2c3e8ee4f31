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

End Class
