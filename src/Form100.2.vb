Partial Public Class Form100

    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Width - 40
        Soru.Top = 6
        Soru.Left = Width - 57
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown, Baslik_Sol.MouseDown, Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove, Baslik_Sol.MouseMove, Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Loads the group lesson named by DersKodumuz: its date, hour, lesson, teacher, group and
    ''' topic into the labels that Form39 reads when it adds a student, and the students already
    ''' in the lesson, with what each pays, into DataGridView3.
    ''' </summary>
    Private Sub Form100_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        Dim Kod As String = Trim(DersKodumuz)

        Me.GrupDersTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.GrupDers, Date.MinValue, Date.MaxValue)
        GrupDersBindingSource.Filter = "DersKodu = '" & Replace(Kod, "'", "''") & "'"

        DataGridView3.Rows.Clear()
        Dim Toplam As Decimal = 0
        If GrupDersBindingSource.Count > 0 Then
            Dim Ders As Database3DataSet.GrupDersRow = CType(GrupDersBindingSource(0), DataRowView).Row
            Label16.Text = Format(Ders.Tarih, "Short date")
            Label17.Text = Trim(Ders.Saat)
            Label14.Text = Trim(Ders.DersAdi)
            Label4.Text = Trim(Ders.OgretmenNo)
            Label1.Text = Trim(Ders.OgretmenAdi)
            Label2.Text = Trim(Ders.OgretmenSoyadi)
            Label15.Text = Trim(Ders.OgretmenAdi) & " " & Trim(Ders.OgretmenSoyadi)
            Label214.Text = Trim(Ders.GrupAdi)
            Label18.Text = Trim(Ders.GrupKodu)
            TextBox25.Text = Trim(Ders.Konu)
            IlkKonu = Trim(Ders.Konu)

            ' The teacher's fee for this lesson stands in the group's teacher rows of that day.
            Me.GrupDersOgretmenTableAdapter.IkiTarihArasiGrupDersleri(Me.Database3DataSet.GrupDersOgretmen, Ders.Tarih, Ders.Tarih, Trim(Ders.GrupKodu))
            For Each Ogretmen As Database3DataSet.GrupDersOgretmenRow In Me.Database3DataSet.GrupDersOgretmen.Rows
                If Trim(Ogretmen.DersKodu) = Kod Then IlkUcret = CDec(Trim(Ogretmen.Alacagi))
            Next
            TextBox1.Text = Format(IlkUcret, "#,##0.00")

            Dim Sira As Integer
            For Sira = 0 To GrupDersBindingSource.Count - 1
                Dim Satir As Database3DataSet.GrupDersRow = CType(GrupDersBindingSource(Sira), DataRowView).Row
                ' What the student pays for this lesson stands in the student's own row of it.
                Dim Ucret As String = ""
                Me.GrupDersOgrenciTableAdapter.OgrenciBul(Me.Database3DataSet.GrupDersOgrenci, Trim(Satir.OgrenciNo))
                For Each Ogrenci As Database3DataSet.GrupDersOgrenciRow In Me.Database3DataSet.GrupDersOgrenci.Rows
                    If Trim(Ogrenci.DersKodu) = Kod Then Ucret = Trim(Ogrenci.Borcu)
                Next
                DataGridView3.Rows.Add(Trim(Satir.OgrenciNo), Trim(Satir.OgrenciAdi), Trim(Satir.OgrenciSoyadi), Trim(Satir.Yoklama), Ucret)
                If Ucret <> "" Then Toplam = Toplam + CDec(Ucret)
            Next
        End If
        Label221.Text = "Derse Kayitli Ogrenci Sayisi : " & DataGridView3.Rows.Count
        Label22.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(Toplam, "#,##0.00") & Chr(32) & "₺"
    End Sub

    ''' <summary>
    ''' Opens Form39 in its mode "3", which adds the chosen student to this lesson from the labels above and
    ''' DataGridView3, as Form1 opens it for its own mode; SAT and SUT give it the lesson's hour row and day column
    ''' (from Monday), where it reads the student's closed hours.
    ''' </summary>
    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click
        Form39.SAT.Text = Val(Label19.Text) - 1
        Form39.SUT.Text = Weekday(CDate(Label16.Text), FirstDayOfWeek.Monday) - 1
        Form39.Label2.Text = "3"
        Form39.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves a topic (TextBox25) or teacher fee (TextBox1) that differs from the one loaded: the topic to the
    ''' lesson's student, student fee and teacher rows, the fee to its teacher row.
    ''' </summary>
    Private Sub Label26_Click(sender As Object, e As EventArgs) Handles Label26.Click
        If Not IsNumeric(Trim(TextBox1.Text)) Then
            MsgBox("          Ogretmen Ucretini Rakam Olarak Giriniz.", , "Ucret Hatali.!")
            TextBox1.Select()
            Exit Sub
        End If
        Dim Kod As String = Trim(DersKodumuz)
        Dim Konu As String = Trim(TextBox25.Text)
        Dim Ucret As Decimal = CDec(Trim(TextBox1.Text))
        If Konu = IlkKonu And Ucret = IlkUcret Then Exit Sub

        If Konu <> IlkKonu Then
            Me.GrupDersTableAdapter.KonuGuncelle(Konu, Kod)
            Me.GrupDersOgrenciTableAdapter.KonuGuncelle(Konu, Kod)
        End If
        Me.GrupDersOgretmenTableAdapter.KonuAlacakGuncelle(Konu, Format(Ucret, "#,##0.00"), Kod)
        IlkKonu = Konu
        IlkUcret = Ucret
        MsgBox("          Dersin Konusu ve Ogretmen Ucreti Kaydedildi.", , "Kayit Basarili")
    End Sub

End Class
