-- Database3.sdf: students, teachers, lesson hours, 1-1 and group lessons, lesson closings, attendance, notes,
-- accounting (lesson fees, payments, receipts, installment plans, other income and expenses) and history.
-- One table per Database3DataSet DataTable, with its columns in the same order.
-- Types as the SQL Server Compact stand-in stores them: NVARCHAR text, INT, DATETIME as "yyyy-MM-dd HH:mm:ss" text.

CREATE TABLE Dersler (
    DersTarihi DATETIME,
    OgrenciNo NVARCHAR(15),
    OgretmenNo NVARCHAR(15),
    OgrenciAdi NVARCHAR(20),
    OgrenciSoyadi NVARCHAR(25),
    OgretmenAdi NVARCHAR(20),
    OgretmenSoyadi NVARCHAR(25),
    Konu NVARCHAR(75),
    DersNo INT,
    DersSaati NVARCHAR(10),
    OgrencininSinifi NVARCHAR(20),
    DersinSinifi NVARCHAR(20),
    Yoklama NVARCHAR(7),
    DersinAdi NVARCHAR(25)
);

CREATE TABLE Ogrenciler (
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    DersHakki INT,
    CezaBaslangic DATETIME,
    CezaBitis DATETIME,
    AldigiDers INT,
    IleriTarihDersSiniri INT,
    OdemeTuru NVARCHAR(1),
    TaksitPlaniVarmi NVARCHAR(1),
    KayitTarihi DATETIME,
    GrupHakki INT
);

CREATE TABLE Ogretmenler (
    OgretmenKodu NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(20),
    Bransi NVARCHAR(25),
    VerdigiDers INT
);

CREATE TABLE Saatler (
    DersSayisi INT,
    Ders1 NVARCHAR(10),
    Ders2 NVARCHAR(10),
    Ders3 NVARCHAR(10),
    Ders4 NVARCHAR(10),
    Ders5 NVARCHAR(10),
    Ders6 NVARCHAR(10),
    Ders7 NVARCHAR(10),
    Ders8 NVARCHAR(10),
    Ders9 NVARCHAR(10),
    Ders10 NVARCHAR(10),
    Ders11 NVARCHAR(10),
    Ders12 NVARCHAR(10),
    Ders13 NVARCHAR(10),
    Ders14 NVARCHAR(10),
    Ders15 NVARCHAR(10),
    Ders16 NVARCHAR(10),
    Ders17 NVARCHAR(10),
    Ders18 NVARCHAR(10),
    Ders19 NVARCHAR(10),
    Ders20 NVARCHAR(10),
    Gun NVARCHAR(2)
);

