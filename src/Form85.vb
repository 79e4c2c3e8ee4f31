Public Class Form85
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
    Private Sub Form85_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub Form85_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        Me.OgretmenlerBindingSource.RemoveFilter()
        Giydir()
        Me.Icon = My.Resources.MLogo
        Me.OgretmenlerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        Me.OgretmenlerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub
    ''' <summary>
    ''' Narrows the list to the teachers whose surname starts with the typed text.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Trim(TextBox1.Text) = "" Then
            Me.OgretmenlerBindingSource.RemoveFilter()
        Else
            Me.OgretmenlerBindingSource.Filter = "Soyadi LIKE '" & Replace(StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase), "'", "''") & "%'"
        End If
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            OgretmenSec()
        End If
    End Sub
    Private Sub OgretmenlerDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        OgretmenSec()
    End Sub
    Private Sub Label6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click
        OgretmenSec()
    End Sub
    ''' <summary>
    ''' Hands the current teacher on to the form named by Label2 ("form1": the lesson writing screen).
    ''' </summary>
    Public Function OgretmenSec()
        If OgretmenlerDataGridView.Rows.Count = 0 Or OgretmenlerDataGridView.CurrentRow Is Nothing Then
            Return 1
        End If
        If Trim(Label2.Text) = "form1" Then
            Form1.Panel8.Visible = True
            Form1iDoldur()
        End If
        Close() : Me.Dispose()
        Return 1
    End Function
    Public Function Form1iDoldur()
        Dim OgretmenNo As String = Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value)
        Form1.OgrtKodu.Text = OgretmenNo
        Form1.OgrtAdi.Text = Trim(OgretmenlerDataGridView.CurrentRow.Cells(1).Value)
        Form1.OgrtSoyadi.Text = Trim(OgretmenlerDataGridView.CurrentRow.Cells(2).Value)
        Form1.ComboBox1.Items.Clear()
        Form1.ComboBox1.Items.Add(Trim(OgretmenlerDataGridView.CurrentRow.Cells(3).Value))
        Form1.ComboBox1.SelectedIndex = 0

        ' The teacher's 1-1 fees: what the student pays (KurumaGelen) and what the teacher gets.
        Me.MuhOgretmenUcretleriTableAdapter.FillBy(Me.Database3DataSet.MuhOgretmenUcretleri, OgretmenNo)
        If Me.Database3DataSet.MuhOgretmenUcretleri.Rows.Count > 0 Then
            Form1.OgrtKurumaGelen.Text = Trim(Me.Database3DataSet.MuhOgretmenUcretleri.Rows(0)("KurumaGelen"))
            Form1.OgrtOgretmeneVerilecek.Text = Trim(Me.Database3DataSet.MuhOgretmenUcretleri.Rows(0)("OgretmeneVerilecek"))
        Else
            Form1.OgrtKurumaGelen.Text = Format(0, "#,##0.00")
            Form1.OgrtOgretmeneVerilecek.Text = Format(0, "#,##0.00")
        End If

        Form1.SecilenOgretmeniTabloyaDoldur()
        Return 1
    End Function
End Class
