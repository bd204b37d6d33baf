-- The program's database (TS 825 tables and the program's own records). The build turns this
-- file into DB/solrarex.use with sqlite3. Column order matters: several readers take rows by
-- position (SELECT * in VeriTabaniGuncelle, ItemArray copies of Malzemeler).

-- Climate regions and places
CREATE TABLE Iller (IlID INTEGER PRIMARY KEY, Il TEXT);
INSERT INTO Iller VALUES (1,'Antalya'),(2,'İzmir'),(3,'İstanbul'),(4,'Bursa'),(5,'Ankara'),(6,'Konya'),(7,'Erzurum'),(8,'Kars');

CREATE TABLE Ilceler (IlceID INTEGER PRIMARY KEY, IlID INTEGER, IlceAdi TEXT, Bolge INTEGER);
INSERT INTO Ilceler VALUES (1,1,'Muratpaşa',1),(2,1,'Alanya',1),(3,2,'Konak',1),(4,2,'Bornova',1),
(5,3,'Kadıköy',2),(6,3,'Beşiktaş',2),(7,4,'Osmangazi',2),(8,4,'Nilüfer',2),
(9,5,'Çankaya',3),(10,5,'Keçiören',3),(11,6,'Selçuklu',3),(12,6,'Meram',3),
(13,7,'Yakutiye',4),(14,7,'Palandöken',4),(15,8,'Merkez',4),(16,8,'Sarıkamış',4);

-- Monthly relative humidity (%) per district
CREATE TABLE AylikNemOranlari (ID INTEGER PRIMARY KEY, IlID INTEGER, IlceID INTEGER, Ocak DOUBLE, Subat DOUBLE, Mart DOUBLE, Nisan DOUBLE, Mayis DOUBLE, Haziran DOUBLE, Temmuz DOUBLE, Agustos DOUBLE, Eylul DOUBLE, Ekim DOUBLE, Kasim DOUBLE, Aralik DOUBLE);
INSERT INTO AylikNemOranlari VALUES
(1,1,1,63,62,63,63,62,58,56,58,57,58,63,66),(2,1,2,63,62,63,63,62,58,56,58,57,58,63,66),
(3,2,3,68,66,63,62,58,51,48,50,54,61,67,70),(4,2,4,68,66,63,62,58,51,48,50,54,61,67,70),
(5,3,5,77,75,73,72,72,71,72,72,74,76,78,78),(6,3,6,77,75,73,72,72,71,72,72,74,76,78,78),
(7,4,7,76,73,70,68,66,62,59,61,64,69,74,77),(8,4,8,76,73,70,68,66,62,59,61,64,69,74,77),
(9,5,9,76,72,65,59,57,52,45,44,49,59,70,77),(10,5,10,76,72,65,59,57,52,45,44,49,59,70,77),
(11,6,11,77,73,63,58,56,49,42,42,46,58,70,78),(12,6,12,77,73,63,58,56,49,42,42,46,58,70,78),
(13,7,13,78,78,77,69,64,58,52,48,51,63,73,78),(14,7,14,78,78,77,69,64,58,52,48,51,63,73,78),
(15,8,15,79,79,78,71,67,65,62,59,61,68,76,80),(16,8,16,79,79,78,71,67,65,62,59,61,68,76,80);

-- Recommended U values (W/m²K) per region; BolgeID 5-8 are the same regions with the values
-- 25 % lower (special case 2 of the annual heating energy limits).
CREATE TABLE BolgeUDegeri (BolgeID INTEGER PRIMARY KEY, Ud DOUBLE, Up DOUBLE, UTavan DOUBLE, UTaban DOUBLE);
INSERT INTO BolgeUDegeri VALUES (1,0.70,2.4,0.45,0.70),(2,0.60,2.4,0.40,0.60),(3,0.50,2.4,0.30,0.45),(4,0.40,2.4,0.25,0.40),
(5,0.525,2.1,0.3375,0.525),(6,0.45,2.1,0.30,0.45),(7,0.375,2.1,0.225,0.3375),(8,0.30,2.1,0.1875,0.30);

