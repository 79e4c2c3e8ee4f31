' Form40 takes the 1-1 lessons of the student chosen in Form1, for the date range shown there, and
' copies the ticked ones forward by a chosen number of weeks. Form40_Load fills three grids row
' for row: DataGridView1 holds the visible lesson, hour and fees, DataGridView3 holds the teacher
' and room details, and DataGridView2 holds an empty note that collects conflict reasons.
' Label37_Click must run before Label36_Click. It checks every lesson for each target week and
' colours its row Kirmizi or Yesil, and Label36_Click refuses to copy until the first row carries
' one of these colours. Copying writes the lesson and both fee records for each week, updates
' counts through Form1, refreshes Form1 and closes.
Partial Class Form40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Penalty start and end, taken as date parts from Form1's pickers at load; when CheckBox3 is
    ''' ticked, Label37_Click treats a target date inside this range, both ends included, as a
    ''' conflict.
    ''' </summary>
    Dim CezaBaslangici As Date
    Dim CezaBitisi As Date

    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents DerslerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DersKapatmaTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaTableAdapter
    Friend WithEvents DersKapatmaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DersKapatmaOgrTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter
    Friend WithEvents DersKapatmaOgrDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents y1 As System.Windows.Forms.Label
    Friend WithEvents y2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Checks each listed lesson for every target week and marks its row so Label36_Click knows
    ''' what it may copy. Reasons are appended to the same row of DataGridView2, separated by
    ''' Chr(13), and Kopyalama records whether any row got at least one reason, which picks the
    ''' closing message.
    ''' </summary>
    Private Sub Label37_Click(sender As Object, e As EventArgs) Handles Label37.Click
        YazilanSayiyiAl(NumericUpDown1)


        ' The colour of row 0's date cell marks that a check has already run, so a second click
        ' does nothing and the notes in DataGridView2 are not appended twice.
        If DataGridView1.Rows(0).Cells(1).Style.BackColor = Yesil Or DataGridView1.Rows(0).Cells(1).Style.BackColor = Kirmizi Then
            Exit Sub
        End If

        Dim Kopyalama As Boolean = False
        Dim DerslikNumara As String
        Dim OgrNotu As String
        Dim j As Integer
        Dim MHoca As String

        Dim X As Boolean
        Dim mhatirlatma As String
        Dim mhatirlatma2 As String
        Dim saati As Integer
        Dim today1 As DayOfWeek
        Dim Tarih As Date
        Dim GunYer As Integer

        ' The wait panel is refreshed by hand because the loop runs on the UI thread and the form
        ' would not repaint during it otherwise.
        BeklePanel.Visible = True
        y1.Text = "Kontrol Ediliyor.."
        y2.Text = "% 0"
        BeklePanel.Refresh()


        ' Row i of DataGridView1, DataGridView2 and DataGridView3 all describe the same lesson,
        ' because Form40_Load adds them together, so the loop reads from one grid and writes to
        ' another by the same index.
        For i = 0 To DataGridView1.Rows.Count - 1
            ' X gathers whether this row hit any conflict across all checks and all weeks; it is
            ' reset for each row.
            X = 0
            Tarih = CDate(DataGridView1.Rows(i).Cells(1).Value)
            today1 = Tarih.DayOfWeek
            OgrNotu = Trim(DataGridView1.Rows(i).Cells(2).Value)
            MHoca = Trim(DataGridView3.Rows(i).Cells(0).Value)
            mhatirlatma = Trim(DataGridView3.Rows(i).Cells(5).Value)
            mhatirlatma2 = Trim(DataGridView3.Rows(i).Cells(6).Value)
            ' saati is the lesson's hour number (DersNo at load), used both as the query hour and
            ' as the column offset within a day.
            saati = DataGridView1.Rows(i).Cells(4).Value
            Dim TodayText = Trim(DataGridView3.Rows(i).Cells(1).Value)
            DerslikNumara = Trim(DataGridView3.Rows(i).Cells(2).Value)
            Dim DerslikAdiText As String = Trim(DataGridView3.Rows(i).Cells(3).Value)
            Dim Aciklama As String = Trim(DataGridView3.Rows(i).Cells(4).Value)
            Dim Deger1 As Decimal = DataGridView1.Rows(i).Cells(5).Value
            Dim Deger2 As Decimal = DataGridView1.Rows(i).Cells(6).Value
            TodayText = ""

            ' DayOfWeek runs from Sunday = 0 to Saturday = 6, while the closure columns are read
            ' at GunYer + saati, with GunYer stepping by 20 from Monday at 0 to Sunday at 120, so
            ' Wednesday hour 3 reads column 40 + 3 = 43.
            If today1 = 1 Then TodayText = "Pazartesi" : GunYer = 0
            If today1 = 2 Then TodayText = "Sali" : GunYer = 20
            If today1 = 3 Then TodayText = "Carsamba" : GunYer = 40
            If today1 = 4 Then TodayText = "Persembe" : GunYer = 60
            If today1 = 5 Then TodayText = "Cuma" : GunYer = 80
            If today1 = 6 Then TodayText = "Cumartesi" : GunYer = 100
            If today1 = 0 Then TodayText = "Pazar" : GunYer = 120

            'OGRETMEN KAPATMA SORGULUYOR...
            DersKapatmaTableAdapter.OgretmenKapatmalariniBul(Database3DataSet.DersKapatma, MHoca)
            ' The query fills Database3DataSet.DersKapatma for the teacher, then the first row of
            ' DersKapatmaDataGridView is read, where "k" marks that day and hour closed. This
            ' check and the student one below depend only on the weekday, so they run once per
            ' lesson rather than once per week.
            If DersKapatmaDataGridView.Rows(0).Cells(GunYer + saati).Value = "k" Then
                DataGridView2.Rows(i).Cells(0).Value = DataGridView2.Rows(i).Cells(0).Value & Chr(13) & "- " & TodayText & " Gunleri " & saati & ". Saatte, " & Trim(mhatirlatma) & " " & Trim(mhatirlatma2) & " Adli Ogretmen Ders Yazmaya Kapali Oldugu Icin,"
                Kopyalama = True
                X = 1
            End If


            'OGRENCI KAPATMA SORGULUYOR...
            DersKapatmaOgrTableAdapter.OgrenciKapatmaBul(Database3DataSet.DersKapatmaOgr, Trim(Form1.OgrNumara.Text))
            ' Same column layout, this time for the student's own closures, looked up by the
            ' student number on Form1.
            If DersKapatmaOgrDataGridView.Rows(0).Cells(GunYer + saati).Value = "k" Then
                DataGridView2.Rows(i).Cells(0).Value = DataGridView2.Rows(i).Cells(0).Value & Chr(13) & "- Ileriki Haftalarda, " & TodayText & " Gunleri " & saati & ". Saatte, " & Trim(Form1.OgrAdi.Text) & " " & Trim(Form1.OgrSoyadi.Text) & " Adli Ogrenciniz Ders Yazmaya Kapali Oldugu Icin,"
                Kopyalama = True
                X = 1
            End If


        ' Tarih moves 7 days on each pass, so with NumericUpDown1 at 3 a lesson on day d is
        ' checked on d+7, d+14 and d+21, the same dates Label36_Click later writes.
        For j = 1 To System.Convert.ToInt32(NumericUpDown1.Value)
                Tarih = DateAdd(DateInterval.Day, 7, Tarih)
                ' Formatting to a short date and converting back drops any time part before the
                ' date reaches the query.
                DerslerTableAdapter.OgrencininDersiniBul(Database3DataSet.Dersler, CDate(Format(Tarih, "Short date")), Trim(Form1.OgrNumara.Text), saati)
                ' Two or more rows count as a student conflict here, as in the teacher check
                ' below.
                If DerslerDataGridView.Rows.Count >= 2 Then
                    DataGridView2.Rows(i).Cells(0).Value = DataGridView2.Rows(i).Cells(0).Value & Chr(13) & "- Ogrencinizin, " & Format(Tarih, "Short date") & " Tarihinde, " & saati & ". Saatte, " & Trim(DerslerDataGridView.Rows(0).Cells(5).Value) & " " & Trim(DerslerDataGridView.Rows(0).Cells(6).Value) & " Adli Ogretmen Ile Daha Onceden Yazilmis Baska Bir Dersi Oldugu Icin,"
                    Kopyalama = True
                    X = 1
                End If

                'OGRENCI MUSAIT GRUP SORGULUYOR...
                Call Form1.OgrenciCakismaBulGrup(CDate(Format(Tarih, "Short date")), Trim(Form1.OgrNumara.Text), saati)
                If Form1.GrupDersDataGridView.Rows.Count > 0 Then
                    DataGridView2.Rows(i).Cells(0).Value = DataGridView2.Rows(i).Cells(0).Value & Chr(13) & "- Ogrencinizin, " & Format(Tarih, "Short date") & " Tarihinde, " & saati & ". Saatte, Daha Onceden Yazilmis Bir Grup Dersi Oldugu Icin,"
                    Kopyalama = True
                    X = 1
                End If

                ' The room check runs only with CheckBox1 ticked and a room name other than "-";
                ' DerslikCakismaKontrol returns a count, and any positive count is a clash.
                If CheckBox1.Checked = True And Trim(DerslikAdiText) <> "-" Then
                    If DerslerTableAdapter.DerslikCakismaKontrol(CDate(Format(Tarih, "Short date")), saati, Trim(DerslikAdiText)) > 0 Then
                        DataGridView2.Rows(i).Cells(0).Value = DataGridView2.Rows(i).Cells(0).Value & Chr(13) & "- " & Trim(DerslikAdiText) & " Adli Derslikte, " & Tarih & " Tarihinde " & saati & ". Saatte Baska Bir Ders Oldugu Icin,"
                        Kopyalama = True
                        X = 1
                    End If
                End If

                ' Ticking CheckBox2 skips the teacher's 1-1 conflict check; the teacher's
                ' group-lesson check below still runs.
                If CheckBox2.Checked = False Then
                Call Form1.OgretmenCakismaBul(CDate(Format(Tarih, "Short date")), Trim(MHoca), saati)
                ' As with the student, two or more rows in Form1's DerslerDataGridView are read as
                ' a clash.
                If Form1.DerslerDataGridView.Rows.Count >= 2 Then
                    DataGridView2.Rows(i).Cells(0).Value = DataGridView2.Rows(i).Cells(0).Value & Chr(13) & "- " & Trim(mhatirlatma) & " " & Trim(mhatirlatma2) & " Adli Ogretmeninizin, " & Tarih & " Tarihinde " & saati & ". Saatte Baska Bir Dersi Oldugu Icin,"
                    Kopyalama = True
                    X = 1
                End If
                End If

                'OGRETMEN MUSAIT GRUP SORGULUYOR...
                Call Form1.OgretmenCakismaBulGrup(CDate(Format(Tarih, "Short date")), Trim(MHoca), saati)
                If Form1.GrupDersOgretmenDataGridView.Rows.Count > 0 Then
                    DataGridView2.Rows(i).Cells(0).Value = DataGridView2.Rows(i).Cells(0).Value & Chr(13) & "- " & Trim(mhatirlatma) & " " & Trim(mhatirlatma2) & " Adli Ogretmeninizin, " & Tarih & " Tarihinde " & saati & ". Saatte Grup Dersi Oldugu Icin,"
                    Kopyalama = True
                    X = 1
                End If


                If CheckBox3.Checked = True Then
                    ' The first DateDiff is zero or less when the penalty starts on or before
                    ' Tarih, and the second is zero or more when it ends on or after it. For a
                    ' penalty from day 10 to day 20, Tarih on day 15 gives -5 and 5 and is
                    ' flagged, while day 21 gives -11 and -1 and is not.
                    If DateDiff(DateInterval.Day, Tarih, CezaBaslangici) <= 0 And DateDiff(DateInterval.Day, Tarih, CezaBitisi) >= 0 Then
                        DataGridView2.Rows(i).Cells(0).Value = DataGridView2.Rows(i).Cells(0).Value & Chr(13) & "- Ogrenciniz, " & Format(Tarih, "Short date") & " Tarihinde, Cezali Oldugu Icin,"
                        Kopyalama = True
                        X = 1
                    End If
                End If

            Next
            ' All six data cells get the row's colour, and the tick cell 0 keeps its own.
            ' Label36_Click reads cell 1 of each row to decide whether to skip it.
            If X = True Then
                DataGridView1.Rows(i).Cells(1).Style.BackColor = Kirmizi
                DataGridView1.Rows(i).Cells(2).Style.BackColor = Kirmizi
                DataGridView1.Rows(i).Cells(3).Style.BackColor = Kirmizi
                DataGridView1.Rows(i).Cells(4).Style.BackColor = Kirmizi
                DataGridView1.Rows(i).Cells(5).Style.BackColor = Kirmizi
                DataGridView1.Rows(i).Cells(6).Style.BackColor = Kirmizi
            Else
                DataGridView1.Rows(i).Cells(1).Style.BackColor = Yesil
                DataGridView1.Rows(i).Cells(2).Style.BackColor = Yesil
                DataGridView1.Rows(i).Cells(3).Style.BackColor = Yesil
                DataGridView1.Rows(i).Cells(4).Style.BackColor = Yesil
                DataGridView1.Rows(i).Cells(5).Style.BackColor = Yesil
                DataGridView1.Rows(i).Cells(6).Style.BackColor = Yesil
            End If
            Dim yuzde As Integer
            ' Progress is rows done over rows in total, truncated: with 3 rows it shows 33, 66 and
            ' 100.
            yuzde = Int(((i + 1) * 100) / DataGridView1.Rows.Count)
            y2.Text = "% " & yuzde
            BeklePanel.Refresh()

        Next
        BeklePanel.Visible = False


        ' The summary message depends only on whether any row turned Kirmizi.
        If Kopyalama = True Then
            MsgBox("          Yapilan Kontrol Sonucunda Bazi Ders veya Derslerin Diger Haftalara Kopyalanmasinin Uygun Olmadigi Gorulmustur ve Bu Dersler Listede 'Kirmizi' Renk Ile Gosterilmistir. Kopyalanmasi Uygun Olmayan Bu Kirmizi Renkli Derslerin, Uygun Olmama Sebeplerini Incelemek Icin, Uzerlerine Sag Tus Ile Tiklayabilirsiniz. Yesil Renkli Dersler Ise Kopyalamaya Uygundur ve Kopyalanabilir. Uygun Olmayan Kirmizi Renkli Derslerin Secimini Kaldirarak, Kalan Yesil Renkli Derslerin Kopyalanmasina Devam Edebilirsiniz.", , "Kopyalamaya Uygun Olmayan Dersler Var")
        Else
            MsgBox("          Tablodaki Tum Dersler Kopyalamaya Uygundur. Asagidaki 'Kopyala' Butonuna Basarak Kopyalama Islemine Devam Edebilirsiniz", , "Tum Dersler Kopyalamaya Uygundur")
        End If


    End Sub

    Private Sub Form40_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two 1-pixel gray rectangles, the second inset by one pixel, draw a 2-pixel frame; the
        ' sizes are cut by 1 and 3 because DrawRectangle's outline covers width + 1 pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Lists the 1-1 lessons of the student chosen in Form1 for the week shown there, all ticked
    ''' for copying, with each lesson's fees; the teacher and room details go to the hidden
    ''' DataGridView3 and an empty note to DataGridView2, row for row.
    ''' </summary>
    Public Function Giydir()
        ' Lays out the header, the close and help buttons and the footer against the current form
        ' size. Baslik_Orta starts at 42 and spans Width - 145, so Baslik_Sag follows at its width
        ' + 42; an 800-pixel form gets a 655-pixel middle and a right piece at 697. Alt_Sol sits
        ' 25 pixels from the bottom and shows today's long date, and Form40_Load ignores the
        ' returned 1.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40 : Soru.Top = 6 : Soru.Left = Me.Width - 57
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Form40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        BeklePanel.Visible = False
        ' Penalty dates are copied once here, so changes made on Form1 while this form is open do
        ' not reach the check.
        CezaBaslangici = Form1.OgrCezaBaslangic.Value.Date
        CezaBitisi = Form1.OgrCezaBitis.Value.Date

        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        Dim OgrNo As String = Trim(Form1.OgrNumara.Text)
        ' Loads the student's lessons between the dates in Form1's Label69 and Label77, plus all
        ' of the student's fee rows, which are matched against them below.
        DerslerTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.Dersler, OgrNo, CDate(Form1.Label69.Text), CDate(Form1.Label77.Text))
        MuhDersOgrenciTableAdapter.FillBy(Database3DataSet.MuhDersOgrenci, OgrNo)

        Dim Ders, Muh As DataRow
        Dim Borcu, Alacagi As Decimal
        ' For each lesson both fees start at 0 and stay 0 when no matching row or only a blank fee
        ' is found; if several rows match, the last one read wins.
        For Each Ders In Database3DataSet.Dersler.Rows
            Borcu = 0
            Alacagi = 0
            For Each Muh In Database3DataSet.MuhDersOgrenci.Rows
                ' A fee row matches a lesson when it has the same calendar day, hour number and
                ' teacher number.
                If CDate(Muh("DersTarihi")).Date = CDate(Ders("DersTarihi")).Date And CInt(Muh("DersNo")) = CInt(Ders("DersNo")) And Trim(Muh("OgretmenNo").ToString) = Trim(Ders("OgretmenNo").ToString) Then
                    If Trim(Muh("Borcu").ToString) <> "" Then Borcu = CDec(Muh("Borcu"))
                End If
            Next
            ' The teacher's fee rows are fetched per lesson for that teacher, date and hour, then
            ' narrowed to this student.
            MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Database3DataSet.MuhDersOgretmen, Trim(Ders("OgretmenNo").ToString), Format(CDate(Ders("DersTarihi")), "Short date"), CInt(Ders("DersNo")))
            For Each Muh In Database3DataSet.MuhDersOgretmen.Rows
                If Trim(Muh("OgrenciNo").ToString) = OgrNo And Trim(Muh("Alacagi").ToString) <> "" Then Alacagi = CDec(Muh("Alacagi"))
            Next
            ' DataGridView1 columns are the tick (set True), date, lesson name, teacher full name,
            ' hour number, Borcu and Alacagi. DataGridView3 columns are the teacher number, topic,
            ' hour text, room, an empty slot, and the teacher's first and last names.
            DataGridView1.Rows.Add(True, Format(CDate(Ders("DersTarihi")), "Short date"), Trim(Ders("DersinAdi").ToString), Trim(Ders("OgretmenAdi").ToString) & " " & Trim(Ders("OgretmenSoyadi").ToString), CInt(Ders("DersNo")), Borcu, Alacagi)
            DataGridView3.Rows.Add(Trim(Ders("OgretmenNo").ToString), Trim(Ders("Konu").ToString), Trim(Ders("DersSaati").ToString), Trim(Ders("DersinSinifi").ToString), "", Trim(Ders("OgretmenAdi").ToString), Trim(Ders("OgretmenSoyadi").ToString))
            DataGridView2.Rows.Add("")
        Next
        ' The counts beside the list: lessons listed, ticked (all at first) and to be written over the chosen
        ' weeks; the student's remaining lessons and future-date limit.
        Label14.Text = DataGridView1.Rows.Count
        Label15.Text = DataGridView1.Rows.Count
        ' With 4 lessons and 3 weeks this shows 12; the value is set only here at load.
        Label16.Text = DataGridView1.Rows.Count * System.Convert.ToInt32(NumericUpDown1.Value)
        Label20.Text = Trim(Form1.OgrKalanDersHakki.Text)
        Label19.Text = Trim(Form1.OgrIleriTarihDersSiniri.Text)
    End Sub

    ''' <summary>
    ''' Copies each ticked lesson to the same day and hour of the next NumericUpDown1 weeks, with its fees, as
    ''' Form26 copies a teacher's week. KONTROL ET colours the rows first: a red lesson is left out and counted.
    ''' </summary>
    Private Sub Label36_Click(sender As Object, e As EventArgs) Handles Label36.Click
        YazilanSayiyiAl(NumericUpDown1)
        ' With no rows there is nothing to copy, and the colour test below needs a row 0.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Only row 0 is tested, because Label37_Click colours every row in one pass.
        If DataGridView1.Rows(0).Cells(1).Style.BackColor <> Yesil And DataGridView1.Rows(0).Cells(1).Style.BackColor <> Kirmizi Then
            MsgBox("          Lutfen Once 'Kontrol Et' Butonuna Basarak Derslerin Kopyalamaya Uygun Olup Olmadigini Kontrol Ediniz.", , "Dersler Kontrol Edilmemis")
            Exit Sub
        End If
        Dim OgrNo As String = Trim(Form1.OgrNumara.Text)
        Dim Kopyalanan As Integer = 0
        Dim Atlanan As Integer = 0

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Unticked rows are passed over without being counted, whatever their colour.
            If DataGridView1.Rows(i).Cells(0).Value = True And DataGridView1.Rows(i).Cells(1).Style.BackColor = Kirmizi Then
                Atlanan = Atlanan + 1
            ElseIf DataGridView1.Rows(i).Cells(0).Value = True Then
                Dim IlkTarih As Date = CDate(DataGridView1.Rows(i).Cells(1).Value)
                Dim SaatNo As Integer = DataGridView1.Rows(i).Cells(4).Value
                Dim DersinAdi As String = Trim(DataGridView1.Rows(i).Cells(2).Value)
                ' Fees are passed to the inserts as text with thousands separators and two
                ' decimals, so 1500 becomes "1,500.00" under a culture that uses those separators.
                Dim Borcu As String = Format(CDec(DataGridView1.Rows(i).Cells(5).Value), "#,##0.00")
                Dim Alacagi As String = Format(CDec(DataGridView1.Rows(i).Cells(6).Value), "#,##0.00")
                Dim OgrtNo As String = Trim(DataGridView3.Rows(i).Cells(0).Value)
                Dim Konu As String = Trim(DataGridView3.Rows(i).Cells(1).Value)
                Dim DersSaati As String = Trim(DataGridView3.Rows(i).Cells(2).Value)
                Dim Derslik As String = Trim(DataGridView3.Rows(i).Cells(3).Value)
                Dim OgrtAdi As String = Trim(DataGridView3.Rows(i).Cells(5).Value)
                Dim OgrtSoyadi As String = Trim(DataGridView3.Rows(i).Cells(6).Value)

                For j As Integer = 1 To System.Convert.ToInt32(NumericUpDown1.Value)
                    ' Week j is 7*j days after the listed date, which matches the dates
                    ' Label37_Click checked.
                    Dim Tarih As Date = CDate(Format(DateAdd(DateInterval.Day, 7 * j, IlkTarih), "Short date"))
                    ' Each week writes the lesson, the student's fee row and the teacher's fee
                    ' row, all with status "GELDI", then calls the student and teacher count
                    ' queries. Kopyalanan counts weeks, so 2 lessons over 3 weeks give 6.
                    DerslerTableAdapter.Insert(Tarih, OgrNo, OgrtNo, Trim(Form1.OgrAdi.Text), Trim(Form1.OgrSoyadi.Text), OgrtAdi, OgrtSoyadi, Konu, SaatNo, DersSaati, Trim(Form1.OgrSinifi.Text), Derslik, "GELDI", DersinAdi)
                    MuhDersOgrenciTableAdapter.Insert(OgrNo, OgrtNo, OgrtAdi, OgrtSoyadi, Tarih, SaatNo, Konu, Borcu, "GELDI", DersinAdi, Trim(Form1.OdemeTurumuz.Text))
                    MuhDersOgretmenTableAdapter.Insert(OgrNo, OgrtNo, Trim(Form1.OgrAdi.Text), Trim(Form1.OgrSoyadi.Text), Tarih, SaatNo, Konu, Alacagi, "GELDI", Trim(Form1.OgrSinifi.Text))
                    OgrencilerTableAdapter.QueryOgrenciyeDersEkle(OgrNo)
                    Form1.OgretmenlerTableAdapter1.QueryOgretmeneDersEkle(OgrtNo)
                    Kopyalanan = Kopyalanan + 1
                Next
            End If
        Next

        ' The remaining-lessons figure on Form1 drops by every copied week, so a shown 10 with 6
        ' copies becomes 4.
        Form1.OgrKalanDersHakki.Text = Val(Form1.OgrKalanDersHakki.Text) - Kopyalanan
        If Atlanan = 0 Then
            MsgBox("          " & Kopyalanan & " Ders Basariyla Kopyalanmistir.", , "Kopyalama Tamamlandi")
        Else
            MsgBox("          " & Kopyalanan & " Ders Kopyalanmistir. Kopyalamaya Uygun Olmayan " & Atlanan & " Kirmizi Renkli Ders Kopyalanmamistir.", , "Kopyalanmayan Dersler Var")
        End If
        ' Form1's teacher and student tables are refilled so the new lessons appear there before
        ' this form closes.
        Form1.SecilenOgretmeniTabloyaDoldur()
        Form1.SecilenOgrenciyiTabloyaDoldur()
        Close() : Me.Dispose()
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Closing also disposes the form, so opening it again needs a new instance.
        Close() : Me.Dispose()
    End Sub

End Class
