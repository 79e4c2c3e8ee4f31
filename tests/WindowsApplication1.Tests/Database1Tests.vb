Imports WindowsApplication1.Database1DataSetTableAdapters

''' <summary>Database1 through the program's TableAdapters on a fresh Database1.sdf.</summary>
Public Class Database1Tests

    <Fact>
    Public Sub StudentHistoryIsFilteredByStudentAndType()
        ' The counts below assume the tables start empty, which each test's TestDb.Fresh call
        ' provides.
        TestDb.Fresh()
        Dim ta As New IslemGecmisiOgrenciYeniTableAdapter()
        ' The date goes in as current-culture short-date text, e.g. "3/5/2024" under en-US, yet
        ' IslemTarihi is read back as the Date Today.
        Dim gun As String = Format(Today.Date, "Short Date")
        ta.Insert("101", "Ali", "Kaya", "Kayit", gun, "10:15", "OGRENCI KAYDI", "Yonetici")
        ta.Insert("101", "Ali", "Kaya", "Ders Olusturma", gun, "10:20", "1-1 DERS YAZILDI.", "Yonetici")
        ta.Insert("102", "Ayse", "Demir", "Kayit", gun, "11:00", "OGRENCI KAYDI", "Yonetici")
        Dim ds As New WindowsApplication1.Database1DataSet()

        ta.OgrenciyeGoreFiltre(ds.IslemGecmisiOgrenciYeni, "101")
        Assert.Equal(2, ds.IslemGecmisiOgrenciYeni.Count)
        Assert.Equal(Today.Date, ds.IslemGecmisiOgrenciYeni(0).IslemTarihi)
        Assert.Equal("Kaya", ds.IslemGecmisiOgrenciYeni(0).Soyadi)

        ' Refilling the same table replaces its rows: Single succeeds only because the two earlier
        ' 101 rows are gone.
        ta.OgrenciveTureGoreFiltre(ds.IslemGecmisiOgrenciYeni, "101", "Kayit")
        Assert.Equal("OGRENCI KAYDI", ds.IslemGecmisiOgrenciYeni.Single().Aciklama)

        ta.TureGoreFiltre(ds.IslemGecmisiOgrenciYeni, "Kayit")
        ' The Kayit rows of both students come back, 101 before 102.
        Assert.Equal({"101", "102"}, ds.IslemGecmisiOgrenciYeni.Select(Function(r) r.OgrenciNo).ToArray())
        ' A number with no rows leaves the table empty rather than holding the earlier fill.
        ta.OgrenciyeGoreFiltre(ds.IslemGecmisiOgrenciYeni, "BosListe")
        Assert.Equal(0, ds.IslemGecmisiOgrenciYeni.Count)
    End Sub

    <Fact>
    Public Sub TextJoinedWithPlusMatchesByPrefix()
        TestDb.Fresh()
        Dim ta As New WindowsApplication1.Database2DataSetTableAdapters.KonularTableAdapter()
        ta.Insert("Kesirler", "Kes")
        ta.Insert("Uslu Sayilar", "Us")
        Dim ds As New WindowsApplication1.Database2DataSet()
        ' Of the two rows, only Kesirler comes back for "Kes".
        ta.KonuyaGoreBul(ds.Konular, "Kes")
        Assert.Equal("Kesirler", ds.Konular.Single().Konu)
    End Sub

    <Fact>
    Public Sub BoundGridShowsFilledRowsThenItsNewRow()
        TestDb.Fresh()
        Using f As New WindowsApplication1.Form31()
            f.Show()
            Application.DoEvents()
            ' Form31's Load fills Bilgiler into its grid, which started out empty; a second fill refills it.
            f.BilgilerTableAdapter1.Fill(f.Database2DataSet.Bilgiler)
            Dim g As DataGridView = f.BilgilerDataGridView
            ' Ten Bilgiler rows plus the grid's new row make 11, so the second fill did not double
            ' them; the BindingSource counts only the 10 data rows, and row 5 is BilgiKodu 6.
            Assert.Equal(11, g.Rows.Count)
            Assert.Equal("Girilmemistirilkyukleme", g.Rows(5).Cells(1).Value)
            Assert.True(g.Rows(10).IsNewRow)
            Assert.Equal(10, f.BilgilerBindingSource.Count)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DeletedStudentIsFoundByNumberAndRemoved()
        TestDb.Fresh()
        Dim ta As New SilinenOgrencilerTableAdapter()
        ' The Nothing arguments are stored as null; the IsCezaBaslangicNull check below reads one
        ' of them.
        ta.Insert("5", "Ali", "Kaya", "9-A", New Date(2024, 5, 1), 20, Nothing, Nothing, 12, 4, 3, New Date(2023, 9, 1), "H", "Mezun")
        ta.Insert("55", "Can", "Ak", "10-B", New Date(2024, 6, 2), 0, Nothing, Nothing, 0, 0, 0, New Date(2023, 9, 2), "E", "Nakil")
        Dim ds As New WindowsApplication1.Database1DataSet()

        ' Bul matches the number exactly: "5" finds Ali but not student "55".
        ta.Bul(ds.SilinenOgrenciler, "5")
        Dim row = ds.SilinenOgrenciler.Single()
        Assert.Equal("Ali", row.Adi)
        Assert.Equal(New Date(2024, 5, 1), row.SilinmeTarihi)
        Assert.Equal(20, row.AldigiDers)
        Assert.True(row.IsCezaBaslangicNull())

        ta.OgrenciSil("5")
        ' After OgrenciSil("5"), only 55 is left in the table.
        ta.Fill(ds.SilinenOgrenciler)
        Assert.Equal("55", ds.SilinenOgrenciler.Single().OgrenciNo)
    End Sub

    <Fact>
    Public Sub RecordsTheFormsWriteAreReadBack()
        TestDb.Fresh()
        Dim ds As New WindowsApplication1.Database1DataSet()

        Dim ogretmen As New IslemGecmisiOgretmenYeniTableAdapter()
        ' IslemTarihi takes a Date here, built by round-tripping Today through its short-date
        ' text.
        ogretmen.Insert("T7", "Veli", "Er", "Silme", CDate(Format(Today.Date, "Short Date")), "09:00", "OGRETMEN SILINDI", "Yonetici")
        ogretmen.OgretmenveTureGoreFiltre(ds.IslemGecmisiOgretmenYeni, "T7", "Silme")
        Assert.Equal("OGRETMEN SILINDI", ds.IslemGecmisiOgretmenYeni.Single().Aciklama)

        Dim sms As New Sms_GecmisiTableAdapter()
        sms.Insert("2024512103015", Today.Date, "10:30", "Velinin Cebine", "123456", 3)
        sms.Fill(ds.Sms_Gecmisi)
        Assert.Equal(3, ds.Sms_Gecmisi.Single().Mesaj_Adet)
        Assert.Equal(Today.Date, ds.Sms_Gecmisi.Single().Tarih)

        Dim yan As New YanBranslarTableAdapter()
        yan.Insert("T7", "Fizik")
        yan.Fill(ds.YanBranslar)
        Assert.Equal("Fizik", ds.YanBranslar.Single().YanBransi)
    End Sub

    <Fact>
    Public Sub SmsSenderNamesAreReplaced()
        ' Form74 saves a sender name by clearing the list and inserting the new one.
        TestDb.Fresh()
        Dim ta As New Sms_Gonderen_AdlariTableAdapter()
        Dim ds As New WindowsApplication1.Database1DataSet()
        ta.Insert("ESKI")
        ' Tumunu_Sil empties the table, so only KURSUM is left.
        ta.Tumunu_Sil()
        ta.Insert("KURSUM")
        ta.Fill(ds.Sms_Gonderen_Adlari)
        Assert.Equal("KURSUM", ds.Sms_Gonderen_Adlari.Single().gonderen_adi)
    End Sub

    <Fact>
    Public Sub GroupTeacherFeeIsKeptPerLesson()
        ' Form102 replaces the fee remembered for a group, teacher and lesson, and reads it back.
        TestDb.Fresh()
        Dim ta As New UcretHatirlaGrupOgretmenTableAdapter()
        Dim ds As New WindowsApplication1.Database1DataSet()
        ta.Insert("G1", "T7", "100.00", "Matematik")
        ta.Insert("G1", "T7", "80.00", "Fizik")
        ' EslesmeSil2 deletes only the G1, T7, Matematik row; the Fizik fee for the same pair
        ' stays.
        ta.EslesmeSil2("G1", "T7", "Matematik")
        ta.Insert("G1", "T7", "120.00", "Matematik")

        ta.EslesmeBul2(ds.UcretHatirlaGrupOgretmen, "G1", "T7", "Matematik")
        Assert.Equal("120.00", ds.UcretHatirlaGrupOgretmen.Single().Ucret)
        ' UcretHatirlaGrup is a separate table, and the fees written above do not show up in it.
        Call New UcretHatirlaGrupTableAdapter().UcretBul2(ds.UcretHatirlaGrup, "101", "T7", "Matematik")
        Assert.Equal(0, ds.UcretHatirlaGrup.Count)
    End Sub

    <Fact>
    Public Sub UpdateAllWritesAllTablesOrNone()
        TestDb.Fresh()
        Dim silinen As New SilinenOgretmenlerTableAdapter()
        Dim birebir As New UcretHatirlaBirebirTableAdapter()
        ' Only these two adapters are set, with no backup copy of the DataSet, and inserts are
        ' written before updates and deletes.
        Dim manager As New TableAdapterManager() With {.SilinenOgretmenlerTableAdapter = silinen, .UcretHatirlaBirebirTableAdapter = birebir, .BackupDataSetBeforeUpdate = False, .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        Dim ds As New WindowsApplication1.Database1DataSet()

        ds.SilinenOgretmenler.AddSilinenOgretmenlerRow("T9", "Veli", "Er", "Fizik", Today.Date, 40)
        ds.UcretHatirlaBirebir.AddUcretHatirlaBirebirRow("101", "T9", "50.00", "60.00")
        ' One added row per table is written, so UpdateAll returns 2 and accepts the changes; the
        ' UcretHatirlaBirebir row becomes Unchanged, so editing it below makes it Modified.
        Assert.Equal(2, manager.UpdateAll(ds))
        silinen.Bul(ds.SilinenOgretmenler, "T9")
        Assert.Equal(40, ds.SilinenOgretmenler.Single().VerdigiDers)

        ' A changed row has no UPDATE command (the table has no key): the whole save is rolled back.
        ds.UcretHatirlaBirebir(0).OgrenciUcreti = "55.00"
        ds.SilinenOgretmenler.AddSilinenOgretmenlerRow("T10", "Can", "Ak", "Kimya", Today.Date, 2)
        ' With inserts first, T10 is written before the UPDATE fails; the rollback takes it out
        ' again, so only T9 reads back.
        Assert.ThrowsAny(Of Exception)(Function() manager.UpdateAll(ds))
        silinen.Fill(ds.SilinenOgretmenler)
        Assert.Equal("T9", ds.SilinenOgretmenler.Single().OgretmenKodu)
    End Sub
End Class
