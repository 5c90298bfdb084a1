-- TelTab.mdb: contacts in the layout of the older version 10 (TelVyp 10), table TelData with
-- Czech column names, empty. It must exist at every start; the import from version 10
-- replaces this file with the chosen folder's copy.
-- The OleDb stand-in (stubs/OleDb.vb) creates TelTab.mdb, an SQLite file, from this script
-- when the file is missing. KódSS is text "1" to "4" (1 and 4 = služební).
CREATE TABLE TelData (
    TelDataID INTEGER PRIMARY KEY AUTOINCREMENT,
    NázevFirmy VARCHAR(50),
    Adresa VARCHAR(255),
    Město VARCHAR(50),
    PSČ VARCHAR(20),
    IČO TEXT,
    DIČ TEXT,
    Telefon1 VARCHAR(30),
    Telefon2 VARCHAR(30),
    Telefon3 VARCHAR(30),
    Email VARCHAR(50),
    KódSS VARCHAR(50),
    Poznámky TEXT
);