-- Monthly mean outdoor temperatures (°C) per region
CREATE TABLE OrtDisSicakliklar (ID INTEGER PRIMARY KEY, Ay TEXT, Bolge1 DOUBLE, Bolge2 DOUBLE, Bolge3 DOUBLE, Bolge4 DOUBLE);
INSERT INTO OrtDisSicakliklar VALUES (1,'Ocak',10.8,5.2,-0.3,-5.4),(2,'Şubat',11.4,5.7,0.1,-5.0),(3,'Mart',13.1,8.3,4.2,-0.4),
(4,'Nisan',16.2,12.6,9.5,6.2),(5,'Mayıs',20.0,17.3,14.0,11.0),(6,'Haziran',24.4,21.9,18.1,15.1),(7,'Temmuz',27.2,24.3,21.1,18.7),
(8,'Ağustos',27.1,23.9,20.8,18.2),(9,'Eylül',24.0,20.1,16.8,13.8),(10,'Ekim',19.6,15.5,11.2,8.0),(11,'Kasım',15.4,10.6,5.6,1.8),(12,'Aralık',12.3,7.1,1.7,-2.5);

-- Outdoor temperatures for the condensation calculation, one row per region
CREATE TABLE TdYogusma (BolgeID INTEGER, Ocak DOUBLE, Subat DOUBLE, Mart DOUBLE, Nisan DOUBLE, Mayis DOUBLE, Haziran DOUBLE, Temmuz DOUBLE, Agustos DOUBLE, Eylul DOUBLE, Ekim DOUBLE, Kasim DOUBLE, Aralik DOUBLE);
INSERT INTO TdYogusma VALUES (1,10.8,11.4,13.1,16.2,20.0,24.4,27.2,27.1,24.0,19.6,15.4,12.3),(2,5.2,5.7,8.3,12.6,17.3,21.9,24.3,23.9,20.1,15.5,10.6,7.1),
(3,-0.3,0.1,4.2,9.5,14.0,18.1,21.1,20.8,16.8,11.2,5.6,1.7),(4,-5.4,-5.0,-0.4,6.2,11.0,15.1,18.7,18.2,13.8,8.0,1.8,-2.5);

-- Indoor conditions assumed for condensation
CREATE TABLE YogusmaSinirlari (ID INTEGER PRIMARY KEY, Ti DOUBLE, Nem DOUBLE);
INSERT INTO YogusmaSinirlari VALUES (1,20,65);

-- Saturated water vapour pressure (Pa) by temperature (°C)
CREATE TABLE DoymusSuBuhariBasinci (T TEXT, Ps DOUBLE);
INSERT INTO DoymusSuBuhariBasinci VALUES ('-10',259),('-9',283),('-8',309),('-7',338),('-6',368),('-5',401),('-4',437),('-3',475),('-2',517),('-1',562),('0',610),('1',656),('2',705),('3',757),('4',813),('5',872),('6',935),('7',1001),('8',1072),('9',1147),('10',1227),('11',1312),('12',1402),('13',1497),('14',1598),('15',1704),('16',1817),('17',1937),('18',2063),('19',2196),('20',2337),('21',2486),('22',2642),('23',2808),('24',2982),('25',3166),('26',3359),('27',3563),('28',3778),('29',4003),('30',4241);

-- Monthly mean solar radiation (W/m²), January to December
CREATE TABLE AylikOrtGunesIsinimi (OrtGunesIsinimiID INTEGER PRIMARY KEY, Aylar TEXT, Iguney DOUBLE, Ikuzey DOUBLE, Ibati_dogu DOUBLE);
INSERT INTO AylikOrtGunesIsinimi VALUES (1,'Ocak',72,26,43),(2,'Şubat',84,37,57),(3,'Mart',87,52,77),(4,'Nisan',90,66,90),(5,'Mayıs',92,79,114),(6,'Haziran',95,83,122),
(7,'Temmuz',93,81,118),(8,'Ağustos',93,73,115),(9,'Eylül',89,57,100),(10,'Ekim',82,40,71),(11,'Kasım',67,27,49),(12,'Aralık',64,22,37);

