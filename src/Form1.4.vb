' Part of the main form that drives two weekly timetable grids, DataGridView and DataGridView1,
' with day columns and one row per lesson slot. Load fills lookup tables, puts the Monday of the
' current week into Label2 and Label69, and shows the slot-time labels.
' SecilenOgrenciyiTabloyaDoldur then paints DataGridView1 for the student number in OgrNumara from
' closure, lesson and group-lesson queries. The two SeciliHucreTarihSaatBul methods turn the
' current cell into the shared fields SeciliSaatNo, SeciliSaat and SeciliTarih, which
' GecerliUcretBulOgretmenTik uses as query parameters, so one of them must run first. The
' MouseMove handler keeps the hovered cell and its time and date labels highlighted in both grids
' at once.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds DataGridView1 in three passes, and later passes overwrite earlier ones: first every
    ''' cell is cleared and marked closed or free, then the student's single lessons are written in,
    ''' then group lessons are written in with RenkNot and their codes recorded. It always returns
    ''' 1.
    ''' </summary>
    Public Function SecilenOgrenciyiTabloyaDoldur()

        ' Drops the highlight of whatever cell is current, so a repaint does not show a stale
        ' selection.
        DataGridView1.CurrentCell.Selected = False
        Dim OgrcuKodu, SeciliGun As String
        Dim SonSatir, Saat, j, i, PersonelDersiSaati, Saati As Integer

        Dim TarihBuGun As Date

        ' Row count of the grid, used below as the highest slot number that may be placed; a
        ' larger slot would index past the last row.
        Dim SatirSayisi As Integer = DataGridView1.Rows.Count()


        'BURADA ÖĞRENCİYE BAĞLI KAPATMALAR KONTROL EDİLİYOR.
        Try
            ' On a failed query the message is shown and the method carries on, so the closure
            ' pass below reads whatever row the closure grid then holds.
            Me.DersKapatmaOgrTableAdapter.OgrenciKapatmaBul(Me.Database3DataSet.DersKapatmaOgr, OgrNumara.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


        'TÜM HÜCRELERİ TEMİZLİYORUM, KAPATILMIŞ SAATLERİ BOYUYORUM
        Saati = SaatlerDataGridView.Rows(0).Cells(0).Value
        ' Outer loop walks the seven day columns and the inner loop the slot rows, with the slot
        ' count read from the first cell of the Saatler grid.
        For j = 1 To 7
            For i = 1 To Saati

                ' Every cell is emptied first, so lessons from a previously shown student or week
                ' cannot survive the refresh.
                DataGridView1.Rows(i - 1).Cells(j - 1).Value = String.Empty
                ' The closure row is one flat row of cells with a block of 20 per day column, so
                ' day j and slot i map to cell i + (j - 1) * 20; for example the third slot of the
                ' second day reads cell 23. A value of "k" marks the slot closed.
                If DersKapatmaOgrDataGridView.Rows(0).Cells(i + (j - 1) * 20).Value = "k" Then
                    DataGridView1.Rows(i - 1).Cells(j - 1).Style.BackColor = Renk1

                    ' The tooltip text carries the state as well as the colour, "Dolu" for closed
                    ' and "Bos" for free.
                    DataGridView1.Rows(i - 1).Cells(j - 1).ToolTipText = "Dolu"
                Else
                    DataGridView1.Rows(i - 1).Cells(j - 1).Style.BackColor = Color.Empty
                    DataGridView1.Rows(i - 1).Cells(j - 1).ToolTipText = "Bos"

                End If
            Next i
        Next j

        'BELİRLENEN HAFTADAKİ DERSLERİ BUL
        Me.DerslerTableAdapter1.IkiTarihArasiOgrenciDersleri(Me.Database3DataSet.Dersler, OgrNumara.Text, Label69.Text, Label77.Text)

        ' Her bir saat için bu haftadaki günler ile karşılaştır eğer uyuyorsa oranın rengini değiştir
        SonSatir = DerslerDataGridView.Rows.Count - 1
        ' The last grid row is left out, matching the new-record row a bound grid shows, so
        ' SonSatir of 1 means one real lesson.
        If SonSatir > 0 Then
            For Saat = 0 To SonSatir - 1
                ' Slot number is 1-based and becomes the grid row after subtracting 1; the day
                ' column is found by matching the lesson date against the seven date labels below.
                PersonelDersiSaati = DerslerDataGridView.Rows(Saat).Cells(8).Value
                TarihBuGun = DerslerDataGridView.Rows(Saat).Cells(0).Value
                SeciliGun = DerslerDataGridView.Rows(Saat).Cells(13).Value


                ' The Date is compared with label text, which Visual Basic converts to a date, so
                ' the labels must hold dates readable in the current culture. The slot bound check
                ' keeps the row index inside the grid.
                If TarihBuGun = Label69.Text And PersonelDersiSaati <= SatirSayisi Then
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(0).Style.BackColor = Color.Empty
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(0).Value = SeciliGun
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(0).ToolTipText = SeciliGun

                End If
                ' Each of these blocks is the same placement for the next column; a lesson whose
                ' date matches none of the labels is not shown.
                If TarihBuGun = Label70.Text And PersonelDersiSaati <= SatirSayisi Then
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(1).Style.BackColor = Color.Empty
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(1).Value = SeciliGun
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(1).ToolTipText = SeciliGun

                End If
                If TarihBuGun = Label72.Text And PersonelDersiSaati <= SatirSayisi Then
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(2).Style.BackColor = Color.Empty
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(2).Value = SeciliGun
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(2).ToolTipText = SeciliGun

                End If
                If TarihBuGun = Label74.Text And PersonelDersiSaati <= SatirSayisi Then
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(3).Style.BackColor = Color.Empty
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(3).Value = SeciliGun
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(3).ToolTipText = SeciliGun

                End If
                If TarihBuGun = Label75.Text And PersonelDersiSaati <= SatirSayisi Then
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(4).Style.BackColor = Color.Empty
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(4).Value = SeciliGun
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(4).ToolTipText = SeciliGun

                End If
                If TarihBuGun = Label76.Text And PersonelDersiSaati <= SatirSayisi Then
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(5).Style.BackColor = Color.Empty
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(5).Value = SeciliGun
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(5).ToolTipText = SeciliGun

                End If
                If TarihBuGun = Label77.Text And PersonelDersiSaati <= SatirSayisi Then
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(6).Style.BackColor = Color.Empty
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(6).Value = SeciliGun
                    DataGridView1.Rows(PersonelDersiSaati - 1).Cells(6).ToolTipText = SeciliGun
                End If

            Next Saat
        End If

        'GRUP DERSLERİNİ BULUP YERLEŞTİR
        ArrayTemizleOgrenciGrup()
        ' Group lessons use their own query with the date range first and the trimmed student
        ' number last, unlike the single-lesson query above. ArrayTemizleOgrenciGrup is called
        ' just before it, ahead of any GrupDerskodOgrenci writes.
        Me.GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(Me.Database3DataSet.GrupDers, Format(Label69.Text, "Short date"), Format(Label77.Text, "Short date"), Trim(OgrNumara.Text))

        ' Here every row of the group grid is counted, unlike the lesson pass above, and with none
        ' found the method returns at once.
        Saati = GrupDersDataGridView.Rows.Count()
        If Saati = 0 Then
            Return 1
        End If
        'datagrideki personel ve tarih bilgileri yerleştiriliyor
        For Saat = 0 To Saati - 1
            PersonelDersiSaati = GrupDersDataGridView.Rows(Saat).Cells(3).Value()
            TarihBuGun = GrupDersDataGridView.Rows(Saat).Cells(1).Value()
            ' The cell text joins two columns of the group row with " - ".
            SeciliGun = GrupDersDataGridView.Rows(Saat).Cells(11).Value() & " - " & GrupDersDataGridView.Rows(Saat).Cells(4).Value()

            OgrcuKodu = GrupDersDataGridView.Rows(Saat).Cells(0).Value()
            If TarihBuGun = Label69.Text And PersonelDersiSaati <= SatirSayisi Then
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(0).Style.BackColor = RenkNot
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(0).Value = SeciliGun
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(0).ToolTipText = SeciliGun
                ' Besides painting the cell, the trimmed code is stored by slot number and 1-based
                ' day number, so slot 3 on the first day lands at index (3, 1).
                GrupDerskodOgrenci(PersonelDersiSaati, 1) = Trim(OgrcuKodu)

            End If
            If TarihBuGun = Label70.Text And PersonelDersiSaati <= SatirSayisi Then
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(1).Style.BackColor = RenkNot
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(1).Value = SeciliGun
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(1).ToolTipText = SeciliGun
                GrupDerskodOgrenci(PersonelDersiSaati, 2) = Trim(OgrcuKodu)
            End If
            If TarihBuGun = Label72.Text And PersonelDersiSaati <= SatirSayisi Then
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(2).Style.BackColor = RenkNot
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(2).Value = SeciliGun
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(2).ToolTipText = SeciliGun
                GrupDerskodOgrenci(PersonelDersiSaati, 3) = Trim(OgrcuKodu)

            End If
            If TarihBuGun = Label74.Text And PersonelDersiSaati <= SatirSayisi Then
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(3).Style.BackColor = RenkNot
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(3).Value = SeciliGun
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(3).ToolTipText = SeciliGun
                GrupDerskodOgrenci(PersonelDersiSaati, 4) = Trim(OgrcuKodu)

            End If
            If TarihBuGun = Label75.Text And PersonelDersiSaati <= SatirSayisi Then
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(4).Style.BackColor = RenkNot
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(4).Value = SeciliGun
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(4).ToolTipText = SeciliGun
                GrupDerskodOgrenci(PersonelDersiSaati, 5) = Trim(OgrcuKodu)

            End If
            If TarihBuGun = Label76.Text And PersonelDersiSaati <= SatirSayisi Then
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(5).Style.BackColor = RenkNot
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(5).Value = SeciliGun
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(5).ToolTipText = SeciliGun
                GrupDerskodOgrenci(PersonelDersiSaati, 6) = Trim(OgrcuKodu)
            End If
            If TarihBuGun = Label77.Text And PersonelDersiSaati <= SatirSayisi Then
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(6).Style.BackColor = RenkNot
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(6).Value = SeciliGun
                DataGridView1.Rows(PersonelDersiSaati - 1).Cells(6).ToolTipText = SeciliGun
                GrupDerskodOgrenci(PersonelDersiSaati, 7) = Trim(OgrcuKodu)
            End If

        Next Saat

        Return 1
    End Function
    ''' <summary>
    ''' Translates the current cell of DataGridView into the shared fields. Row index 2 in column 5
    ''' gives SeciliSaatNo 3, SeciliSaat from HsonuLabel(2) and SeciliTarih from TarihLabel(5).
    ''' Columns 0 to 4 read times from HiciLabel, and higher columns read them from HsonuLabel.
    ''' Returns 1.
    ''' </summary>
    Public Function SeciliHucreTarihSaatBul()
        'DataGridView'da SeciLi Hücreden tarih ve saat bul
        Dim RowNUm, ColNUm As Integer
        RowNUm = Me.DataGridView.CurrentCell.RowIndex
        ColNUm = Me.DataGridView.CurrentCell.ColumnIndex
        SeciliSaatNo = RowNUm + 1
        If ColNUm < 5 Then
            SeciliSaat = HiciLabel(RowNUm).Text
        End If
        If ColNUm > 4 Then
            SeciliSaat = HsonuLabel(RowNUm).Text
        End If
        SeciliTarih = TarihLabel(ColNUm).Text
        Return 1
    End Function
    ''' <summary>
    ''' Same translation for the student grid, using the Ogr label arrays, and it writes the same
    ''' shared fields, so whichever of the two ran last decides what later queries see.
    ''' </summary>
    Public Function SeciliHucreTarihSaatBulOgr()
        'DataGridView'da SeciLi Hücreden tarih ve saat bul
        Dim RowNUm, ColNUm As Integer
        RowNUm = Me.DataGridView1.CurrentCell.RowIndex
        ColNUm = Me.DataGridView1.CurrentCell.ColumnIndex
        SeciliSaatNo = RowNUm + 1
        If ColNUm < 5 Then
            SeciliSaat = HficiLabelOgr(RowNUm).Text
        End If
        If ColNUm > 4 Then
            SeciliSaat = HfsonuLabelOgr(RowNUm).Text
        End If
        SeciliTarih = TarihLabelOgr(ColNUm).Text
        Return 1
    End Function

    ''' <summary>
    ''' Sets GecerliOgretmeneVer and GecerliKurumaGelen, and possibly ODersinBransi, for the given
    ''' teacher at the slot and date left in SeciliSaatNo and SeciliTarih. Both values start from
    ''' the text boxes and are replaced only when the queries find rows.
    ''' </summary>
    Public Function GecerliUcretBulOgretmenTik(OgretminimNo As String)

        GecerliOgretmeneVer = OgrtOgretmeneVerilecek.Text
        GecerliKurumaGelen = OgrtKurumaGelen.Text
        Dim Butunle As Decimal
        Dim Saat As Integer
        MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Database3DataSet.MuhDersOgretmen, Trim(OgretminimNo), SeciliTarih, SeciliSaatNo)

        ' More than one row means at least one real row besides the final new-record row, which
        ' the loop also skips.
        If MuhDersOgretmenDataGridView.Rows.Count > 1 Then
            For Saat = 0 To MuhDersOgretmenDataGridView.Rows.Count - 2
                Butunle = MuhDersOgretmenDataGridView.Rows(Saat).Cells(7).Value
                ' A zero amount keeps the previous value. Each nonzero row overwrites the one
                ' before, so for amounts 0, 150, 200 the result is 200, and for all zeros the text
                ' box value stays.
                If Butunle <> 0 Then
                    GecerliOgretmeneVer = MuhDersOgretmenDataGridView.Rows(Saat).Cells(7).Value

                End If
            Next Saat

        End If

        MuhDersOgrenciTableAdapter.OgretmeneBagliDersBul(Database3DataSet.MuhDersOgrenci, Trim(OgretminimNo), SeciliTarih, SeciliSaatNo)

        ' Only the first matching row is used for the amount and the trimmed branch value; with no
        ' row, ODersinBransi keeps its previous value.
        If MuhDersOgrenciDataGridView.Rows.Count > 1 Then
            GecerliKurumaGelen = MuhDersOgrenciDataGridView.Rows(0).Cells(7).Value
            ODersinBransi = Trim(MuhDersOgrenciDataGridView.Rows(0).Cells(9).Value)

        End If
        Return 1
    End Function


    ''' <summary>
    ''' Order matters here: the label arrays and the Saatler table must exist before SaatleriDoldur
    ''' and before the slot count is read from the Saatler grid further down.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.MLogo
        CKontrol = True

        DataGridView.DefaultCellStyle.SelectionBackColor = RenkDgv


        DataGridView1.DefaultCellStyle.SelectionBackColor = RenkDgv1

        LabelleriArrayYap()

        LabelleriArrayYapOgr()


        ' Filling Saatler makes its grid's first cell available as the slot count used below and
        ' in SecilenOgrenciyiTabloyaDoldur.
        SaatlerTableAdapter1.Fill(Database3DataSet.Saatler)

        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)

        SaatleriDoldur()


        Giydir()

        Panel8.Visible = False
        Panel9.Visible = False


        ' Each branch steps back to the Monday of the current week, so on a Thursday three days
        ' are subtracted and on a Sunday six.
        If Today.DayOfWeek = DayOfWeek.Monday Then
            Label2.Text = Today.Date
        End If
        If Today.DayOfWeek = DayOfWeek.Tuesday Then
            Label2.Text = DateAdd(DateInterval.Day, -1, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Wednesday Then
            Label2.Text = DateAdd(DateInterval.Day, -2, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Thursday Then
            Label2.Text = DateAdd(DateInterval.Day, -3, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Friday Then
            Label2.Text = DateAdd(DateInterval.Day, -4, Today.Date)
        End If
        If Today.DayOfWeek = DayOfWeek.Saturday Then
            Label2.Text = DateAdd(DateInterval.Day, -5, Today.Date)

        End If
        If Today.DayOfWeek = DayOfWeek.Sunday Then
            Label2.Text = DateAdd(DateInterval.Day, -6, Today.Date)

        End If

        ' Label69 becomes the first day of the displayed week and the start of the date range in
        ' the lesson queries.
        Label69.Text = Label2.Text

        TarihBoxDoldur()
        'BURADA TÜM SAATLERİ AÇIYORUM
        Dim Saati, Saat As Integer

        Saati = SaatlerDataGridView.Rows(0).Cells(0).Value
        ' Only as many time labels as the slot count are made visible, in both the teacher and
        ' student label arrays.
        For Saat = 0 To Saati - 1
            HiciLabel(Saat).Visible = True
            HsonuLabel(Saat).Visible = True
            HficiLabelOgr(Saat).Visible = True
            HfsonuLabelOgr(Saat).Visible = True
        Next Saat

        ' Clears the default first-cell selection so no cell looks chosen before the user clicks.
        DataGridView.CurrentCell.Selected = False
        DataGridView1.CurrentCell.Selected = False

        Try
            ' A missing or unreadable picture file is ignored, leaving the picture box as it was.
            PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", "FotoYok.jpg"))
        Catch ex As Exception
        End Try


        'mesaj kutuları
        Label131.Parent = PictureBox16
        ' Making each label a child of a picture box positions it relative to that picture, here
        ' at its top-left corner, so it sits on top of the image.
        Label131.Left = 0
        Label131.Top = 0

        Label130.Parent = PictureBox19
        Label130.Left = 0
        Label130.Top = 0

        Label123.Parent = PictureBox24
        Label123.Left = 0
        Label123.Top = 0

        Label133.Parent = PictureBox28
        Label133.Left = 0
        Label133.Top = 0

    End Sub

    Private Sub Form1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two one-pixel gray rectangles, the second inset by one pixel, give a two-pixel frame;
        ' the widths subtract 1 and 3 because DrawRectangle covers width plus one pixels.
        e.Graphics.DrawRectangle(System.Drawing.Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(System.Drawing.Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub


    'menü simgeleri
    Private Sub Label134_MouseEnter(sender As Object, e As EventArgs) Handles Label134.MouseEnter
        ' Each menu label gets the light blue shade while the mouse is over it, and MouseLeave
        ' puts back the light gray background.
        Label134.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label134_MouseLeave(sender As Object, e As EventArgs) Handles Label134.MouseLeave
        Label134.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label135_MouseEnter(sender As Object, e As EventArgs) Handles Label135.MouseEnter
        Label135.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label135_MouseLeave(sender As Object, e As EventArgs) Handles Label135.MouseLeave
        Label135.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label136_MouseEnter(sender As Object, e As EventArgs) Handles Label136.MouseEnter
        Label136.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label136_MouseLeave(sender As Object, e As EventArgs) Handles Label136.MouseLeave
        Label136.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label137_MouseEnter(sender As Object, e As EventArgs) Handles Label137.MouseEnter
        Label137.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label137_MouseLeave(sender As Object, e As EventArgs) Handles Label137.MouseLeave
        Label137.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label138_MouseEnter(sender As Object, e As EventArgs) Handles Label138.MouseEnter
        Label138.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label138_MouseLeave(sender As Object, e As EventArgs) Handles Label138.MouseLeave
        Label138.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label139_MouseEnter(sender As Object, e As EventArgs) Handles Label139.MouseEnter
        Label139.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label139_MouseLeave(sender As Object, e As EventArgs) Handles Label139.MouseLeave
        Label139.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label140_MouseEnter(sender As Object, e As EventArgs) Handles Label140.MouseEnter
        Label140.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label140_MouseLeave(sender As Object, e As EventArgs) Handles Label140.MouseLeave
        Label140.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label141_MouseEnter(sender As Object, e As EventArgs) Handles Label141.MouseEnter
        Label141.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label141_MouseLeave(sender As Object, e As EventArgs) Handles Label141.MouseLeave
        Label141.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label142_MouseEnter(sender As Object, e As EventArgs) Handles Label142.MouseEnter
        Label142.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label142_MouseLeave(sender As Object, e As EventArgs) Handles Label142.MouseLeave
        Label142.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label143_MouseEnter(sender As Object, e As EventArgs) Handles Label143.MouseEnter
        Label143.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label143_MouseLeave(sender As Object, e As EventArgs) Handles Label143.MouseLeave
        Label143.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label144_MouseEnter(sender As Object, e As EventArgs) Handles Label144.MouseEnter
        Label144.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label144_MouseLeave(sender As Object, e As EventArgs) Handles Label144.MouseLeave
        Label144.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label145_MouseEnter(sender As Object, e As EventArgs) Handles Label145.MouseEnter
        Label145.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label145_MouseLeave(sender As Object, e As EventArgs) Handles Label145.MouseLeave
        Label145.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub DataGridView_MouseMove(sender As Object, e As MouseEventArgs) Handles DataGridView.MouseMove
        ' Subtracting the screen point of the grid's Location and adding Left and Top back cancels
        ' the offset, leaving the mouse position in the grid's own coordinates for HitTest.
        Dim p = DataGridView.PointToScreen(DataGridView.Location)
        Dim x = MousePosition.X - p.X + DataGridView.Left
        Dim y = MousePosition.Y - p.Y + DataGridView.Top
        Dim hit = DataGridView.HitTest(x, y)
        Dim Satir, sutun As Integer
        Satir = hit.RowIndex
        sutun = hit.ColumnIndex
        ' A negative row or column means the pointer is over a header or empty area, and the
        ' highlight is left unchanged.
        If Satir < 0 Then
            Exit Sub
        End If

        If sutun < 0 Then
            Exit Sub
        End If

        ' The previously highlighted slot and date labels are reset first, using the same column
        ' split as SeciliHucreTarihSaatBul: columns below 5 use the first label arrays, higher
        ' ones the second.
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

        ' Date and day labels of the previous column are reset in both the teacher and the student
        ' label sets.
        TarihLabel(OncekiSut).BackColor = Color.White
        GunLabel(OncekiSut).BackColor = Color.White
        TarihLabel(OncekiSut).ForeColor = Color.Black
        GunLabel(OncekiSut).ForeColor = Color.Black

        TarihLabelOgr(OncekiSut).BackColor = Color.White
        GunLabelOgr(OncekiSut).BackColor = Color.White
        TarihLabelOgr(OncekiSut).ForeColor = Color.Black
        GunLabelOgr(OncekiSut).ForeColor = Color.Black

        If sutun < 5 Then
            HiciLabel(Satir).BackColor = Color.Maroon
            HiciLabel(Satir).ForeColor = Color.White
            HficiLabelOgr(Satir).BackColor = Color.Maroon
            HficiLabelOgr(Satir).ForeColor = Color.White
        End If
        If sutun > 4 Then
            HsonuLabel(Satir).BackColor = Color.Maroon
            HsonuLabel(Satir).ForeColor = Color.White
            HfsonuLabelOgr(Satir).BackColor = Color.Maroon
            HfsonuLabelOgr(Satir).ForeColor = Color.White

        End If


        ' Both grids are cleared and the same cell is selected in each, so the hovered position is
        ' mirrored between them.
        DataGridView.ClearSelection()
        DataGridView1.ClearSelection()
        DataGridView1.Rows(Satir).Cells(sutun).Selected = True
        DataGridView.Rows(Satir).Cells(sutun).Selected = True
        TarihLabel(sutun).BackColor = Color.Maroon
        GunLabel(sutun).BackColor = Color.Maroon
        TarihLabel(sutun).ForeColor = Color.White
        GunLabel(sutun).ForeColor = Color.White
        ' OncekiSat and OncekiSut keep the current cell between events so the next move can
        ' unhighlight it.
        OncekiSat = Satir
        OncekiSut = sutun

        TarihLabelOgr(sutun).BackColor = Color.Maroon
        GunLabelOgr(sutun).BackColor = Color.Maroon
        TarihLabelOgr(sutun).ForeColor = Color.White
        GunLabelOgr(sutun).ForeColor = Color.White
        OncekiSat = Satir
        OncekiSut = sutun

    End Sub

End Class
