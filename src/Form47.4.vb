' Two label clicks open modal dialogs: one hands Form55 the trimmed student number from Label16,
' the other hands Form118 the selected payment row's recipient, date and total.
Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    Private Sub Label66_Click(sender As Object, e As EventArgs) Handles Label66.Click
        Form55.OGRNO = Trim(Label16.Text)
        Form55.ShowDialog()
    End Sub

    Private Sub Label67_Click(sender As Object, e As EventArgs) Handles Label67.Click
        ' Users other than "Yonetici" need permission 26; an empty YetkilerDataGridView after
        ' YetkiBul means it is missing, so the handler stops.
        If Trim(Form5.Kullanici) <> "Yonetici" Then Form5.YetkiBul(26) : If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        ' With no rows, CurrentRow would be Nothing.
        If MuhOgrenciOdemeDataGridView.Rows.Count = 0 Then Exit Sub
        Form118.kime = MuhOgrenciOdemeDataGridView.CurrentRow.Cells(3).Value
        Form118.tarih = MuhOgrenciOdemeDataGridView.CurrentRow.Cells(0).Value
        ' Quantity is always "1", so the row total is the full amount.
        Form118.miktar = "1"
        Form118.geneltoplam = MuhOgrenciOdemeDataGridView.CurrentRow.Cells(1).Value
        Form118.ozelaciklama = ""

        Form118.ShowDialog()
    End Sub

End Class
