-- Sample data of the head office's stand-in server (stubs/ftpserver), in the schema of src/schema.sql.
-- Data.dbsz is the zip of URUN.dbs, cari.dbs, ozkod.dbs, user.dbs (each a SQLite file made from the
-- parts of this file marked for it), Fyt.rst and ETK_15.12.2026_1.bar.
-- URUN.dbs
INSERT INTO URUN VALUES ('U001', 'Süt 1 L', '8690504000011', 'ADET', 1, 'GIDA', 'SUT', '', '', '1', '', '052', '10.12.2026');
INSERT INTO URUN VALUES ('U002', 'Ekmek 350 g', '8690504000028', 'ADET', 1, 'GIDA', 'FIRIN', '', '', '1', '', '052', '01.12.2026');
INSERT INTO URUN VALUES ('U003', 'Çay 500 g', '8690504000035', 'ADET', 20, 'GIDA', 'ICECEK', '', '', '2', '', '052', '14.12.2026');
INSERT INTO URUN VALUES ('U004', 'Kahve 100 g', '4006040000040', 'ADET', 20, 'GIDA', 'ICECEK', '', '', '2', '', '004', '14.12.2026');
INSERT INTO URUN VALUES ('U005', 'Pirinç', '2000000000053', 'KG', 10, 'GIDA', 'BAKLIYAT', '', '', '3', '', '020', '01.11.2026');
INSERT INTO FIYAT VALUES ('U001', '1', 25.5), ('U001', '2', 22);
INSERT INTO FIYAT VALUES ('U002', '1', 10), ('U002', '2', 8.5);
INSERT INTO FIYAT VALUES ('U003', '1', 120), ('U003', '2', 105);
INSERT INTO FIYAT VALUES ('U004', '1', 89.9), ('U004', '2', 80);
INSERT INTO FIYAT VALUES ('U005', '1', 60), ('U005', '2', 55);
-- cari.dbs
INSERT INTO CARI VALUES ('C001', 'Örnek Gıda Ltd. Şti.', 'Ayşe Yılmaz', 'Atatürk Cad. No 1', 'İzmir', 'Konak', '1234567890', '0232 000 00 00', 'info@ornek.example', '0');
-- ozkod.dbs
INSERT INTO OZKOD VALUES ('GRUP', 'GIDA', 'Gıda'), ('OZKOD1', 'SUT', 'Süt Ürünleri'), ('OZKOD1', 'FIRIN', 'Fırın'), ('OZKOD1', 'ICECEK', 'İçecek'), ('OZKOD1', 'BAKLIYAT', 'Bakliyat');
-- user.dbs
INSERT INTO USERS VALUES ('KASIYER', '1234'), ('YONETICI', '4321');
