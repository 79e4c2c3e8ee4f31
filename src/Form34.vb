Public Class Form34
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Lays out the drawn title bar and footer from the current form size.
    ''' </summary>
    Function Giydir()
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
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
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
    Private Sub Cerceve_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form34_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        Basligimiz.Text = Label18.Text
        TextBox1.Select()
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub
    ''' <summary>
    ''' Writes the edited record back under the same record id (Label1): the old row is deleted and the
    ''' new values inserted. Label4 tells which list it came from, "Gelir" (Form86) or "Gider" (Form77),
    ''' and that list is reloaded afterwards.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        If Trim(TextBox1.Text) = "" Then MsgBox("          Tutari Girmemissiniz.", , "Tutar Girilmemis.") : TextBox1.Select() : Exit Sub
        If Trim(TextBox2.Text) = "" Then MsgBox("          Aciklamayi Girmemissiniz.", , "Aciklama Girilmemis") : TextBox2.Select() : Exit Sub
        Dim Tutar As Decimal = Math.Round(Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100, 2)
        If MsgBox("          Kayit asagidaki bilgilerle guncellenecek. Devam etmek istiyor musunuz?" & vbCr & vbCr & "TUTAR: " & Format(Tutar, "#,##0.00") & " ₺" & vbCr & "KALEM : " & Trim(ComboBox2.Text) & vbCr & "ACIKLAMA: " & Trim(TextBox2.Text) & vbCr, vbYesNo, "Guncelleme Onayi") = vbNo Then Exit Sub
        If Trim(Label4.Text) = "Gelir" Then
            Dim k As String
            ' The same spelling Form86 stores and compares.
            If RadioButton4.Checked = True Then k = "NAKIT" Else k = "K.KARTI"
            DigerGelirlerTableAdapter.GelirSil(Trim(Label1.Text))
            DigerGelirlerTableAdapter.Insert(CDate(Format(DateTimePicker1.Text, "Short date")), Format(Tutar, "#,##0.00"), Trim(TextBox2.Text), Trim(k), Trim(ComboBox2.Text), Trim(Label1.Text))
            Form86.EskileriDoldur()
        Else
            DigerGiderlerTableAdapter.GiderSil(Trim(Label1.Text))
            DigerGiderlerTableAdapter.GiderEkle(Trim(Label1.Text), Trim(ComboBox2.Text), Trim(TextBox2.Text), CDate(Format(DateTimePicker1.Text, "Short date")), Format(Tutar, "#,##0.00"))
            Form77.EskileriDoldur()
        End If
        MsgBox("          Kayit Basariyla Guncellenmistir.", , "Guncelleme Basarili")
        Close() : Me.Dispose()
    End Sub
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Close() : Me.Dispose()
    End Sub
End Class