-- Annual heating energy limit Q = Parametre1 x A/V + Parametre2 per region, per m² (height up
-- to 2.6 m) or m³, for A/V <= 0.2 (FormulID 1), between (2) and >= 1.05 (3)
CREATE TABLE AVQParametreleri (ID INTEGER PRIMARY KEY, BolgeNo INTEGER, Parametre1 DOUBLE, Parametre2 DOUBLE, BaglantiIliskisi TEXT, FormulID INTEGER);
INSERT INTO AVQParametreleri (BolgeNo,Parametre1,Parametre2,BaglantiIliskisi,FormulID) VALUES
(1,0,19.22,'m2',1),(1,51.6,8.9,'m2',2),(1,0,63.08,'m2',3),(1,0,6.15,'m3',1),(1,16.5,2.85,'m3',2),(1,0,20.18,'m3',3),
(2,0,34.18,'m2',1),(2,68.4,20.5,'m2',2),(2,0,92.32,'m2',3),(2,0,10.95,'m3',1),(2,21.9,6.57,'m3',2),(2,0,29.57,'m3',3),
(3,0,52.84,'m2',1),(3,77.7,37.3,'m2',2),(3,0,118.89,'m2',3),(3,0,16.92,'m3',1),(3,24.9,11.94,'m3',2),(3,0,38.09,'m3',3),
(4,0,67.98,'m2',1),(4,91.4,49.7,'m2',2),(4,0,145.67,'m2',3),(4,0,21.75,'m3',1),(4,29.3,15.89,'m3',2),(4,0,46.66,'m3',3);

-- Inner (AI) and outer (AD) surface resistances (m²K/W), one row per component kind in the
-- order of the Malzeme pages
CREATE TABLE IsiDirencleri (SiraNo INTEGER PRIMARY KEY, YapiBileseni TEXT, YapiBilesenTipi TEXT, AI DOUBLE, AD DOUBLE);
INSERT INTO IsiDirencleri VALUES (1,'Duvar','Dış havaya açık',0.13,0.04),(2,'Duvar','Isıtılmayan iç ortama bitişik',0.13,0.13),(3,'Duvar','Toprağa temas eden',0.13,0),
(4,'Tavan','Üzeri açık',0.13,0.04),(5,'Tavan','Çatılı, kullanılan çatı arası',0.13,0.08),(6,'Tavan','Çatılı, kullanılmayan çatı arası',0.13,0.08),
(7,'Taban','Toprağa temas eden',0.17,0),(8,'Taban','Isıtılmayan iç ortama bitişik',0.17,0.17),(9,'Taban','Açık geçit üzerinde',0.17,0.04);

-- Materials: KokID is the parent MalzemeID (0 for a group), Cesit the level. λ (Iletkenlik,
-- W/mK), µ (DifFaktoru) and density (BirimHacim, kg/m³) are text with a decimal point.
CREATE TABLE Malzemeler (MalzemeID INTEGER PRIMARY KEY, KokID INTEGER, Cesit INTEGER, Ad TEXT, BirimHacim TEXT, Iletkenlik TEXT, DifFaktoru TEXT, Kod TEXT, OrderColumn INTEGER);
INSERT INTO Malzemeler VALUES
(1,0,0,'Sıvalar, şaplar ve diğer harç tabakaları',NULL,'.','.','1',1),
(2,1,1,'Kireç harcı, kireç-çimento harcı','1800','0.87','20','1.1',2),
(3,1,1,'Çimento harcı','2000','1.40','20','1.2',3),
(4,1,1,'Alçı harcı, alçı sıva','1200','0.51','10','1.3',4),
(5,1,1,'Çimento şap','2000','1.40','20','1.4',5),
(6,0,0,'Büyük boyutlu yapı elemanları',NULL,'.','.','2',6),
(7,6,1,'Gazbeton duvar elemanları','600','0.23','8','2.1',7),
(8,6,1,'Bimsbeton duvar elemanları','1000','0.44','5','2.2',8),
(9,0,0,'Yapı levhaları',NULL,'.','.','3',9),
(10,9,1,'Alçı levha','900','0.21','8','3.1',10),
(11,9,1,'Ahşap yünü levha','400','0.09','5','3.2',11),
(12,0,0,'Kagir duvarlar',NULL,'.','.','4',12),
(13,12,1,'Tuğla duvarlar',NULL,'.','.','4.1',13),
(14,13,2,'Dolu tuğla','1800','0.81','10','4.1.1',14),
(15,13,2,'Düşey delikli tuğla','1200','0.50','10','4.1.2',15),
(16,12,1,'Yatay delikli tuğla','1000','0.45','10','4.2',16),
(17,12,1,'Gazbeton blok','500','0.19','8','4.3',17),
(18,12,1,'Bims blok','800','0.32','5','4.5',18),
(19,0,0,'Betonlar',NULL,'.','.','5',19),
(20,19,1,'Normal beton',NULL,'.','.','5.1',20),
(21,20,2,'Betonarme (kolon, kiriş, perde)','2400','2.50','80','5.1.1',21),
(22,20,2,'Donatısız beton','2200','1.65','70','5.1.2',22),
(23,19,1,'Hafif beton','1200','0.62','70','5.2',23),
(24,0,0,'Ahşap ve ahşap esaslı malzemeler',NULL,'.','.','6',24),
(25,24,1,'Çam, köknar','600','0.13','40','6.1',25),
(26,24,1,'Meşe, kayın','800','0.20','40','6.2',26),
(27,24,1,'Kontrplak','800','0.15','50','6.3',27),
(28,0,0,'Kaplamalar',NULL,'.','.','7',28),
(29,28,1,'Döşeme kaplamaları',NULL,'.','.','7.1',29),
(30,29,2,'Seramik karo','2000','1.30','200','7.1.1',30),
(31,29,2,'PVC döşeme kaplaması','1500','0.23','10000','7.1.2',31),
(32,28,1,'Su yalıtım örtüleri',NULL,'.','.','7.3',32),
(33,32,2,'Bitümlü su yalıtım örtüsü','1100','0.17','20000','7.3.1',33),
(34,32,2,'Polietilen folyo','1000','0.50','100000','7.3.2',34),
(35,0,0,'Isı yalıtım malzemeleri',NULL,'.','.','8',35),
(36,35,1,'Genleştirilmiş polistiren (EPS)','15','0.040','20','8.1',36),
(37,35,1,'Ekstrüde polistiren (XPS)','30','0.035','100','8.2',37),
(38,35,1,'Taş yünü','100','0.040','1','8.3',38),
(39,35,1,'Cam yünü','30','0.040','1','8.4',39),
(40,35,1,'Poliüretan sert köpük','30','0.030','50','8.5',40),
(41,0,0,'Diğer malzemeler',NULL,'.','.','9',41),
(42,41,1,'Mermer','2800','3.50','10000','9.1',42),
(43,41,1,'Dolgu malzemeleri',NULL,'.','.','9.2',43),
(44,43,2,'Kum, çakıl','1800','2.00','50','9.2.1',44),
(45,43,2,'Toprak','2000','2.00','50','9.2.2',45);

