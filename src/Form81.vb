Public Class Form81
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
    Private Sub Form81_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub Form81_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ListBox1.Items.Clear()
        Label12.Text = ""
        TextBox1.Select()
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then RaporSorgula()
    End Sub
    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click
        RaporSorgula()
    End Sub
    ''' <summary>
    ''' Asks the SMS provider for the delivery report of the SMS SORGULAMA NO shown after a send, with the
    ''' credentials and request form that Form73 uses for the credit query.
    ''' </summary>
    Public Function RaporSorgula()
        If Trim(TextBox1.Text) = "" Or Not IsNumeric(Trim(TextBox1.Text)) Then
            MsgBox("          Lutfen Gonderim Sonrasinda Size Verilen Sms Sorgulama Numarasini Giriniz.", vbOKOnly, "Sorgulama No Girilmemis")
            TextBox1.Select()
            Return 1
        End If
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Gonderim Raporu Sorgulanamadi.", vbOKOnly, "Internet Baglantisi Yok")
            Return 1
        End If
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        Dim kadi As String = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Dim sifre As String = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        If kadi = "kadiilkgiris" And sifre = "sifreilkgiris" Then
            MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", vbOKOnly, "Kullanici Bilgileri Girilmemis")
            Return 1
        End If

        Dim MyHTTP As Object
        MyHTTP = CreateObject("MSXML2.ServerXMLHTTP")
        MyHTTP.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/report/detail", False)
        MyHTTP.setRequestHeader("Content-Type", "application/json")
        MyHTTP.send("{""api_id"":""" & kadi & """,""api_key"":""" & sifre & """,""id"":" & Trim(TextBox1.Text) & "}")
        Dim gelencevab As String = MyHTTP.ResponseText

        ListBox1.Items.Clear()
        ' As the send screens read the answer: "status":"success" with no spaces means the query went through.
        Dim durum As String = ""
        If gelencevab.IndexOf("status") >= 0 And gelencevab.Length >= gelencevab.IndexOf("status") + 14 Then
            durum = gelencevab.Substring(gelencevab.IndexOf("status") + 9, 5)
        End If
        If durum <> "succe" Then
            Label12.Text = "Sorgulama Basarisiz"
            Label12.ForeColor = Color.Red
            MsgBox("          Gonderim Raporu Alinamadi. Servis Saglayicinizin Cevabi: " & gelencevab, vbOKOnly, "Hata Olustu")
            Return 1
        End If
        Label12.Text = "Sorgulama Basarili"
        Label12.ForeColor = Color.Green
        ' Each numbered record of the report comes as one {...} group; each is listed on its own line.
        For Each Parca As String In gelencevab.Split(New String() {"},{", "[{", "}]"}, StringSplitOptions.RemoveEmptyEntries)
            If Parca.IndexOf("""phone"":") >= 0 Then
                ListBox1.Items.Add(Replace(Replace(Parca, """", ""), ",", "   "))
            End If
        Next
        Return 1
    End Function
End Class
