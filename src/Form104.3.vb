' Lets the user tick rows of DGV1 through the check cell in column 0, whose back color marks rows
' that must stay unticked. Clicking a row colored BireBirVar, GrupVar or GrupDolu shows a message
' built from that row's cells and forces the tick off; clicking any other row toggles its tick.
' Label11 ticks every uncolored row, Label12 unticks every row, and selection is cleared on each
' change.
Partial Public Class Form104
    Inherits System.Windows.Forms.Form

    Private Sub DGV1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV1.CellClick
        ' Header clicks report RowIndex -1, so they are ignored here.
        If e.RowIndex < 0 OrElse DGV1.CurrentRow Is Nothing Then Exit Sub
        If DGV1.CurrentRow.Cells(0).Style.BackColor = BireBirVar Then
            ' The date shown is cell 2 shifted by Eklenen days, e.g. a cell 2 date of 1 March with
            ' Eklenen 7 shows 8 March; CDate throws if cell 2 is not a date.
            MsgBox("          " & Trim(DGV1.CurrentRow.Cells(4).Value) & " " & Trim(DGV1.CurrentRow.Cells(5).Value) & " Adli Ogretmenin, Grup Dersini Kopyalamak Istediginiz, " & Format(DateAdd(DateInterval.Day, Eklenen, CDate(Trim(DGV1.CurrentRow.Cells(2).Value))), "Short date") & " Gunu Saat " & Trim(DGV1.CurrentRow.Cells(3).Value) & " Icin Olusturulmus Bir 1-1 Dersi Oldugundan, Grubun Bu Dersini Sonraki Haftaya Kopyalayamazsiniz.", MsgBoxStyle.OkOnly, "Ogretmenin 1-1 Dersi Var")
            DGV1.CurrentRow.Cells(0).Value = False
        ElseIf DGV1.CurrentRow.Cells(0).Style.BackColor = GrupVar Then
            MsgBox("          " & Trim(DGV1.CurrentRow.Cells(4).Value) & " " & Trim(DGV1.CurrentRow.Cells(5).Value) & " Adli Ogretmenin, Grup Dersini Kopyalamak Istediginiz, " & Format(DateAdd(DateInterval.Day, Eklenen, CDate(Trim(DGV1.CurrentRow.Cells(2).Value))), "Short date") & " Gunu Saat " & Trim(DGV1.CurrentRow.Cells(3).Value) & " Icin Olusturulmus Baska Bir Grup Dersi Oldugundan, Grubun Bu Dersini Sonraki Haftaya Kopyalayamazsiniz.", MsgBoxStyle.OkOnly, "Ogretmenin Baska Grup Dersi Var")
            DGV1.CurrentRow.Cells(0).Value = False
        ElseIf DGV1.CurrentRow.Cells(0).Style.BackColor = GrupDolu Then
            ' This case names the group from Label1 instead of the teacher cells 4 and 5.
            MsgBox("          " & Trim(Label1.Text) & " Adli Grubun, " & Format(DateAdd(DateInterval.Day, Eklenen, CDate(Trim(DGV1.CurrentRow.Cells(2).Value))), "Short date") & " Gunu Saat " & Trim(DGV1.CurrentRow.Cells(3).Value) & " Icin Olusturulmus Baska Bir Dersi Oldugundan, Grubun Bu Dersini Sonraki Haftaya Kopyalayamazsiniz.", MsgBoxStyle.OkOnly, "Grubun Baska Bir Dersi Var")
            DGV1.CurrentRow.Cells(0).Value = False
        Else
            ' An unset cell (Nothing) compares equal to False, so the first click ticks it.
            If DGV1.CurrentRow.Cells(0).Value = False Then
                DGV1.CurrentRow.Cells(0).Value = True
            Else
                DGV1.CurrentRow.Cells(0).Value = False
            End If
        End If
    End Sub
    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        If DGV1.Rows.Count = 0 Then Exit Sub
        For i = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(i).Cells(0).Value = False Then
                Select Case DGV1.Rows(i).Cells(0).Style.BackColor
                    ' The empty case leaves blocked rows as they are, so only uncolored rows get
                    ' ticked.
                    Case Is = BireBirVar, GrupVar, GrupDolu
                    Case Else : DGV1.Rows(i).Cells(0).Value = True
                End Select
            End If
        Next
    End Sub
    Private Sub Label12_Click(sender As System.Object, e As System.EventArgs) Handles Label12.Click
        If DGV1.Rows.Count = 0 Then Exit Sub
        For i = 0 To DGV1.Rows.Count - 1
            DGV1.Rows(i).Cells(0).Value = False
        Next
    End Sub
    Private Sub DGV1_SelectionChanged(sender As Object, e As System.EventArgs) Handles DGV1.SelectionChanged
        ' Clearing on every change keeps any row from staying highlighted.
        DGV1.ClearSelection()
    End Sub
End Class
