-- Database2.sdf: the centre's settings and lists (archive years, settings read by position, branches, classrooms,
-- student classes, topics, trial state, users and their rights, class lesson plans, other income and expense types,
-- contract texts). A fresh install holds the rows below: the settings the first start reads and the Yonetici user.
-- Types as the SQL Server Compact stand-in stores them: NVARCHAR and NTEXT text, INT.

CREATE TABLE Arsiv (
    ArsivAdi NVARCHAR(40)
);

CREATE TABLE Bilgiler (
    BilgiKodu INT,
    Bilgi NVARCHAR(100)
);

CREATE TABLE Branslar (
    BransAdi NVARCHAR(25)
);

CREATE TABLE Derslikler (
    Derslikler NVARCHAR(20)
);

CREATE TABLE OgrenciSiniflari (
    OgrenciSinif NVARCHAR(15)
);

CREATE TABLE Konular (
    Konu NVARCHAR(70),
    KisaForm NVARCHAR(40)
);

CREATE TABLE BilgiSon (
    BilgiKodu INT,
    Bilgi NVARCHAR(100)
);

CREATE TABLE Kullanicilar (
    KullaniciAdi NVARCHAR(30),
    Sifresi NVARCHAR(30)
);

CREATE TABLE Yetkiler (
    KullaniciAdi NVARCHAR(30),
    YetkiKodu INT
);

CREATE TABLE DersKapatmaSinif (
    PlanAdi NVARCHAR(25),
    s1s NVARCHAR(1),
    s2s NVARCHAR(1),
    s3s NVARCHAR(1),
    s4s NVARCHAR(1),
    s5s NVARCHAR(1),
    s6s NVARCHAR(1),
    s7s NVARCHAR(1),
    s8s NVARCHAR(1),
    s9s NVARCHAR(1),
    s10s NVARCHAR(1),
    s11s NVARCHAR(1),
    s12s NVARCHAR(1),
    s13s NVARCHAR(1),
    s14s NVARCHAR(1),
    s15s NVARCHAR(1),
    s16s NVARCHAR(1),
    s17s NVARCHAR(1),
    s18s NVARCHAR(1),
    s19s NVARCHAR(1),
    s20s NVARCHAR(1),
    s21s NVARCHAR(1),
    s22s NVARCHAR(1),
    s23s NVARCHAR(1),
    s24s NVARCHAR(1),
    s25s NVARCHAR(1),
    s26s NVARCHAR(1),
    s27s NVARCHAR(1),
    s28s NVARCHAR(1),
    s29s NVARCHAR(1),
    s30s NVARCHAR(1),
    s31s NVARCHAR(1),
    s32s NVARCHAR(1),
    s33s NVARCHAR(1),
    s34s NVARCHAR(1),
    s35s NVARCHAR(1),
    s36s NVARCHAR(1),
    s37s NVARCHAR(1),
    s38s NVARCHAR(1),
    s39s NVARCHAR(1),
    s40s NVARCHAR(1),
    s41s NVARCHAR(1),
    s42s NVARCHAR(1),
    s43s NVARCHAR(1),
    s44s NVARCHAR(1),
    s45s NVARCHAR(1),
    s46s NVARCHAR(1),
    s47s NVARCHAR(1),
    s48s NVARCHAR(1),
    s49s NVARCHAR(1),
    s50s NVARCHAR(1),
    s51s NVARCHAR(1),
    s52s NVARCHAR(1),
    s53s NVARCHAR(1),
    s54s NVARCHAR(1),
    s55s NVARCHAR(1),
    s56s NVARCHAR(1),
    s57s NVARCHAR(1),
    s58s NVARCHAR(1),
    s59s NVARCHAR(1),
    s60s NVARCHAR(1),
    s61s NVARCHAR(1),
    s62s NVARCHAR(1),
    s63s NVARCHAR(1),
    s64s NVARCHAR(1),
    s65s NVARCHAR(1),
    s66s NVARCHAR(1),
    s67s NVARCHAR(1),
    s68s NVARCHAR(1),
    s69s NVARCHAR(1),
    s70s NVARCHAR(1),
    s71s NVARCHAR(1),
    s72s NVARCHAR(1),
    s73s NVARCHAR(1),
    s74s NVARCHAR(1),
    s75s NVARCHAR(1),
    s76s NVARCHAR(1),
    s77s NVARCHAR(1),
    s78s NVARCHAR(1),
    s79s NVARCHAR(1),
    s80s NVARCHAR(1),
    s81s NVARCHAR(1),
    s82s NVARCHAR(1),
    s83s NVARCHAR(1),
    s84s NVARCHAR(1),
    s85s NVARCHAR(1),
    s86s NVARCHAR(1),
    s87s NVARCHAR(1),
    s88s NVARCHAR(1),
    s89s NVARCHAR(1),
    s90s NVARCHAR(1),
    s91s NVARCHAR(1),
    s92s NVARCHAR(1),
    s93s NVARCHAR(1),
    s94s NVARCHAR(1),
    s95s NVARCHAR(1),
    s96s NVARCHAR(1),
    s97s NVARCHAR(1),
    s98s NVARCHAR(1),
    s99s NVARCHAR(1),
    s100s NVARCHAR(1),
    s101s NVARCHAR(1),
    s102s NVARCHAR(1),
    s103s NVARCHAR(1),
    s104s NVARCHAR(1),
    s105s NVARCHAR(1),
    s106s NVARCHAR(1),
    s107s NVARCHAR(1),
    s108s NVARCHAR(1),
    s109s NVARCHAR(1),
    s110s NVARCHAR(1),
    s111s NVARCHAR(1),
    s112s NVARCHAR(1),
    s113s NVARCHAR(1),
    s114s NVARCHAR(1),
    s115s NVARCHAR(1),
    s116s NVARCHAR(1),
    s117s NVARCHAR(1),
    s118s NVARCHAR(1),
    s119s NVARCHAR(1),
    s120s NVARCHAR(1),
    s121s NVARCHAR(1),
    s122s NVARCHAR(1),
    s123s NVARCHAR(1),
    s124s NVARCHAR(1),
    s125s NVARCHAR(1),
    s126s NVARCHAR(1),
    s127s NVARCHAR(1),
    s128s NVARCHAR(1),
    s129s NVARCHAR(1),
    s130s NVARCHAR(1),
    s131s NVARCHAR(1),
    s132s NVARCHAR(1),
    s133s NVARCHAR(1),
    s134s NVARCHAR(1),
    s135s NVARCHAR(1),
    s136s NVARCHAR(1),
    s137s NVARCHAR(1),
    s138s NVARCHAR(1),
    s139s NVARCHAR(1),
    s140s NVARCHAR(1)
);