-- Window U values (W/m²K) by frame: single glass, double glass with 6/9/12/16 mm gap and the
-- same with low-e glass (Cift*, read by the Pencere page); Camlar* are the update file's glazing columns
CREATE TABLE UPencere (PencereID INTEGER PRIMARY KEY, Ad TEXT, TekCam DOUBLE, Camlar_9 DOUBLE, Camlar_12 DOUBLE, Camlar_16 DOUBLE, Camlar1_9 DOUBLE, Camlar1_12 DOUBLE, Camlar1_16 DOUBLE, Camlar2_9 DOUBLE, Camlar2_12 DOUBLE, Camlar2_16 DOUBLE, Camlar3_9 DOUBLE, Camlar3_12 DOUBLE, Camlar3_16 DOUBLE,
 Cift_6 DOUBLE, Cift_9 DOUBLE, Cift_12 DOUBLE, Cift_16 DOUBLE, CiftL_6 DOUBLE, CiftL_9 DOUBLE, CiftL_12 DOUBLE, CiftL_16 DOUBLE);
INSERT INTO UPencere VALUES
(1,'Ahşap veya PVC çerçeve',4.7,3.0,2.9,2.7,2.3,2.1,1.9,2.1,1.9,1.7,1.9,1.7,1.6,3.3,3.0,2.9,2.7,2.6,2.3,2.1,1.9),
(2,'Isı yalıtımlı metal çerçeve',5.2,3.3,3.2,3.0,2.6,2.4,2.2,2.4,2.2,2.0,2.2,2.0,1.9,3.6,3.3,3.2,3.0,2.9,2.6,2.4,2.2),
(3,'Yalıtımsız metal çerçeve',5.8,3.9,3.8,3.6,3.3,3.1,2.9,3.1,2.9,2.7,2.9,2.7,2.6,4.2,3.9,3.8,3.6,3.6,3.3,3.1,2.9);

-- Door U values (W/m²K)
CREATE TABLE UKapi (KapiID INTEGER PRIMARY KEY, KapiAdi TEXT, UKapi DOUBLE);
INSERT INTO UKapi VALUES (1,'Ahşap kapı',3.5),(2,'Metal kapı',5.8),(3,'Isı yalıtımlı çelik kapı',1.8),(4,'PVC kapı',2.5);

