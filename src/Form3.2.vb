' Form3 is the dialog for one 1-1 lesson at Form1's SeciliTarih and SeciliSaatNo: on load it lists
' the booked students from Form1's Dersler table, fills the classroom list and shows the lesson's
' topic and student fee. Label26 removes the current student from the lesson and Label25 adds
' Form1's shown student. Both work against the same date, hour, teacher code bKodu, the user in
' Form5.Kullanici and the accounting mode held in Form1's BilgilerDataGridView row 7.
' NerdenGeldinki2 records which Form1 grid opened the form; it decides which grid's selection is
' restored and whether adding is allowed.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the current grid student from the lesson: deletes the lesson and both accounting
    ''' rows, runs the teacher and student removal queries, logs the removal for both sides,
    ''' refreshes Form1, then updates Dgv.
    ''' </summary>
    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click


        ' For any user but "Yonetici", an empty YetkilerDataGridView after YetkiBul(2) is taken as
        ' having no right to remove a student.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(2)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dersten Ogrenci Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If


        Dim SAAAT As Integer
        Dim DAKKKA As Integer
        Dim dakka1 As String
        Dim KACSATIR As Integer

        ' With a single row, row 0 is used directly instead of going through CurrentRow.
        If Dgv.Rows.Count = 1 Then
            KACSATIR = 0
        Else
            KACSATIR = Dgv.CurrentRow.Index
        End If

        ' Columns follow the load order: 0 first name, 1 surname, 2 number, 3 class. A blank
        ' number ends the handler before anything is changed.
        Dim ogrencinumarasi As String = Trim(Dgv.Rows(KACSATIR).Cells(2).Value)
        Dim ogrenciadi As String = Trim(Dgv.Rows(KACSATIR).Cells(0).Value)
        Dim ogrencisoyadi As String = Trim(Dgv.Rows(KACSATIR).Cells(1).Value)
        If ogrencinumarasi = "" Then Exit Sub

        Dim cevap As Integer = MsgBox("     " & ogrencinumarasi & " Numarali, '" & UCase(ogrenciadi) & " " & UCase(ogrencisoyadi) & "' Isimli Ogrenciyi Dersten Silmek Istediniz. Bunu Onayliyor Musunuz?" & vbCr & vbCr & "ONEMLI NOT (PROGRAMIN MUHASEBE BOLUMUNU KULLANAN KURUMLAR ICIN): Silmek istediginiz bu ders ogrenciye yazildiktan sonra, ilgili ogretmene odeme yaptiysaniz veya ogrenciden odeme aldiysaniz, hesaplanan borc icerisinde bu dersin de ucreti bulundugundan dersi silmeniz durumunda ogretmene olan borcunuz veya ogrencinin kuruma olan borcu negatif (alacak) durumuna dusebilir. Eger bu ders yazildiktan sonra herhangi bir odeme almadiysaniz veya odeme yapmadiysaniz sorun olmayacaktir.", MsgBoxStyle.YesNo, "Ogrenciyi Dersten Silme Onayi.!")
        ' MsgBox returns 7 for No, so only Yes goes on to delete.
        If cevap = 7 Then
            Exit Sub
        End If

        ' The lesson and both accounting deletions key on the same date, student number, teacher
        ' code and hour number. The teacher and student queries take only the teacher code or the
        ' student number.
        Form1.DerslerTableAdapter1.DerslerTablosundanDersiTemizle(Form1.SeciliTarih, ogrencinumarasi, bKodu.Text, Form1.SeciliSaatNo)
        MuhDersOgrenciTableAdapter.DersSilme(Form1.SeciliTarih, ogrencinumarasi, bKodu.Text, Form1.SeciliSaatNo)
        MuhDersOgretmenTableAdapter.DersSilme(Form1.SeciliTarih, ogrencinumarasi, bKodu.Text, Form1.SeciliSaatNo)
        Form1.OgretmenlerTableAdapter1.QueryOgretmendenDersSil(bKodu.Text)
        Form1.OgrencilerTableAdapter1.QueryOgrenciyiDerstenSil(ogrencinumarasi)


        ' Builds a zero-padded "HH:mm" string: at 9:05 the hour "9" becomes "09" and the minute
        ' "5" becomes "05", giving "09:05".
        SAAAT = Now.Hour
        DAKKKA = Now.Minute
        dakka1 = SAAAT
        If Len(dakka1) = 1 Then dakka1 = "0" & dakka1
        Dim dakka2 As String = DAKKKA
        If Len(dakka2) = 1 Then dakka2 = "0" & dakka2
        dakka1 = dakka1 & ":" & dakka2
        ' One history row for the student and one for the teacher, with the same date, time and
        ' user, so the removal can be found from either side.
        Form1.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(ogrencinumarasi), Trim(ogrenciadi), Trim(ogrencisoyadi), "Silme", Format(Today.Date, "Short Date"), Trim(dakka1), "1-1 DERS SILME (OGRETMEN: " & Trim(bAdi.Text) & " " & Trim(bSoyadi.Text) & ". DERS TARIHI: " & Format(Form1.SeciliTarih, "Short Date") & ". DERS SAATI:  " & Trim(derssaati.Text) & ". DERS: " & Trim(bBransi.Text) & ")", Trim(Form5.Kullanici))
        Form1.IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(bKodu.Text), Trim(bAdi.Text), Trim(bSoyadi.Text), "Silme", Format(Today.Date, "Short Date"), Trim(dakka1), "1-1 DERS SILME (OGRENCI: " & Trim(ogrenciadi) & " " & Trim(ogrencisoyadi) & ". DERS TARIHI: " & Format(Form1.SeciliTarih, "Short Date") & ". DERS SAATI: " & Trim(derssaati.Text) & ")", Trim(Form5.Kullanici))

        ' If the removed student is the one shown on Form1, the displayed remaining lesson count
        ' goes up by one, e.g. 3 becomes 4. Only the label text is changed here.
        If Trim(ogrencinumarasi) = Trim(Form1.OgrNumara.Text) Then
            Dim kacders As Integer
            kacders = Form1.OgrKalanDersHakki.Text
            kacders = kacders + 1
            Form1.OgrKalanDersHakki.Text = kacders
        End If
        Dim sla, slc As Integer

        ' The current cell of the Form1 grid that opened this form is saved before the two refills
        ' and selected again after them. For any other NerdenGeldinki2 value, nothing is saved or
        ' reselected.
        If NerdenGeldinki2 = "Ogrenci" Then
            sla = Form1.DataGridView1.CurrentCell.RowIndex
            slc = Form1.DataGridView1.CurrentCell.ColumnIndex
        End If
        If NerdenGeldinki2 = "Ogretmen" Or NerdenGeldinki2 = "Ogretmen2" Then
            sla = Form1.DataGridView.CurrentCell.RowIndex
            slc = Form1.DataGridView.CurrentCell.ColumnIndex
        End If

        Form1.SecilenOgretmeniTabloyaDoldur()
        Form1.SecilenOgrenciyiTabloyaDoldur()


        If NerdenGeldinki2 = "Ogrenci" Then
            Form1.DataGridView1.Item(slc, sla).Selected = True
        End If

        If NerdenGeldinki2 = "Ogretmen" Or NerdenGeldinki2 = "Ogretmen2" Then
            Form1.DataGridView.Item(slc, sla).Selected = True
        End If

        ' The row count is still from before removal, so a count of 1 means the last student is
        ' gone. The lesson controls are hidden and Label5 is shown instead of deleting the grid
        ' row.
        If Dgv.Rows.Count = 1 Then
            Panel1.Visible = False
            Panel6.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            PictureBox5.Visible = False
            PictureBox6.Visible = False
            PictureBox7.Visible = False
            PictureBox8.Visible = False
            PictureBox9.Visible = False
            PictureBox10.Visible = False
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False
            PictureBox14.Visible = False
            Label14.Visible = False
            Label24.Visible = False
            Label5.Visible = True
        Else
            ' When the current row is the last one, values shift down one row and row 0 is
            ' dropped. With A, B, C and C current, the grid becomes A, A, B and then A, B, so the
            ' other rows keep their order.
            If (Dgv.CurrentCell.RowIndex + 1) = Dgv.Rows.Count Then
                Dim x As Integer = Dgv.Rows.Count - 2
                Do While x >= 0
                    Dgv.Rows.Item(x + 1).Cells(0).Value = Dgv.Rows.Item(x).Cells(0).Value
                    Dgv.Rows.Item(x + 1).Cells(1).Value = Dgv.Rows.Item(x).Cells(1).Value
                    Dgv.Rows.Item(x + 1).Cells(2).Value = Dgv.Rows.Item(x).Cells(2).Value
                    Dgv.Rows.Item(x + 1).Cells(3).Value = Dgv.Rows.Item(x).Cells(3).Value
                    x = x - 1
                Loop
                Dgv.Rows.RemoveAt(0)
                DgvBoyut()
            Else
                Dgv.Rows.Remove(Dgv.CurrentRow)
                DgvBoyut()
            End If

            ' In Muh2 the teacher's fee is re-spread after a removal. The first remaining
            ' student's accounting row gets OgretmeneVerilcek and every other row gets zero
            ' formatted as 0.00.
            If Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh2" Then
                If Dgv.Rows.Count = 1 Then
                    Form1.MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Trim(OgretmeneVerilcek.Text), Form1.SeciliTarih, Trim(Dgv.Rows.Item(0).Cells(2).Value), Trim(bKodu.Text), Form1.SeciliSaatNo)
                Else
                    For GGGG As Integer = 0 To Dgv.Rows.Count - 1
                        If GGGG = 0 Then
                            Form1.MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Trim(OgretmeneVerilcek.Text), Form1.SeciliTarih, Trim(Dgv.Rows.Item(GGGG).Cells(2).Value), Trim(bKodu.Text), Form1.SeciliSaatNo)
                        Else
                            Form1.MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(0, "#,##0.00"), Form1.SeciliTarih, Trim(Dgv.Rows.Item(GGGG).Cells(2).Value), Trim(bKodu.Text), Form1.SeciliSaatNo)
                        End If
                    Next
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Changing fees needs permission 3 for non-"Yonetici" users. Muh1 opens Form62 modally and any
    ''' other mode opens Form63.
    ''' </summary>
    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click

        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(3)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yazilmis Derslerin Ucret Bilgilerini Değiştirme (Guncelleme) Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If


        If Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh1" Then
            Form62.ShowDialog()
        Else
            Form63.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Sizes the student grid to its rows, as Form38's DgvBoyut does: 23 for the header plus 22
    ''' per row; from seven rows the grid keeps its designer height and widens by 17 for the
    ''' scroll bar. With zero rows the size stays as it was.
    ''' </summary>
    Public Function DgvBoyut()
        If Dgv.Rows.Count > 0 And Dgv.Rows.Count < 7 Then
            Dgv.Width = 295
            ' For example, three rows give 23 + 22 * 3 = 89, and six give 155, still below the 159
            ' used from seven rows.
            Dgv.Height = 23 + 22 * Dgv.Rows.Count
        End If
        If Dgv.Rows.Count > 6 Then
            Dgv.Width = 295 + 17
            Dgv.Height = 159
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Two nested gray one-pixel rectangles draw a two-pixel border just inside the form's edges.
    ''' </summary>
    Private Sub Form3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Lays out the custom title bar. The middle piece starts at 42 and is 145 narrower than the
    ''' form, and the right piece follows it. On a 400-wide form, the middle piece is 255 wide and
    ''' the right piece starts at 297. Kapat and Soru sit near the right edge, and the date strip
    ''' sits 25 above the bottom.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40 : Soru.Top = 6 : Soru.Left = Me.Width - 57
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Close is followed by Dispose, so the form instance is not reused after the close button.
        Close() : Dispose()
    End Sub

    ''' <summary>
    ''' Runs in order: layout, icon, student grid, classrooms, topic and room, fee, add/busy labels,
    ''' and finally grid size once rows exist.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Form1 has found the students booked for the chosen lesson before it opened this form.
        Dgv.Rows.Clear()
        Dim i As Integer
        For i = 0 To Form1.Database3DataSet.Dersler.Rows.Count - 1
            With Form1.Database3DataSet.Dersler.Rows(i)
                Dgv.Rows.Add(Trim(.Item("OgrenciAdi").ToString), Trim(.Item("OgrenciSoyadi").ToString), Trim(.Item("OgrenciNo").ToString), Trim(.Item("OgrencininSinifi").ToString))
            End With
        Next
        ' The classrooms as YeniDersYazForm offers them ("-" for none), the lesson's own chosen.
        DersliklerTableAdapter1.Fill(Database2DataSet.Derslikler)
        ' "-" is always item 0, so the room stays "-" when Dersler has no rows.
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("-")
        For Each Satir As DataRow In Database2DataSet.Derslikler.Rows
            ComboBox1.Items.Add(Trim(Satir(0)))
        Next
        ComboBox1.SelectedIndex = 0
        ' Button1 shows the lesson's topic; Form41 reads it as the topic to change.
        If Form1.Database3DataSet.Dersler.Rows.Count > 0 Then
            Button1.Text = Trim(Form1.Database3DataSet.Dersler.Rows(0).Item("Konu").ToString)
            ComboBox1.SelectedItem = Trim(Form1.Database3DataSet.Dersler.Rows(0).Item("DersinSinifi").ToString)
        End If
        ' The student fee Form1 found for the lesson, in lira and kurus.
        If IsNumeric(Trim(OgrencidenAlincak.Text)) Then
            ' Splits the fee into whole lira and kurus: 12.50 puts "12" in TextBox4 and selects
            ' index 50 in ComboBox4. The index is taken as the kurus amount, and a non-numeric fee
            ' leaves both untouched.
            Dim Ucret As Decimal = CDec(Trim(OgrencidenAlincak.Text))
            TextBox4.Text = Int(Ucret)
            ComboBox4.SelectedIndex = Convert.ToInt32((Ucret - Int(Ucret)) * 100)
        End If
        ' A student busy at this hour ("Ogretmen2") can't be added: Label19 over the student's details tells why.
        Label19.Visible = (NerdenGeldinki2 = "Ogretmen2")
        ' Label25, which adds the student, shows only when the busy notice Label19 is hidden.
        Label25.Visible = Not Label19.Visible
        DgvBoyut()
    End Sub

    ''' <summary>
    ''' Adds the shown student (Form1's) to this lesson at its date and hour, with the lesson's topic, room and
    ''' teacher fee and the student fee in TextBox4/ComboBox4, through YeniDersYazForm's lesson writing.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        Dim OgrNo As String = Trim(aNumarasi.Text)
        ' Formatting and parsing back drops the time part, so the comparisons below work on whole
        ' days.
        Dim Tarih As Date = CDate(Format(Form1.SeciliTarih, "Short date"))

        ' The refusals Form1 makes before it writes a 1-1 lesson for the student.
        If Tarih >= DateTimePicker1.Value.Date And Tarih <= DateTimePicker2.Value.Date Then
            MsgBox("          " & OgrNo & " Nolu Ogrenci " & Trim(UCase(aAdi.Text)) & " " & Trim(UCase(aSoyadi.Text)) & ", '" & DateTimePicker1.Text & "' ile '" & DateTimePicker2.Text & "' tarihleri arasinda cezalidir. Bu sebeple ogrenciye belirtilen tarihler arasinda ders yazilamaz.", , "Ogrenci Cezali!")
            Exit Sub
        End If
        ' Val gives 0 for blank or non-numeric text, so such a count also leads to the question.
        If Val(aDersHakki.Text) <= 0 Then
            If MsgBox("          " & OgrNo & " Nolu Ogrenci " & Trim(UCase(aAdi.Text)) & " " & Trim(UCase(aSoyadi.Text)) & ", ders hakkini doldurmustur. Yine de bu ogrenciyi derse eklemek istiyor musunuz?", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then Exit Sub
        End If
        ' Only TextBox4 and the teacher fee are checked; the kurus part is read with Val, which
        ' yields 0 for non-numeric text.
        If Not IsNumeric(Trim(TextBox4.Text)) Or Not IsNumeric(Trim(OgretmeneVerilcek.Text)) Then
            MsgBox("          Ders Ucretlerini Rakam Olarak Giriniz.", , "Ucret Hatali.!")
            TextBox4.Select()
            Exit Sub
        End If
        ' After these two calls, any row in Dersler or GrupDers counts as a clash at that date and
        ' hour.
        Form1.OgrenciCakismaBul(Tarih, OgrNo, Form1.SeciliSaatNo)
        Form1.OgrenciCakismaBulGrup(Tarih, OgrNo, Form1.SeciliSaatNo)
        If Form1.Database3DataSet.Dersler.Rows.Count > 0 Or Form1.Database3DataSet.GrupDers.Rows.Count > 0 Then
            MsgBox("          Ogrencinin Sectiginiz Saatte Baska Bir Dersi Oldugundan Ogrenci Derse Eklenemez.", , "Ogrencinin Dersi Var")
            Exit Sub
        End If

        ' In Muh2 the teacher's fee stands on the lesson's first student only, as Label26 leaves it.
        Dim OgretmenUcreti As Decimal = CDec(Trim(OgretmeneVerilcek.Text))
        If Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh2" Then OgretmenUcreti = 0

        ' The student fee is lira plus kurus/100, e.g. "12" and "50" give 12.5. The form closes
        ' only after DersiYaz returns.
        YeniDersYazForm.DersiYaz(Trim(bKodu.Text), Trim(bAdi.Text), Trim(bSoyadi.Text), Trim(Button1.Text), Trim(bBransi.Text), Trim(ComboBox1.Text), CDec(Trim(TextBox4.Text)) + Val(ComboBox4.Text) / 100, OgretmenUcreti)
        Close() : Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form41.ShowDialog()
    End Sub

End Class
