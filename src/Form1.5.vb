Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The student text boxes feed the refusal messages and Form3. OgrSinifi, OgrNumara and
    ''' OgrKalanDersHakki reach Form3 only in the branch where the student is free at the clicked
    ''' hour.
    ''' </summary>
    Friend WithEvents OgrNumara As System.Windows.Forms.TextBox
    Friend WithEvents OgrSinifi As System.Windows.Forms.TextBox
    Friend WithEvents OgrSoyadi As System.Windows.Forms.TextBox
    Friend WithEvents OgrAdi As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The teacher name boxes are copied into Form3's b fields, together with OgrtKodu, in each of
    ''' the three branches that open Form3.
    ''' </summary>
    Friend WithEvents OgrtSoyadi As System.Windows.Forms.TextBox
    Friend WithEvents OgrtAdi As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These two pickers bound the student's penalty period. Their Text is compared with
    ''' SeciliTarih before a one-to-one lesson and is also copied into Form3's two pickers.
    ''' </summary>
    Friend WithEvents OgrCezaBaslangic As System.Windows.Forms.DateTimePicker
    Friend WithEvents OgrCezaBitis As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' CellClick treats a hidden Panel9 as "no student loaded" and refuses every click until it
    ''' becomes visible.
    ''' </summary>
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The remaining lesson count is kept as text. CellClick compares it numerically with zero and
    ''' also copies it into Form3.aDersHakki.
    ''' </summary>
    Friend WithEvents OgrKalanDersHakki As System.Windows.Forms.TextBox

    Dim X, Y As Integer
    ''' <summary>
    ''' CellClick reads these after SeciliHucreTarihSaatBul runs. SeciliSaat trimmed to ":" marks an
    ''' undefined hour, and SeciliSaatNo goes to Form100 and to the Dersler query.
    ''' </summary>
    Public SeciliTarih As Date, SeciliSaat As String, SeciliSaatNo As Integer
    ''' <summary>
    ''' This is the last highlighted cell, shared by both grids. It starts at (0, 0), so the first
    ''' mouse move only resets labels that are already white.
    ''' </summary>
    Dim OncekiSat, OncekiSut As Integer
    ''' <summary>
    ''' These are read only after GecerliUcretBulOgretmenTik has run, and are then copied into
    ''' Form3's OgretmeneVerilcek and OgrencidenAlincak boxes.
    ''' </summary>
    Dim GecerliKurumaGelen, GecerliOgretmeneVer As String
    ''' <summary>
    ''' This is trimmed before it goes into Form3.bBransi.
    ''' </summary>
    Dim ODersinBransi As String

    ''' <summary>
    ''' Keeps one hovered cell highlighted across the teacher grid, DataGridView1 and their header
    ''' labels. Row indexes the hour labels and column indexes the date and day labels. The label
    ''' arrays and both grids must therefore cover every row and column that HitTest can return.
    ''' </summary>
    Private Sub DataGridView1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseMove
        ' PointToScreen treats Location as a client point, so subtracting it and adding Left/Top
        ' again gives the mouse position in client coordinates. For example, with Left = 10 and
        ' that point at screen x 210, a mouse at 250 gives 250 - 210 + 10 = 50.
        Dim Yer As Point = DataGridView1.PointToScreen(DataGridView1.Location)

        Dim Sat, Sut As Integer
        Dim YeniX As Integer = Windows.Forms.Control.MousePosition.X - Yer.X + DataGridView1.Left
        Dim YeniY As Integer = Windows.Forms.Control.MousePosition.Y - Yer.Y + DataGridView1.Top
        Dim HTInfo As DataGridView.HitTestInfo = DataGridView1.HitTest(YeniX, YeniY)
        Sat = HTInfo.RowIndex
        Sut = HTInfo.ColumnIndex
        ' HitTest returns -1 over headers or empty space. Those positions would index outside the
        ' label arrays, so the method leaves early.
        If Sat < 0 Then Exit Sub
        If Sut < 0 Then Exit Sub

        ' Columns 0 to 4 use the Hici/Hfici hour labels and columns 5 and up use the Hsonu/Hfsonu
        ' ones, so the reset must choose the set that matches the old column.
        If OncekiSut < 5 Then
            ' The tests "< 5" and "> 4" split every non-negative column exactly once. Column 4
            ' resets the Hici pair and column 5 resets the Hsonu pair.
            HiciLabel(OncekiSat).BackColor = Color.White
            HiciLabel(OncekiSat).ForeColor = Color.Black
            HficiLabelOgr(OncekiSat).BackColor = Color.White
            HficiLabelOgr(OncekiSat).ForeColor = Color.Black
        End If

        If OncekiSut > 4 Then
            HsonuLabel(OncekiSat).BackColor = Color.White
            HsonuLabel(OncekiSat).ForeColor = Color.Black
            HfsonuLabelOgr(OncekiSat).BackColor = Color.White
            HfsonuLabelOgr(OncekiSat).ForeColor = Color.Black
        End If
        ' The date and day labels follow the column only, so the same column index clears one
        ' label of each kind in both header sets.
        TarihLabel(OncekiSut).BackColor = Color.White
        GunLabel(OncekiSut).BackColor = Color.White
        TarihLabel(OncekiSut).ForeColor = Color.Black
        GunLabel(OncekiSut).ForeColor = Color.Black
        TarihLabelOgr(OncekiSut).BackColor = Color.White
        GunLabelOgr(OncekiSut).BackColor = Color.White
        TarihLabelOgr(OncekiSut).ForeColor = Color.Black
        GunLabelOgr(OncekiSut).ForeColor = Color.Black


        ' The old highlight is cleared before the new one is set. Hovering the same cell again
        ' therefore leaves it highlighted.
        If Sut < 5 Then
            HiciLabel(Sat).BackColor = Color.Maroon
            HiciLabel(Sat).ForeColor = Color.White
            HficiLabelOgr(Sat).BackColor = Color.Maroon
            HficiLabelOgr(Sat).ForeColor = Color.White
        End If

        If Sut > 4 Then
            HsonuLabel(Sat).BackColor = Color.Maroon
            HsonuLabel(Sat).ForeColor = Color.White
            HfsonuLabelOgr(Sat).BackColor = Color.Maroon
            HfsonuLabelOgr(Sat).ForeColor = Color.White
        End If

        ' Selection is cleared and set in both grids at the same row and column, so the two grids
        ' must have matching shapes, or Rows(Sat) can fail in the shorter one.
        DataGridView.ClearSelection()
        DataGridView1.ClearSelection()
        DataGridView.Rows(Sat).Cells(Sut).Selected = True
        DataGridView1.Rows(Sat).Cells(Sut).Selected = True

        ' The new column's date and day labels turn maroon to match the hour label chosen above.
        TarihLabel(Sut).BackColor = Color.Maroon
        GunLabel(Sut).BackColor = Color.Maroon

        TarihLabel(Sut).ForeColor = Color.White
        GunLabel(Sut).ForeColor = Color.White
        ' The next MouseMove or MouseLeave clears the labels at the position stored here.
        OncekiSat = Sat
        OncekiSut = Sut

        ' The student-side header labels get the same highlight, so both header sets show the
        ' hovered column.
        TarihLabelOgr(Sut).BackColor = Color.Maroon
        GunLabelOgr(Sut).BackColor = Color.Maroon

        TarihLabelOgr(Sut).ForeColor = Color.White
        GunLabelOgr(Sut).ForeColor = Color.White
        OncekiSat = Sat
        OncekiSut = Sut
    End Sub
    ''' <summary>
    ''' Leaving either grid clears the shared highlight and deselects the cell in both grids. The
    ''' handler for DataGridView1 does the same work.
    ''' </summary>
    Private Sub DataGridView_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView.MouseLeave
        ' Before any MouseMove, OncekiSat and OncekiSut are still 0, so leaving resets row 0 and
        ' column 0 and deselects cell (0, 0).
        If OncekiSut < 5 Then
            HiciLabel(OncekiSat).BackColor = Color.White
            HiciLabel(OncekiSat).ForeColor = Color.Black
            HficiLabelOgr(OncekiSat).BackColor = Color.White
            HficiLabelOgr(OncekiSat).ForeColor = Color.Black
        End If

        If OncekiSut > 4 Then
            HsonuLabel(OncekiSat).BackColor = Color.White
            HsonuLabel(OncekiSat).ForeColor = Color.Black
            HfsonuLabelOgr(OncekiSat).BackColor = Color.White
            HfsonuLabelOgr(OncekiSat).ForeColor = Color.Black
        End If

        TarihLabel(OncekiSut).BackColor = Color.White
        GunLabel(OncekiSut).BackColor = Color.White
        TarihLabel(OncekiSut).ForeColor = Color.Black
        GunLabel(OncekiSut).ForeColor = Color.Black
        ' Both grids are deselected, because MouseMove selected the mirrored cell in each.
        DataGridView1.Rows(OncekiSat).Cells(OncekiSut).Selected = False
        DataGridView.Rows(OncekiSat).Cells(OncekiSut).Selected = False


        TarihLabelOgr(OncekiSut).BackColor = Color.White
        GunLabelOgr(OncekiSut).BackColor = Color.White
        TarihLabelOgr(OncekiSut).ForeColor = Color.Black
        GunLabelOgr(OncekiSut).ForeColor = Color.Black
        ' Invalidating the cells repaints them at once, so the deselected cell loses its selection
        ' colour.
        DataGridView.InvalidateCell(DataGridView.Rows(OncekiSat).Cells(OncekiSut))
        DataGridView1.InvalidateCell(DataGridView1.Rows(OncekiSat).Cells(OncekiSut))


    End Sub

    ''' <summary>
    ''' This handler performs the same reset as the DataGridView handler in a different order. The
    ''' final label colours and cell states are identical.
    ''' </summary>
    Private Sub DataGridView1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseLeave
        If OncekiSut < 5 Then
            HiciLabel(OncekiSat).BackColor = Color.White
            HiciLabel(OncekiSat).ForeColor = Color.Black
            HficiLabelOgr(OncekiSat).BackColor = Color.White
            HficiLabelOgr(OncekiSat).ForeColor = Color.Black
        End If

        If OncekiSut > 4 Then
            HsonuLabel(OncekiSat).BackColor = Color.White
            HsonuLabel(OncekiSat).ForeColor = Color.Black
            HfsonuLabelOgr(OncekiSat).BackColor = Color.White
            HfsonuLabelOgr(OncekiSat).ForeColor = Color.Black
        End If
        ' Both grids are touched because the highlight came from either grid's MouseMove.
        DataGridView.Rows(OncekiSat).Cells(OncekiSut).Selected = False
        DataGridView1.Rows(OncekiSat).Cells(OncekiSut).Selected = False

        TarihLabel(OncekiSut).BackColor = Color.White
        GunLabel(OncekiSut).BackColor = Color.White
        TarihLabel(OncekiSut).ForeColor = Color.Black
        GunLabel(OncekiSut).ForeColor = Color.Black

        TarihLabelOgr(OncekiSut).BackColor = Color.White
        GunLabelOgr(OncekiSut).BackColor = Color.White
        TarihLabelOgr(OncekiSut).ForeColor = Color.Black
        GunLabelOgr(OncekiSut).ForeColor = Color.Black
        ' Both grids are repainted, not only the one the mouse left, so the mirrored cell in the
        ' other grid loses its selection colour too.
        DataGridView.InvalidateCell(DataGridView.Rows(OncekiSat).Cells(OncekiSut))
        DataGridView1.InvalidateCell(DataGridView1.Rows(OncekiSat).Cells(OncekiSut))

    End Sub
    ''' <summary>
    ''' Clicks on the teacher grid lead to refusal, the group lesson dialog or Form3. ToolTipText
    ''' holds "Bos" for free, "Dolu" for busy, and any other text for an existing lesson.
    ''' </summary>
    Private Sub DataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView.CellClick
        ' The checks below read SeciliSaat, SeciliTarih and SeciliSaatNo, so this call comes
        ' first.
        SeciliHucreTarihSaatBul()
        ' Every refusal below reads the student boxes, so without a loaded student the click stops
        ' here.
        If Panel9.Visible = False Then
            MsgBox("          Hicbir Ogrenci Secilmemis. Lutfen 'Ogrenci Bul' Butonuna Basarak Bir Ogrenci Seciniz", , "Ogrenci Secilmemis")
            ' Each refusal deselects the clicked cell so the refused slot does not stay
            ' highlighted.
            DataGridView.CurrentCell.Selected = False
            Exit Sub
        End If
        '-------------------------------------------------------------------------------------------------
        If Trim(SeciliSaat) = ":" Then
            MsgBox("     Ders Yazmak Istediginiz Saat Tanimlanmamis.", , "Saat Tanimlanmamis.!")
            DataGridView.CurrentCell.Selected = False
            Exit Sub
        End If
        ' The same row and column in DataGridView1 give the student's state at the clicked hour.
        Dim Sat As Integer = DataGridView.CurrentCell.RowIndex
        Dim Sut As Integer = DataGridView.CurrentCell.ColumnIndex
        '-------------------------------------------------------------------------------------------------------------- 
        If DataGridView.CurrentCell.ToolTipText = "Dolu" And DataGridView1.Rows(Sat).Cells(Sut).ToolTipText = "Dolu" Then
            MsgBox("          Ogretmen ve Ogrenci Sectiginiz Saatte Dolu Oldugundan Ders Yazilamaz. (Tablodaki Mavi Renkli Hucreler, Ogretmenin ve Ogrencinin Dolu Oldugu Saatleri Gostermektedir.)", , "Ogretmen ve Ogrenci Dolu")
            DataGridView.CurrentCell.Selected = False
            Exit Sub
        End If
        'Çalışılan hücreye başka öğretmen dersi yerleşmiş
        If DataGridView.CurrentCell.ToolTipText = "Dolu" Then
            MsgBox("          Sectiginiz Saatte Ogretmen Dolu Oldugundan Ders Yazilamaz. (Tablodaki Mavi Renkli Hucreler, Ogretmenin ve Ogrencinin Dolu Oldugu Saatleri Gostermektedir.)", , "Ogretmen Dolu")
            DataGridView.CurrentCell.Selected = False
            Exit Sub
        End If
        'Çalışılan hücrede ders yok ama öğrencinin grup dersi var
        If DataGridView.CurrentCell.ToolTipText = "Bos" And DataGridView1.Rows(Sat).Cells(Sut).ToolTipText = "Dolu" Then
            MsgBox("          Sectiginiz Saatte Ogrenci Dolu Oldugundan Ders Yazilamaz. (Tablodaki Mavi Renkli Hucreler, Ogretmenin ve Ogrencinin Dolu Oldugu Saatleri Gostermektedir.)", , "Ogrenci Dolu")
            DataGridView.CurrentCell.Selected = False
            Exit Sub
        End If
        ''------------------------------------------------------------------------------------------------
        'Öğretmen o saatte grup dersi yapıyor ve müsait olan her ogrenciyi ekleyebilir
        If DataGridView.CurrentCell.ToolTipText <> "Bos" And DataGridView.CurrentCell.Style.BackColor = RenkNot Then
            ' GrupDersKodOgretmen is indexed from 1. A click on row 0, column 2 reads
            ' GrupDersKodOgretmen(1, 3).
            Form100.DersKodumuz = GrupDersKodOgretmen(Sat + 1, Sut + 1)
            ' Label19 receives the hour number and Label20 the name of the calling form.
            Form100.Label19.Text = SeciliSaatNo
            Form100.Label20.Text = "Form1"
            Form100.ShowDialog()
            Exit Sub

        End If
        ' A student in a group lesson at this hour cannot also get a one-to-one lesson.
        If DataGridView1.Rows(Sat).Cells(Sut).ToolTipText <> "Bos" And DataGridView1.Rows(Sat).Cells(Sut).Style.BackColor = RenkNot Then
            MsgBox("          Sectiginiz Saatte Ogrencinizin Grup Dersi Oldugundan 1-1 Ders Yazilamaz.", , "Ogrencinin Grup Dersi Var")
            DataGridView.CurrentCell.Selected = False
            Exit Sub
        End If


        '****************************************************************************************************************
        'Form Girişi için gereken şartlar burada sağlanıyor
        'Eğer 1-1 ders yazılabilecekse 
        If DataGridView.CurrentCell.ToolTipText = "Bos" And DataGridView1.Rows(Sat).Cells(Sut).ToolTipText = "Bos" Then
            ' The picker texts are converted to dates for this comparison, and both ends of the
            ' range are inclusive.
            If SeciliTarih >= OgrCezaBaslangic.Text And SeciliTarih <= OgrCezaBitis.Text Then
                ' The message shows the student number, the trimmed upper-case name and the two
                ' picker dates as the user sees them.
                MsgBox("         " & OgrNumara.Text & " Nolu Ogrenci " & Trim(UCase(OgrAdi.Text)) & " " & Trim(UCase(OgrSoyadi.Text)) & ", '" & OgrCezaBaslangic.Text & "' ile '" & OgrCezaBitis.Text & _
                "' tarihleri arasinda cezalidir. Bu sebeple ogrenciye belirtilen tarihler arasinda ders yazilamaz. Ogrencinin ceza durumunu ana sayfadan, 'kayit guncelle' bolumune girip, bu bolumde ogrenciyi bularak duzenleyebilirsiniz.", , "Ogrenci Cezali!")
                DataGridView.CurrentCell.Selected = False
                Exit Sub
            Else
                'Ders Hakkı Doldurmuş
                If OgrKalanDersHakki.Text <= 0 Then
                    If MsgBox("         " & OgrNumara.Text & " Nolu Ogrenci " & Trim(UCase(OgrAdi.Text)) & " " & Trim(UCase(OgrSoyadi.Text)) & ", ders hakkini doldurmustur. (Ogrencinizin ders hakkini, ana menudeki, kayit guncelleme bolumunden arttirabilirsiniz). Yine de bu ogrenciye ders yazmak istiyor musunuz?", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then
                        DataGridView.CurrentCell.Selected = False
                        Exit Sub
                    End If

                End If
                '.........................................................................................................................................
                YeniDersYazForm.NerdenGeldinki = "Ogretmen"
                YeniDersYazForm.ShowDialog()
            End If


            '********************************************************************************************************************************************
            '.........................................................................................................................................
        ElseIf DataGridView1.Rows(Sat).Cells(Sut).ToolTipText = "Bos" And DataGridView.CurrentCell.ToolTipText <> "Bos" And DataGridView.CurrentCell.ToolTipText <> "Dolu" Then
            Form3.bKodu.Text = OgrtKodu.Text
            Form3.bAdi.Text = OgrtAdi.Text
            Form3.bSoyadi.Text = OgrtSoyadi.Text
            Form3.aNumarasi.Text = OgrNumara.Text
            Form3.aAdi.Text = OgrAdi.Text
            Form3.aSoyadi.Text = OgrSoyadi.Text
            Form3.aSinifi.Text = OgrSinifi.Text
            Form3.aDersHakki.Text = OgrKalanDersHakki.Text
            ' Form3 receives the date and hour text as held in SeciliTarih and SeciliSaat.
            Form3.derstarihi.Text = SeciliTarih
            Form3.derssaati.Text = SeciliSaat
            Form3.DateTimePicker1.Text = OgrCezaBaslangic.Text
            Form3.DateTimePicker2.Text = OgrCezaBitis.Text

            ' This call comes before the three assignments below, which read GecerliOgretmeneVer,
            ' GecerliKurumaGelen and ODersinBransi.
            GecerliUcretBulOgretmenTik(OgrtKodu.Text)
            Form3.OgretmeneVerilcek.Text = GecerliOgretmeneVer
            Form3.OgrencidenAlincak.Text = GecerliKurumaGelen
            Form3.bBransi.Text = Trim(ODersinBransi)
            Form3.NerdenGeldinki2 = "Ogretmen"

            ' The table is filled before ShowDialog, because ShowDialog blocks until Form3 closes.
            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, OgrtKodu.Text, SeciliSaatNo)
            Form3.ShowDialog()

            '.........................................................................................................................................
            '.........................................................................................................................................
        ElseIf DataGridView1.Rows(Sat).Cells(Sut).ToolTipText <> "Bos" And DataGridView1.Rows(Sat).Cells(Sut).ToolTipText <> "Dolu" And DataGridView.CurrentCell.ToolTipText = "Bos" Then
            MsgBox("          Ogrenciye Bu Saatte Daha Onceden Bir " & DataGridView1.Rows(Sat).Cells(Sut).Value & " Dersi Yazilmis Oldugundan, Baska Ders Yazilamaz. Daha Onceden Yazilmis Bu " & DataGridView1.Rows(Sat).Cells(Sut).Value & " Dersini Silmek Istiyorsaniz, Lutfen Ogrencinin Ders Tablosundaki Bu Derse Tiklayiniz.", , "Ogrencinin Dersi Var")
            DataGridView.CurrentCell.Selected = False
            Exit Sub
            '......................................................................................................................................... 

            '......................................................................................................................................... 
        ElseIf DataGridView1.Rows(Sat).Cells(Sut).ToolTipText <> "Bos" And DataGridView1.Rows(Sat).Cells(Sut).ToolTipText <> "Dolu" And DataGridView.CurrentCell.ToolTipText <> "Bos" And DataGridView.CurrentCell.ToolTipText <> "Dolu" Then
            Form3.bKodu.Text = OgrtKodu.Text
            Form3.bAdi.Text = OgrtAdi.Text
            Form3.bSoyadi.Text = OgrtSoyadi.Text
            Form3.derstarihi.Text = SeciliTarih
            Form3.derssaati.Text = SeciliSaat
            Form3.DateTimePicker1.Text = OgrCezaBaslangic.Text
            Form3.DateTimePicker2.Text = OgrCezaBitis.Text
            GecerliUcretBulOgretmenTik(OgrtKodu.Text)
            Form3.OgretmeneVerilcek.Text = GecerliOgretmeneVer
            Form3.OgrencidenAlincak.Text = GecerliKurumaGelen
            Form3.bBransi.Text = Trim(ODersinBransi)
            Form3.NerdenGeldinki2 = "Ogretmen2"
            ' Label19 gives Form3 the reason the student cannot be added: the student already has
            ' a lesson at this hour.
            Form3.Label19.Text = "          " & Trim(OgrAdi.Text) & " " & Trim(OgrSoyadi.Text) & " adli ogrencinin, sectiginiz saatte dersi oldugu icin, bu derse ogrenciyi ekleyemezsiniz. Bu ekranda sadece sectiginiz ogretmene ait dersi duzenleyebilirsiniz."

            ' The query runs with the same date, teacher code and hour number as in the branch
            ' that adds a student.
            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, OgrtKodu.Text, SeciliSaatNo)

            Form3.ShowDialog()
            '......................................................................................................................................... 
        ElseIf DataGridView1.Rows(Sat).Cells(Sut).ToolTipText = "Dolu" And DataGridView.CurrentCell.ToolTipText <> "Bos" And DataGridView.CurrentCell.ToolTipText <> "Dolu" Then
            Form3.bKodu.Text = OgrtKodu.Text
            Form3.bAdi.Text = OgrtAdi.Text
            Form3.bSoyadi.Text = OgrtSoyadi.Text
            Form3.derstarihi.Text = SeciliTarih
            Form3.derssaati.Text = SeciliSaat
            Form3.DateTimePicker1.Text = OgrCezaBaslangic.Text
            Form3.DateTimePicker2.Text = OgrCezaBitis.Text
            GecerliUcretBulOgretmenTik(OgrtKodu.Text)
            Form3.OgretmeneVerilcek.Text = GecerliOgretmeneVer
            Form3.OgrencidenAlincak.Text = GecerliKurumaGelen
            Form3.bBransi.Text = Trim(ODersinBransi)
            Form3.NerdenGeldinki2 = "Ogretmen2"
            Form3.Label19.Text = "          " & Trim(OgrAdi.Text) & " " & Trim(OgrSoyadi.Text) & " adli ogrenci, sectiginiz saatte dolu oldugu icin, bu derse ogrenciyi ekleyemezsiniz. Bu ekranda sadece sectiginiz ogretmene ait dersi duzenleyebilirsiniz."

            ' Dersler is refilled for this teacher, date and hour before the blocking ShowDialog.
            DerslerTableAdapter1.DerseKayitliOgrencileriBul(Database3DataSet.Dersler, SeciliTarih, OgrtKodu.Text, SeciliSaatNo)

            Form3.ShowDialog()
            '......................................................................................................................................... 
        End If

    End Sub

End Class
