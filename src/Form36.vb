Public Class Form36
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
    Private Sub Form36_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub Form36_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        Label9.Text = DataGridView1.Rows.Count & " Ogrenci"
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter, Label6.MouseEnter
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave, Label6.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Checks the rows read by Form35. Rows lacking a field the student record needs go to Form37 as messages;
    ''' student numbers already registered, or repeated in the file, go to Form38.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim Mesajlar As New List(Of String)
        Form38.DataGridView1.Rows.Clear()
        Dim Gorulen As New List(Of String)
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim SatirNo As String = Trim(DataGridView1.Rows(i).Cells(0).Value)
            Dim OgrNo As String = Trim(DataGridView1.Rows(i).Cells(1).Value)
            If Trim(DataGridView1.Rows(i).Cells(2).Value) = "" Then Mesajlar.Add("- Excel " & SatirNo & ". Satirdaki Ogrencinin Adi Yok.")
            If Trim(DataGridView1.Rows(i).Cells(3).Value) = "" Then Mesajlar.Add("- Excel " & SatirNo & ". Satirdaki Ogrencinin Soyadi Yok.")
            If Trim(DataGridView1.Rows(i).Cells(4).Value) = "" Then Mesajlar.Add("- Excel " & SatirNo & ". Satirdaki Ogrencinin Sinifi Yok.")
            Me.OgrencilerTableAdapter.FillBy(Me.Database3DataSet.Ogrenciler, OgrNo)
            If Me.Database3DataSet.Ogrenciler.Rows.Count > 0 Or Gorulen.Contains(OgrNo) Then
                Form38.DataGridView1.Rows.Add(SatirNo, OgrNo, Trim(DataGridView1.Rows(i).Cells(2).Value), Trim(DataGridView1.Rows(i).Cells(3).Value))
            End If
            Gorulen.Add(OgrNo)
        Next

        If Mesajlar.Count = 0 And Form38.DataGridView1.Rows.Count = 0 Then
            Label8.Text = "Kontrol Edildi - Uygun"
            Label8.ForeColor = Color.Green
            Exit Sub
        End If
        Label8.Text = "Kontrol Edildi - Hatali"
        Label8.ForeColor = Color.Red
        If Mesajlar.Count > 0 Then
            Form37.ListBox1.Items.Clear()
            For Each Mesaj As String In Mesajlar
                Form37.ListBox1.Items.Add(Mesaj)
            Next
            Form37.ShowDialog()
        Else
            Form38.Label2.Text = "          Yukaridaki ogrenci numaralari sistemde kayitlidir veya Excel dosyasinda birden fazla kez yazilmistir. Lutfen Excel dosyanizi duzeltip tekrar deneyiniz."
            Form38.DgvBoyut()
            Form38.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Saves the checked rows as new students, with the open lesson hours, the detail record (born today, as Form6's untouched date gives) and the E-Ozel row the E-Ozel export (Form117) reads.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If Label8.Text <> "Kontrol Edildi - Uygun" Then
            MsgBox("          Lutfen Once 'Kontrol Et' Butonuna Basarak Bilgileri Kontrol Ediniz.", , "Kontrol Edilmedi")
            Exit Sub
        End If
        Dim Acik(139) As String
        For k As Integer = 0 To 139
            Acik(k) = "a"
        Next
        Dim Dun As Date = DateAdd(DateInterval.Day, -1, Today.Date)
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim c(22) As String
            For k As Integer = 0 To 22
                c(k) = Trim(DataGridView1.Rows(i).Cells(k).Value)
            Next
            Dim Adi As String = StrConv(LCase(c(2)), VbStrConv.ProperCase)
            Dim Soyadi As String = UCase(c(3))
            Me.OgrencilerTableAdapter.Insert(c(1), Adi, Soyadi, c(4), 0, Dun, Dun, 0, 0, "", c(5), Today.Date, 0)
            Me.MuhOgrenciDetayTableAdapter.Insert(c(1), Adi, Soyadi, c(4), Today.Date, c(7), c(8), c(13), c(17), c(18), c(22), c(6), c(14), c(15), c(16), c(20), c(19), c(21), c(9), c(10), c(11), c(12), "")
            Me.DersKapatmaOgrTableAdapter.Insert(c(1), Acik(0), Acik(1), Acik(2), Acik(3), Acik(4), Acik(5), Acik(6), Acik(7), Acik(8), Acik(9), Acik(10), Acik(11), Acik(12), Acik(13), Acik(14), Acik(15), Acik(16), Acik(17), Acik(18), Acik(19), Acik(20), Acik(21), Acik(22), Acik(23), Acik(24), Acik(25), Acik(26), Acik(27), Acik(28), Acik(29), Acik(30), Acik(31), Acik(32), Acik(33), Acik(34), Acik(35), Acik(36), Acik(37), Acik(38), Acik(39), Acik(40), Acik(41), Acik(42), Acik(43), Acik(44), Acik(45), Acik(46), Acik(47), Acik(48), Acik(49), Acik(50), Acik(51), Acik(52), Acik(53), Acik(54), Acik(55), Acik(56), Acik(57), Acik(58), Acik(59), Acik(60), Acik(61), Acik(62), Acik(63), Acik(64), Acik(65), Acik(66), Acik(67), Acik(68), Acik(69), Acik(70), Acik(71), Acik(72), Acik(73), Acik(74), Acik(75), Acik(76), Acik(77), Acik(78), Acik(79), Acik(80), Acik(81), Acik(82), Acik(83), Acik(84), Acik(85), Acik(86), Acik(87), Acik(88), Acik(89), Acik(90), Acik(91), Acik(92), Acik(93), Acik(94), Acik(95), Acik(96), Acik(97), Acik(98), Acik(99), Acik(100), Acik(101), Acik(102), Acik(103), Acik(104), Acik(105), Acik(106), Acik(107), Acik(108), Acik(109), Acik(110), Acik(111), Acik(112), Acik(113), Acik(114), Acik(115), Acik(116), Acik(117), Acik(118), Acik(119), Acik(120), Acik(121), Acik(122), Acik(123), Acik(124), Acik(125), Acik(126), Acik(127), Acik(128), Acik(129), Acik(130), Acik(131), Acik(132), Acik(133), Acik(134), Acik(135), Acik(136), Acik(137), Acik(138), Acik(139))
            Me.EOzelTableAdapter.Insert(c(1), "", "", "", "", "", "", "", "", "", "", "", "")
        Next
        MsgBox("          " & DataGridView1.Rows.Count & " Ogrenci Basariyla Kaydedilmistir.", , "Kayit Basarili")
        Close() : Me.Dispose()
    End Sub
End Class
