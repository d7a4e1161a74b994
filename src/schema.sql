-- The data files that the head office sends in Data.dbsz and the till keeps in Data\.
-- Each .dbs file is a SQLite database; these are their tables, with the columns the program reads.

-- Data\URUN.dbs: the products and their price lists.
CREATE TABLE URUN (
  KOD TEXT PRIMARY KEY,        -- stock code
  ACIKLAMA TEXT,               -- name
  BARKOD TEXT,                 -- barcode
  BIRIM TEXT,                  -- unit (ADET, KG ...)
  KDV REAL,                    -- VAT rate, percent
  GRUP TEXT,                   -- product group
  OZKOD1 TEXT, OZKOD2 TEXT, OZKOD3 TEXT, OZKOD4 TEXT, OZKOD5 TEXT,  -- special codes (OZKOD4: department 0..20)
  MENSEI TEXT,                 -- origin code ("052" domestic)
  FIYATDEGISTIRMETARIHI TEXT   -- date the price last changed, dd.MM.yyyy
);
CREATE TABLE FIYAT (
  KOD TEXT,                    -- stock code
  FIYATNO TEXT,                -- price list number, named per store by Fyt.rst ([Fiyat] Parakende<mgzno>, Toptan<mgzno>)
  FIYAT REAL                   -- price with VAT
);

-- Data\cari.dbs: the customers.
CREATE TABLE CARI (KOD TEXT PRIMARY KEY, UNVAN TEXT, YETKILI TEXT, ADRES TEXT, IL TEXT, VD TEXT, VNO TEXT, TEL TEXT, EMAIL TEXT, EFAT TEXT);

-- Data\ozkod.dbs: the values of the product filters (TIP: GRUP, OZKOD1 .. OZKOD5).
CREATE TABLE OZKOD (TIP TEXT, KOD TEXT, ACIKLAMA TEXT);

-- Data\user.dbs: the cashiers who may log in.
CREATE TABLE USERS (KULLANICI TEXT PRIMARY KEY, SIFRE TEXT);

-- Data\*.bar (label files, plain text, named ETK_dd.MM.yyyy_n.bar): one stock code a line, the
-- products whose price changed.
