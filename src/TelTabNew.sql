-- TelTabNew.mdb: the contacts (table TelData), empty for a new install.
-- The OleDb stand-in (stubs/OleDb.vb) creates TelTabNew.mdb, an SQLite file, from this script
-- when the file is missing. KodSS is a Jet Yes/No field: never NULL (a NULL is stored as 0,
-- No), True = služební, False = soukromé.
CREATE TABLE TelData (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Nazev VARCHAR(50),
    Adresa VARCHAR(50),
    Mesto VARCHAR(50),
    PSC VARCHAR(50),
    ICO VARCHAR(30),
    DIC VARCHAR(30),
    Telefon1 VARCHAR(20),
    Telefon2 VARCHAR(20),
    Telefon3 VARCHAR(20),
    Telefon4 VARCHAR(20),
    Telefon5 VARCHAR(20),
    Telefon6 VARCHAR(20),
    Email VARCHAR(50),
    WWW VARCHAR(50),
    Poznamky VARCHAR(250),
    Text30 VARCHAR(30),
    Text50 VARCHAR(50),
    Text150 VARCHAR(150),
    KodSS BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);