CREATE TABLE DersKapatma (
    OgretmenKodu NVARCHAR(15),
    m1m NVARCHAR(1),
    m2m NVARCHAR(1),
    m3m NVARCHAR(1),
    m4m NVARCHAR(1),
    m5m NVARCHAR(1),
    m6m NVARCHAR(1),
    m7m NVARCHAR(1),
    m8m NVARCHAR(1),
    m9m NVARCHAR(1),
    m10m NVARCHAR(1),
    m11m NVARCHAR(1),
    m12m NVARCHAR(1),
    m13m NVARCHAR(1),
    m14m NVARCHAR(1),
    m15m NVARCHAR(1),
    m16m NVARCHAR(1),
    m17m NVARCHAR(1),
    m18m NVARCHAR(1),
    m19m NVARCHAR(1),
    m20m NVARCHAR(1),
    m21m NVARCHAR(1),
    m22m NVARCHAR(1),
    m23m NVARCHAR(1),
    m24m NVARCHAR(1),
    m25m NVARCHAR(1),
    m26m NVARCHAR(1),
    m27m NVARCHAR(1),
    m28m NVARCHAR(1),
    m29m NVARCHAR(1),
    m30m NVARCHAR(1),
    m31m NVARCHAR(1),
    m32m NVARCHAR(1),
    m33m NVARCHAR(1),
    m34m NVARCHAR(1),
    m35m NVARCHAR(1),
    m36m NVARCHAR(1),
    m37m NVARCHAR(1),
    m38m NVARCHAR(1),
    m39m NVARCHAR(1),
    m40m NVARCHAR(1),
    m41m NVARCHAR(1),
    m42m NVARCHAR(1),
    m43m NVARCHAR(1),
    m44m NVARCHAR(1),
    m45m NVARCHAR(1),
    m46m NVARCHAR(1),
    m47m NVARCHAR(1),
    m48m NVARCHAR(1),
    m49m NVARCHAR(1),
    m50m NVARCHAR(1),
    m51m NVARCHAR(1),
    m52m NVARCHAR(1),
    m53m NVARCHAR(1),
    m54m NVARCHAR(1),
    m55m NVARCHAR(1),
    m56m NVARCHAR(1),
    m57m NVARCHAR(1),
    m58m NVARCHAR(1),
    m59m NVARCHAR(1),
    m60m NVARCHAR(1),
    m61m NVARCHAR(1),
    m62m NVARCHAR(1),
    m63m NVARCHAR(1),
    m64m NVARCHAR(1),
    m65m NVARCHAR(1),
    m66m NVARCHAR(1),
    m67m NVARCHAR(1),
    m68m NVARCHAR(1),
    m69m NVARCHAR(1),
    m70m NVARCHAR(1),
    m71m NVARCHAR(1),
    m72m NVARCHAR(1),
    m73m NVARCHAR(1),
    m74m NVARCHAR(1),
    m75m NVARCHAR(1),
    m76m NVARCHAR(1),
    m77m NVARCHAR(1),
    m78m NVARCHAR(1),
    m79m NVARCHAR(1),
    m80m NVARCHAR(1),
    m81m NVARCHAR(1),
    m82m NVARCHAR(1),
    m83m NVARCHAR(1),
    m84m NVARCHAR(1),
    m85m NVARCHAR(1),
    m86m NVARCHAR(1),
    m87m NVARCHAR(1),
    m88m NVARCHAR(1),
    m89m NVARCHAR(1),
    m90m NVARCHAR(1),
    m91m NVARCHAR(1),
    m92m NVARCHAR(1),
    m93m NVARCHAR(1),
    m94m NVARCHAR(1),
    m95m NVARCHAR(1),
    m96m NVARCHAR(1),
    m97m NVARCHAR(1),
    m98m NVARCHAR(1),
    m99m NVARCHAR(1),
    m100m NVARCHAR(1),
    m101m NVARCHAR(1),
    m102m NVARCHAR(1),
    m103m NVARCHAR(1),
    m104m NVARCHAR(1),
    m105m NVARCHAR(1),
    m106m NVARCHAR(1),
    m107m NVARCHAR(1),
    m108m NVARCHAR(1),
    m109m NVARCHAR(1),
    m110m NVARCHAR(1),
    m111m NVARCHAR(1),
    m112m NVARCHAR(1),
    m113m NVARCHAR(1),
    m114m NVARCHAR(1),
    m115m NVARCHAR(1),
    m116m NVARCHAR(1),
    m117m NVARCHAR(1),
    m118m NVARCHAR(1),
    m119m NVARCHAR(1),
    m120m NVARCHAR(1),
    m121m NVARCHAR(1),
    m122m NVARCHAR(1),
    m123m NVARCHAR(1),
    m124m NVARCHAR(1),
    m125m NVARCHAR(1),
    m126m NVARCHAR(1),
    m127m NVARCHAR(1),
    m128m NVARCHAR(1),
    m129m NVARCHAR(1),
    m130m NVARCHAR(1),
    m131m NVARCHAR(1),
    m132m NVARCHAR(1),
    m133m NVARCHAR(1),
    m134m NVARCHAR(1),
    m135m NVARCHAR(1),
    m136m NVARCHAR(1),
    m137m NVARCHAR(1),
    m138m NVARCHAR(1),
    m139m NVARCHAR(1),
    m140m NVARCHAR(1)
);

CREATE TABLE MuhDersOgrenci (
    OgrenciNo NVARCHAR(15),
    OgretmenNo NVARCHAR(15),
    OgretmenAd NVARCHAR(20),
    OgretmenSoyad NVARCHAR(20),
    DersTarihi DATETIME,
    DersNo INT,
    Konusu NVARCHAR(75),
    Borcu NVARCHAR(15),
    Yoklama NVARCHAR(7),
    DersinAdi NVARCHAR(25),
    OdemeTuru NVARCHAR(1)
);

