Public Class Form62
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
    Private Sub Form62_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub Form62_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        Label11.Text = Trim(Form3.bAdi.Text) & " " & Trim(UCase(Form3.bSoyadi.Text)) & " - " & Format(Form1.SeciliTarih, "Short date") & " / " & Trim(Form3.derssaati.Text)
        TextBox1.Text = Trim(Form3.OgrencidenAlincak.Text)
        TextBox2.Text = Trim(Form3.OgretmeneVerilcek.Text)
        TextBox1.Select()
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Muh1: each student of the lesson owes the student fee and the teacher earns the teacher fee for each student.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If Not IsNumeric(Trim(TextBox1.Text)) Or Not IsNumeric(Trim(TextBox2.Text)) Then
            MsgBox("          Ders Ucretlerini Rakam Olarak Giriniz.", , "Ucret Hatali.!")
            TextBox1.Select()
            Exit Sub
        End If
        Dim OgrenciUcreti As String = Format(CDec(Trim(TextBox1.Text)), "#,##0.00")
        Dim OgretmenUcreti As String = Format(CDec(Trim(TextBox2.Text)), "#,##0.00")

        ' Form3's grid lists the lesson's students; column 2 is the student number.
        For i As Integer = 0 To Form3.Dgv.Rows.Count - 1
            Dim OgrNo As String = Trim(Form3.Dgv.Rows(i).Cells(2).Value)
            If OgrNo <> "" Then
                Me.MuhDersOgrenciTableAdapter.BorcGuncelleme(OgrenciUcreti, Form1.SeciliTarih, OgrNo, Trim(Form3.bKodu.Text), Form1.SeciliSaatNo)
                Me.MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(OgretmenUcreti, Form1.SeciliTarih, OgrNo, Trim(Form3.bKodu.Text), Form1.SeciliSaatNo)
            End If
        Next

        Form3.OgrencidenAlincak.Text = OgrenciUcreti
        Form3.OgretmeneVerilcek.Text = OgretmenUcreti
        MsgBox("          Dersin Ucret Bilgileri Basariyla Guncellenmistir.", , "Guncelleme Basarili")
        Close() : Me.Dispose()
    End Sub
End Class
