' Lists one student's lessons in a tick-box grid and deletes the ticked one-to-one lessons from
' the lesson and accounting tables. On load, lookup tables are filled, helper columns are hidden,
' and ListeDoldur copies the student's rows from the bound DerslerDataGridView into DataGridView1.
' CheckBox3, the grid click handler and Label13 share the tick count in SecilenMiktar; IslemYap
' gates CheckBox3's handler while code changes the box itself. Label6_Click checks permission and
' asks for confirmation, then for each ticked row calls BireBirDersSil, writes history for the
' student and the teacher, and raises the remaining-lesson count on Form1. The three title-bar
' pieces let the user drag the form.
Imports System.Data.SqlServerCe
Public Class Form13
    Public GeciciMi As Boolean
    ''' <summary>
    ''' Student number set by the caller before the form loads; it is trimmed before every query and
    ''' history insert.
    ''' </summary>
    Public OgrenciNo As String
    ''' <summary>
    ''' Number of ticked rows in DataGridView1, mirrored into Label13; CheckBox3 is ticked only when
    ''' this equals the row count.
    ''' </summary>
    Public SecilenMiktar As Integer
    ''' <summary>
    ''' While False, CheckBox3_CheckedChanged does nothing, so code can change CheckBox3 without
    ''' ticking or unticking every row.
    ''' </summary>
    Public IslemYap As Boolean
    ''' <summary>
    ''' A ticked row gets this darker colour on its tick cell and SecAltRenk on cells 1 to 4.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)


    ''' <summary>
    ''' Places the title-bar pieces and buttons relative to the form size; e.g. width 600 gives a
    ''' middle piece 455 wide, the right piece at left 497, Soru at 543 and Kapat at 560. It always
    ''' returns 1, which callers ignore.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Soru.Top = 6
        Soru.Left = Me.Width - 57
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the footer holding the date label 25 pixels above the bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Soru_MouseEnter(sender As Object, e As EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(sender As Object, e As EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        ' The form is disposed after closing, so it cannot be shown again from this instance.
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click
        ' Opens the help page in the default browser; any failure to start it is swallowed by the
        ' empty Catch.
        Dim Path As String = "https://help.example/yardim-videolari/birebir-ders-olusturma"
        Try
            Process.Start(Path)
        Catch ex As Exception
            'error
        End Try
    End Sub

    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, captured on mouse down and shared by
    ''' all three title pieces.
    ''' </summary>
    Private X, Y As Integer
    Private NewPoint As New Point

    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' E.g. cursor at (500,300) with the form at (400,250) stores (100,50); moving the cursor
        ' to (520,310) then puts the form at (420,260).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form, keeping the stored offset constant.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
            'Form öteleme / taşıma 
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
            'Form öteleme / taşıma 
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
            'Form öteleme / taşıma 
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 from the database and resets Label13 to "0", but not SecilenMiktar;
    ''' callers reset that themselves.
    ''' </summary>
    Function ListeDoldur()

        'Bu Calismada Gosterme
        DataGridView1.Rows.Clear()
        Label13.Text = "0"

        'Bir Ogrencinin Tum Derslerini Bul. 
        DerslerTableAdapter.OgrencininDersleriniBul(Me.Database3DataSet.Dersler, Trim(OgrenciNo))
        ' Sorting the bound grid by its first column first makes DataGridView1 list the lessons in
        ' that order.
        DerslerDataGridView.Sort(DerslerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        If DerslerDataGridView.Rows.Count > 0 Then
            Dim Sayac As Integer
            For Sayac = 0 To DerslerDataGridView.Rows.Count - 1
                ' Column layout: 0 tick (False), 1 short date, 2 and 3 text cells, 4 source cells
                ' 3 and 4 joined by a space, 5 the teacher number, 6 the hour number, 7 and 8
                ' source cells 3 and 4 again. Label6_Click reads columns 1, 5 and 6 as the lesson
                ' keys and 7 and 8 for the teacher history.
                DataGridView1.Rows.Add(False, Format(DerslerDataGridView.Rows(Sayac).Cells(0).Value, "Short Date"), Trim(DerslerDataGridView.Rows(Sayac).Cells(1).Value), Trim(DerslerDataGridView.Rows(Sayac).Cells(2).Value), Trim(DerslerDataGridView.Rows(Sayac).Cells(3).Value) & " " & Trim(DerslerDataGridView.Rows(Sayac).Cells(4).Value), Trim(DerslerDataGridView.Rows(Sayac).Cells(5).Value), Trim(DerslerDataGridView.Rows(Sayac).Cells(6).Value), Trim(DerslerDataGridView.Rows(Sayac).Cells(3).Value), Trim(DerslerDataGridView.Rows(Sayac).Cells(4).Value))
            Next Sayac
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Deletes one lesson, keyed by date, student, teacher and hour number, from every related
    ''' table, then rewrites the teacher's receivable across any rows still left for that slot. The
    ''' date is always passed as a short-date string.
    ''' </summary>
    Public Function BireBirDersSil(Tarih As Date, OgrenciNo As String, OgretmenNo As String, SaatNo As Integer) As Boolean

        ' Reloaded here because row 7 of BilgilerDataGridView decides below whether the receivable
        ' is rewritten.
        BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        'Ogretmenin Alacagi Bu Derste 1 Dersi Gosteriyor Diyelim.
        Dgv.Rows.Clear()
        ' Loads the teacher's accounting rows for this date and hour before anything is deleted,
        ' so the amount can be read.
        MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Me.Database3DataSet.MuhDersOgretmen, Trim(OgretmenNo), Format(CDate(Tarih), "Short date"), SaatNo)

        'Bulunacak Alacagi Bu.----------------------
        Dim Bulacagi As Decimal
        Bulacagi = 0
        Dim AlacakPara As Decimal
        Dim Sayac As Integer
        ' Bulacagi ends as the last positive value in column 7; e.g. rows holding 0, 150, 0 give
        ' 150, and all-zero rows leave 0.
        If MuhDersOgretmenBindingSource.Count > 0 Then
            For Sayac = 0 To MuhDersOgretmenBindingSource.Count - 1
                ' Reads the grid rows by the binding source's count, so the grid is expected to
                ' show the same rows as the binding source.
                AlacakPara = MuhDersOgretmenDataGridView.Rows(Sayac).Cells(7).Value
                If AlacakPara > 0 Then
                    Bulacagi = AlacakPara
                End If
            Next Sayac
        End If

        'Ders Bloguna Eger Birebirse Girilen Ogrencinin Kod Ile Giris Yapildigi Icin, O Ogrencinin Yapilmis Oldugu Tum Birebir Dersleri Silinir.
        DerslerTableAdapter.DerslerTablosundanDersiTemizle(Format(CDate(Tarih), "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)
        'İlgili Ogrencinin Muhasebe Tablosundaki Ders Kisminda, Ogretmeni, Tarihi ve Saati Tutan Satir Silinir. Cunku Artik o Derse Girilmemistir.
        MuhDersOgrenciTableAdapter.DersSilme(Format(CDate(Tarih), "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)
        'İlgili Ogretmenin Muhasebe Tablosundaki Ders Kisminda, Ogrencisi, Tarih, Saati Tutan Satir Silinir. Cunku Artik o Derste Ogretmen Yoktur.
        MuhDersOgretmenTableAdapter.DersSilme(Format(CDate(Tarih), "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)
        'Ogretmenin Dersler Tablosunda Dersi O Kod ile Bulup Siler.
        OgretmenlerTableAdapter.QueryOgretmendenDersSil(Trim(OgretmenNo))
        'Ogrencinin Dersler Tablosunda Dersi O Kod ile Bulup Siler.
        OgrencilerTableAdapter.QueryOgrenciyiDerstenSil(Trim(OgrenciNo))


        'Ogretmenin O Dersteki Alacagi Guncellenir Almaz..
        MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Me.Database3DataSet.MuhDersOgretmen, Trim(OgretmenNo), Format(CDate(Tarih), "Short date"), SaatNo)
        ' Re-queries after the deletions; each remaining row contributes its student (column 0)
        ' and amount (column 7) to Dgv.
        If MuhDersOgretmenDataGridView.Rows.Count > 0 Then
            Dim SirB As Integer
            For SirB = 0 To MuhDersOgretmenDataGridView.Rows.Count - 1
                Dgv.Rows.Add(MuhDersOgretmenDataGridView.Rows(SirB).Cells(0).Value, MuhDersOgretmenDataGridView.Rows(SirB).Cells(7).Value)
            Next SirB
        Else 'Aksi Halde Yani Alacagi Yok Demekse Zaten Sildik Cikalim Gideriz.
            ' No rows left for this teacher, date and hour means nothing needs rewriting.
            Return True
        End If

        'Bulunacak Alacagi Bu.----------------------
        If Trim(BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh2" Then
            'Dgvde 3 Ayri Ogrencini Guncelleme.
            If Dgv.Rows.Count = 1 Then
                'Bu Ver Cikacak.
                MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(CDec(Bulacagi), "#,##0.00"), Format(CDate(Tarih), "Short date"), Trim(Dgv.Rows(0).Cells(0).Value), Trim(OgretmenNo), SaatNo)
                ' With one remaining row, that student's row takes the whole amount found before
                ' the deletion.
                Return True
            Else
                ' With several rows, the first gets Bulacagi and every other gets 0, so the amount
                ' is recorded once; e.g. rows A and B get 150 and 0. Reaching End Function returns
                ' False by default, and Label6_Click ignores the result.
                Dim Sayaci As Integer
                For Sayaci = 0 To Dgv.Rows.Count - 1
                    If Sayaci = 0 Then
                        MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(CDec(Bulacagi), "#,##0.00"), Format(CDate(Tarih), "Short date"), Trim(Dgv.Rows(Sayaci).Cells(0).Value), Trim(OgretmenNo), SaatNo)
                    Else
                        MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(0, "#,##0.00"), Format(CDate(Tarih), "Short date"), Trim(Dgv.Rows(Sayaci).Cells(0).Value), Trim(OgretmenNo), SaatNo)
                    End If
                Next Sayaci
            End If
        End If

    End Function


    ''' <summary>
    ''' The order matters: layout, then the lookup fills, then hiding columns, then ListeDoldur, and
    ''' only afterwards the selection state is reset.
    ''' </summary>
    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        BeklePanel.Visible = False
        BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)

        ' These columns stay hidden but still carry the values Label6_Click reads.
        DataGridView1.Columns("Column7").Visible = False
        DataGridView1.Columns("Column8").Visible = False
        DataGridView1.Columns("Column1").Visible = False
        DataGridView1.Columns("Column9").Visible = False

        ListeDoldur()
        IslemYap = True
        SecilenMiktar = 0
        ' Clears the current row's highlight so only tick colours show.
        If DataGridView1.Rows.Count > 0 Then
            'Yukardakiler Cozer.
            DataGridView1.CurrentRow.Selected = False
        End If

        ' Base colours for alternating rows; the tick colours set on individual cells take
        ' precedence over them.
        DataGridView1.RowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(242, 242, 242)

        Label1.Parent = PictureBox14
        Label1.Left = 0
        Label1.Top = 0

    End Sub

    ''' <summary>
    ''' Draws a two-pixel gray frame just inside the form's edge.
    ''' </summary>
    Private Sub Form13_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label6_MouseEnter(sender As Object, e As EventArgs) Handles Label6.MouseEnter
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label6_MouseLeave(sender As Object, e As EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Ticks or unticks every row to match CheckBox3; with no rows it does nothing.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        'Bu Deger Makinanin Kendisi Degistirirken Eklenti Sonuc Uretir 
        'Bu Yuzden OK mu Yoksa Sistem Mi Degistiriyor Diye Bakar-- Bu cok Onemli--
        If IslemYap = True Then
            Dim Sira As Integer
            If CheckBox3.Checked = True Then
                For Sira = 0 To DataGridView1.Rows.Count - 1
                    'Seciliyi Gosteren Kutucugu Degistir.
                    DataGridView1.Rows(Sira).Cells(0).Value = True
                    'Buralardaki Sey Tum Satiri Renklendiriyor.
                    DataGridView1.Rows(Sira).Cells(0).Style.BackColor = SecAnaRenk
                    ' Only cells 0 to 4 are coloured; the later columns are not.
                    DataGridView1.Rows(Sira).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView1.Rows(Sira).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView1.Rows(Sira).Cells(3).Style.BackColor = SecAltRenk
                    DataGridView1.Rows(Sira).Cells(4).Style.BackColor = SecAltRenk
                Next Sira
                'Secilen Sayisini Tum Satir Sayisi Yap.
                SecilenMiktar = DataGridView1.Rows.Count
            Else
                For Sira = 0 To DataGridView1.Rows.Count - 1
                    'Seciliyi Gosteren Kutucugu Degistir.
                    DataGridView1.Rows(Sira).Cells(0).Value = False
                    DataGridView1.Rows(Sira).Cells(0).Style.BackColor = Color.Empty
                    DataGridView1.Rows(Sira).Cells(1).Style.BackColor = Color.Empty
                    DataGridView1.Rows(Sira).Cells(2).Style.BackColor = Color.Empty
                    DataGridView1.Rows(Sira).Cells(3).Style.BackColor = Color.Empty
                    DataGridView1.Rows(Sira).Cells(4).Style.BackColor = Color.Empty
                Next Sira
                'Gruptaki Secilen Sayisini Sifirla.
                SecilenMiktar = 0
            End If
            ' Label13 shows the count, and Label6_Click checks this text before deleting.
            Label13.Text = SecilenMiktar
        End If
    End Sub

    ''' <summary>
    ''' Toggles the tick on the clicked row; e.RowIndex is only checked to skip header clicks, and
    ''' the row changed is CurrentRow.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If DataGridView1.Rows.Count = 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        If DataGridView1.CurrentRow.Cells(0).Value = True Then
            'Secili mi 
            DataGridView1.CurrentRow.Cells(0).Value = False
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            ' The count changes by one per click, so it stays equal to the number of ticked rows.
            SecilenMiktar -= 1
        Else
            DataGridView1.CurrentRow.Cells(0).Value = True
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            SecilenMiktar += 1
        End If
        ' Removes the selection highlight so it does not hide the tick colours.
        DataGridView1.CurrentCell.Selected = False
        'Yukardakiler Cozer.

        If DataGridView1.Rows.Count = SecilenMiktar Then
            ' Updates CheckBox3 with IslemYap off, so its handler does not run its loop; e.g. with
            ' 3 rows and 2 ticked, ticking the third makes 3 = 3 and the box is ticked.
            IslemYap = False
            CheckBox3.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox3.Checked = False
            IslemYap = True
        End If
        Label13.Text = SecilenMiktar
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        ' Any selection is cleared at once, so the tick colours are the only visible marking.
        DataGridView1.ClearSelection()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        ' Users other than "Yonetici" need the permission that Form5.YetkiBul(2) loads; no
        ' matching row means the delete is refused.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(2)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Silme - Dersten Ogrenci Silme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The check reads the label text rather than SecilenMiktar; both are updated together by
        ' the tick handlers.
        If Trim(Label13.Text) = "0" Then
            MsgBox("          Listeden Silmek Uzere Hicbir Ders Secmemissiniz. Lutfen Once, Silmek Istediginiz Dersleri Bulup Uzerine Tiklayarak Seciniz.", MsgBoxStyle.OkOnly, "Hicbir Ders Secilmemis")
            Exit Sub
        End If
        If MsgBox("          " & Trim(Label11.Text) & " " & Trim(Label12.Text) & " Adli Ogrencinize Ait Dersler Listesinden Secmis Oldugunuz " & Trim(Label13.Text) & " Adet Dersi Silmek Uzeresiniz. Bu Silme Isleminin Geri Donusu Yoktur. Silme Islemine Onay Veriyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If
        BeklePanel.Visible = True
        ' Refresh paints the wait panel before the loop, which runs on the UI thread and blocks
        ' further painting.
        BeklePanel.Refresh()

        'Kod Icin Degiskenler----Kislmlar---------
        Dim Saat, Dakika As Integer
        Dim Sayac As Integer

        'Kod Sonu Degiskenleri-----------------------

        Dim SaatBir, DakikaBir, SaatSon As String
        Dim DersSaatNo As Integer
        Dim DersTarihi As Date
        Dim OgretmenNo As String


        ' Builds the current time as HH:mm for the history records; e.g. 9 and 5 become "09:05".
        Saat = Now.Hour
        Dakika = Now.Minute
        SaatBir = CStr(Saat)
        If Len(SaatBir) = 1 Then
            SaatBir = "0" & SaatBir
        End If
        DakikaBir = CStr(Dakika)
        If Len(DakikaBir) = 1 Then
            DakikaBir = "0" & DakikaBir
        End If
        SaatSon = SaatBir & ":" & DakikaBir

        Dim KalanDersHakki As Integer
        ' Each ticked row is deleted and logged separately; unticked rows are skipped.
        For Sayac = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(Sayac).Cells(0).Value = True Then
                'Oncelikle BirebirDers Olusturulan Islemi Yap
                DersSaatNo = DataGridView1.Rows(Sayac).Cells(6).Value
                DersTarihi = DataGridView1.Rows(Sayac).Cells(1).Value
                OgretmenNo = DataGridView1.Rows(Sayac).Cells(5).Value
                'Bu Derste Aldigi Para Henuz Vs Kontrol Edilecek-- Eger Aldiysa Para Ogretmenden Geri Alinmasi Gerekir.
                BireBirDersSil(DersTarihi, Trim(OgrenciNo), Trim(OgretmenNo), DersSaatNo)
                'Ogrenci Kismi Islem Gecmisine Yaz.
                IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(OgrenciNo), Trim(Label11.Text), Trim(Label12.Text), "Silme", Format(Today.Date, "Short Date"), Trim(SaatSon), "TOPLU 1-1 DERS SILME. (Ogretmen: " & Trim(DataGridView1.Rows(Sayac).Cells(4).Value) & ". Tarih: " & Format(DersTarihi, "Short Date") & ". Saat:  " & Trim(DataGridView1.Rows(Sayac).Cells(2).Value) & ". Ders: " & Trim(DataGridView1.Rows(Sayac).Cells(3).Value) & ")", Trim(Form5.Kullanici))
                'Ogretmen Kismi Islem Gecmisine Yaz.
                IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(OgretmenNo), Trim(DataGridView1.Rows(Sayac).Cells(7).Value), Trim(DataGridView1.Rows(Sayac).Cells(8).Value), "Silme", Format(Today.Date, "Short Date"), Trim(SaatSon), "TOPLU 1-1 DERS SILME. (Ogrenci: " & Trim(Label11.Text) & " " & Trim(Label12.Text) & ". Tarih: " & Format(DersTarihi, "Short Date") & ". Saat: " & Trim(DataGridView1.Rows(Sayac).Cells(2).Value) & ")", Trim(Form5.Kullanici))
                'Bu arada Ogrencinin Ders Hakkini Arttir.
                KalanDersHakki = Form1.OgrKalanDersHakki.Text
                ' Each deleted lesson gives the student one more remaining lesson on Form1; e.g. 4
                ' with two rows deleted becomes 6. The label text is converted to Integer.
                KalanDersHakki = KalanDersHakki + 1
                Form1.OgrKalanDersHakki.Text = KalanDersHakki
            End If
        Next Sayac

        ' After the loop, the list is rebuilt and the ticks, count and CheckBox3 are reset, with
        ' IslemYap off so unticking the box runs no loop.
        ListeDoldur()
        SecilenMiktar = 0
        IslemYap = False
        CheckBox3.Checked = False
        IslemYap = True
        ' The teacher table on Form1 is refreshed only when a teacher code is set there; the
        ' student table always is.
        If Trim(Form1.OgrtKodu.Text) <> "" Then
            Form1.SecilenOgretmeniTabloyaDoldur()
        End If
        Form1.SecilenOgrenciyiTabloyaDoldur()

        BeklePanel.Visible = False
        MsgBox("          Secilen Dersler Sistemden Basariyla Silinmistir.", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
    End Sub

    ''' <summary>
    ''' Compares cell values by numeric or date value instead of as text.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        ' CDec on the second value can throw if only the first is numeric; the exception is caught
        ' and the default comparison remains.
        If IsNumeric(e.CellValue1) = True Then
            Try
                Dim CellValue1 As Decimal = CDec(e.CellValue1)
                Dim CellValue2 As Decimal = CDec(e.CellValue2)

                If CellValue1 = CellValue2 Then
                    e.SortResult = 0
                ElseIf CellValue1 < CellValue2 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                ' Marking the event handled makes the grid use SortResult instead of its own text
                ' comparison.
                e.Handled = True
            Catch ex As Exception
                'error
            End Try
        End If

        ' Also runs after a numeric match, so a value that is both numeric and a date is ordered
        ' by this date comparison; short-date strings then sort by calendar order, not as text.
        If IsDate(e.CellValue1) = True Then
            Try
                Dim CellValue1 As Date = CDate(e.CellValue1)
                Dim CellValue2 As Date = CDate(e.CellValue2)

                If CellValue1 = CellValue2 Then
                    e.SortResult = 0
                ElseIf CellValue1 < CellValue2 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
                'error
            End Try
        End If
    End Sub

End Class