CREATE TABLE MuhDersOgretmen (
    OgrenciNo NVARCHAR(15),
    OgretmenNo NVARCHAR(15),
    OgrenciAd NVARCHAR(20),
    OgrenciSoyad NVARCHAR(20),
    DersTarihi DATETIME,
    DersNo INT,
    Konusu NVARCHAR(75),
    Alacagi NVARCHAR(15),
    Yoklama NVARCHAR(7),
    OgrenciSinifi NVARCHAR(15)
);

CREATE TABLE MuhOgrenciDetay (
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    DogumTarihi DATETIME,
    AnneAdi NVARCHAR(40),
    BabaAdi NVARCHAR(40),
    EvTelefonu NVARCHAR(13),
    OgrenciCep NVARCHAR(13),
    VeliCep NVARCHAR(13),
    Adres NVARCHAR(150),
    Notumuz NVARCHAR(150),
    OgrenciTC NVARCHAR(13),
    AnneTC NVARCHAR(13),
    BabaTC NVARCHAR(13),
    Eposta NVARCHAR(60),
    VeliCepiki NVARCHAR(50),
    Eposta2 NVARCHAR(60),
    AnneMeslek NVARCHAR(40),
    BabaMeslek NVARCHAR(40),
    VeliAdi NVARCHAR(40),
    Yakinlik NVARCHAR(20),
    VeliTC NVARCHAR(13)
);

CREATE TABLE MuhOgretmenUcretleri (
    OgretmenNo NVARCHAR(15),
    KurumaGelen NVARCHAR(15),
    OgretmeneVerilecek NVARCHAR(15),
    GRPKurumaGelen NVARCHAR(15),
    GRPOgretmeneVerilecek NVARCHAR(15)
);

CREATE TABLE MuhMakbuzTakip (
    Ogretmen INT,
    Ogrenci INT
);

CREATE TABLE MuhOgrenciOdeme (
    OgrenciNo NVARCHAR(15),
    OdemeTarihi DATETIME,
    OdemeTutari NVARCHAR(15),
    MakbuzNo INT,
    OdemeyiYapan NVARCHAR(45),
    OdemeyiAlan NVARCHAR(45),
    Notu NVARCHAR(55),
    PesinKart NVARCHAR(11),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    Sinifi NVARCHAR(15)
);

CREATE TABLE MuhOgretmenOdeme (
    OgretmenNo NVARCHAR(15),
    OdemeTarihi DATETIME,
    OdemeTutari NVARCHAR(15),
    MakbuzNo INT,
    OdemeyiYapan NVARCHAR(45),
    OdemeyiAlan NVARCHAR(45),
    Notu NVARCHAR(55)
);

CREATE TABLE OgretmenTel (
    Kod NVARCHAR(15),
    Telno NVARCHAR(13),
    AdiSoyadi NVARCHAR(45)
);

CREATE TABLE DanismanRapor (
    OgrenciNumara NVARCHAR(15),
    OgrenciAdi NVARCHAR(20),
    OgrenciSoyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    OgretmenNumara NVARCHAR(15),
    OgretmenAdi NVARCHAR(20),
    OgretmenSoyadi NVARCHAR(25),
    Bransi NVARCHAR(25),
    KonuDusunce NVARCHAR(800),
    Odev NVARCHAR(800),
    BaslangicSaat NVARCHAR(5),
    BitisSaat NVARCHAR(5),
    Tarihi DATETIME
);

