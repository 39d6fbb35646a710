-- BRILALIN database schema (SQLite, read through the DAO stand-in).
-- The start command creates BRILALIN.mde from this file when the database is missing.
CREATE TABLE Users (ID INTEGER PRIMARY KEY AUTOINCREMENT, Ad TEXT, Parola TEXT);
CREATE TABLE Musteriler (MusteriID INTEGER PRIMARY KEY AUTOINCREMENT, AdSoyad TEXT, Telefon TEXT, Adres TEXT);
CREATE TABLE UKategoriler (KatID INTEGER PRIMARY KEY AUTOINCREMENT, Adi TEXT);
CREATE TABLE Urunler (UrunBarkod TEXT PRIMARY KEY, UrunKatID INTEGER, UrunAd TEXT, UrunSayi INTEGER, UrunBirimFiyat CURRENCY, GelisFiyati CURRENCY);
CREATE TABLE Satislar (SatisID INTEGER PRIMARY KEY AUTOINCREMENT, UserID INTEGER, SatisTarihi DATETIME, SatisSaati TEXT, Kime INTEGER, AlinanUcret CURRENCY, SatisKari CURRENCY);
CREATE TABLE SatUrunler (ID INTEGER PRIMARY KEY AUTOINCREMENT, SatisID INTEGER, UrunBarkod TEXT, UrunMiktar INTEGER, BirimFiyat CURRENCY, GelisFiyati CURRENCY);

-- The saved query that the receipt (frmAdisyon) reads.
CREATE VIEW SatisDetay AS
SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, SatUrunler.UrunBarkod, Urunler.UrunAd, SatUrunler.UrunMiktar, SatUrunler.BirimFiyat, SatUrunler.UrunMiktar*SatUrunler.BirimFiyat AS Toplam, Satislar.AlinanUcret
FROM ((Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID) INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN Urunler ON SatUrunler.UrunBarkod = Urunler.UrunBarkod;

-- The administrator (ID 1, password mspadmin as Menu_Hiddens_ResetAdminPwd_Click writes it) and the default category.
INSERT INTO Users (ID, Ad, Parola) VALUES (1, 'Yönetici', '8a5a2705e72c1653726dd0e3e5911cfb');
INSERT INTO UKategoriler (Adi) VALUES ('Kategorisiz');
