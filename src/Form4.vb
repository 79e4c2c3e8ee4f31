Public Class Form4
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
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        ' The list starts with the lessons of the last seven days.
        DateTimePicker1.Text = DateAdd(DateInterval.Day, -7, Today.Date)
        DateTimePicker2.Text = Today.Date
        DataGridView1.Columns(8).Visible = False
        DataGridView1.Columns(9).Visible = False
        DataGridView1.MultiSelect = True
    End Sub
    Function Deger(ByVal Satir As DataRow, ByVal Sutun As String) As String
        If IsDBNull(Satir.Item(Sutun)) Then Return ""
        Return Trim(CStr(Satir.Item(Sutun)))
    End Function
    ''' <summary>
    ''' Lists the lessons held between the two dates (none after today): the 1-1 lessons from Dersler,
    ''' or one row per student of each group lesson from GrupDersOgrenci, with their attendance.
    ''' </summary>
    Public Function DersleriListele()
        Dim Ilk As Date = CDate(Format(DateTimePicker1.Text, "Short date"))
        Dim Son As Date = CDate(Format(DateTimePicker2.Text, "Short date"))
        If Son > Today.Date Then Son = Today.Date
        DataGridView1.Rows.Clear()
        If RadioButton1.Checked = True Then
            DerslerTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.Dersler, Ilk, Son)
            For Each Satir As DataRow In Me.Database3DataSet.Dersler.Rows
                DataGridView1.Rows.Add(Format(CDate(Satir.Item("DersTarihi")), "Short date"), Deger(Satir, "DersSaati"), Deger(Satir, "DersinAdi"), Deger(Satir, "OgrenciNo"), Deger(Satir, "OgrenciAdi") & " " & Deger(Satir, "OgrenciSoyadi"), Deger(Satir, "OgretmenNo"), Deger(Satir, "OgretmenAdi") & " " & Deger(Satir, "OgretmenSoyadi"), Deger(Satir, "Yoklama"), Satir.Item("DersNo"), "")
            Next
        Else
            GrupDersOgrenciTableAdapter.IkiTarihArasiGrupOgrencileri(Me.Database3DataSet.GrupDersOgrenci, Ilk, Son)
            For Each Satir As DataRow In Me.Database3DataSet.GrupDersOgrenci.Rows
                DataGridView1.Rows.Add(Format(CDate(Satir.Item("Tarih")), "Short date"), Deger(Satir, "Saat"), Deger(Satir, "DersAdi") & " (" & Deger(Satir, "GrupAdi") & ")", Deger(Satir, "OgrenciNo"), Deger(Satir, "Adi") & " " & Deger(Satir, "Soyadi"), Deger(Satir, "OgretmenNo"), Deger(Satir, "OgretmenAd") & " " & Deger(Satir, "OgretmenSoyad"), Deger(Satir, "Yoklama"), Satir.Item("DersNo"), Deger(Satir, "DersKodu"))
            Next
        End If
        Label10.Text = DataGridView1.Rows.Count & " Ders Listelendi."
        Return 1
    End Function
    ''' <summary>
    ''' Writes GELDI or GELMEDI for the selected rows: for a 1-1 lesson into Dersler, MuhDersOgrenci
    ''' (what the student is charged for) and MuhDersOgretmen (what the teacher is paid for), for a
    ''' group lesson into the student's GrupDersOgrenci row and GrupDers row (which the absence list reads).
    ''' </summary>
    Public Function YoklamaYaz(ByVal Yoklama As String)
        If DataGridView1.SelectedRows.Count = 0 Then MsgBox("          Yoklamasini Gireceginiz Dersleri Listeden Seciniz.", , "Ders Secilmemis") : Return 0
        For Each Satir As DataGridViewRow In DataGridView1.SelectedRows
            If Trim(CStr(Satir.Cells(9).Value)) = "" Then
                Dim Tarih As Date = CDate(Satir.Cells(0).Value)
                Dim OgrenciNo As String = Trim(CStr(Satir.Cells(3).Value))
                Dim OgretmenNo As String = Trim(CStr(Satir.Cells(5).Value))
                Dim DersNo As Integer = CInt(Satir.Cells(8).Value)
                DerslerTableAdapter.YoklamaGuncelle(Yoklama, Tarih, OgrenciNo, OgretmenNo, DersNo)
                MuhDersOgrenciTableAdapter.YoklamaGuncelle(Yoklama, Tarih, OgrenciNo, OgretmenNo, DersNo)
                MuhDersOgretmenTableAdapter.YoklamaGuncelle(Yoklama, Tarih, OgrenciNo, OgretmenNo, DersNo)
            Else
                GrupDersOgrenciTableAdapter.YoklamaGuncelle(Yoklama, Trim(CStr(Satir.Cells(9).Value)), Trim(CStr(Satir.Cells(3).Value)))
                GrupDersTableAdapter.YoklamaGuncelle(Yoklama, Trim(CStr(Satir.Cells(9).Value)), Trim(CStr(Satir.Cells(3).Value)))
            End If
            Satir.Cells(7).Value = Yoklama
        Next
        Label10.Text = DataGridView1.SelectedRows.Count & " Dersin Yoklamasi " & Yoklama & " Olarak Kaydedildi."
        Return 1
    End Function
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        DersleriListele()
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        YoklamaYaz("GELDI")
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        YoklamaYaz("GELMEDI")
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Form119.ShowDialog()
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Form87.ShowDialog()
    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Form82.ShowDialog()
    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Form51.ShowDialog()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter, Label5.MouseEnter, Label6.MouseEnter, Label7.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave, Label5.MouseLeave, Label6.MouseLeave, Label7.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
