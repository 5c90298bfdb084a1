-- NZaklad.mdb: the saved settings, four one-row tables (only Rows(0) is read and written).
-- The OleDb stand-in (stubs/OleDb.vb) creates NZaklad.mdb, an SQLite file, from this script
-- when the file is missing. Column types follow the Jet fields: REAL = Single, SMALLINT =
-- Integer (Short), BIT = Yes/No (never NULL; a NULL is stored as 0), VARCHAR = Text.
-- The seed rows are the state of a new install before the global settings are made: every
-- number is set (Hlavni.NactiPromenne converts each one), services are "not chosen" with the
-- texts the program itself writes for that, the line is a "Telefonní linka", VAT 19 %.

CREATE TABLE TUlozeni1 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    nC1I REAL,
    nC1T REAL,
    nCisloDPH REAL,
    nCisloTInternet REAL,
    nCisloTVolani REAL,
    nDruhLinky VARCHAR(50),
    nDruhSP BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    nKDPH REAL,
    nNazevDPH VARCHAR(50),
    nPausalInternet REAL,
    nPausalVolani REAL,
    nPDPH REAL,
    nSluzbyInternet VARCHAR(150),
    nSluzbyVolani VARCHAR(150),
    nT1I VARCHAR(50),
    nT1T VARCHAR(50),
    nTextDPH VARCHAR(50),
    nTextTInternet VARCHAR(50),
    nTextTVolani VARCHAR(50),
    nTInternet VARCHAR(50),
    nTVolani VARCHAR(50)
);

INSERT INTO TUlozeni1 (nC1I, nC1T, nCisloDPH, nCisloTInternet, nCisloTVolani, nDruhLinky, nDruhSP,
                       nKDPH, nNazevDPH, nPausalInternet, nPausalVolani, nPDPH, nSluzbyInternet,
                       nSluzbyVolani, nT1I, nT1T, nTextDPH, nTextTInternet, nTextTVolani,
                       nTInternet, nTVolani)
VALUES (0, 0, 0, 0, 0, 'Telefonní linka', 0,
        1.19, 'DPH 19 %', 0, 0, 19, 'Nezadáno',
        'Nezadáno', '-', '-', '-', 'Nezadáno', '-',
        'Nezadáno', 'Nezadáno');

CREATE TABLE TUlozeni2 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    nCenaINaDoma REAL,
    nCenaMobil REAL,
    nCenaNajmu REAL,
    nCenaPevna REAL,
    nCenaZahranici REAL,
    nCisloEucet REAL,
    nCisloINaDoma REAL,
    nCisloMobil REAL,
    nCisloNajem REAL,
    nCisloPevna REAL,
    nCisloZahranici REAL,
    nNazevEucet VARCHAR(50),
    nNazevINaDoma VARCHAR(50),
    nNazevMobil VARCHAR(50),
    nNazevNajmu VARCHAR(50),
    nNazevPevna VARCHAR(50),
    nNazevZahranici VARCHAR(50),
    nPausalEucet REAL,
    nPopisEucet VARCHAR(150),
    nPopisINaDoma VARCHAR(150),
    nPopisMobil VARCHAR(150),
    nPopisNajmu VARCHAR(150),
    nPopisPevna VARCHAR(150),
    nPopisZahranici VARCHAR(150),
    nTextEucet VARCHAR(50),
    nTextINaDoma VARCHAR(50),
    nTextMobil VARCHAR(50),
    nTextNajem VARCHAR(50),
    nTextPevna VARCHAR(50),
    nTextZahranici VARCHAR(50),
    nVcetneUdrzby VARCHAR(50)
);

INSERT INTO TUlozeni2 (nCenaINaDoma, nCenaMobil, nCenaNajmu, nCenaPevna, nCenaZahranici,
                       nCisloEucet, nCisloINaDoma, nCisloMobil, nCisloNajem, nCisloPevna,
                       nCisloZahranici, nNazevEucet, nNazevINaDoma, nNazevMobil, nNazevNajmu,
                       nNazevPevna, nNazevZahranici, nPausalEucet, nPopisEucet, nPopisINaDoma,
                       nPopisMobil, nPopisNajmu, nPopisPevna, nPopisZahranici, nTextEucet,
                       nTextINaDoma, nTextMobil, nTextNajem, nTextPevna, nTextZahranici,
                       nVcetneUdrzby)
VALUES (0, 0, 0, 0, 0,
        0, 0, 0, 0, 0,
        0, 'Bez služby E-účet', 'Bez balíčku Internet NaDoma', 'Bez balíčku Mobil', 'Bez pronajatého přístroje',
        'Bez balíčku Pevná', 'Bez balíčku Zahraničí', 0, 'Nezadáno', 'Bez balíčku Internet NaDoma',
        'Bez balíčku Mobil', 'Nezadáno', 'Bez balíčku Pevná', 'Bez balíčku Zahraničí', '-',
        '-', '-', '-', '-', '-',
        'Nezadáno');

