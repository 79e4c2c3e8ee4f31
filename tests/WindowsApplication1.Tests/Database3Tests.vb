Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class Database3Tests
    ''' <summary>
    ''' All dates fall in March 2024: Gun lies inside the AyBasi to AySonu range that the range
    ''' queries use.
    ''' </summary>
    Private Shared ReadOnly Gun As Date = New Date(2024, 3, 5)
    Private Shared ReadOnly AyBasi As Date = New Date(2024, 3, 1)
    Private Shared ReadOnly AySonu As Date = New Date(2024, 3, 31)

    ''' <summary>
    ''' Reads a column of row 0, so it is called only after a fill that gave at least one row.
    ''' </summary>
    Private Shared Function V(ByVal ds As DataSet, ByVal table As String, ByVal column As String) As Object
        Return ds.Tables(table).Rows(0)(column)
    End Function

    <Fact>
    Public Sub StudentAndTeacherAreInsertedFoundAndUpdated()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        Dim ogr As New OgrencilerTableAdapter()
        ogr.Insert("101", "Ali", "Yilmaz", "9-A", 10, Nothing, Nothing, 3, 0, "N", "T", Today, 5)
        ogr.Insert("102", "Can", "Demir", "9-B", 10, Nothing, Nothing, 0, 0, "N", "H", Today, 5)
        ' Starting from the inserted values, these two calls leave 101 with GrupHakki 4, DersHakki
        ' 11 and AldigiDers 2.
        ogr.GrupDersVersSil(-1, "101")
        ogr.QueryOgrenciyiDerstenSil("101")
        ' FillBy returns the number of rows loaded, here 101's row only.
        Assert.Equal(1, ogr.FillBy(ds.Ogrenciler, "101"))
        Assert.Equal({4, 11, 2}, {CInt(V(ds, "Ogrenciler", "GrupHakki")), CInt(V(ds, "Ogrenciler", "DersHakki")), CInt(V(ds, "Ogrenciler", "AldigiDers"))})
        ' Only 101 was inserted with "T"; 102 has "H".
        Assert.Equal(1, ogr.TumTaksitliOgrenciler(ds.Ogrenciler, "T"))
        Assert.Equal("101", V(ds, "Ogrenciler", "OgrenciNo"))

        Dim ogrt As New OgretmenlerTableAdapter()
        ogrt.Insert("T1", "Ayse", "Kaya", "Matematik", 4)
        ' The count query is read straight into an Integer here and through CInt below; T2 was
        ' never inserted, so it gives 0.
        Dim bu As Integer = ogrt.OgretmenKoduKayitlimi("T1")
        Assert.Equal(1, bu)
        Assert.Equal(0, CInt(ogrt.OgretmenKoduKayitlimi("T2")))
        ogrt.QueryOgretmendenDersSil("T1")
        Assert.Equal(1, ogrt.FillBy(ds.Ogretmenler, "T1"))
        ' QueryOgretmendenDersSil lowers VerdigiDers from the inserted 4 to 3.
        Assert.Equal(3, V(ds, "Ogretmenler", "VerdigiDers"))
    End Sub

    <Fact>
    Public Sub OneToOneLessonIsFoundInItsDateRangeAndSlotOnly()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        Dim ders As New DerslerTableAdapter()
        ' The date is stored as short-date text, yet the range queries below take both Date and
        ' text bounds.
        ders.Insert(Format(Gun, "Short date"), "101", "T1", "Ali", "Yilmaz", "Ayse", "Kaya", "Kesirler", 2, "10:00", "9-A", "Oda1", "GELDI", "Matematik")

        Assert.Equal(1, ders.IkiTarihArasiVerilenDersler(ds.Dersler, "T1", AyBasi, AySonu))
        ' A range starting on 31 March misses the lesson of 5 March.
        Assert.Equal(0, ders.IkiTarihArasiVerilenDersler(ds.Dersler, "T1", AySonu, AySonu.AddDays(30)))
        Assert.Equal(1, ders.IkiTarihArasiOgrenciDersleri(ds.Dersler, "101", Format(AyBasi, "Short date"), Format(Gun, "Short date")))
        Assert.Equal(0, ders.IkiTarihArasiOgrenciDersleri(ds.Dersler, "102", AyBasi, AySonu))
        Assert.Equal(1, ders.OgrencininDersiniBul(ds.Dersler, Gun, "101", 2))
        ' The lesson is in slot 2, so slot 3 finds nothing.
        Assert.Equal(0, ders.DerseKayitliOgrencileriBul(ds.Dersler, Gun, "T1", 3))
        ' A positive count means room Oda1 is already taken on that day and slot.
        Assert.True(ders.DerslikCakismaKontrol(Gun, 2, "Oda1") > 0)
        Assert.Equal(1, CInt(ders.BuKodluKacOgrtmnVar("T1")))

        ' Renames the topic of the lesson at Gun, T1, slot 2; the refill below reads the new name.
        ders.KonuyuDegistir("Kesirler", "Oranlar", Gun, "T1", 2)
        ders.DerseKayitliOgrencileriBul(ds.Dersler, Gun, "T1", 2)
        Assert.Equal("Oranlar", V(ds, "Dersler", "Konu"))
        ' Deleting by date, student, teacher and slot removes the only lesson 101 had.
        ders.DerslerTablosundanDersiTemizle(Format(Gun, "Short date"), "101", "T1", 2)
        Assert.Equal(0, ders.OgrencininDersleriniBul(ds.Dersler, "101"))
    End Sub

    <Fact>
    Public Sub GroupLessonIsWrittenWithItsStudentsAndRenamed()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        Dim gruplar As New GruplarTableAdapter()
        Dim atama As New GrupAtamaTableAdapter()
        Dim grupDers As New GrupDersTableAdapter()
        Dim grupOgr As New GrupDersOgrenciTableAdapter()
        Dim grupOgrt As New GrupDersOgretmenTableAdapter()
        gruplar.Insert("Grup A", "G1")
        atama.Insert("101", "Ali", "Yilmaz", "Grup A", "G1")
        atama.Insert("102", "Can", "Demir", "Grup A", "G1")
        ' Each student gets one GrupDers row and one GrupDersOgrenci row; the teacher's row is
        ' written once for the lesson.
        For Each no As String In {"101", "102"}
            grupDers.Insert("D1", Format(Gun, "Short date"), "10:00", 2, "Matematik", no, "Ad", "Soyad", "T1", "Ayse", "Kaya", "Grup A", "G1", "Kesirler", "GELDI")
            grupOgr.Insert("D1", Format(Gun, "Short date"), "10:00", 2, "Matematik", "Grup A", "G1", "40,00", no, "Ad", "Soyad", "Kesirler", "Ayse", "T1", "Kaya", "GELDI")
        Next
        grupOgrt.Insert("D1", Format(Gun, "Short date"), "10:00", 2, "Matematik", "Grup A", "G1", "80,00", "T1", "Ayse", "Kaya", "Kesirler")

        Assert.Equal(2, atama.GrupKodunaGoreBul(ds.GrupAtama, "G1"))
        ' 102 has a group lesson at Gun in slot 2, so a clash is found.
        Assert.Equal(1, grupDers.Cakisma(ds.GrupDers, Format(Gun, "Short date"), "102", 2))
        ' Both GrupDers rows, one per student, fall in March.
        Assert.Equal(2, grupDers.IkiTarihArasiTumDersler(ds.GrupDers, AyBasi, AySonu))
        Assert.Equal(1, grupOgr.YoklamayaGoreBul(ds.GrupDersOgrenci, "101", "GELDI"))
        Assert.Equal(1, grupOgrt.IkiTarihArasiGrupDersleri(ds.GrupDersOgretmen, AyBasi, AySonu, "G1"))
        ' T1 has no group lesson on the next day.
        Assert.Equal(0, grupOgrt.DersCakismaOgretmen(ds.GrupDersOgretmen, Gun.AddDays(1), "T1", 2))

        ' The group name is stored in each table, so Gruplar and GrupDers are renamed one by one.
        gruplar.GrupAdiGuncelle("Grup B", "G1")
        grupDers.GrupAdiGuncelle("Grup B", "G1")
        atama.OgrenciyiGruptanSil("102", "G1")
        gruplar.Fill(ds.Gruplar)
        Assert.Equal("Grup B", V(ds, "Gruplar", "GrupAdi"))
        grupDers.IkiTarihArasiOgrenciDersleri(ds.GrupDers, AyBasi, AySonu, "101")
        Assert.Equal("Grup B", V(ds, "GrupDers", "GrupAdi"))
        ' Removing 102 left one assignment in G1.
        Assert.Equal(1, atama.GrupKodunaGoreBul(ds.GrupAtama, "G1"))
    End Sub

    <Fact>
    Public Sub PaymentsKeepTheirReceiptNumbers()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        Dim makbuz As New MuhMakbuzTakipTableAdapter()
        Dim ogrOdeme As New MuhOgrenciOdemeTableAdapter()
        Dim ogrtOdeme As New MuhOgretmenOdemeTableAdapter()
        ' Both receipt counters are set to 1; on a fresh install the student counter starts at 0.
        makbuz.MakbuzNoGuncelle(1, 1)
        ogrOdeme.Insert("101", Gun, "150,00", 1, "Veli", "Kurum", "", "NAKIT", "Ali", "Yilmaz", "9-A")
        ogrtOdeme.Insert("T1", Gun, "300,00", 1, "Kurum", "Ayse", "")
        makbuz.Fill(ds.MuhMakbuzTakip)
        Assert.Equal({1, 1}, {CInt(V(ds, "MuhMakbuzTakip", "Ogretmen")), CInt(V(ds, "MuhMakbuzTakip", "Ogrenci"))})

        Assert.Equal(1, ogrOdeme.FillBy(ds.MuhOgrenciOdeme, "101"))
        Assert.Equal(1, V(ds, "MuhOgrenciOdeme", "MakbuzNo"))
        Assert.Equal(1, ogrOdeme.IkiTarArasiPesinKart(ds.MuhOgrenciOdeme, AyBasi, AySonu, "NAKIT"))
        Assert.Equal(0, ogrOdeme.IkiTarArasiPesinKart(ds.MuhOgrenciOdeme, AyBasi, AySonu, "KART"))
        ' Nothing was paid up to the day before Gun; the teacher query up to Gun itself includes
        ' the payment, so the end date counts.
        Assert.Equal(0, ogrOdeme.TarihineKadarPesveKart(ds.MuhOgrenciOdeme, Gun.AddDays(-1), "NAKIT"))
        Assert.Equal(1, ogrtOdeme.IkiTarihArasiOdeme(ds.MuhOgretmenOdeme, AyBasi, AySonu))
        Assert.Equal(1, ogrtOdeme.TarihineKadarTumOdemeler(ds.MuhOgretmenOdeme, Gun))

        ' Receipt 2 matches no payment, so nothing is deleted; the call with receipt 1 below does
        ' delete it.
        ogrOdeme.OdemeSil("101", Format(Gun, "Short date"), 2, "150,00")
        Assert.Equal(1, ogrOdeme.FillBy(ds.MuhOgrenciOdeme, "101"))
        ogrOdeme.OdemeSil("101", Format(Gun, "Short date"), 1, "150,00")
        ' The teacher payment is deleted by a Date, where the student payment takes short-date
        ' text.
        ogrtOdeme.OdemeSil("T1", Gun, 1, "300,00")
        Assert.Equal(0, ogrOdeme.FillBy(ds.MuhOgrenciOdeme, "101"))
        Assert.Equal(0, ogrtOdeme.FillBy(ds.MuhOgretmenOdeme, "T1"))
    End Sub

    <Fact>
    Public Sub InstallmentPlanTracksPaymentsAndRemainingDebt()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        Dim kalan As New TaksitKalanBorclarTableAdapter()
        Dim plan As New TaksitPlanlariTableAdapter()
        Dim odeme As New TaksitOdemeleriTableAdapter()
        ' The plan: 1.000,00 owed, two installments of 500,00 due 10 days ago and in 20 days, and
        ' a payment of 400,00 on receipt 7, leaving 600,00.
        kalan.Insert("101", "Ali", "Yilmaz", "9-A", "1.000,00", "0,00", "1.000,00", "Plan1")
        plan.Insert("101", "Ali", "Yilmaz", "9-A", Format(Today.AddDays(-10), "Short date"), "500,00", "1.000,00", "1. Taksit", "Plan1")
        plan.Insert("101", "Ali", "Yilmaz", "9-A", Format(Today.AddDays(20), "Short date"), "500,00", "1.000,00", "2. Taksit", "Plan1")
        odeme.Insert("101", "Ali", "Yilmaz", "9-A", Format(Today, "Short date"), "400,00", 7, "Veli", "Kurum", "", "Plan1", "NAKIT")
        kalan.BorcOdemeGuncelleme("400,00", "600,00", "101", "Plan1")

        Assert.Equal(1, CInt(kalan.PlanAdiVarmi("101", "Plan1")))
        Assert.Equal(0, CInt(kalan.PlanAdiVarmi("101", "Plan2")))
        kalan.OgrNoyaGoreBul(ds.TaksitKalanBorclar, "101")
        Assert.Equal({"400,00", "600,00"}, {CStr(V(ds, "TaksitKalanBorclar", "ToplamOdeme")), CStr(V(ds, "TaksitKalanBorclar", "KalanBorc"))})
        ' As of today, only the installment due 10 days ago is past due.
        Assert.Equal(1, plan.VadesiGecmisler(ds.TaksitPlanlari, Format(Today, "Short date")))
        Assert.Equal("1. Taksit", V(ds, "TaksitPlanlari", "Aciklama"))
        ' TumKalanVadeler returns both installments of 101, including the overdue one.
        Assert.Equal(2, plan.TumKalanVadeler(ds.TaksitPlanlari, "101"))
        ' The payment made today counts as up to today.
        Assert.Equal(1, odeme.TarihineKadarPesKart(ds.TaksitOdemeleri, Today, "NAKIT"))
        Assert.Equal(7, V(ds, "TaksitOdemeleri", "MakbuzNo"))

        odeme.BirOdemeSil("101", 7, "Plan1")
        plan.TaksitPlaniSil("101", "Plan1")
        ' After receipt 7 and the plan are deleted, no payments or installments remain for 101.
        Assert.Equal(0, odeme.TumOdemeleri(ds.TaksitOdemeleri, "101"))
        Assert.Equal(0, plan.TumKalanVadeler(ds.TaksitPlanlari, "101"))
    End Sub

    <Fact>
    Public Sub OtherIncomeAndExpenseAreFoundByDateAndPaymentKind()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        Dim gelir As New DigerGelirlerTableAdapter()
        Dim gider As New DigerGiderlerTableAdapter()
        ' The income row is deleted later by this last value.
        gelir.Insert(Gun, "50,00", "Kitap", "NAKIT", "Satis", "2024351200~1")
        gider.Insert("K1", "Kira", "Mart", Gun, "500,00")

        ' BuGelirVarmi takes the kind before the payment type, unlike Insert; changing NAKIT to
        ' KART finds nothing.
        Assert.True(gelir.BuGelirVarmi(Gun, "50,00", "Kitap", "Satis", "NAKIT") > 0)
        Assert.Equal(0, CInt(gelir.BuGelirVarmi(Gun, "50,00", "Kitap", "Satis", "KART")))
        Assert.Equal(1, gelir.IkiTarArasiPesinKart(ds.DigerGelirler, AyBasi, AySonu, "NAKIT"))
        ' Up to the day before Gun, no income or expense is counted.
        Assert.Equal(0, gelir.TarihineKadarPesinKart(ds.DigerGelirler, Gun.AddDays(-1), "NAKIT"))
        Assert.Equal(1, gider.IkiTarihArasiGiderler(ds.DigerGiderler, AyBasi, AySonu))
        Assert.Equal(0, gider.TarihineKadarTumGiderler(ds.DigerGiderler, Gun.AddDays(-1)))
        gelir.GelirSil("2024351200~1")
        Assert.Equal(0, gelir.Fill(ds.DigerGelirler))
    End Sub

    <Fact>
    Public Sub ManagerUpdateAllWritesTheDataSetsNewRows()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        Dim kalan As New TaksitKalanBorclarTableAdapter()
        Dim manager As New TableAdapterManager()
        manager.TaksitKalanBorclarTableAdapter = kalan
        manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        ' The values go in column order and the row is Added, so it is the one row UpdateAll
        ' writes.
        ds.Tables("TaksitKalanBorclar").Rows.Add("101", "Ali", "Yilmaz", "9-A", "900,00", "0,00", "900,00", "Plan1")
        Assert.Equal(1, manager.UpdateAll(ds))
        ' A successful UpdateAll accepts the changes.
        Assert.False(ds.HasChanges())
        ' A new DataSet is filled, so the row is read from the database rather than from memory.
        Assert.Equal(1, kalan.OgrNoyaGoreBul((New Database3DataSet()).TaksitKalanBorclar, "101"))
    End Sub
End Class