-- Window make-up for the manual window U value (TS 2164)
CREATE TABLE CamTipi (CamTypeID INTEGER PRIMARY KEY, Description TEXT, MainType INTEGER);
INSERT INTO CamTipi VALUES (1,'Tek cam',1),(2,'Çift cam',2),(3,'Üç cam',3);
CREATE TABLE PencereOlcuTipleri (OlcuID INTEGER PRIMARY KEY, Description TEXT, CamTypeID INTEGER);
INSERT INTO PencereOlcuTipleri VALUES (1,'4',1),(2,'4-6-4',2),(3,'4-9-4',2),(4,'4-12-4',2),(5,'4-16-4',2),(6,'4-6-4-6-4',3),(7,'4-9-4-9-4',3),(8,'4-12-4-12-4',3);
CREATE TABLE PencereDolguTipi (DolguTypeID INTEGER PRIMARY KEY, Description TEXT);
INSERT INTO PencereDolguTipi VALUES (1,'Hava'),(2,'Argon');
CREATE TABLE PencereUH (OlcuID INTEGER, DolguID INTEGER, UH DOUBLE);
INSERT INTO PencereUH VALUES (1,1,5.8),(1,2,5.8),(2,1,3.3),(2,2,3.0),(3,1,3.0),(3,2,2.8),(4,1,2.9),(4,2,2.7),(5,1,2.7),(5,2,2.6),(6,1,2.3),(6,2,2.1),(7,1,2.0),(7,2,1.9),(8,1,1.9),(8,2,1.8);
CREATE TABLE PencereSutun (ID INTEGER PRIMARY KEY, Adi TEXT);
INSERT INTO PencereSutun VALUES (1,'Ahşap veya PVC çerçeve'),(2,'Isı yalıtımlı metal çerçeve'),(3,'Yalıtımsız metal çerçeve');
-- Window U (W/m²K) by glazing Ug (UH, the values of PencereUH) and frame (Uf<ID of PencereSutun>),
-- read by PencereManuel ("TS 2164'den Bul"); the same values as UPencere where the Ug is the same
CREATE TABLE PencereUW (UH DOUBLE, Uf1 DOUBLE, Uf2 DOUBLE, Uf3 DOUBLE);
INSERT INTO PencereUW VALUES (5.8,4.7,5.2,5.8),(3.3,3.3,3.6,4.2),(3.0,3.0,3.3,3.9),(2.9,2.9,3.2,3.8),(2.8,2.8,3.1,3.7),(2.7,2.7,3.0,3.6),
(2.6,2.6,2.9,3.6),(2.3,2.3,2.6,3.3),(2.1,2.1,2.4,3.1),(2.0,2.0,2.3,3.0),(1.9,1.9,2.2,2.9),(1.8,1.8,2.1,2.8);

-- Building types: indoor temperature (°C) and internal gain (W/m²)
CREATE TABLE Binalar (BinaTipID INTEGER PRIMARY KEY, BinaTipi TEXT, Sicaklik DOUBLE, IslikDegeri INTEGER);
INSERT INTO Binalar VALUES (1,'Konutlar',19,5),(2,'Eğitim binaları',20,10),(3,'Sağlık binaları',22,10),(4,'Otel ve restoranlar',20,10),(5,'Büro binaları',20,10),(6,'Satış ve depolama binaları',16,10);

-- Fuels: boiler efficiency, lower heating value (kWh per m³, kg or kWh) and "efficiency|value"
CREATE TABLE YakitTipleri (YakitID INTEGER PRIMARY KEY, YakitTipi TEXT, KazanVerimi TEXT, AltIsilDegeri TEXT, DefaultValue TEXT);
INSERT INTO YakitTipleri VALUES (1,'Doğalgaz','0,93','9,595','0,93|9,595'),(2,'Fuel-oil','0,85','11,28','0,85|11,28'),(3,'Kömür','0,70','6,98','0,70|6,98'),(4,'LPG','0,90','12,8','0,90|12,8'),(5,'Elektrik','0,99','1','0,99|1');

CREATE TABLE Enflasyon (Tipi TEXT, Degeri DOUBLE);
INSERT INTO Enflasyon VALUES ('Yıllık enflasyon',10);