CREATE TABLE DersKapatmaOgr (
    OgrNomuz NVARCHAR(15),
    n1n NVARCHAR(1),
    n2n NVARCHAR(1),
    n3n NVARCHAR(1),
    n4n NVARCHAR(1),
    n5n NVARCHAR(1),
    n6n NVARCHAR(1),
    n7n NVARCHAR(1),
    n8n NVARCHAR(1),
    n9n NVARCHAR(1),
    n10n NVARCHAR(1),
    n11n NVARCHAR(1),
    n12n NVARCHAR(1),
    n13n NVARCHAR(1),
    n14n NVARCHAR(1),
    n15n NVARCHAR(1),
    n16n NVARCHAR(1),
    n17n NVARCHAR(1),
    n18n NVARCHAR(1),
    n19n NVARCHAR(1),
    n20n NVARCHAR(1),
    n21n NVARCHAR(1),
    n22n NVARCHAR(1),
    n23n NVARCHAR(1),
    n24n NVARCHAR(1),
    n25n NVARCHAR(1),
    n26n NVARCHAR(1),
    n27n NVARCHAR(1),
    n28n NVARCHAR(1),
    n29n NVARCHAR(1),
    n30n NVARCHAR(1),
    n31n NVARCHAR(1),
    n32n NVARCHAR(1),
    n33n NVARCHAR(1),
    n34n NVARCHAR(1),
    n35n NVARCHAR(1),
    n36n NVARCHAR(1),
    n37n NVARCHAR(1),
    n38n NVARCHAR(1),
    n39n NVARCHAR(1),
    n40n NVARCHAR(1),
    n41n NVARCHAR(1),
    n42n NVARCHAR(1),
    n43n NVARCHAR(1),
    n44n NVARCHAR(1),
    n45n NVARCHAR(1),
    n46n NVARCHAR(1),
    n47n NVARCHAR(1),
    n48n NVARCHAR(1),
    n49n NVARCHAR(1),
    n50n NVARCHAR(1),
    n51n NVARCHAR(1),
    n52n NVARCHAR(1),
    n53n NVARCHAR(1),
    n54n NVARCHAR(1),
    n55n NVARCHAR(1),
    n56n NVARCHAR(1),
    n57n NVARCHAR(1),
    n58n NVARCHAR(1),
    n59n NVARCHAR(1),
    n60n NVARCHAR(1),
    n61n NVARCHAR(1),
    n62n NVARCHAR(1),
    n63n NVARCHAR(1),
    n64n NVARCHAR(1),
    n65n NVARCHAR(1),
    n66n NVARCHAR(1),
    n67n NVARCHAR(1),
    n68n NVARCHAR(1),
    n69n NVARCHAR(1),
    n70n NVARCHAR(1),
    n71n NVARCHAR(1),
    n72n NVARCHAR(1),
    n73n NVARCHAR(1),
    n74n NVARCHAR(1),
    n75n NVARCHAR(1),
    n76n NVARCHAR(1),
    n77n NVARCHAR(1),
    n78n NVARCHAR(1),
    n79n NVARCHAR(1),
    n80n NVARCHAR(1),
    n81n NVARCHAR(1),
    n82n NVARCHAR(1),
    n83n NVARCHAR(1),
    n84n NVARCHAR(1),
    n85n NVARCHAR(1),
    n86n NVARCHAR(1),
    n87n NVARCHAR(1),
    n88n NVARCHAR(1),
    n89n NVARCHAR(1),
    n90n NVARCHAR(1),
    n91n NVARCHAR(1),
    n92n NVARCHAR(1),
    n93n NVARCHAR(1),
    n94n NVARCHAR(1),
    n95n NVARCHAR(1),
    n96n NVARCHAR(1),
    n97n NVARCHAR(1),
    n98n NVARCHAR(1),
    n99n NVARCHAR(1),
    n100n NVARCHAR(1),
    n101n NVARCHAR(1),
    n102n NVARCHAR(1),
    n103n NVARCHAR(1),
    n104n NVARCHAR(1),
    n105n NVARCHAR(1),
    n106n NVARCHAR(1),
    n107n NVARCHAR(1),
    n108n NVARCHAR(1),
    n109n NVARCHAR(1),
    n110n NVARCHAR(1),
    n111n NVARCHAR(1),
    n112n NVARCHAR(1),
    n113n NVARCHAR(1),
    n114n NVARCHAR(1),
    n115n NVARCHAR(1),
    n116n NVARCHAR(1),
    n117n NVARCHAR(1),
    n118n NVARCHAR(1),
    n119n NVARCHAR(1),
    n120n NVARCHAR(1),
    n121n NVARCHAR(1),
    n122n NVARCHAR(1),
    n123n NVARCHAR(1),
    n124n NVARCHAR(1),
    n125n NVARCHAR(1),
    n126n NVARCHAR(1),
    n127n NVARCHAR(1),
    n128n NVARCHAR(1),
    n129n NVARCHAR(1),
    n130n NVARCHAR(1),
    n131n NVARCHAR(1),
    n132n NVARCHAR(1),
    n133n NVARCHAR(1),
    n134n NVARCHAR(1),
    n135n NVARCHAR(1),
    n136n NVARCHAR(1),
    n137n NVARCHAR(1),
    n138n NVARCHAR(1),
    n139n NVARCHAR(1),
    n140n NVARCHAR(1)
);

