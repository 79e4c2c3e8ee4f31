Public Class Form42
    Dim NewPoint As New Point
    Dim X, Y As Integer
    Public Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Form42_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub Form42_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        Giydir()
        Me.Icon = My.Resources.MLogo
        DataGridView1.Rows.Clear()
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter, Label6.MouseEnter
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave, Label6.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Adds a student to the report list once, in the column order Form43 reads: class, name, surname, number.
    ''' </summary>
    Public Function OgrenciEkle(ByVal Satir As DataGridViewRow)
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If Trim(DataGridView1.Rows(i).Cells(3).Value) = Trim(Satir.Cells(0).Value) Then Return 1
        Next
        DataGridView1.Rows.Add(Trim(Satir.Cells(3).Value), Trim(Satir.Cells(1).Value), Trim(Satir.Cells(2).Value), Trim(Satir.Cells(0).Value))
        Return 1
    End Function
    Private Sub OgrencilerDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellDoubleClick
        If OgrencilerDataGridView.CurrentRow Is Nothing OrElse e.RowIndex < 0 Then Exit Sub
        OgrenciEkle(OgrencilerDataGridView.CurrentRow)
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        For Each Satir As DataGridViewRow In OgrencilerDataGridView.Rows
            OgrenciEkle(Satir)
        Next
    End Sub
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 Then DataGridView1.Rows.RemoveAt(e.RowIndex)
    End Sub
    ''' <summary>
    ''' Opens the parent report preview, which pages through DataGridView1 with these counters.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Lutfen Raporu Alinacak Ogrencileri Seciniz.", , "Ogrenci Secilmemis")
            Exit Sub
        End If
        If DateTimePicker1.Value.Date > DateTimePicker2.Value.Date Then
            MsgBox("          Baslangic Tarihi Bitis Tarihinden Sonra Olamaz.", , "Tarihleri Duzeltin")
            Exit Sub
        End If
        Form43.OgrenciSayimiz = DataGridView1.Rows.Count
        Form43.SayfaNo = 1
        Form43.TumsayfaNo = 1
        Form43.BuyukDongu = 0
        Form43.SiraTut = 0
        Form43.ShowDialog()
    End Sub
End Class
