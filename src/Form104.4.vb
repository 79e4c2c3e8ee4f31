Partial Public Class Form104
    Inherits System.Windows.Forms.Form

    Private Sub Label13_Click(sender As Object, e As EventArgs)
        If Eklenen = 7 Then Exit Sub
        Eklenen -= 7
        Dim A As Date = DateAdd(DateInterval.Day, Eklenen, Kaynak_Bas)
        Dim Z As Date = DateAdd(DateInterval.Day, Eklenen, Kaynak_Bit)
        Label5.Text = A & " - " & Z
        ' A start later than the current end moves the end along, so start goes first and the end
        ' is set after it.
        MonthCalendar1.SelectionStart = A
        MonthCalendar1.SelectionEnd = Z
        Ogretmen_Grup_Cakisma_Bak()
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs)
        Eklenen += 7
        ' CDate parses Form102's label text using the current culture, so those labels must hold
        ' dates in that format.
        Dim A As String = DateAdd(DateInterval.Day, Eklenen, CDate(Form102.Label69.Text))
        Dim Z As String = DateAdd(DateInterval.Day, Eklenen, CDate(Form102.Label77.Text))
        Label5.Text = A & " - " & Z
        MonthCalendar1.SelectionStart = CDate(A)
        MonthCalendar1.SelectionEnd = CDate(Z)
        Ogretmen_Grup_Cakisma_Bak()
    End Sub
End Class
