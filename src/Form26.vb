Public Class Form26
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
    Private Sub Form26_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    ''' <summary>
    ''' Lists the teacher's 1-1 lessons of the week shown in Form1 (Label2 to Label8 hold its seven days).
    ''' </summary>
    Private Sub Form26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        Label11.Text = Trim(Form1.OgrtAdi.Text) & " " & Trim(UCase(Form1.OgrtSoyadi.Text))
        DataGridView1.Rows.Clear()
        Me.DerslerTableAdapter.IkiTarihArasiVerilenDersler(Me.Database3DataSet.Dersler, Trim(Form1.OgrtKodu.Text), CDate(Form1.Label2.Text), CDate(Form1.Label8.Text))
        For Each Ders As DataRow In Me.Database3DataSet.Dersler.Rows
            DataGridView1.Rows.Add(True, Format(Ders("DersTarihi"), "Short date"), Ders("DersNo"), Trim(Ders("DersSaati")), Trim(Ders("OgrenciNo")), Trim(Ders("OgrenciAdi")) & " " & Trim(Ders("OgrenciSoyadi")), Trim(Ders("Konu")), Trim(Ders("DersinSinifi")))
        Next
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Copies each ticked lesson to the same day and hour of the next NumericUpDown1 weeks. A week where the
    ''' student, the teacher or (with CheckBox1) the classroom is busy is left out and listed.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        YazilanSayiyiAl(NumericUpDown1)
        Dim OgrtNo As String = Trim(Form1.OgrtKodu.Text)
        Dim Kopyalanan As Integer = 0
        Dim Atlanan As String = ""
        ' A target hour holding none of the teacher's lessons before copying stays free for every student of
        ' the copied lesson, so the teacher check is made once per target hour.
        Dim OgretmenBos As New Dictionary(Of String, Boolean)

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Dim IlkTarih As Date = CDate(DataGridView1.Rows(i).Cells(1).Value)
                Dim SaatNo As Integer = DataGridView1.Rows(i).Cells(2).Value
                Dim OgrNo As String = Trim(DataGridView1.Rows(i).Cells(4).Value)
                Dim Derslik As String = Trim(DataGridView1.Rows(i).Cells(7).Value)

                ' The source lesson's rows: the lesson itself and its two fee records.
                Me.DerslerTableAdapter.OgrencininDersiniBul(Me.Database3DataSet.Dersler, IlkTarih, OgrNo, SaatNo)
                Dim Ders As DataRow = Me.Database3DataSet.Dersler.Rows(0)
                Dim Borcu As String = Format(0, "#,##0.00")
                Dim OdemeTuru As String = ""
                Me.MuhDersOgrenciTableAdapter.OgretmeneBagliDersBul(Me.Database3DataSet.MuhDersOgrenci, OgrtNo, IlkTarih, SaatNo)
                For Each Satir As DataRow In Me.Database3DataSet.MuhDersOgrenci.Rows
                    If Trim(Satir("OgrenciNo")) = OgrNo Then Borcu = Trim(Satir("Borcu")) : OdemeTuru = Trim(Satir("OdemeTuru"))
                Next
                Dim Alacagi As String = Format(0, "#,##0.00")
                Me.MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Me.Database3DataSet.MuhDersOgretmen, OgrtNo, IlkTarih, SaatNo)
                For Each Satir As DataRow In Me.Database3DataSet.MuhDersOgretmen.Rows
                    If Trim(Satir("OgrenciNo")) = OgrNo Then Alacagi = Trim(Satir("Alacagi"))
                Next

                For j As Integer = 1 To System.Convert.ToInt32(NumericUpDown1.Value)
                    Dim Tarih As Date = CDate(Format(DateAdd(DateInterval.Day, 7 * j, IlkTarih), "Short date"))
                    Dim Anahtar As String = Format(Tarih, "Short date") & "/" & SaatNo
                    Dim Neden As String = ""

                    Form1.OgrenciCakismaBul(Tarih, OgrNo, SaatNo)
                    If Form1.Database3DataSet.Dersler.Rows.Count > 0 Then Neden = "ogrencinin dersi var"
                    Form1.OgrenciCakismaBulGrup(Tarih, OgrNo, SaatNo)
                    If Form1.Database3DataSet.GrupDers.Rows.Count > 0 Then Neden = "ogrencinin grup dersi var"
                    If Not OgretmenBos.ContainsKey(Anahtar) Then
                        Form1.OgretmenCakismaBul(Tarih, OgrtNo, SaatNo)
                        Form1.OgretmenCakismaBulGrup(Tarih, OgrtNo, SaatNo)
                        OgretmenBos(Anahtar) = (Form1.Database3DataSet.Dersler.Rows.Count = 0 And Form1.Database3DataSet.GrupDersOgretmen.Rows.Count = 0)
                    End If
                    If OgretmenBos(Anahtar) = False Then Neden = "ogretmenin dersi var"
                    If CheckBox1.Checked = True And Derslik <> "-" And Derslik <> "" Then
                        If Me.DerslerTableAdapter.DerslikCakismaKontrol(Tarih, SaatNo, Derslik) > 0 Then Neden = Derslik & " dolu"
                    End If

                    If Neden <> "" Then
                        Atlanan = Atlanan & Chr(13) & "- " & Format(Tarih, "Short date") & " " & SaatNo & ". Saat, " & Trim(DataGridView1.Rows(i).Cells(5).Value) & ": " & Neden
                    Else
                        Me.DerslerTableAdapter.Insert(Tarih, OgrNo, OgrtNo, Trim(Ders("OgrenciAdi")), Trim(Ders("OgrenciSoyadi")), Trim(Ders("OgretmenAdi")), Trim(Ders("OgretmenSoyadi")), Trim(Ders("Konu")), SaatNo, Trim(Ders("DersSaati")), Trim(Ders("OgrencininSinifi")), Trim(Ders("DersinSinifi")), "GELDI", Trim(Ders("DersinAdi")))
                        Me.MuhDersOgrenciTableAdapter.Insert(OgrNo, OgrtNo, Trim(Ders("OgretmenAdi")), Trim(Ders("OgretmenSoyadi")), Tarih, SaatNo, Trim(Ders("Konu")), Borcu, "GELDI", Trim(Ders("DersinAdi")), OdemeTuru)
                        Me.MuhDersOgretmenTableAdapter.Insert(OgrNo, OgrtNo, Trim(Ders("OgrenciAdi")), Trim(Ders("OgrenciSoyadi")), Tarih, SaatNo, Trim(Ders("Konu")), Alacagi, "GELDI", Trim(Ders("OgrencininSinifi")))
                        Me.OgrencilerTableAdapter.QueryOgrenciyeDersEkle(OgrNo)
                        Me.OgretmenlerTableAdapter.QueryOgretmeneDersEkle(OgrtNo)
                        Kopyalanan = Kopyalanan + 1
                    End If
                Next
            End If
        Next

        If Atlanan = "" Then
            MsgBox("          " & Kopyalanan & " Ders Basariyla Kopyalanmistir.", , "Kopyalama Tamamlandi")
        Else
            MsgBox("          " & Kopyalanan & " Ders Kopyalanmistir. Asagidaki Dersler Uygun Olmadigi Icin Kopyalanmamistir:" & Atlanan, , "Kopyalanmayan Dersler Var")
        End If
        Form1.SecilenOgretmeniTabloyaDoldur()
        Close() : Me.Dispose()
    End Sub
End Class