CREATE TABLE Notlar (
    Tur NVARCHAR(15),
    Numarasi NVARCHAR(15),
    Tarih DATETIME,
    SiraNo INT,
    Notu NVARCHAR(255),
    Ekbilgi NVARCHAR(100)
);

CREATE TABLE TaksitKalanBorclar (
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    ToplamBorc NVARCHAR(15),
    ToplamOdeme NVARCHAR(15),
    KalanBorc NVARCHAR(15),
    PlanAdi NVARCHAR(40)
);

CREATE TABLE TaksitOdemeleri (
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    OdemeTarihi DATETIME,
    OdemeTutari NVARCHAR(15),
    MakbuzNo INT,
    OdemeyiYapan NVARCHAR(45),
    OdemeyiAlan NVARCHAR(45),
    Aciklama NVARCHAR(55),
    PlanAdi NVARCHAR(40),
    PesinKart NVARCHAR(11)
);

CREATE TABLE TaksitPlanlari (
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    VadeTarihi DATETIME,
    VadeTutari NVARCHAR(15),
    ToplamTutar NVARCHAR(15),
    Aciklama NVARCHAR(100),
    PlanAdi NVARCHAR(40)
);

CREATE TABLE DigerGelirler (
    GelirTarihi DATETIME,
    GelirTutari NVARCHAR(15),
    Aciklama NVARCHAR(100),
    PesinKart NVARCHAR(11),
    GelirTuru NVARCHAR(30),
    KayitKodu NVARCHAR(50)
);

CREATE TABLE IslemGecmisiOgrenci (
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    IslemTuru NVARCHAR(35),
    IslemTarihi DATETIME,
    IslemSaati NVARCHAR(15),
    Aciklama NVARCHAR(400),
    Kullanici NVARCHAR(30)
);

CREATE TABLE IslemGecmisiOgretmen (
    OgretmenNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(20),
    IslemTuru NVARCHAR(35),
    IslemTarihi DATETIME,
    IslemSaati NVARCHAR(15),
    Aciklama NVARCHAR(400),
    Kullanici NVARCHAR(30)
);

CREATE TABLE GrupAtama (
    OgrenciNo NVARCHAR(15),
    OgrenciAdi NVARCHAR(20),
    OgrenciSoyadi NVARCHAR(25),
    GrupAdi NVARCHAR(30),
    GrupKodu NVARCHAR(27)
);

CREATE TABLE GrupDers (
    DersKodu NVARCHAR(27),
    Tarih DATETIME,
    Saat NVARCHAR(10),
    DersNo INT,
    DersAdi NVARCHAR(25),
    OgrenciNo NVARCHAR(15),
    OgrenciAdi NVARCHAR(20),
    OgrenciSoyadi NVARCHAR(25),
    OgretmenNo NVARCHAR(15),
    OgretmenAdi NVARCHAR(20),
    OgretmenSoyadi NVARCHAR(20),
    GrupAdi NVARCHAR(30),
    GrupKodu NVARCHAR(27),
    Konu NVARCHAR(30),
    Yoklama NVARCHAR(7)
);

CREATE TABLE GrupDersOgretmen (
    DersKodu NVARCHAR(27),
    Tarih DATETIME,
    Saat NVARCHAR(10),
    DersNo INT,
    DersAdi NVARCHAR(25),
    GrupAdi NVARCHAR(30),
    GrupKodu NVARCHAR(27),
    Alacagi NVARCHAR(15),
    OgretmenKodu NVARCHAR(15),
    OgretmenAd NVARCHAR(20),
    OgretmenSoyad NVARCHAR(20),
    Konu NVARCHAR(30)
);