-- Heat bridges: structures and their details (ψ values, W/mK)
CREATE TABLE IsiKoprusuYapilari (IsiKoprusu_ID INTEGER PRIMARY KEY, YapiAdi TEXT, KlasorYolu TEXT);
INSERT INTO IsiKoprusuYapilari VALUES (1,'Dış duvar - döşeme birleşimi','images/IsiKoprusu/1/'),(2,'Dış duvar - pencere birleşimi','images/IsiKoprusu/2/');
CREATE TABLE IsiKoprusuYapiDegerleri (IsiID INTEGER, YapiAdi TEXT, ResimAdi TEXT, WiDegeri DOUBLE, WeDegeri DOUBLE, WioDegeri DOUBLE, OrderID INTEGER);
INSERT INTO IsiKoprusuYapiDegerleri VALUES (1,'Döşeme, yalıtım dıştan','1.jpg',0.10,0.05,0.08,1),(1,'Döşeme, yalıtım içten','2.jpg',0.55,0.50,0.52,2),
(2,'Pencere, yalıtımla hizalı','3.jpg',0.05,0.03,0.04,1),(2,'Pencere, yalıtımsız söve','4.jpg',0.25,0.20,0.22,2);

-- Marker read by VeriTabaniGuncelle when this file is used as an update file
CREATE TABLE UpdateTime (ID INTEGER PRIMARY KEY, Ack TEXT);
INSERT INTO UpdateTime VALUES (1,'Solrarex');

CREATE TABLE Unvanlar (UnvanID INTEGER PRIMARY KEY, Unvan TEXT);
INSERT INTO Unvanlar VALUES (1,'Mimar'),(2,'Makine Mühendisi'),(3,'İnşaat Mühendisi');
CREATE TABLE Kurumlar (KurumID INTEGER PRIMARY KEY, Kurum TEXT);
INSERT INTO Kurumlar VALUES (1,'Belediye'),(2,'Serbest');

-- The program's own records
CREATE TABLE BilesenListesi (KayitAdi TEXT, DM TEXT, Bilesen TEXT, Lamda TEXT, U TEXT);
CREATE TABLE SonAcilanProjeler (fID INTEGER PRIMARY KEY AUTOINCREMENT, fProjeAdi TEXT);
CREATE TABLE Proje (ProjeId INTEGER PRIMARY KEY, ProjeAdi TEXT);
CREATE TABLE projeBilgileri (ProjeID INTEGER, BinaSahibiAdi TEXT, BinaUseAmac TEXT, BinaKatAdedi TEXT, ProjeYapanAdi TEXT, ProjeYapanUnvanId INTEGER, ProjeYapanSicilNo TEXT, ProjeYapanKurumId INTEGER, ArsaIlId INTEGER, ArsaIlceId INTEGER, ArsaMah TEXT, ArsaSokak TEXT, ArsaPafta TEXT, ArsaAda TEXT, ArsaParsel TEXT, Imza TEXT);
CREATE TABLE Ozgulform (ProjeId INTEGER, BinaTipiID INTEGER, NetodaB INTEGER, HavalandirmatipiD INTEGER, Atoplam TEXT, VBrut TEXT, AV TEXT, Ti TEXT, hi TEXT, nh TEXT, hh TEXT, hn TEXT, h TEXT, q TEXT);
CREATE TABLE FormTable (FormTableId INTEGER PRIMARY KEY, FormTableAdi TEXT, isikoprumu INTEGER, Asmolenmi INTEGER, Numara TEXT, dm TEXT, MalzemeAdi TEXT, Lamda TEXT, mu TEXT, Alan TEXT, Udegeri TEXT, FormID INTEGER, ProjeiD INTEGER);
CREATE TABLE FormTableds (FormTableId INTEGER, Numara TEXT, dm TEXT, MalzemeAdi TEXT, Lamda TEXT, mu TEXT, LiDegeri TEXT);
CREATE TABLE FormProjeleri (FormId INTEGER, ProjeId INTEGER);
CREATE TABLE Gunesform (ProjeId INTEGER, RSatir TEXT, GSatir TEXT, ApSatir TEXT, PencereAdi TEXT);
CREATE TABLE Amortisman (ProjeID INTEGER, Yil INTEGER, BirimFiyat DOUBLE, YillikTasarruf DOUBLE, TopTasarruf DOUBLE, MYalitim DOUBLE, Enflasyon DOUBLE);
CREATE TABLE sa (sa TEXT);
