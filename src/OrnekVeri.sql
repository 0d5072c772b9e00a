-- Example data: the users of the master database. KULFLAG '1' users are the ones that can be granted
-- dashboards; ADMIN is the user that App.config logs in with.
USE MERKEZ
GO
INSERT INTO TKULDETAY (KULKOD, KULADI, KULDEPARTMAN, KULFLAG, KULYETKIKOD) VALUES ('ADMIN', 'Sistem Yöneticisi', 'Bilgi İşlem', '1', 'Y01');
INSERT INTO TKULDETAY (KULKOD, KULADI, KULDEPARTMAN, KULFLAG, KULYETKIKOD) VALUES ('AYSE', 'Ayşe Yılmaz', 'Satış', '1', 'Y02');
INSERT INTO TKULDETAY (KULKOD, KULADI, KULDEPARTMAN, KULFLAG, KULYETKIKOD) VALUES ('MEHMET', 'Mehmet Demir', 'Muhasebe', '1', 'Y02');
INSERT INTO TKULDETAY (KULKOD, KULADI, KULDEPARTMAN, KULFLAG, KULYETKIKOD) VALUES ('ESKI', 'Eski Personel', 'Satış', '0', 'Y02')
GO
