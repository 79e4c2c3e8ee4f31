' Builds a cash-desk report for the range chosen in DateTimePicker1 and DateTimePicker2, all in
' one function. It first sums the records dated up to the day before the range start to get
' opening figures: cash, card and EFT receipts, minus teacher payments and other expenses. It then
' loads the receipts inside the range into DataGridView1 and the expenses into DataGridView2, and
' totals each payment kind. Closing balances are worked out by reading earlier labels back as
' numbers. Each query fills a typed dataset table and is read back through the matching grid, so
' every read must come right after the fill it depends on.
Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole report synchronously on the UI thread. The wait panel is shown at the start
    ''' and hidden at the end, and Label31 and Label32 are revealed only when their grid ends up
    ''' empty.
    ''' </summary>
    Function TarihlerArasiHerseyHesapla()
        BeklePanel.Visible = True
        y1.Visible = False
        ' Refresh paints the wait panel at once. The queries below block the message loop, so
        ' without it the panel would not appear until the method returns.
        BeklePanel.Refresh()
        Label31.Visible = False
        Label32.Visible = False
        ' Both report grids are filled with Rows.Add, so they are emptied first to keep a rerun
        ' from adding to the previous results.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()

        Dim kasaTutarTL, kasaTutarKart, kasaTutarEFT As Decimal
        Dim i As Integer

        'TAKSİT PEŞİN NAKİT
        Dim digerToplam As Decimal
        ' Counts every row read by the opening-balance queries. The total is shown in Label24 and
        ' is also added into the overall row count in Label27.
        Dim chkSayisi As Integer = 0

        digerToplam = 0
        ' The cutoff is the day before the range start with the time dropped. Formatting to a
        ' short date and parsing it back turns a picker value of some day at 14:30 into the
        ' previous day at midnight. The last argument selects the payment kind, here cash.
        DigerGelirlerTableAdapter.TarihineKadarPesinKart(Database3DataSet.DigerGelirler, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))), "NAKIT")
        If DigerGelirlerDataGridView.Rows.Count > 0 Then
            For i = 0 To DigerGelirlerDataGridView.Rows.Count - 1
                ' Column 1 holds the amount for this source. TaksitOdemeleri rows keep it in
                ' column 5 and MuhOgrenciOdeme rows in column 2, so each loop reads a different
                ' index.
                digerToplam = digerToplam + DigerGelirlerDataGridView.Rows(i).Cells(1).Value
            Next
            ' Added once per source after its loop, so a source with no rows adds nothing.
            chkSayisi = chkSayisi + DigerGelirlerDataGridView.Rows.Count
        End If


        TaksitOdemeleriTableAdapter.TarihineKadarPesKart(Database3DataSet.TaksitOdemeleri, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))), "NAKIT")
        If TaksitOdemeleriDataGridView.Rows.Count > 0 Then
            For i = 0 To TaksitOdemeleriDataGridView.Rows.Count - 1
                digerToplam = digerToplam + TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value
            Next
            chkSayisi = chkSayisi + TaksitOdemeleriDataGridView.Rows.Count
        End If

        MuhOgrenciOdemeTableAdapter.TarihineKadarPesveKart(Database3DataSet.MuhOgrenciOdeme, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))), "NAKIT")
        If MuhOgrenciOdemeDataGridView.Rows.Count > 0 Then
            For i = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
                digerToplam = digerToplam + MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value
            Next
            chkSayisi = chkSayisi + MuhOgrenciOdemeDataGridView.Rows.Count
        End If

        'TAKSİT PEŞİN KREDİKARTI
        Dim kkToplam As Decimal
        kkToplam = 0
        ' The same three sources as the cash block, queried again with the card code. Each grid is
        ' read right after its own fill, so it reflects only this query.
        DigerGelirlerTableAdapter.TarihineKadarPesinKart(Database3DataSet.DigerGelirler, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))), "K.KARTI")
        If DigerGelirlerDataGridView.Rows.Count > 0 Then
            For i = 0 To DigerGelirlerDataGridView.Rows.Count - 1
                kkToplam = kkToplam + DigerGelirlerDataGridView.Rows(i).Cells(1).Value
            Next
            chkSayisi = chkSayisi + DigerGelirlerDataGridView.Rows.Count
        End If

        TaksitOdemeleriTableAdapter.TarihineKadarPesKart(Database3DataSet.TaksitOdemeleri, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))), "K.KARTI")
        If TaksitOdemeleriDataGridView.Rows.Count > 0 Then
            For i = 0 To TaksitOdemeleriDataGridView.Rows.Count - 1
                kkToplam = kkToplam + TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value
            Next
            chkSayisi = chkSayisi + TaksitOdemeleriDataGridView.Rows.Count
        End If

        MuhOgrenciOdemeTableAdapter.TarihineKadarPesveKart(Database3DataSet.MuhOgrenciOdeme, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))), "K.KARTI")
        If MuhOgrenciOdemeDataGridView.Rows.Count > 0 Then
            For i = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
                kkToplam = kkToplam + MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value
            Next
            chkSayisi = chkSayisi + MuhOgrenciOdemeDataGridView.Rows.Count
        End If

        'TAKSİT PEŞİN EFT
        Dim efttoplam As Decimal
        efttoplam = 0
        ' The EFT opening total reads only TaksitOdemeleri and MuhOgrenciOdeme. DigerGelirler is
        ' not queried for EFT, either here or in the period block.
        TaksitOdemeleriTableAdapter.TarihineKadarPesKart(Database3DataSet.TaksitOdemeleri, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))), "EFT")
        If TaksitOdemeleriDataGridView.Rows.Count > 0 Then
            For i = 0 To TaksitOdemeleriDataGridView.Rows.Count - 1
                efttoplam = efttoplam + TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value
            Next
            chkSayisi = chkSayisi + TaksitOdemeleriDataGridView.Rows.Count
        End If

        MuhOgrenciOdemeTableAdapter.TarihineKadarPesveKart(Database3DataSet.MuhOgrenciOdeme, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))), "EFT")
        If MuhOgrenciOdemeDataGridView.Rows.Count > 0 Then
            For i = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
                efttoplam = efttoplam + MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value
            Next
            chkSayisi = chkSayisi + MuhOgrenciOdemeDataGridView.Rows.Count
        End If

        'ÖĞRT ÖDEME TOPLAM
        Dim odemeToplam As Decimal
        odemeToplam = 0
        ' Teacher payments and other expenses up to the cutoff are summed into one figure,
        ' whatever the payment kind. All of it is later subtracted from the cash opening only.
        MuhOgretmenOdemeTableAdapter.TarihineKadarTumOdemeler(Database3DataSet.MuhOgretmenOdeme, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))))
        If MuhOgretmenOdemeDataGridView.Rows.Count > 0 Then
            For i = 0 To MuhOgretmenOdemeDataGridView.Rows.Count - 1
                odemeToplam = odemeToplam + MuhOgretmenOdemeDataGridView.Rows(i).Cells(2).Value
            Next
        End If
        ' This line sits outside the If, which gives the same result because an empty grid adds
        ' zero.
        chkSayisi = chkSayisi + MuhOgretmenOdemeDataGridView.Rows.Count

        'DİĞER GİDERLER
        DigerGiderlerTableAdapter.TarihineKadarTumGiderler(Database3DataSet.DigerGiderler, CDate((Format(DateAdd(DateInterval.Day, -1, DateTimePicker1.Value), "Short date"))))
        If DigerGiderlerDataGridView.Rows.Count > 0 Then
            For i = 0 To DigerGiderlerDataGridView.Rows.Count - 1
                odemeToplam = odemeToplam + DigerGiderlerDataGridView.Rows(i).Cells(4).Value
            Next
        End If
        chkSayisi = chkSayisi + DigerGiderlerDataGridView.Rows.Count

        ' The opening cash balance is cash receipts minus all expenses. With 1,500.00 received in
        ' cash and 400.00 paid out, it shows 1,100.00. Card and EFT openings are shown with no
        ' deduction.
        Label10.Text = Format((digerToplam - (odemeToplam)), "#,##0.00")
        Label11.Text = (Format((kkToplam), "#,##0.00"))
        Label46.Text = (Format((efttoplam), "#,##0.00"))




        ' Combined opening balance across all three kinds. Continuing the example with 300.00 by
        ' card and 200.00 by EFT gives 1,100.00 + 300.00 + 200.00 = 1,600.00.
        Label12.Text = Format(((digerToplam - (odemeToplam) + kkToplam + efttoplam)), "#,##0.00")


        Label24.Text = chkSayisi.ToString

        'TABLO
        'NAKİT ÖDEMELER
        kasaTutarTL = 0
        ' The period queries take both picker texts parsed back to dates, so both bounds are
        ' passed as whole days at midnight.
        DigerGelirlerTableAdapter.IkiTarArasiPesinKart(Database3DataSet.DigerGelirler, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")), "NAKIT")
        If DigerGelirlerDataGridView.Rows.Count > 0 Then
            For i = 0 To DigerGelirlerDataGridView.Rows.Count - 1
                kasaTutarTL = kasaTutarTL + (DigerGelirlerDataGridView.Rows(i).Cells(1).Value)
                ' Each receipt becomes a six-column row: short-date text, reference, description,
                ' name, amount and payment kind. Other income has no reference, so "-" is used,
                ' and its description and name come from cells 4 and 2.
                DataGridView1.Rows.Add(Format(CDate(DigerGelirlerDataGridView.Rows(i).Cells(0).Value), "Short date"), "-", Trim(DigerGelirlerDataGridView.Rows(i).Cells(4).Value), Trim(DigerGelirlerDataGridView.Rows(i).Cells(2).Value), DigerGelirlerDataGridView.Rows(i).Cells(1).Value, "NAKIT")
            Next
        End If

        TaksitOdemeleriTableAdapter.IkiTarArasiPesinkart(Database3DataSet.TaksitOdemeleri, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")), "NAKIT")
        If TaksitOdemeleriDataGridView.Rows.Count > 0 Then
            For i = 0 To TaksitOdemeleriDataGridView.Rows.Count - 1
                kasaTutarTL = kasaTutarTL + (TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value)
                ' For TaksitOdemeleri the description is fixed text, and the name joins cells 1
                ' and 2 with a space.
                DataGridView1.Rows.Add(Format(CDate(TaksitOdemeleriDataGridView.Rows(i).Cells(4).Value), "Short date"), Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(6).Value), "Taksit Odemesi", Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(1).Value) & " " & Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(2).Value), TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value, "NAKIT")
            Next
        End If

        MuhOgrenciOdemeTableAdapter.IkiTarArasiPesinKart(Database3DataSet.MuhOgrenciOdeme, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")), "NAKIT")
        If MuhOgrenciOdemeDataGridView.Rows.Count > 0 Then
            For i = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
                kasaTutarTL = kasaTutarTL + (MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value)
                ' Looks up the student by the trimmed value of column 0, running one query for
                ' each payment row. Only the first matching row is used.
                OgrencilerTableAdapter.FillBy(Database3DataSet.Ogrenciler, Trim(MuhOgrenciOdemeDataGridView.Rows(i).Cells(0).Value))
                Dim adi, soyadi As String
                ' If no student matches, these defaults leave the name as a single space, because
                ' two trimmed empty strings are joined by a space.
                adi = ""
                soyadi = ""
                If OgrencilerDataGridView.Rows.Count > 0 Then
                    adi = OgrencilerDataGridView.Rows(0).Cells(1).Value
                    soyadi = OgrencilerDataGridView.Rows(0).Cells(2).Value
                End If
                DataGridView1.Rows.Add(Format(CDate(MuhOgrenciOdemeDataGridView.Rows(i).Cells(1).Value), "Short date"), Trim(MuhOgrenciOdemeDataGridView.Rows(i).Cells(3).Value), "Ders Ucreti Odemesi", Trim(adi) & " " & Trim(soyadi), MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value, "NAKIT")
            Next
        End If

        ' Period cash receipts are displayed here and read back from this label later for the
        ' closing cash balance.
        label13.Text = Format((kasaTutarTL), "#,##0.00")
        'KK ÖDEMELER
        kasaTutarKart = 0
        DigerGelirlerTableAdapter.IkiTarArasiPesinKart(Database3DataSet.DigerGelirler, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")), "K.KARTI")
        If DigerGelirlerDataGridView.Rows.Count > 0 Then
            For i = 0 To DigerGelirlerDataGridView.Rows.Count - 1
                kasaTutarKart = kasaTutarKart + (DigerGelirlerDataGridView.Rows(i).Cells(1).Value)
                DataGridView1.Rows.Add(Format(CDate(DigerGelirlerDataGridView.Rows(i).Cells(0).Value), "Short date"), "-", Trim(DigerGelirlerDataGridView.Rows(i).Cells(4).Value), Trim(DigerGelirlerDataGridView.Rows(i).Cells(2).Value), DigerGelirlerDataGridView.Rows(i).Cells(1).Value, "KREDI KARTI")
            Next
        End If

        TaksitOdemeleriTableAdapter.IkiTarArasiPesinkart(Database3DataSet.TaksitOdemeleri, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")), "K.KARTI")
        If TaksitOdemeleriDataGridView.Rows.Count > 0 Then
            For i = 0 To TaksitOdemeleriDataGridView.Rows.Count - 1
                kasaTutarKart = kasaTutarKart + (TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value)
                DataGridView1.Rows.Add(Format(CDate(TaksitOdemeleriDataGridView.Rows(i).Cells(4).Value), "Short date"), Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(6).Value), "Taksit Odemesi", Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(1).Value) & " " & Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(2).Value), TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value, "KREDI KARTI")
            Next
        End If

        MuhOgrenciOdemeTableAdapter.IkiTarArasiPesinKart(Database3DataSet.MuhOgrenciOdeme, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")), "K.KARTI")
        If MuhOgrenciOdemeDataGridView.Rows.Count > 0 Then
            For i = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
                kasaTutarKart = kasaTutarKart + (MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value)
                OgrencilerTableAdapter.FillBy(Database3DataSet.Ogrenciler, Trim(MuhOgrenciOdemeDataGridView.Rows(i).Cells(0).Value))
                Dim adi, soyadi As String
                adi = ""
                soyadi = ""
                If OgrencilerDataGridView.Rows.Count > 0 Then
                    adi = OgrencilerDataGridView.Rows(0).Cells(1).Value
                    soyadi = OgrencilerDataGridView.Rows(0).Cells(2).Value
                End If
                ' Card student payments are labelled "Alinan Ders Ucreti", while the cash and EFT
                ' blocks use "Ders Ucreti Odemesi" for the same source.
                DataGridView1.Rows.Add(Format(CDate(MuhOgrenciOdemeDataGridView.Rows(i).Cells(1).Value), "Short date"), Trim(MuhOgrenciOdemeDataGridView.Rows(i).Cells(3).Value), "Alinan Ders Ucreti", Trim(adi) & " " & Trim(soyadi), MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value, "KREDI KARTI")
            Next
        End If
        Label14.Text = Format((kasaTutarKart), "#,##0.00")
        'EFT
        kasaTutarEFT = 0
        ' As in the opening block, EFT receipts come from only two sources.
        TaksitOdemeleriTableAdapter.IkiTarArasiPesinkart(Database3DataSet.TaksitOdemeleri, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")), "EFT")
        If TaksitOdemeleriDataGridView.Rows.Count > 0 Then
            For i = 0 To TaksitOdemeleriDataGridView.Rows.Count - 1
                kasaTutarEFT = kasaTutarEFT + (TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value)
                DataGridView1.Rows.Add(Format(CDate(TaksitOdemeleriDataGridView.Rows(i).Cells(4).Value), "Short date"), Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(6).Value), "Taksit Odemesi", Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(1).Value) & " " & Trim(TaksitOdemeleriDataGridView.Rows(i).Cells(2).Value), TaksitOdemeleriDataGridView.Rows(i).Cells(5).Value, "EFT")
            Next
        End If

        MuhOgrenciOdemeTableAdapter.IkiTarArasiPesinKart(Database3DataSet.MuhOgrenciOdeme, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")), "EFT")
        If MuhOgrenciOdemeDataGridView.Rows.Count > 0 Then
            For i = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 1
                kasaTutarEFT = kasaTutarEFT + (MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value)
                OgrencilerTableAdapter.FillBy(Database3DataSet.Ogrenciler, Trim(MuhOgrenciOdemeDataGridView.Rows(i).Cells(0).Value))
                Dim adi, soyadi As String
                adi = ""
                soyadi = ""
                If OgrencilerDataGridView.Rows.Count > 0 Then
                    adi = OgrencilerDataGridView.Rows(0).Cells(1).Value
                    soyadi = OgrencilerDataGridView.Rows(0).Cells(2).Value
                End If
                DataGridView1.Rows.Add(Format(CDate(MuhOgrenciOdemeDataGridView.Rows(i).Cells(1).Value), "Short date"), Trim(MuhOgrenciOdemeDataGridView.Rows(i).Cells(3).Value), "Ders Ucreti Odemesi", Trim(adi) & " " & Trim(soyadi), MuhOgrenciOdemeDataGridView.Rows(i).Cells(2).Value, "EFT")
            Next
        End If
        Label47.Text = Format((kasaTutarEFT), "#,##0.00")


        ' Total period receipts across cash, card and EFT.
        Label15.Text = Format((kasaTutarTL + kasaTutarKart + kasaTutarEFT), "#,##0.00")
        ' The row count of the receipts grid, added into the overall count in Label27 together
        ' with the other two counts.
        Label25.Text = DataGridView1.Rows.Count.ToString

        'Ödemeler
        Dim odemeler As Decimal
        odemeler = 0
        DigerGiderlerTableAdapter.IkiTarihArasiGiderler(Database3DataSet.DigerGiderler, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")))
        If DigerGiderlerDataGridView.Rows.Count > 0 Then
            For i = 0 To DigerGiderlerDataGridView.Rows.Count - 1
                odemeler = odemeler + DigerGiderlerDataGridView.Rows(i).Cells(4).Value
                ' Expense rows have five columns and no payment kind. The date comes from cell 3,
                ' the description and name from cells 1 and 2, and the amount from cell 4.
                DataGridView2.Rows.Add(Format(CDate(DigerGiderlerDataGridView.Rows(i).Cells(3).Value), "Short date"), "-", Trim(DigerGiderlerDataGridView.Rows(i).Cells(1).Value), Trim(DigerGiderlerDataGridView.Rows(i).Cells(2).Value), DigerGiderlerDataGridView.Rows(i).Cells(4).Value)
            Next
        End If

        MuhOgretmenOdemeTableAdapter.IkiTarihArasiOdeme(Database3DataSet.MuhOgretmenOdeme, CDate(Format(CDate(Me.DateTimePicker1.Text), "Short date")), CDate(Format(CDate(Me.DateTimePicker2.Text), "Short date")))
        If MuhOgretmenOdemeDataGridView.Rows.Count > 0 Then
            For i = 0 To MuhOgretmenOdemeDataGridView.Rows.Count - 1
                Dim adi, soyadi As String
                adi = ""
                soyadi = ""
                ' Looks up the teacher by the trimmed value of column 0 for each payment row, the
                ' same way students are looked up. Only the first match is used.
                OgretmenlerTableAdapter.FillBy(Database3DataSet.Ogretmenler, Trim(MuhOgretmenOdemeDataGridView.Rows(i).Cells(0).Value))

                If OgretmenlerDataGridView.Rows.Count > 0 Then
                    adi = OgretmenlerDataGridView.Rows(0).Cells(1).Value
                    soyadi = OgretmenlerDataGridView.Rows(0).Cells(2).Value
                End If
                odemeler = odemeler + MuhOgretmenOdemeDataGridView.Rows(i).Cells(2).Value
                DataGridView2.Rows.Add(Format(CDate(MuhOgretmenOdemeDataGridView.Rows(i).Cells(1).Value), "Short date"), Trim(MuhOgretmenOdemeDataGridView.Rows(i).Cells(3).Value), "Odenen Ders Ucreti", Trim(adi) & " " & Trim(soyadi), MuhOgretmenOdemeDataGridView.Rows(i).Cells(2).Value)
            Next
        End If

        Label16.Text = Format((odemeler), "#,##0.00")
        ' Card and EFT outflows are fixed at zero, because every period expense is counted against
        ' cash in Label16.
        Label17.Text = Format((0), "#,##0.00")
        Label45.Text = Format((0), "#,##0.00")
        ' Label18 repeats the period expense total, since all of it is charged to cash.
        Label18.Text = Format((odemeler), "#,##0.00")



        Label26.Text = DataGridView2.Rows.Count.ToString

        'TOPLAM
        Dim toplam1, toplam2, toplam3 As Decimal

        ' Closing balances are computed from label texts. Assigning a formatted string to a
        ' Decimal parses it with the current culture, the same culture that produced the text. For
        ' cash, an opening of 1,100.00 plus period receipts of 2,000.00 minus expenses of 500.00
        ' gives 2,600.00.
        toplam1 = Label10.Text
        toplam2 = Label13.Text
        toplam3 = Label16.Text
        Label19.Text = Format((toplam1 + toplam2 - toplam3), "#,##0.00")

        toplam1 = Label11.Text
        toplam2 = Label14.Text
        toplam3 = Label17.Text
        ' Card closing balance: the opening figure plus period receipts, minus the zero held in
        ' Label17.
        Label20.Text = Format((toplam1 + toplam2 - toplam3), "#,##0.00")

        toplam1 = Label46.Text
        toplam2 = Label47.Text
        toplam3 = Label45.Text
        ' EFT closing balance, built the same way from Label46, Label47 and Label45.
        Label48.Text = Format((toplam1 + toplam2 - toplam3), "#,##0.00")

        toplam1 = Label19.Text
        toplam2 = Label20.Text
        toplam3 = Label48.Text

        ' The grand closing balance is the sum of the cash, card and EFT closing balances.
        Label22.Text = Format(((toplam1 + toplam2 + toplam3)), "#,##0.00")


        Dim toplamsay1, toplamsay2, toplamsay3 As Integer
        'kontrol sayısı

        toplamsay1 = Label24.Text
        toplamsay2 = Label25.Text
        toplamsay3 = Label26.Text
        ' The integer sum of the three row counts, converted implicitly to text. Label24 counts
        ' opening-balance rows, and Label25 and Label26 count the rows listed in the two grids.
        Label27.Text = toplamsay1 + toplamsay2 + toplamsay3

        ' Column 0 holds the short-date text added above, so the rows are ordered by reading that
        ' text back as a calendar date, newest first.
        DataGridView1.Sort(New TarihAzalanKarsilastirici())
        ' The expense grid uses the same comparer, which works because its column 0 also holds
        ' short-date text.
        DataGridView2.Sort(New TarihAzalanKarsilastirici())
        BeklePanel.Visible = False
        ' The empty-state labels, hidden at the start, appear only when their grid received no
        ' rows.
        If DataGridView1.Rows.Count = 0 Then
            Label31.Visible = True
        End If

        If DataGridView2.Rows.Count = 0 Then
            Label32.Visible = True
        End If
        ' The result is the constant 1 whenever the method runs to the end.
        Return 1
    End Function

    ''' <summary>
    ''' Orders DataGridView rows newest first by the date text in column 0. It serves the grid's
    ''' Sort overload that takes an IComparer, which works on grids filled with Rows.Add.
    ''' </summary>
    Private Class TarihAzalanKarsilastirici
        Implements System.Collections.IComparer

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            ' Passing y before x reverses Date.Compare, so later dates sort first: rows dated the
            ' 10th and the 3rd of a month end up in that order. CDate parses the text with the
            ' current culture, the same one Format used to write it.
            Return Date.Compare(CDate(CType(y, System.Windows.Forms.DataGridViewRow).Cells(0).Value), CDate(CType(x, System.Windows.Forms.DataGridViewRow).Cells(0).Value))
        End Function
    End Class


End Class
