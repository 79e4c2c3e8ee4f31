-- Database1.sdf: transaction histories, deleted students and teachers, SMS records, remembered fees and side
-- branches. A fresh install holds no rows here.

CREATE TABLE IslemGecmisiOgrenciYeni (
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    IslemTuru NVARCHAR(35),
    IslemTarihi DATETIME,
    IslemSaati NVARCHAR(15),
    Aciklama NVARCHAR(400),
    Kullanici NVARCHAR(30)
);

CREATE TABLE IslemGecmisiOgretmenYeni (
    OgretmenNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(20),
    IslemTuru NVARCHAR(35),
    IslemTarihi DATETIME,
    IslemSaati NVARCHAR(15),
    Aciklama NVARCHAR(400),
    Kullanici NVARCHAR(30)
);

CREATE TABLE SilinenOgrenciler (
    OgrenciNo NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(25),
    Sinifi NVARCHAR(15),
    SilinmeTarihi DATETIME,
    DersHakki INT,
    CezaBaslangic DATETIME,
    CezaBitis DATETIME,
    AldigiDers INT,
    IleriTarihDersSiniri INT,
    TaksitPlaniVarmi NVARCHAR(1),
    KayitTarihi DATETIME,
    GrupHakki INT,
    SilinmeNedeni NVARCHAR(400)
);

CREATE TABLE SilinenOgretmenler (
    OgretmenKodu NVARCHAR(15),
    Adi NVARCHAR(20),
    Soyadi NVARCHAR(20),
    Bransi NVARCHAR(25),
    SilinmeTarihi DATETIME,
    VerdigiDers INT
);

CREATE TABLE Sms_Gecmisi (
    ID_No NVARCHAR(30),
    Tarih DATETIME,
    Saat NVARCHAR(10),
    Hedef_Kitle NVARCHAR(50),
    Mesaj_ID NVARCHAR(400),
    Mesaj_Adet INT
);

CREATE TABLE Sms_Gonderen_Adlari (
    gonderen_adi NVARCHAR(50)
);

CREATE TABLE UcretHatirlaBirebir (
    OgrenciNo NVARCHAR(15),
    OgretmenNo NVARCHAR(15),
    OgrenciUcreti NVARCHAR(20),
    OgretmenUcreti NVARCHAR(20)
);

CREATE TABLE UcretHatirlaGrup (
    OgrenciNo NVARCHAR(15),
    OgretmenNo NVARCHAR(15),
    Ucret NVARCHAR(20),
    DersAdi NVARCHAR(50)
);

CREATE TABLE UcretHatirlaGrupOgretmen (
    GrupKodu NVARCHAR(15),
    OgretmenNo NVARCHAR(15),
    Ucret NVARCHAR(20),
    DersAdi NVARCHAR(50)
);

CREATE TABLE YanBranslar (
    OgretmenNo NVARCHAR(15),
    YanBransi NVARCHAR(25)
);