CREATE TABLE DigerGelirTurleri (
    DigerGelir NVARCHAR(30)
);

CREATE TABLE DigerGiderTurleri (
    DigerGider NVARCHAR(30)
);

CREATE TABLE Sozlesmeler (
    Metin_Kodu NVARCHAR(50),
    Metin_Adi NVARCHAR(100),
    Icerik NTEXT
);

-- Bilgiler is read by position (Fill orders it by BilgiKodu; grid row n is BilgiKodu n + 1):
--   1, 2   the centre's name, in two parts (headers of lists and printouts)
--   3      not read
--   4, 5   width and height of the logo on the main menu and on printouts (the main menu's logo box, 260 x 162)
--   6      school year; "Girilmemistirilkyukleme" sends the first start to the school-year page (Form31)
--   7      administrator password's digest (Form28.SifreOzeti); "Girilmemistirilkyukleme" sends the first start to the password page (Form30)
--   8      accounting mode Muh1/Muh2; "Girilmemistirilkyukleme" sends the first start to the accounting page (Form72)
--   9, 10  SMS account user name and password; "kadiilkgiris"/"sifreilkgiris" mean none entered yet (Form74)
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (1, '');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (2, '');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (3, '');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (4, '260');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (5, '162');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (6, 'Girilmemistirilkyukleme');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (7, 'Girilmemistirilkyukleme');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (8, 'Girilmemistirilkyukleme');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (9, 'kadiilkgiris');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (10, 'sifreilkgiris');

-- BilgiSon: the trial check (Form32, and Form5 before lesson entry) reads row 2 only to see that the database
-- opens, and row 3: "E" once the program has started on this computer. A fresh install has not started yet, so
-- the first start sets up its own trial period and writes "E".
INSERT INTO BilgiSon (BilgiKodu, Bilgi) VALUES (2, NULL);
INSERT INTO BilgiSon (BilgiKodu, Bilgi) VALUES (3, 'H');

-- The log-in lists Yonetici always; its password is kept here and in Bilgiler row 7, and the first start's
-- password page replaces both with the password's digest.
INSERT INTO Kullanicilar (KullaniciAdi, Sifresi) VALUES ('Yonetici', 'Girilmemistirilkyukleme');

-- The sample contract text that comes with the program (code "ornekmetin", which can be neither changed nor
-- deleted); the student form fills in the bracketed fields.
INSERT INTO Sozlesmeler (Metin_Kodu, Metin_Adi, Icerik) VALUES ('ornekmetin', 'Ornek Sozlesme Metni', '{\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs20 [KurumAdiniz]\par\par KAYIT SOZLESMESI\par\par Ogrenci: [OgrAd] ([OgrTC]), Sinifi: [SinifAd], Okulu: [OkulAd], Cep: [OgrCep]\par Veli: [VeliAd] ([VeliTC]), Yakinligi: [Yakinlik], Cep: [VeliCep]\par Anne: [AnneAd] ([AnneTC])\par Baba: [BabaAd] ([BabaTC])\par}');