CREATE TABLE Gruplar (
    GrupAdi NVARCHAR(30),
    GrupKodu NVARCHAR(27)
);

CREATE TABLE GrupBirebirGeciciDers (
    Tarih DATETIME,
    DersSaati NVARCHAR(10),
    DersinAdi NVARCHAR(25),
    Konu NVARCHAR(75),
    OgretmenAdi NVARCHAR(25),
    OgretmenSoyadi NVARCHAR(25),
    Yoklama NVARCHAR(7),
    OgrenciAdi NVARCHAR(25),
    OgrenciSoyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    Derslik NVARCHAR(20),
    YedekSutun NVARCHAR(35)
);

CREATE TABLE GrupGecici (
    Tarih DATETIME,
    DersSaati NVARCHAR(10),
    DersinAdi NVARCHAR(25),
    Konu NVARCHAR(75),
    OgretmenAdi NVARCHAR(25),
    OgretmenSoyadi NVARCHAR(25),
    Yoklama NVARCHAR(7),
    OgrenciAdi NVARCHAR(25),
    OgrenciSoyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    Derslik NVARCHAR(20),
    YedekSutun NVARCHAR(35)
);

CREATE TABLE DigerGiderler (
    KayitKodu NVARCHAR(50),
    GiderTuru NVARCHAR(30),
    Aciklamasi NVARCHAR(30),
    GiderTarihi DATETIME,
    Tutari NVARCHAR(15)
);

CREATE TABLE GrupDersOgrenci (
    DersKodu NVARCHAR(27),
    Tarih DATETIME,
    Saat NVARCHAR(10),
    DersNo INT,
    DersAdi NVARCHAR(25),
    GrupAdi NVARCHAR(30),
    GrupKodu NVARCHAR(27),
    Borcu NVARCHAR(15),
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    Konu NVARCHAR(30),
    OgretmenNo NVARCHAR(15),
    OgretmenAd NVARCHAR(20),
    OgretmenSoyad NVARCHAR(20),
    Yoklama NVARCHAR(7)
);

CREATE TABLE EOzel (
    ogrno NVARCHAR(20),
    dogumyeri NVARCHAR(50),
    babatelefon NVARCHAR(13),
    annetelefon NVARCHAR(13),
    okulno NVARCHAR(13),
    kursveetkinlik NVARCHAR(120),
    sistemgiristarihi NVARCHAR(20),
    sistembitistarihi NVARCHAR(20),
    ayrilistarihi NVARCHAR(20),
    yemekucreti NVARCHAR(25),
    servisucreti NVARCHAR(25),
    kitapucreti NVARCHAR(25),
    aylikodemetutari NVARCHAR(25)
);

-- A fresh install's rows.
-- Saatler: the lesson hours are only ever updated (SaatGuncelle ... WHERE Gun = 'hi' / 'hs'), and the forms read row 0
-- (weekdays, "hi") and row 1 (weekends, "hs") before anyone can set them. Three hours is the least the hours
-- screen saves; the hour texts are empty until they are set there.
INSERT INTO Saatler (DersSayisi, Ders1, Ders2, Ders3, Ders4, Ders5, Ders6, Ders7, Ders8, Ders9, Ders10, Ders11, Ders12, Ders13, Ders14, Ders15, Ders16, Ders17, Ders18, Ders19, Ders20, Gun)
VALUES (3, '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', 'hi');
INSERT INTO Saatler (DersSayisi, Ders1, Ders2, Ders3, Ders4, Ders5, Ders6, Ders7, Ders8, Ders9, Ders10, Ders11, Ders12, Ders13, Ders14, Ders15, Ders16, Ders17, Ders18, Ders19, Ders20, Gun)
VALUES (3, '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', 'hs');

-- MuhMakbuzTakip: the last receipt numbers given to teachers and students. The payment screens read row 0 and
-- give the next receipt the stored number plus one, then store it (MakbuzNoGuncelle); no receipt given yet.
INSERT INTO MuhMakbuzTakip (Ogretmen, Ogrenci) VALUES (0, 0);
