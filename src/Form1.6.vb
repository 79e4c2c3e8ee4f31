' Handles clicks on Form1's student schedule grid and on several labels and a picture box. The
' grid handler reads the ToolTipText marker ("Bos", "Dolu" or any other text) of the clicked cell
' in the student grid DataGridView1 and of the cell at the same row and column in the teacher grid
' DataGridView. Based on those two markers it either refuses with a message, opens YeniDersYazForm
' to write a lesson, opens Form100 for a RenkNot-coloured cell, or fills Form3 with teacher,
' student, date, hour and price values and shows it. The other handlers mostly require a student
' number in OgrNumara, hand values to another form through its fields or label texts, and show
' that form modally.
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The student grid and teacher grid are compared by the same row and column index, so both
    ''' grids must keep the same layout. There are three states per grid ("Bos", "Dolu", other
    ''' text), which gives nine pairs, and the checks below are ordered so that every pair reaches
    ''' one message or dialog followed by Exit Sub.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Runs before any check. SeciliTarih, SeciliSaat and SeciliSaatNo, which the checks read,
        ' are not assigned in this method.
        Call SeciliHucreTarihSaatBulOgr()

        ' Panel8 being hidden is taken to mean that no teacher has been chosen yet, so there is no
        ' teacher grid to compare against.
        If Panel8.Visible = False Then
            MsgBox("          Hicbir Ogretmen Secilmemis. Lutfen 'Ogretmen Bul' Butonuna Basarak Bir Ogretmen Seciniz", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        ' A trimmed hour of just ":" is treated as an hour slot that has no time defined.
        If Trim(SeciliSaat) = ":" Then
            MsgBox("     Ders Yazmak Istediginiz Saat Tanimlanmamis.", MsgBoxStyle.OkOnly, "Saat Tanimlanmamis.!")
            DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        Dim sonucGrupdersi As String
        Dim sonucOgretmen As String
        Dim sonucOgrenci As String
        Dim sonucOgrenciSoyad As String
        Dim SeciliSatirNo As Integer
        Dim SeciliKolonNo As Integer

        SeciliSatirNo = DataGridView1.CurrentCell.RowIndex
        SeciliKolonNo = DataGridView1.CurrentCell.ColumnIndex

        ' Both cells "Dolu" means both are busy. This must run before the two single-side checks,
        ' because the student-only test below would otherwise catch this pair with the wrong
        ' message.
        If DataGridView1.CurrentCell.ToolTipText = "Dolu" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText = "Dolu" Then
            MsgBox("          Ogretmen ve Ogrenci Sectiginiz Saatte Dolu Oldugundan Ders Yazilamaz. (Tablodaki Mavi Renkli Hucreler, Ogretmenin ve Ogrencinin Dolu Oldugu Saatleri Gostermektedir.)", MsgBoxStyle.OkOnly, "Ogretmen ve Ogrenci Dolu")
            DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        ' Student free but teacher busy.
        If DataGridView1.CurrentCell.ToolTipText = "Bos" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText = "Dolu" Then
            MsgBox("          Sectiginiz Saatte Ogretmen Dolu Oldugundan Ders Yazilamaz. (Tablodaki Mavi Renkli Hucreler, Ogretmenin ve Ogrencinin Dolu Oldugu Saatleri Gostermektedir.)", MsgBoxStyle.OkOnly, "Ogretmen Dolu")
            DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        ' Any remaining "Dolu" student cell is refused whatever the teacher cell holds. Past this
        ' point the student cell is never "Dolu", so "<> Bos" below means the cell carries lesson
        ' text.
        If DataGridView1.CurrentCell.ToolTipText = "Dolu" Then
            MsgBox("          Sectiginiz Saatte Ogrenci Dolu Oldugundan Ders Yazilamaz. (Tablodaki Mavi Renkli Hucreler, Ogretmenin ve Ogrencinin Dolu Oldugu Saatleri Gostermektedir.)", MsgBoxStyle.OkOnly, "Ogrenci Dolu")
            DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        ' A student cell with lesson text and the RenkNot back colour goes to Form100 instead of
        ' Form3. Row and column are shifted by one because GrupDerskodOgrenci is read here with
        ' 1-based indexes, so grid cell (0,0) reads GrupDerskodOgrenci(1,1).
        If DataGridView1.CurrentCell.ToolTipText <> "Bos" And DataGridView1.CurrentCell.Style.BackColor = RenkNot Then
            Form100.DersKodumuz = GrupDerskodOgrenci(SeciliSatirNo + 1, SeciliKolonNo + 1)
            Form100.Label19.Text = SeciliSaatNo
            ' Label20 tells Form100 which form opened it. Label19 carries the hour number.
            Form100.Label20.Text = "Form1"
            Form100.ShowDialog()
            Exit Sub
        End If

        ' The same RenkNot test on the teacher cell blocks a one-to-one lesson when the teacher
        ' already has a group lesson in that slot.
        If DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText <> "Bos" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).Style.BackColor = RenkNot Then
            MsgBox("          Sectiginiz Saatte Ogretmeninizin Grup Dersi Oldugundan 1-1 Ders Yazilamaz.", MsgBoxStyle.OkOnly, "Ogretmenin Grup Dersi Var")
            DataGridView1.CurrentCell.Selected = False
            Exit Sub
        End If

        '// Boş Alana Ders Yazılacak Öğrenci Gözüküyor
        If DataGridView1.CurrentCell.ToolTipText = "Bos" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText = "Bos" Then


            ' The penalty range is inclusive at both ends, so a lesson on the start or end date
            ' itself is also refused.
            If SeciliTarih >= CDate(OgrCezaBaslangic.Text) And SeciliTarih <= CDate(OgrCezaBitis.Text) Then
                MsgBox("         " + OgrNumara.Text + " Nolu Ogrenci " + Trim(UCase(OgrAdi.Text)) + " " + Trim(UCase(OgrSoyadi.Text)) + ", '" + OgrCezaBaslangic.Text + "' ile '" + OgrCezaBitis.Text + "' tarihleri arasinda cezalidir. Bu sebeple ogrenciye belirtilen tarihler arasinda ders yazilamaz. Ogrencinin ceza durumunu ana sayfadan duzenleyebilirsiniz.", MsgBoxStyle.OkOnly, "Ogrenci Cezali!")
                DataGridView1.CurrentCell.Selected = False
                Exit Sub
            End If

            ' The remaining-lesson text is compared with 0 by implicit conversion. At zero or
            ' below the user can still override by answering Yes, which falls through to the
            ' new-lesson dialog.
            If OgrKalanDersHakki.Text <= 0 Then
                If MsgBox("         " + OgrNumara.Text + " Nolu Ogrenci " + Trim(UCase(OgrAdi.Text)) + " " + Trim(UCase(OgrSoyadi.Text)) + ", ders hakkini doldurmustur. (Ogrencinizin ders hakkini, ana menudeki, kayit guncelleme bolumunden arttirabilirsiniz). Yine de bu ogrenciye ders yazmak istiyor musunuz?", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then
                    DataGridView1.CurrentCell.Selected = False
                    Exit Sub
                End If
            End If

            ' NerdenGeldinki is set before ShowDialog so the dialog knows it was opened from the
            ' student side.
            YeniDersYazForm.NerdenGeldinki = "Ogrenci"
            YeniDersYazForm.ShowDialog()

            Exit Sub
        End If


        ' Student free and teacher holding a lesson (neither "Bos" nor "Dolu"). Form3 is filled
        ' from this form's own teacher and student boxes.
        If DataGridView1.CurrentCell.ToolTipText = "Bos" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText <> "Bos" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText <> "Dolu" Then
            'Sectiginiz saatte ogretmenin bir dersi var, bu dersin detaylarini goster.

            Form3.bKodu.Text = OgrtKodu.Text
            Form3.bAdi.Text = OgrtAdi.Text
            Form3.bSoyadi.Text = OgrtSoyadi.Text
            Form3.aNumarasi.Text = OgrNumara.Text
            Form3.aAdi.Text = OgrAdi.Text
            Form3.aSoyadi.Text = OgrSoyadi.Text
            Form3.aSinifi.Text = OgrSinifi.Text
            Form3.aDersHakki.Text = OgrKalanDersHakki.Text
            Form3.derstarihi.Text = SeciliTarih
            Form3.derssaati.Text = SeciliSaat
            Form3.DateTimePicker1.Text = OgrCezaBaslangic.Text
            Form3.DateTimePicker2.Text = OgrCezaBitis.Text

            ' The price fields read on the next lines are only current after this call, so the
            ' call must stay before them.
            Call GecerliUcretBulOgretmenTik(OgrtKodu.Text)

            Form3.OgretmeneVerilcek.Text = GecerliOgretmeneVer
            Form3.OgrencidenAlincak.Text = GecerliKurumaGelen

            Form3.bBransi.Text = Trim(ODersinBransi)

            Form3.NerdenGeldinki2 = "Ogrenci"
            ' Loads the students already booked with this teacher at this date and hour into the
            ' Dersler table before Form3 opens.
            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, OgrtKodu.Text, SeciliSaatNo)
            Form3.ShowDialog()
            Exit Sub
        End If

        '// Boş Alan yada herhangi bir Grup Dersinin üstüne Bir Öğrencinin 1-1 Dersi Yazılacak
        If DataGridView1.CurrentCell.ToolTipText <> "Bos" And DataGridView1.CurrentCell.ToolTipText <> "Dolu" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText = "Bos" Then
            'Seçilen öğrencinin (OgrNumara.Text) Form2 'deki, SeciliTarih ve SeciliSaatNo'ya karşılık gelen ders kodunu(sonucOgretmen) ve grup dersi olup olmadığını(sonucgrupdersi) bul.
            'Daha sonra, Ders kodu olan bu dersin kodunu(sonucOgretmen), Form2 'deki, SeciliTarih ve SeciliSaatNo'ya karsılık gelen Ogretmen Kodu olarak kabul et ve bu kodlu ögretmenin bilgilerini çek. (Bu işlemi tik değerini bulmak için yapıyoruz)

            DerslerTableAdapter1.OgrencininDersiniBul(Database3DataSet.Dersler, SeciliTarih, OgrNumara.Text, SeciliSaatNo)

            ' Only the first row of the lookup result is read, so this assumes
            ' OgrencininDersiniBul returned at least one lesson. Column 2 is the lesson code used
            ' as the teacher code, columns 5 and 6 go into Form3's name labels, and column 13 is
            ' the group-lesson value.
            sonucOgretmen = DerslerDataGridView.Rows(0).Cells(2).Value
            sonucOgrenci = DerslerDataGridView.Rows(0).Cells(5).Value
            sonucOgrenciSoyad = DerslerDataGridView.Rows(0).Cells(6).Value
            sonucGrupdersi = DerslerDataGridView.Rows(0).Cells(13).Value

            ' The lookup runs here with the trimmed code, and again before ShowDialog with the
            ' untrimmed code, so the later call decides what the table holds when Form3 opens.
            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, Trim(sonucOgretmen), SeciliSaatNo)

            Form3.bKodu.Text = sonucOgretmen
            Form3.bAdi.Text = sonucOgrenci
            Form3.bSoyadi.Text = sonucOgrenciSoyad
            ' bBransi receives the group-lesson value from column 13 here, whereas the
            ' teacher-lesson branch above fills it with ODersinBransi.
            Form3.bBransi.Text = sonucGrupdersi
            Form3.aNumarasi.Text = OgrNumara.Text
            Form3.aAdi.Text = OgrAdi.Text
            Form3.aSoyadi.Text = OgrSoyadi.Text
            Form3.aSinifi.Text = OgrSinifi.Text
            Form3.aDersHakki.Text = OgrKalanDersHakki.Text
            Form3.derstarihi.Text = SeciliTarih
            Form3.derssaati.Text = SeciliSaat
            Form3.DateTimePicker1.Text = OgrCezaBaslangic.Text
            Form3.DateTimePicker2.Text = OgrCezaBitis.Text

            ' Price is looked up for the teacher code found in the student's own lesson, not for
            ' the teacher selected on this form.
            Call GecerliUcretBulOgretmenTik(sonucOgretmen)

            Form3.OgretmeneVerilcek.Text = GecerliOgretmeneVer
            Form3.OgrencidenAlincak.Text = GecerliKurumaGelen

            Form3.NerdenGeldinki2 = "Ogrenci"
            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, sonucOgretmen, SeciliSaatNo)
            Form3.ShowDialog()
            Exit Sub
        End If

        '// Formdaki Öğretmen Programında, Ders Yazılan Öğrencinin dersi istenen tarih ve saate başka bir öğretmen ile yapılıyor
        If DataGridView1.CurrentCell.ToolTipText <> "Bos" And DataGridView1.CurrentCell.ToolTipText <> "Dolu" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText <> "Bos" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText <> "Dolu" Then


            ' Same row-0 lookup as above, taken from the student's lesson at this date and hour.
            DerslerTableAdapter1.OgrencininDersiniBul(Database3DataSet.Dersler, SeciliTarih, OgrNumara.Text, SeciliSaatNo)

            sonucOgretmen = DerslerDataGridView.Rows(0).Cells(2).Value
            sonucOgrenci = DerslerDataGridView.Rows(0).Cells(5).Value
            sonucOgrenciSoyad = DerslerDataGridView.Rows(0).Cells(6).Value
            sonucGrupdersi = DerslerDataGridView.Rows(0).Cells(13).Value

            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, Trim(sonucOgretmen), SeciliSaatNo)

            Form3.bKodu.Text = sonucOgretmen
            Form3.bAdi.Text = sonucOgrenci
            Form3.bSoyadi.Text = sonucOgrenciSoyad
            Form3.bBransi.Text = sonucGrupdersi
            Form3.aNumarasi.Text = OgrNumara.Text
            Form3.aAdi.Text = OgrAdi.Text
            Form3.aSoyadi.Text = OgrSoyadi.Text
            Form3.aSinifi.Text = OgrSinifi.Text
            Form3.aDersHakki.Text = OgrKalanDersHakki.Text
            Form3.derstarihi.Text = SeciliTarih
            Form3.derssaati.Text = SeciliSaat
            Form3.DateTimePicker1.Text = OgrCezaBaslangic.Text
            Form3.DateTimePicker2.Text = OgrCezaBitis.Text

            Call GecerliUcretBulOgretmenTik(sonucOgretmen)

            Form3.OgretmeneVerilcek.Text = GecerliOgretmeneVer
            Form3.OgrencidenAlincak.Text = GecerliKurumaGelen

            Form3.NerdenGeldinki2 = "Ogrenci"
            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, sonucOgretmen, SeciliSaatNo)
            Form3.ShowDialog()
            Exit Sub
        End If

        '// Formdaki Öğretmenin Programına, Ders Yazılan Öğrencinin Grup Dersi Yapıldığı Belirlendi
        If DataGridView1.CurrentCell.ToolTipText <> "Bos" And DataGridView1.CurrentCell.ToolTipText <> "Dolu" And DataGridView.Rows(SeciliSatirNo).Cells(SeciliKolonNo).ToolTipText = "Dolu" Then


            ' Again, row 0 of DerslerDataGridView must exist for the reads below.
            DerslerTableAdapter1.OgrencininDersiniBul(Database3DataSet.Dersler, SeciliTarih, OgrNumara.Text, SeciliSaatNo)

            sonucOgretmen = DerslerDataGridView.Rows(0).Cells(2).Value
            sonucOgrenci = DerslerDataGridView.Rows(0).Cells(5).Value
            sonucOgrenciSoyad = DerslerDataGridView.Rows(0).Cells(6).Value
            sonucGrupdersi = DerslerDataGridView.Rows(0).Cells(13).Value

            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, Trim(sonucOgretmen), SeciliSaatNo)

            Form3.bKodu.Text = sonucOgretmen
            Form3.bAdi.Text = sonucOgrenci
            Form3.bSoyadi.Text = sonucOgrenciSoyad
            Form3.bBransi.Text = sonucGrupdersi
            Form3.aNumarasi.Text = OgrNumara.Text
            Form3.aAdi.Text = OgrAdi.Text
            Form3.aSoyadi.Text = OgrSoyadi.Text
            Form3.aSinifi.Text = OgrSinifi.Text
            Form3.aDersHakki.Text = OgrKalanDersHakki.Text
            Form3.derstarihi.Text = SeciliTarih
            Form3.derssaati.Text = SeciliSaat
            Form3.DateTimePicker1.Text = OgrCezaBaslangic.Text
            Form3.DateTimePicker2.Text = OgrCezaBitis.Text

            Call GecerliUcretBulOgretmenTik(sonucOgretmen)

            Form3.OgretmeneVerilcek.Text = GecerliOgretmeneVer
            Form3.OgrencidenAlincak.Text = GecerliKurumaGelen
            Form3.NerdenGeldinki2 = "Ogrenci"
            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, sonucOgretmen, SeciliSaatNo)
            Form3.ShowDialog()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Opens the selected student's photo with whatever program the system associates with .bmp
    ''' files.
    ''' </summary>
    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click

        If Trim(OgrNumara.Text) = "" Then
            MsgBox("          Henuz hicbir ogrenci secmemissiniz. Lutfen once 'Ogrenci Bul' butonuna basarak bir ogrenci seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If

        Try
            Dim dir As String
            ' The path is the current directory plus Fotograflar, then the trimmed value in row 5,
            ' column 1 of Form5's settings grid, then the student number and .bmp. For a value "P"
            ' and number "12" it gives ...\Fotograflar\P12.bmp.
            dir = My.Computer.FileSystem.CurrentDirectory + "\Fotograflar\" + Trim(Form5.BilgilerDataGridView.Rows(5).Cells(1).Value) + Trim(OgrNumara.Text) + ".bmp"
            System.Diagnostics.Process.Start(dir)
        Catch ex As Exception
            ' Any exception from building the path or starting the process, not only a missing
            ' file, shows this message.
            MsgBox("          Ogrencinizin programa Kayitli Bir Fotografi Bulunmamaktadir.", MsgBoxStyle.OkOnly, "Fotograf Bulunamadi")
            Exit Sub
        End Try

    End Sub


    Private Sub Label136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label136.Click
        ' Label2 is set to "1" before ShowDialog and serves as a mode value passed to Form39.
        Form39.Label2.Text = "1"
        Form39.ShowDialog()
    End Sub

    Private Sub Label137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label137.Click


        ' Only a user named exactly "Yonetici" skips the permission lookup. Everyone else needs at
        ' least one row returned by YetkiBul(1).
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(1)

            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Olusturma - Kopyalama Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If


        ' The permission check comes first, so a user without permission is refused even when no
        ' student is selected.
        If Trim(OgrNumara.Text) = "" Then
            MsgBox("          Henuz hicbir ogrenci secmemissiniz. Lutfen once 'Ogrenci Bul' butonuna basarak bir ogrenci seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If

        Form40.ShowDialog()

    End Sub
    Private Sub Label141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label141.Click

        If Trim(OgrNumara.Text) = "" Then
            MsgBox("          Henuz hicbir ogrenci secmemissiniz. Lutfen once 'Ogrenci Bul' butonuna basarak el listesi almak isteginiz ogrenciyi seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If

        ' Label7 tells Form23 it was opened from lesson writing. Its grid is cleared so it holds
        ' only the one student added next.
        Form23.Label7.Text = "DersYazma"
        Form23.DataGridView1.Rows.Clear()
        ' One row with student number, full name and class, each trimmed.
        Form23.DataGridView1.Rows.Add(Trim(OgrNumara.Text), Trim(OgrAdi.Text) + " " + Trim(OgrSoyadi.Text), Trim(OgrSinifi.Text))
        Form23.Label10.Text = "1"
        Form23.ShowDialog()
    End Sub

    Private Sub Label142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label142.Click
        If Trim(OgrNumara.Text) = "" Then
            MsgBox("          Henuz hicbir ogrenci secmemissiniz. Lutfen once 'Ogrenci Bul' butonuna basarak, 1-1 derslerini toplu olarak secip silmek istediginiz ogrenciyi seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If

        ' OgrenciNo and the labels must be set before ShowDialog, because Form13 is shown as the
        ' default instance and reads them from there.
        Form13.OgrenciNo = Trim(OgrNumara.Text)
        Form13.Label11.Text = Trim(OgrAdi.Text)
        Form13.Label12.Text = Trim(OgrSoyadi.Text)
        Form13.Label15.Text = Trim(OgrSinifi.Text)
        Form13.ShowDialog()
    End Sub

    Private Sub Label143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label143.Click
        ' Label2 carries the text "form1" to identify the caller for Form85.
        Form85.Label2.Text = "form1"
        Form85.ShowDialog()
    End Sub
End Class
