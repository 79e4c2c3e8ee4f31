Public Class Form67
    Public GeciciMi As Boolean
    Public BorcToplm As Decimal
    'Forma Ait Kaydırma İşlemleri İçin Tanımlama
    Dim X As Integer                         'Geçici Koordinat Tanımlama
    Dim Y As Integer                          'Geçici Koordinat Tanımlama
    Dim NewPoint As New Point            'Geçici Kordinat Tanımla 

    ''' <summary>
    ''' The form has no border, so the title pieces are placed from the form width. Baslik_Sag
    ''' starts where Baslik_Orta ends.
    ''' </summary>
    Function Giydir()
        'Formu Buton Bağlamak İçin Gerekli Kısım
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Soru.Top = 6 : Soru.Left = Me.Width - 57

        ' Reparenting onto the picture boxes lets the transparent labels show the image behind
        ' them.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2


        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Soru_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    ''' <summary>
    ''' Dispose closes the form. It cannot be shown again after this.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()

    End Sub

    Private Sub Soru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.Click
        Dim TURLusayfasi As String = "https://help.example/yardim-videolari/alacagi-olan-ogretmenler"
        Try
            System.Diagnostics.Process.Start(TURLusayfasi)
        Catch ex As Exception
            'Herhangi bir hata ile karşılaşıldığında burası çalışacaktır. hatanın başlığı ex değişkeni ile 
            'yakalanmaktadır. Ex değişkeninin birden fazla property değeri vardır.
        End Try

    End Sub
    ''' <summary>
    ''' Stores the cursor's offset from the form's corner. The MouseMove handlers keep that offset
    ''' while the left button is held, which is what drags the borderless window.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Location.X : Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X : Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X : Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition : NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Adds up cell 1 (OdemeTutari) of the teacher's payment rows. Zero is returned when there are
    ''' none.
    ''' </summary>
    Function OdemeToplamiBul(ByVal OgrtNo As String)
        Dim Toplam As Decimal = 0
        'Ogretmenin Yaptığı Ödemeleri Bul
        Me.MuhOgretmenOdemeTableAdapter.FillBy(Me.Database3DataSet.MuhOgretmenOdeme, Trim(OgrtNo))
        If MuhOgretmenOdemeDataGridView.Rows.Count > 0 Then
            For I = 0 To MuhOgretmenOdemeDataGridView.Rows.Count - 1
                Toplam = Toplam + MuhOgretmenOdemeDataGridView.Rows(I).Cells(1).Value
            Next
        End If
        Return Toplam
    End Function
    ''' <summary>
    ''' Adds up cell 1 (Alacagi) of the lessons loaded with "GELDI" and today's date. The sum is
    ''' kept as a Double, not a Decimal.
    ''' </summary>
    Function BorcHesapla(ByVal OgrtmnNo As String)
        'Bul
        Dim Toplam As Double = 0
        Me.MuhDersOgretmenTableAdapter.GeldiGecmis(Me.Database3DataSet.MuhDersOgretmen, OgrtmnNo, "GELDI", Today.Date)
        If MuhDersOgretmenDataGridView.Rows.Count > 0 Then
            For I = 0 To MuhDersOgretmenDataGridView.Rows.Count - 1
                Toplam = Toplam + MuhDersOgretmenDataGridView.Rows(I).Cells(1).Value
            Next
        End If
        Return Toplam
    End Function

    Private Sub Form67_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Ticking CheckBox1 here fires CheckedChanged, which builds the teacher list before the
        ' tables are filled. The OgretmenlerListesi call after the fills is what actually fills
        ' the list.
        CheckBox1.Checked = True
        CheckBox2.Checked = False
        CheckBox3.Checked = True
        CheckBox4.Checked = True
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        Me.SilinenOgretmenlerTableAdapter.Fill(Me.Database1DataSet.SilinenOgretmenler)
        OgretmenlerListesi()
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        BeklePanel.Visible = False
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        Label1.Parent = PictureBox30
        Label1.Left = 0 : Label1.Top = 0

    End Sub

    ''' <summary>
    ''' The form has no border, so two gray rectangles are drawn to give it a 2-pixel frame.
    ''' </summary>
    Private Sub Form67_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Rebuilds DGVOGRT from active teachers, and also from deleted teachers when CheckBox1 is
    ''' ticked. The hidden bound grids are read by cell index, so their designer column order must
    ''' stay OgretmenKodu, Adi, Soyadi, Bransi.
    ''' </summary>
    Function OgretmenlerListesi()
        DGVOGRT.Rows.Clear()
        Dim I As Integer
        If OgretmenlerDataGridView.Rows.Count > 0 Then
            For I = 0 To OgretmenlerDataGridView.Rows.Count - 1
                DGVOGRT.Rows.Add(
                    Trim(OgretmenlerDataGridView.Rows(I).Cells(0).Value),
                    Trim(OgretmenlerDataGridView.Rows(I).Cells(1).Value),
                    Trim(OgretmenlerDataGridView.Rows(I).Cells(2).Value),
                    Trim(OgretmenlerDataGridView.Rows(I).Cells(3).Value))
            Next
        End If
        If CheckBox1.Checked = True And SilinenOgretmenlerDataGridView.Rows.Count > 0 Then
            For I = 0 To SilinenOgretmenlerDataGridView.Rows.Count - 1
                DGVOGRT.Rows.Add(
                    Trim(SilinenOgretmenlerDataGridView.Rows(I).Cells(0).Value),
                    Trim(SilinenOgretmenlerDataGridView.Rows(I).Cells(1).Value),
                    Trim(SilinenOgretmenlerDataGridView.Rows(I).Cells(2).Value),
                    Trim(SilinenOgretmenlerDataGridView.Rows(I).Cells(3).Value))
            Next
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Only CellValue1 is tested. If CellValue2 does not convert, the catch leaves Handled False
    ''' and the grid falls back to its own comparison.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        If IsNumeric(e.CellValue1) Then
            Try
                Dim deger1 As Decimal = CDec(e.CellValue1)
                Dim deger2 As Decimal = CDec(e.CellValue2)
                If deger1 = deger2 Then
                    e.SortResult = 0
                ElseIf deger2 > deger1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
                'veri tipi uygun olmadığında buraya girecektir. boşlukları atlayabiliriz
            End Try
        End If

    End Sub

    Private Sub DGVMUH_SortCompare(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DGVMUH.SortCompare
        If IsNumeric(e.CellValue1) Then
            Try
                Dim deger1 As Decimal = CDec(e.CellValue1)
                Dim deger2 As Decimal = CDec(e.CellValue2)
                If deger1 = deger2 Then
                    e.SortResult = 0
                ElseIf deger2 > deger1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
                'veri tipi uygun olmadığında buraya girecektir. boşlukları atlayabiliriz
            End Try
        End If
        ' A date string is not numeric, so date cells skip the block above and are compared here
        ' as dates.
        If IsDate(e.CellValue1) Then
            Try
                Dim t1 As Date = CDate(e.CellValue1)
                Dim t2 As Date = CDate(e.CellValue2)
                If t1 = t2 Then
                    e.SortResult = 0
                ElseIf t2 > t1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
                'veri tipi uygun olmadığında buraya girecektir. boşlukları atlayabiliriz
            End Try
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        OgretmenlerListesi()
    End Sub

    ''' <summary>
    ''' Recomputes the whole list from scratch. BorcToplm is reset here because the print preview
    ''' and the Excel export both use it afterwards.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        DataGridView1.Rows.Clear()
        BorcToplm = 0
        y1.Visible = True
        y1.Text = "% 0"
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        ' With no teachers, a zero total is still shown and the wait panel is hidden before
        ' returning.
        If DGVOGRT.Rows.Count = 0 Then
            Label2.Text = "Ogretmenlerin Kalan Alacaklari Toplami : " & Format(BorcToplm, "#,##0.00") & " " & "₺"
            BeklePanel.Visible = False
            Exit Sub
        End If
        For I = 0 To DGVOGRT.Rows.Count - 1
            Dim OgrtNo As String = Trim(DGVOGRT.Rows(I).Cells(0).Value)
            Dim OgretmeninYaptigiOdemeler As Decimal = 0
            Dim BorcToplamF As Decimal
            Dim BUGUNTariheKadar1 As Integer
            Dim BUGUNTariheKadar2 As Integer
            Dim DersUcreti As Decimal

            Dim ToplamDersDegeri1 As Decimal
            Dim YapilanOdemeler As Decimal

            ' Cell 1 of this grid is OdemeTutari. Rows.Count equals the number of payments only
            ' because AllowUserToAddRows is False.
            Me.MuhOgretmenOdemeTableAdapter.FillBy(Me.Database3DataSet.MuhOgretmenOdeme, Trim(OgrtNo))

            If MuhOgretmenOdemeDataGridView.Rows.Count > 0 Then
                For a = 0 To MuhOgretmenOdemeDataGridView.Rows.Count - 1
                    OgretmeninYaptigiOdemeler = OgretmeninYaptigiOdemeler + MuhOgretmenOdemeDataGridView.Rows(a).Cells(1).Value
                Next
            End If
            Me.GrupDersOgretmenTableAdapter.OgretmenBul(Me.Database3DataSet.GrupDersOgretmen, Trim(OgrtNo))
            ' When unticked, all of the teacher's one-to-one lessons are loaded. When ticked, only
            ' those passed with "GELDI" are loaded.
            If CheckBox2.Checked = False Then
                Me.MuhDersOgretmenTableAdapter.FillBy(Me.Database3DataSet.MuhDersOgretmen, Trim(OgrtNo))
            Else
                Me.MuhDersOgretmenTableAdapter.GeldiGecmisGelecek(Me.Database3DataSet.MuhDersOgretmen, Trim(OgrtNo), "GELDI")

            End If
            DGVMUH.Rows.Clear()
            ' Both lesson kinds go into DGVMUH as (date, fee). One-to-one lessons read cells 3 and
            ' 1 (DersTarihi, Alacagi), and group lessons read cells 0 and 1 (Tarih, Alacagi).
            If CheckBox3.Checked = True And MuhDersOgretmenDataGridView.Rows.Count > 0 Then
                For a = 0 To MuhDersOgretmenDataGridView.Rows.Count - 1
                    DGVMUH.Rows.Add(Trim(MuhDersOgretmenDataGridView.Rows(a).Cells(3).Value), Trim(MuhDersOgretmenDataGridView.Rows(a).Cells(1).Value))
                Next
            End If
            If CheckBox4.Checked = True And GrupDersOgretmenDataGridView.Rows.Count > 0 Then
                For a = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1
                    DGVMUH.Rows.Add(Trim(GrupDersOgretmenDataGridView.Rows(a).Cells(0).Value), Trim(GrupDersOgretmenDataGridView.Rows(a).Cells(1).Value))
                Next
            End If
            ' Payments are handed out to lessons oldest first, so this date sort must run before
            ' the allocation loop below. DGVMUH_SortCompare makes the sort go by date rather than
            ' by text.
            DGVMUH.Sort(DGVMUH.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

            'Toplam Borç versinden yapılan ödemeleri düştükten sonra kalan bakiyeyi bul
            BorcToplamF = OgretmeninYaptigiOdemeler
            If DGVMUH.Rows.Count > 0 Then
                For m = 0 To DGVMUH.Rows.Count - 1
                    DersUcreti = DGVMUH.Rows(m).Cells(1).Value
                    If BorcToplamF >= DersUcreti Then
                        DGVMUH.Rows(m).Cells(2).Value = DersUcreti
                        BorcToplamF = BorcToplamF - DersUcreti
                    Else
                        DGVMUH.Rows(m).Cells(2).Value = BorcToplamF
                        BorcToplamF = 0
                    End If
                Next

                ' Payments are allocated over every lesson, but only lessons inside the picker
                ' range are counted. Continuing the example, if only the third lesson is in range,
                ' the total is 100, the paid amount is 50 and 50 is still owed.
                ToplamDersDegeri1 = 0 : YapilanOdemeler = 0
                For a = 0 To DGVMUH.Rows.Count - 1
                    ' Both sides go through a short-date format, so the time of day is dropped and
                    ' the range includes lessons on the start and end days themselves.
                    BUGUNTariheKadar1 = Date.Compare(CDate(Format(DGVMUH.Rows(a).Cells(0).Value, "Short date")), CDate(Format(Me.DateTimePicker3.Text, "Short date")))
                    BUGUNTariheKadar2 = Date.Compare(CDate(Format(DGVMUH.Rows(a).Cells(0).Value, "Short date")), CDate(Format(Me.DateTimePicker4.Text, "Short date")))
                    If BUGUNTariheKadar1 >= 0 And BUGUNTariheKadar2 <= 0 Then
                        ToplamDersDegeri1 = ToplamDersDegeri1 + DGVMUH.Rows(a).Cells(1).Value
                        YapilanOdemeler = YapilanOdemeler + DGVMUH.Rows(a).Cells(2).Value
                    End If
                Next
                ' A teacher is listed only while something is still owed in the range. Fully paid
                ' or overpaid teachers are left out and add nothing to BorcToplm.
                If ToplamDersDegeri1 > YapilanOdemeler Then
                    DataGridView1.Rows.Add(Trim(OgrtNo), Trim(DGVOGRT.Rows(I).Cells(1).Value) & " " & Trim(DGVOGRT.Rows(I).Cells(2).Value), Trim(DGVOGRT.Rows(I).Cells(3).Value), Format(ToplamDersDegeri1, "#,##0.00"), Format(YapilanOdemeler, "#,##0.00"), Format(ToplamDersDegeri1 - YapilanOdemeler, "#,##0.00"))
                    BorcToplm = BorcToplm + (ToplamDersDegeri1 - YapilanOdemeler)
                End If
            End If
            y1.Text = "%" & Int(((I + 1) * 100) / DGVOGRT.Rows.Count)
            BeklePanel.Refresh()
        Next
        ' Column 5 holds formatted text. DataGridView1_SortCompare parses it so the largest amount
        ' owed comes first rather than the largest string.
        DataGridView1.Sort(DataGridView1.Columns(5), System.ComponentModel.ListSortDirection.Descending)
        Label2.Text = "Ogretmenlerin Kalan Alacaklari Toplami : " & Format(BorcToplm, "#,##0.00") & " " & "₺"
        BeklePanel.Visible = False

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Users other than "Yonetici" need a row from YetkiBul(26) to print or export. With no row
        ' they are stopped here.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Form56 works from these values, so they must be set before ShowDialog.
        Form56.SayfaNo = 1 : Form56.OgretmenMiktari = DataGridView1.Rows.Count
        Form56.Siratut = 0 : Form56.ToplamAlacak = CDbl(BorcToplm)
        Form56.ShowDialog()

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim i As Integer, XKitap, XExcel, XHücre
        ' Row 6 holds the headers and data starts at row 7. The ranges below use Satir - 1 as the
        ' last data row.
        Dim Satir As Integer = 7
        BeklePanel.Visible = True
        y1.Visible = False
        BeklePanel.Refresh()
        Try
        XExcel = CreateObject("Excel.Application") : XKitap = XExcel.Workbooks.Add : XHücre = XKitap.Worksheets(1)

        XExcel.Columns("A").columnwidth = 11

        XExcel.Columns("B").columnwidth = 16

        XExcel.Columns("C").columnwidth = 9
        XExcel.Columns("D").columnwidth = 16

        XExcel.Columns("E").columnwidth = 17

        XExcel.Columns("F").columnwidth = 14

        ' The title needs at least two rows in Bilgiler.
        XExcel.Cells(1, 1).Font.Size = 14 : XExcel.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        XExcel.Cells(3, 2).Font.Underline = True
        XExcel.Cells(3, 2).Value = Today.Date & " Tarihi Itibariyle Kurumdan Alacagi Olan Ogretmenler Listesi"
        XExcel.Cells(6, 1).Value = "Ogretmen No" : XExcel.Cells(6, 2).Value = "Adi Soyadi" : XExcel.Cells(6, 3).Value = "Bransi"
        XExcel.Cells(6, 4).Value = "Toplam Alacak (₺)" : XExcel.Cells(6, 5).Value = "Yapilan Odeme (₺)" : XExcel.Cells(6, 6).Value = "Kalan Alacak (₺)"
        XExcel.Range("A1:F6").Select()
        XExcel.Selection.Font.Bold = True
        ' The amounts are already formatted strings. Text format is set before they are written
        ' so Excel does not parse them again.
        XExcel.Range("D7:F" & Trim(6 + DataGridView1.Rows.Count)).NumberFormat = "@"

        For i = 0 To DataGridView1.Rows.Count - 1
            XExcel.Cells(Satir, 1).Value = Trim(DataGridView1.Rows(i).Cells(0).Value)

            XExcel.Cells(Satir, 2).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)

            XExcel.Cells(Satir, 3).Value = Trim(DataGridView1.Rows(i).Cells(2).Value)

            XExcel.Cells(Satir, 4).Value = DataGridView1.Rows(i).Cells(3).Value

            XExcel.Cells(Satir, 5).Value = DataGridView1.Rows(i).Cells(4).Value

            XExcel.Cells(Satir, 6).Value = DataGridView1.Rows(i).Cells(5).Value

            Satir = Satir + 1

        Next
        XExcel.Range("A6:F" & Trim(Satir - 1)).Select()
        With XExcel.Selection.Borders
            .Color = 0L
        End With
        XExcel.Range("A7:A" & Trim(Satir - 1)).Select()
        XExcel.selection.horizontalAlignment = 3
        XExcel.Range("D7:F" & Trim(Satir - 1)).Select()
        ' These cells already hold the amounts as text, written after the text format was set.
        XExcel.Selection.NumberFormat = "@"
        XExcel.selection.horizontalAlignment = 4

        Satir = Satir + 2 : XExcel.Cells(Satir, 1).Value = "Ogretmenlerin Kalan Alacaklari Toplami : " & Format(BorcToplm, "#,##0.00") & " " & "₺"
        XExcel.Cells(Satir, 1).Font.Size = 14
        Satir = Satir + 2
        XExcel.Cells(Satir, 1).Value = "* Bu liste " & Today.Date & " tarihininden once islenmis ve yoklamasi 'Geldi' olarak girilmis dersler icin"
        XExcel.Cells(Satir + 1, 1).Value = "   ogretmenlerin alacak bilgileri hesaplanarak olusturulmustur."

        BeklePanel.Visible = False : XExcel.Visible = True : GC.Collect()
        Catch hata As Exception
            BeklePanel.Visible = False
            If XExcel IsNot Nothing Then
                XExcel.DisplayAlerts = False
                XExcel.Quit()
            End If
            Throw
        End Try
    End Sub
End Class
