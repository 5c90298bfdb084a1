-- NewTelTarif.mdb: the tariff catalogs offered under "Globální nastavení > Nastavení tarifů"
-- (filled into dsGlobal; the combo boxes list the rows in table order) and TPocetSlov, the
-- layout of the comma-separated statements.
-- The OleDb stand-in (stubs/OleDb.vb) creates NewTelTarif.mdb, an SQLite file, from this
-- script when the file is missing. Column types follow the Jet fields: REAL = Single,
-- SMALLINT = Integer (Short), INT = Long (Integer), BIT = Yes/No (never NULL; a NULL is stored
-- as 0), VARCHAR = Text.
-- The catalog rows are a few plain examples (names and prices are illustrative, not any
-- operator's price list).

-- Fields per row (w) and the called number's field (c, counted from 0) of the comma
-- statements: layout "do 30.10.2005" has w fields with the number at c, "od 01.11.2005" w+3
-- fields with it at c+2, the incomplete month w-3 fields with it at c-2. w = 13, c = 5 makes
-- the last field of each layout the last one the parsers read, and the first field of the
-- incomplete-month layout its date.
CREATE TABLE TPocetSlov (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    PocetSlovNaRadku SMALLINT,
    TelCisloNaRadku SMALLINT
);
INSERT INTO TPocetSlov (PocetSlovNaRadku, TelCisloNaRadku) VALUES (13, 5);

-- Tariffs of a "Telefonní linka". T1T is the name of the Přátelé service.
CREATE TABLE TTelefonL (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    AktivniInfolimit BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    AktivniPratele BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    AktivniSmerovani BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    C1T REAL,
    CenaInfolimit REAL,
    CenaPratele REAL,
    CenaSmerovani REAL,
    CenaT REAL,
    CisloCele INT,
    CisloDesetinne REAL,
    DruhPratele BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    DruhSoukPodnik BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    LinkaISDN BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    LinkaTelefon BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    NazevT VARCHAR(50),
    PopisInfolimit VARCHAR(150),
    PopisPratele VARCHAR(150),
    PopisSmerovani VARCHAR(150),
    PopisT VARCHAR(150),
    T1T VARCHAR(50),
    Text150 VARCHAR(150),
    Text50 VARCHAR(50)
);
INSERT INTO TTelefonL (AktivniInfolimit, AktivniPratele, AktivniSmerovani, C1T, CenaInfolimit,
                       CenaPratele, CenaSmerovani, CenaT, CisloCele, CisloDesetinne, DruhPratele,
                       DruhSoukPodnik, LinkaISDN, LinkaTelefon, NazevT, PopisInfolimit,
                       PopisPratele, PopisSmerovani, PopisT, T1T, Text150, Text50)
VALUES
 (1, 1, 1, 0, 10, 30, 25, 175, 0, 0, 0,
  0, 0, 1, 'Standard', 'Hlídání výše vyúčtování',
  'Levnější volání na tři vybraná čísla', 'Pevné přesměrování hovorů na jiné číslo', 'Základní tarif pro domácnosti', 'Přátelé', '-', '-'),
 (1, 1, 1, 0, 10, 30, 25, 290, 0, 0, 0,
  0, 0, 1, 'Komfort', 'Hlídání výše vyúčtování',
  'Levnější volání na tři vybraná čísla', 'Pevné přesměrování hovorů na jiné číslo', 'Tarif s nižší cenou za minutu', 'Přátelé', '-', '-'),
 (1, 1, 1, 0, 10, 50, 25, 390, 0, 0, 1,
  1, 0, 1, 'Business', 'Hlídání výše vyúčtování',
  'Levnější volání na pět vybraných čísel', 'Pevné přesměrování hovorů na jiné číslo', 'Tarif pro podnikatele', 'Partneři', '-', '-');

-- Tariffs of a "Digitální linka ISDN" (Infolimit and směrování are not offered there).
CREATE TABLE TTelefonI (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    AktivniInfolimit BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    AktivniPratele BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    AktivniSmerovani BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    C1T REAL,
    CenaInfolimit REAL,
    CenaPratele REAL,
    CenaSmerovani REAL,
    CenaT REAL,
    CisloCele INT,
    CisloDesetinne REAL,
    DruhPratele BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    DruhSoukrPodnik BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    LinkaISDN BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    LinkaTelefon BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    NazevT VARCHAR(50),
    PopisInfolimit VARCHAR(150),
    PopisPratele VARCHAR(150),
    PopisSmerovani VARCHAR(150),
    PopisT VARCHAR(150),
    T1T VARCHAR(50),
    Text150 VARCHAR(150),
    Text50 VARCHAR(50)
);
INSERT INTO TTelefonI (AktivniInfolimit, AktivniPratele, AktivniSmerovani, C1T, CenaInfolimit,
                       CenaPratele, CenaSmerovani, CenaT, CisloCele, CisloDesetinne, DruhPratele,
                       DruhSoukrPodnik, LinkaISDN, LinkaTelefon, NazevT, PopisInfolimit,
                       PopisPratele, PopisSmerovani, PopisT, T1T, Text150, Text50)
VALUES
 (0, 1, 0, 0, 0, 30, 0, 420, 0, 0, 0,
  0, 1, 0, 'ISDN Standard', '-',
  'Levnější volání na tři vybraná čísla', '-', 'Digitální linka se dvěma kanály', 'Přátelé', '-', '-'),
 (0, 1, 0, 0, 0, 50, 0, 590, 0, 0, 1,
  1, 1, 0, 'ISDN Business', '-',
  'Levnější volání na pět vybraných čísel', '-', 'Digitální linka pro podnikatele', 'Partneři', '-', '-');

-- Tariffs of a "Kabelová linka" (Karneval); CisloCele = free minutes a month.
CREATE TABLE TTelefonK (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    C1T REAL,
    CenaT REAL,
    CisloCele INT,
    CisloDesetinne REAL,
    NazevT VARCHAR(255),
    PopisT VARCHAR(255),
    T1T VARCHAR(255),
    Text150 VARCHAR(255),
    Text50 VARCHAR(255)
);
INSERT INTO TTelefonK (C1T, CenaT, CisloCele, CisloDesetinne, NazevT, PopisT, T1T, Text150, Text50)
VALUES
 (0, 149, 60, 0, 'Karneval Mini', 'Kabelová linka, 60 volných minut', '-', '-', '-'),
 (0, 299, 150, 0, 'Karneval Plus', 'Kabelová linka, 150 volných minut', '-', '-', '-');

-- Internet access; T1I is the kind of access.
CREATE TABLE TInternet (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    NazevI VARCHAR(50),
    CenaI REAL,
    PopisI VARCHAR(150),
    T1I VARCHAR(50)
);
INSERT INTO TInternet (NazevI, CenaI, PopisI, T1I)
VALUES
 ('Internet Mini', 350, 'Rychlost 512/128 kbit/s', 'ADSL'),
 ('Internet Komfort', 590, 'Rychlost 2048/256 kbit/s', 'ADSL'),
 ('Vytáčené připojení', 0, 'Platba za minuty připojení', 'Dial-up');

CREATE TABLE TEucet (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    C1 REAL,
    Nazev VARCHAR(50),
    Platba REAL,
    Popis VARCHAR(100),
    T1 VARCHAR(50)
);
INSERT INTO TEucet (C1, Nazev, Platba, Popis, T1)
VALUES
 (0, 'E-účet bez výpisu', 0, 'Vyúčtování elektronickou poštou', '-'),
 (0, 'E-účet s výpisem', 25, 'Vyúčtování s podrobným výpisem hovorů elektronickou poštou', '-');

-- Rented telephones; T1 "V" = including maintenance, "B" = without.
CREATE TABLE TPristroj (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    C1 REAL,
    Cas VARCHAR(50),
    Nazev VARCHAR(50),
    Platba REAL,
    Popis VARCHAR(100),
    T1 VARCHAR(50)
);
INSERT INTO TPristroj (C1, Cas, Nazev, Platba, Popis, T1)
VALUES
 (0, 'měsíčně', 'Telefonní přístroj Standard', 25, 'Tlačítkový přístroj včetně údržby', 'V'),
 (0, 'měsíčně', 'Telefonní přístroj s displejem', 45, 'Přístroj s displejem bez údržby', 'B');

CREATE TABLE TBalicekPevna (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    NazevB VARCHAR(50),
    CenaB REAL,
    PopisB VARCHAR(150)
);
INSERT INTO TBalicekPevna (NazevB, CenaB, PopisB)
VALUES
 ('Pevná 100', 99, '100 minut do pevných sítí'),
 ('Pevná 300', 249, '300 minut do pevných sítí');

CREATE TABLE TBalicekMobil (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    NazevB VARCHAR(50),
    CenaB REAL,
    PopisB VARCHAR(150)
);
INSERT INTO TBalicekMobil (NazevB, CenaB, PopisB)
VALUES
 ('Mobil 30', 150, '30 minut do mobilních sítí'),
 ('Mobil 60', 280, '60 minut do mobilních sítí');

CREATE TABLE TBalicekZahr (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    NazevB VARCHAR(50),
    CenaB REAL,
    PopisB VARCHAR(150)
);
INSERT INTO TBalicekZahr (NazevB, CenaB, PopisB)
VALUES
 ('Zahraničí 30', 120, '30 minut do zemí Evropské unie'),
 ('Zahraničí 60', 220, '60 minut do zemí Evropské unie');

CREATE TABLE [TBalicek INaDoma] (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    NazevB VARCHAR(50),
    CenaB REAL,
    PopisB VARCHAR(150)
);
INSERT INTO [TBalicek INaDoma] (NazevB, CenaB, PopisB)
VALUES
 ('Internet NaDoma 20', 199, '20 hodin připojení k internetu'),
 ('Internet NaDoma Neomezeně', 499, 'Neomezené připojení k internetu');

-- Call barring; Poplatek on a "Telefonní linka", CisloD on other lines.
CREATE TABLE TOmezeni (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    CisloC SMALLINT,
    CisloD REAL,
    Nazev VARCHAR(50),
    Popis VARCHAR(150),
    Poplatek REAL,
    Rozlišení BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Text150 VARCHAR(150),
    Text50 VARCHAR(50)
);
INSERT INTO TOmezeni (CisloC, CisloD, Nazev, Popis, Poplatek, Rozlišení, Text150, Text50)
VALUES
 (0, 30, 'Omezení mezinárodních hovorů', 'Zákaz odchozích hovorů do zahraničí', 20, 0, '-', '-'),
 (0, 30, 'Omezení hovorů na audiotex', 'Zákaz odchozích hovorů na placené linky', 20, 0, '-', '-');

-- Voice mail; C2 of the first row is the price of the ISDN Box on other lines.
CREATE TABLE TMemobox (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    C1 REAL,
    C2 REAL,
    Nazev VARCHAR(50),
    Popis VARCHAR(150),
    Poplatek REAL,
    Rozliseni BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    T1 VARCHAR(50),
    T2 VARCHAR(50)
);
INSERT INTO TMemobox (C1, C2, Nazev, Popis, Poplatek, Rozliseni, T1, T2)
VALUES
 (0, 45, 'Schránka Memobox Standard', 'Hlasová schránka pro 20 vzkazů', 15, 0, '-', '-'),
 (0, 45, 'Schránka Memobox Komfort', 'Hlasová schránka pro 50 vzkazů s upozorněním', 30, 0, '-', '-');

-- VAT rates; Velikost in per cent, Koeficient multiplies net prices.
CREATE TABLE TDPH (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    C1 REAL,
    Koeficient REAL,
    Nazev VARCHAR(50),
    T1 VARCHAR(50),
    Velikost SMALLINT
);
INSERT INTO TDPH (C1, Koeficient, Nazev, T1, Velikost)
VALUES
 (0, 1.19, 'DPH 19 %', '-', 19),
 (0, 1.05, 'DPH 5 %', '-', 5),
 (0, 1, 'Bez DPH', '-', 0);