CREATE TABLE TUlozeni3 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    nCenaInfolimit REAL,
    nCenaMemobox REAL,
    nCenaOmezeni REAL,
    nCenaPratele REAL,
    nCenaSmerovani REAL,
    nCisloInfolimit REAL,
    nCisloMemobox REAL,
    nCisloOmezeni REAL,
    nCisloPratele REAL,
    nCisloSmerovani REAL,
    nDruhPratele VARCHAR(50),
    nNazevInfolimit VARCHAR(50),
    nNazevMemobox VARCHAR(50),
    nNazevOmezeni VARCHAR(50),
    nNazevPratele VARCHAR(50),
    nNazevSmerovana VARCHAR(50),
    nPopisInfolimit VARCHAR(150),
    nPopisMemobox VARCHAR(150),
    nPopisOmezeni VARCHAR(150),
    nPopisPratele VARCHAR(150),
    nPopisSmerovani VARCHAR(150),
    nTextInfolimit VARCHAR(50),
    nTextMemobox VARCHAR(50),
    nTextOMezeni VARCHAR(50),
    nTextPratele VARCHAR(50),
    nTextSmerovani VARCHAR(50)
);

INSERT INTO TUlozeni3 (nCenaInfolimit, nCenaMemobox, nCenaOmezeni, nCenaPratele, nCenaSmerovani,
                       nCisloInfolimit, nCisloMemobox, nCisloOmezeni, nCisloPratele, nCisloSmerovani,
                       nDruhPratele, nNazevInfolimit, nNazevMemobox, nNazevOmezeni, nNazevPratele,
                       nNazevSmerovana, nPopisInfolimit, nPopisMemobox, nPopisOmezeni, nPopisPratele,
                       nPopisSmerovani, nTextInfolimit, nTextMemobox, nTextOMezeni, nTextPratele,
                       nTextSmerovani)
VALUES (0, 0, 0, 0, 0,
        0, 0, 0, 0, 0,
        'Služba neaktivní', 'Služba neaktivní', 'Bez služby "Memobox"', 'Bez sužby "Omezení"', 'Přátelé/Partneři',
        'Služba neaktivní', 'Služba není aktivovaná', 'Bez služby "Schránka Memobox"', 'Bez služby "Omezení odchozích hovorů"', 'Služba není aktivovaná',
        'Služba není aktivovaná', '-', '-', '-', '-',
        '-');

CREATE TABLE TUlozeni4 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    nARPomer BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    nCenaADSL REAL,
    nCenaPoplatky1 REAL,
    nCenaPoplatky2 REAL,
    nCenaPoplatky3 REAL,
    nCenaPoplatky4 REAL,
    nCisloCele SMALLINT,
    nCisloDesetinne REAL,
    nCisloPomer REAL,
    nNazevADSL VARCHAR(50),
    nNazevPomer VARCHAR(50),
    nNazevPoplatky1 VARCHAR(50),
    nNazevPoplatky2 VARCHAR(50),
    nNazevPoplatky3 VARCHAR(50),
    nNazevPoplatky4 VARCHAR(50),
    nNenalezene BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    nNezpoplatnene BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    nPomer SMALLINT,
    nPopisADSL VARCHAR(150),
    nPopisPomer VARCHAR(150),
    nPopisPoplatky1 VARCHAR(150),
    nPopisPoplatky2 VARCHAR(150),
    nPopisPoplatky3 VARCHAR(150),
    nPopisPoplatky4 VARCHAR(150),
    nText150 VARCHAR(50),
    nText50 VARCHAR(50),
    nTextPomer VARCHAR(150),
    nUrceniPomer VARCHAR(50)
);

-- nPomer 50: half of the flat fees go to business calls. "(None)" marks a free slot for the
-- extra fees (Global.UlozOstatni). True in nNenalezene / nNezpoplatnene = to private calls.
INSERT INTO TUlozeni4 (nARPomer, nCenaADSL, nCenaPoplatky1, nCenaPoplatky2, nCenaPoplatky3,
                       nCenaPoplatky4, nCisloCele, nCisloDesetinne, nCisloPomer, nNazevADSL,
                       nNazevPomer, nNazevPoplatky1, nNazevPoplatky2, nNazevPoplatky3,
                       nNazevPoplatky4, nNenalezene, nNezpoplatnene, nPomer, nPopisADSL,
                       nPopisPomer, nPopisPoplatky1, nPopisPoplatky2, nPopisPoplatky3,
                       nPopisPoplatky4, nText150, nText50, nTextPomer, nUrceniPomer)
VALUES (0, 0, 0, 0, 0,
        0, 0, 0, 0, 'Bez ADSL',
        'Vlastní nastevení', '(None)', '(None)', '(None)',
        '(None)', 1, 1, 50, 'Nezadáno',
        'Rozúčtování podle ručně zadaných procent připadajících na služební hovory', '-', '-', '-',
        '-', '-', '-', '-', 'Vhodný pro všechny tarify');
