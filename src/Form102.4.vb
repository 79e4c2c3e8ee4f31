' Runs a group-lesson window: it shows a group's lessons for a chosen week, lets the user pick a
' teacher and one of that teacher's lessons, and removes students from the current lesson list. It
' also hands a week of the group's lessons to Form104 for copying and stores a fee to be recalled
' for a group, teacher and lesson. The week start is kept as text in Label69, and the range end in
' Label77. The navigation labels rewrite Label69 and then call TarihBoxDoldur and TabloDoldur.
' Picking a teacher refills ComboBox2 before SeciliGrupBilgiDoldur runs, while ComboDegistimi
' keeps the combo's own change event quiet. Copying and fee changes are gated by a Form5
' permission lookup that the user Yonetici skips.
Partial Public Class Form102
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While True, toggling CheckBox1 does not call TabloDoldur, so the box can be set without a
    ''' table refill.
    ''' </summary>
    Dim Acilismi As Boolean
    ''' <summary>
    ''' Held False while OgretmenDersleriniDoldur rebuilds ComboBox2, so the selection it makes does
    ''' not trigger SeciliGrupBilgiDoldur; True lets a user's lesson choice reload the group info.
    ''' </summary>
    Dim ComboDegistimi As Boolean

    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GrupDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    Friend WithEvents GrupDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' During the refill the automatic pick of the first item is skipped here, and the grid
        ' click handler's own SeciliGrupBilgiDoldur(True) does the reload instead.
        If ComboDegistimi = True Then SeciliGrupBilgiDoldur(False)
    End Sub

    Private Sub GruplarDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GruplarDataGridView.CellClick
        SeciliGrupBilgiDoldur(True)
    End Sub

    Private Sub OgretmenlerDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellClick
        ' The combo is refilled first, so when SeciliGrupBilgiDoldur runs, ComboBox2 already holds
        ' this teacher's lessons with the first one selected.
        OgretmenDersleriniDoldur()
        SeciliGrupBilgiDoldur(True)
    End Sub

    ''' <summary>
    ''' Fills ComboBox2 with the current teacher's branch and side branches and selects the first,
    ''' without reloading the group info for the change.
    ''' </summary>
    Public Function OgretmenDersleriniDoldur()
        ComboDegistimi = False
        ComboBox2.Items.Clear()
        ' Item 0 comes from cell 3 of the current teacher row, so the list is never empty and
        ' SelectedIndex = 0 below is always valid; CurrentRow must not be Nothing here.
        ComboBox2.Items.Add(Trim(OgretmenlerDataGridView.CurrentRow.Cells(3).Value))
        ' The table is reloaded on every call, but the loop reads YanBranslarDataGridView rather
        ' than the table, so that grid has to reflect the refilled table.
        YanBranslarTableAdapter.Fill(Me.Database1DataSet.YanBranslar)
        Dim A As Integer
        For A = 0 To YanBranslarDataGridView.Rows.Count - 1
            ' Both sides are trimmed before comparing cell 0 with the teacher's cell 0; each match
            ' adds cell 1, and repeated values are added as often as they occur.
            If Trim(YanBranslarDataGridView.Rows(A).Cells(0).Value) = Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value) Then ComboBox2.Items.Add(Trim(YanBranslarDataGridView.Rows(A).Cells(1).Value))
        Next
        ' This raises SelectedIndexChanged while ComboDegistimi is still False; the flag is
        ' restored only afterwards.
        ComboBox2.SelectedIndex = 0
        ComboDegistimi = True
        Return 1
    End Function

    Private Sub Label8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' Form39 is configured through its Label2 text before ShowDialog; because the dialog is
        ' modal, Ogrenci_Dolu_Bos_Doldur runs only after it closes.
        Form39.Label2.Text = "4"
        Form39.ShowDialog()
        Ogrenci_Dolu_Bos_Doldur()
    End Sub

    Private Sub Label18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.Click

        If DataGridView3.Rows.Count > 0 Then
            ' Answering No leaves the row in place and also skips TabloDoldur at the end.
            If MsgBox("          " + Trim(DataGridView3.CurrentRow.Cells(1).Value) + " " + Trim(DataGridView3.CurrentRow.Cells(2).Value) + " Adli Ogrenciyi Gruptan Cikarmak Istediginizden Emin Misiniz?" + Chr(13) + Chr(13) + "Not: Bu Islem Ogrenciyi Sadece Bu Ders Icin Gruptan Cikartir. Ogrenci Yazilacak Diger Dersler Icin Grubun Uyesi Olmaya Devam Eder", vbYesNo, "Onay Alma") = vbNo Then
                Exit Sub
            End If
            DataGridView3.Rows.Remove(DataGridView3.CurrentRow)
            Label221.Text = "Derse Katilacak Ogrenci Sayisi : " & DataGridView3.Rows.Count
            Dim ToplamUcret As Decimal = 0
            Dim A As Integer
            If DataGridView3.Rows.Count > 0 Then
                For A = 0 To DataGridView3.Rows.Count - 1
                    ' Recomputes the total from cell 10 of each remaining row; e.g. rows of 150,
                    ' 200 and 250 with the 250 row removed give 350, shown with two decimals.
                    ToplamUcret += DataGridView3.Rows(A).Cells(10).Value
                Next
            End If
            Label17.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " + Format(ToplamUcret, "#,##0.00") + " ₺"
        End If
        TabloDoldur()
    End Sub

    Private Sub Label134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label134.Click
        ' Label69 is parsed with CDate and written back through the implicit Date-to-String
        ' conversion, both in the current culture, so the week start round-trips; stepping 7 days
        ' keeps the weekday.
        Label69.Text = DateAdd(DateInterval.Day, -7, CDate(Label69.Text))
        TarihBoxDoldur()
        TabloDoldur()
    End Sub

    Private Sub Label135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label135.Click
        ' Rewinds to the Monday of the current week, with offsets from 0 on Monday to -6 on
        ' Sunday; a Thursday goes back 3 days, and a Sunday counts as the end of the week rather
        ' than its start.
        If Today.DayOfWeek = DayOfWeek.Monday Then Label69.Text = Today.Date
        If Today.DayOfWeek = DayOfWeek.Tuesday Then Label69.Text = DateAdd(DateInterval.Day, -1, Today.Date)
        If Today.DayOfWeek = DayOfWeek.Wednesday Then Label69.Text = DateAdd(DateInterval.Day, -2, Today.Date)
        If Today.DayOfWeek = DayOfWeek.Thursday Then Label69.Text = DateAdd(DateInterval.Day, -3, Today.Date)
        If Today.DayOfWeek = DayOfWeek.Friday Then Label69.Text = DateAdd(DateInterval.Day, -4, Today.Date)
        If Today.DayOfWeek = DayOfWeek.Saturday Then Label69.Text = DateAdd(DateInterval.Day, -5, Today.Date)
        If Today.DayOfWeek = DayOfWeek.Sunday Then Label69.Text = DateAdd(DateInterval.Day, -6, Today.Date)

        TarihBoxDoldur()
        TabloDoldur()
    End Sub

    Private Sub Label138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label138.Click
        Label69.Text = DateAdd(DateInterval.Day, 7, CDate(Label69.Text))
        TarihBoxDoldur()
        TabloDoldur()
    End Sub

    Private Sub Label19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.Click

        ' Users other than Yonetici need YetkiBul(1) to leave at least one row in
        ' Form5.YetkilerDataGridView, otherwise the copy is refused; the fee action uses the same
        ' check with 24.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(1)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Olusturma - Kopyalama Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' Setting Sort before the fill orders the grid, and therefore the list handed to Form104,
        ' by Tarih then DersNo.
        GrupDersOgretmenBindingSource.Sort = "Tarih, DersNo"
        ' The range bounds are passed as short-date strings, together with the group key from
        ' Label218.
        GrupDersOgretmenTableAdapter.IkiTarihArasiGrupDersleri(Me.Database3DataSet.GrupDersOgretmen, Format(CDate(Label69.Text), "Short date"), Format(CDate(Label77.Text), "Short date"), Trim(Label218.Text))
        If GrupDersOgretmenDataGridView.Rows.Count = 0 Then
            MsgBox("          " + Format(CDate(Label69.Text), "Short date") + " - " + Format(CDate(Label77.Text), "Short date") + " Tarihleri Arasinda, " + Trim(Label214.Text) + " Adli Grup Icin Yazilmis Hicbir Grup Dersi Bulunamadi.", vbOKOnly, "Grubun Kopyalanacak Dersi Yok")
            Exit Sub
        End If

        Form104.Label1.Text = Trim(Label214.Text)
        Form104.Label3.Text = Format(CDate(Label69.Text), "Short date") & " - " & Format(CDate(Label77.Text), "Short date")
        ' The proposed target is the source range shifted by exactly 7 days, so a Monday-to-Sunday
        ' source proposes the following Monday-to-Sunday and preselects it in Form104's calendar.
        Dim SecilmeyecekTarihler1 As Date = DateAdd("d", 7, CDate(Label69.Text))
        Dim SecilmeyecekTarihler2 As Date = DateAdd("d", 7, CDate(Label77.Text))
        Form104.Label5.Text = SecilmeyecekTarihler1 & " - " & SecilmeyecekTarihler2
        Form104.MonthCalendar1.SelectionStart = SecilmeyecekTarihler1
        Form104.MonthCalendar1.SelectionEnd = SecilmeyecekTarihler2

        Form104.DGV1.Rows.Clear()
        Dim A As Integer
        ' Each lesson becomes a DGV1 row checked by default, built from cells 4, 1 (as a short
        ' date), 2, 9, 10, 0, 3 (untrimmed), 11, 7 and 8 in that order; reordering either grid's
        ' columns changes this mapping.
        For A = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1
            Form104.DGV1.Rows.Add(True, Trim(GrupDersOgretmenDataGridView.Rows(A).Cells(4).Value), Format(GrupDersOgretmenDataGridView.Rows(A).Cells(1).Value, "Short date"), Trim(GrupDersOgretmenDataGridView.Rows(A).Cells(2).Value), Trim(GrupDersOgretmenDataGridView.Rows(A).Cells(9).Value), Trim(GrupDersOgretmenDataGridView.Rows(A).Cells(10).Value), Trim(GrupDersOgretmenDataGridView.Rows(A).Cells(0).Value), GrupDersOgretmenDataGridView.Rows(A).Cells(3).Value, Trim(GrupDersOgretmenDataGridView.Rows(A).Cells(11).Value), Trim(GrupDersOgretmenDataGridView.Rows(A).Cells(7).Value), Trim(GrupDersOgretmenDataGridView.Rows(A).Cells(8).Value))
        Next
        ' The source range also goes over as Date values, not only as label text.
        Form104.Kaynak_Bas = CDate(Label69.Text)
        Form104.Kaynak_Bit = CDate(Label77.Text)
        Form104.ShowDialog()
    End Sub

    Private Sub Label21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(24)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ucret Hatirlama Tutarlarini Guncelleme Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' An empty box is written back as 0, so Val reads a number and the box shows what was
        ' used.
        If Trim(TextBox1.Text) = "" Then TextBox1.Text = "0"
        ' The amount is TextBox1 plus ComboBox1 divided by 100, rounded to 2 places, so 150 and 25
        ' give 150.25; Val reads only a leading number and uses a period as separator, so "12abc"
        ' gives 12.
        Dim Eklenecek_Guncellenecek_Ucret As Decimal = Math.Round(Val(Trim(TextBox1.Text)) + (Val(ComboBox1.Text) / 100), 2)
        Dim MevcutUcret As Decimal = 0
        ' Looks up an entry for the group key, the teacher's cell 0 and the selected lesson text;
        ' on a hit, its amount is in cell 2 of the first row.
        UcretHatirlaGrupOgretmenTableAdapter.EslesmeBul2(Me.Database1DataSet.UcretHatirlaGrupOgretmen, Trim(Label218.Text), Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value), Trim(ComboBox2.Text))
        If UcretHatirlaGrupOgretmenDataGridView.Rows.Count > 0 Then
            MevcutUcret = UcretHatirlaGrupOgretmenDataGridView.Rows(0).Cells(2).Value
            ' An equal stored amount only produces a message, and nothing is written.
            If MevcutUcret = Eklenecek_Guncellenecek_Ucret Then
                MsgBox("          " + Trim(Label214.Text) + " Adli Grup Ile " + Trim(Label15.Text) + " Adli Ogretmen Arasinda Duzenlenecek, " + Trim(ComboBox2.Text) + " Dersi Icin Ogretmene Odenecek Ders Ucreti Daha Onceden Zaten " + Format(Eklenecek_Guncellenecek_Ucret, "#,##0.00") + " ₺ Olarak Sisteme Hatirlamasi Icin Eklenmistir.", vbOKOnly, "Bilgi")
                Exit Sub
            Else
                If MsgBox("          " + Trim(Label214.Text) + " Adli Grup Ile " + Trim(Label15.Text) + " Adli Ogretmen Arasinda Duzenlenecek, " + Trim(ComboBox2.Text) + " Dersi Icin Ogretmene Odenecek Ders Ucreti " + Format(Eklenecek_Guncellenecek_Ucret, "#,##0.00") + " ₺ Olarak Sistemde Guncellenecektir. Adi Gecen Grup ve Ogretmen Arasinda, Ileride Olusturacaginiz " + Trim(ComboBox2.Text) + " Derslerinde Bu Ucret Sistem Tarafindan Otomatik Olarak Hatirlanacaktir. (Hatirlanacak Bu Tutari Dilediginizde Tekrar Guncelleyebilirsiniz)." & Chr(13) & Chr(13) & "          Devam Etmek Istiyor musunuz?", vbYesNo, "Onay Alma") = vbNo Then
                    Exit Sub
                End If
                ' The change is made as a delete followed by an insert for the same group, teacher
                ' and lesson; the amount is stored as a formatted string.
                UcretHatirlaGrupOgretmenTableAdapter.EslesmeSil2(Trim(Label218.Text), Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value), Trim(ComboBox2.Text))
                UcretHatirlaGrupOgretmenTableAdapter.Insert(Trim(Label218.Text), Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value), Format(Eklenecek_Guncellenecek_Ucret, "#,##0.00"), Trim(ComboBox2.Text))
            End If
        Else
            UcretHatirlaGrupOgretmenTableAdapter.Insert(Trim(Label218.Text), Trim(OgretmenlerDataGridView.CurrentRow.Cells(0).Value), Format(Eklenecek_Guncellenecek_Ucret, "#,##0.00"), Trim(ComboBox2.Text))
            MsgBox("          " + Trim(Label214.Text) + " Adli Grup Ile " + Trim(Label15.Text) + " Adli Ogretmen Arasinda Duzenlenecek " + Trim(ComboBox2.Text) + " Dersi Icin, Ogretmene Odenecek Ders Ucreti " + Format(Eklenecek_Guncellenecek_Ucret, "#,##0.00") + " ₺ Olarak Sisteme Hatirlamasi Icin Eklenmistir. Adi Gecen Grup ve Ogretmen Arasinda, Ileride Olusturacaginiz " + Trim(ComboBox2.Text) + " Derslerinde Bu Ucret Sistem Tarafindan Otomatik Olarak Hatirlanacaktir. (Hatirlanacak Bu Tutari Dilediginizde Tekrar Guncelleyebilirsiniz).", vbOKOnly, "Bilgi")
            Exit Sub
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Acilismi = False Then TabloDoldur()
    End Sub
    Dim X, Y As Integer

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        ' Stores the cursor's offset from the form's top-left corner in X and Y, which all three
        ' title pieces share, so a drag behaves the same whichever piece it starts on.
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = MouseButtons.Left Then
            ' While the left button is held, the grabbed point stays under the cursor: a cursor at
            ' (500, 300) with offset (40, 10) moves the form to (460, 290).
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Label134_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label134.MouseEnter
        ' Hover highlight; each clickable label has the same pair, with MouseLeave restoring the
        ' 242 gray.
        Label134.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label134_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label134.MouseLeave
        Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label135_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label135.MouseEnter
        Label135.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label135_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label135.MouseLeave
        Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label138_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label138.MouseEnter
        Label138.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label138_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label138.MouseLeave
        Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.MouseEnter
        Label18.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.MouseLeave
        Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseEnter
        Label19.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        Label21.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseLeave
        Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Soru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.Click
        ' Any failure to open the help page is swallowed, so the form stays usable.
        Try
            System.Diagnostics.Process.Start("https://help.example/yardim-videolari/grup-ders-olusturma")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Soru_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

End Class
