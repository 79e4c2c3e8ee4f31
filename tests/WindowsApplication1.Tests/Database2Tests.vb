Imports WindowsApplication1
Imports WindowsApplication1.Database2DataSetTableAdapters

''' <summary>
''' Database2 through the program's own typed DataSet and TableAdapters, on a fresh install's Database2.sdf.
''' </summary>
Public Class Database2Tests

    Private Const Girilmemis As String = "Girilmemistirilkyukleme"

    <Fact>
    Public Sub FreshInstallSendsTheFirstStartThroughTheSetupPages()
        TestDb.Fresh()
        Dim ds As New Database2DataSet()
        Call New BilgilerTableAdapter().Fill(ds.Bilgiler)
        ' Form28 reads grid rows 5, 6 and 7; Form74 reads 8 and 9; every row n holds BilgiKodu n + 1.
        Assert.Equal(10, ds.Bilgiler.Count)
        For i As Integer = 0 To 9
            Assert.Equal(i + 1, ds.Bilgiler(i).BilgiKodu)
        Next
        Assert.Equal(Girilmemis, ds.Bilgiler(5).Bilgi)
        Assert.Equal(Girilmemis, ds.Bilgiler(6).Bilgi)
        Assert.Equal(Girilmemis, ds.Bilgiler(7).Bilgi)
        Assert.Equal("kadiilkgiris", ds.Bilgiler(8).Bilgi)
        Assert.Equal("sifreilkgiris", ds.Bilgiler(9).Bilgi)
        ' Form28's log-in finds Yonetici and compares the password with the Sifresi column.
        Call New KullanicilarTableAdapter().KullaniciBul(ds.Kullanicilar, "Yonetici")
        Assert.Equal(1, ds.Kullanicilar.Count)
        Assert.Equal(ds.Bilgiler(6).Bilgi, ds.Kullanicilar(0).Sifresi)
    End Sub

    <Fact>
    Public Sub FreshInstallHasNotStartedItsTrialAndTheFirstStartMarksIt()
        TestDb.Fresh()
        Dim ds As New Database2DataSet()
        Dim ta As New BilgiSonTableAdapter()
        ta.BilgiBul(ds.BilgiSon, 2)
        ' Form32 reads row 3 as grid row 0: not "E" means this install has not started yet, so Sis2's absence
        ' leads to the first-run set-up and not to the "new computer" stop.
        ta.BilgiBul(ds.BilgiSon, 3)
        Assert.Equal(1, ds.BilgiSon.Count)
        Assert.NotEqual("E", Trim(ds.BilgiSon(0).Bilgi))
        ta.BilgiGuncelle("E", 3)
        ta.BilgiBul(ds.BilgiSon, "3")
        Assert.Equal("E", ds.BilgiSon(0).Bilgi)
    End Sub

    <Fact>
    Public Sub SettingWrittenByCodeReadsBackAtItsPosition()
        TestDb.Fresh()
        Dim ds As New Database2DataSet()
        Dim ta As New BilgilerTableAdapter()
        ta.BilgiGuncelleme("2025 - 2026", 6)
        ta.Fill(ds.Bilgiler)
        Assert.Equal("2025 - 2026", ds.Bilgiler(5).Bilgi)
        Assert.Equal(Girilmemis, ds.Bilgiler(6).Bilgi)
    End Sub

    <Fact>
    Public Sub ListTakesAnInsertCountsItWhateverTheCaseAndDeletesIt()
        TestDb.Fresh()
        Dim ds As New Database2DataSet()
        Dim ta As New BranslarTableAdapter()
        Assert.Equal(0, CInt(ta.BransKacTaneVar("Fizik")))
        ta.Insert("Fizik")
        ' Form7 counts the typed text before it stores it proper-cased.
        Dim Varmi As Integer = ta.BransKacTaneVar("fizik")
        Assert.Equal(1, Varmi)
        ta.Fill(ds.Branslar)
        Assert.Equal("Fizik", ds.Branslar(0).BransAdi)
        ta.BransSil("Fizik")
        ta.Fill(ds.Branslar)
        Assert.Equal(0, ds.Branslar.Count)
    End Sub

    <Fact>
    Public Sub UserAndRightAreWrittenFoundAndRemoved()
        TestDb.Fresh()
        Dim ds As New Database2DataSet()
        Dim kt As New KullanicilarTableAdapter()
        Dim yt As New YetkilerTableAdapter()
        kt.Insert("Ayse", "1234")
        kt.Guncelle("5678", "Ayse")
        kt.KullaniciBul(ds.Kullanicilar, "Ayse")
        Assert.Equal("5678", ds.Kullanicilar(0).Sifresi)
        yt.Insert("Ayse", 7)
        yt.Insert("Ayse", 31)
        ' Form5 grants a section when YetkiBul finds the user's right; Form110 lists all of them.
        yt.YetkiBul(ds.Yetkiler, "Ayse", 7)
        Assert.Equal(1, ds.Yetkiler.Count)
        yt.YetkiBul(ds.Yetkiler, "Ayse", 26)
        Assert.Equal(0, ds.Yetkiler.Count)
        yt.KullaniciBul(ds.Yetkiler, "Ayse")
        Assert.Equal(2, ds.Yetkiler.Count)
        yt.KullaniciSil("Ayse")
        kt.KullaniciyiSil("Ayse")
        yt.KullaniciBul(ds.Yetkiler, "Ayse")
        kt.Fill(ds.Kullanicilar)
        Assert.Equal(0, ds.Yetkiler.Count)
        Assert.Equal(1, ds.Kullanicilar.Count)
        Assert.Equal("Yonetici", ds.Kullanicilar(0).KullaniciAdi)
    End Sub

End Class
