-- StartTD.mdb: start data (one row; only Rows(0) is read).
-- The OleDb stand-in (stubs/OleDb.vb) creates StartTD.mdb, an SQLite file, from this script
-- when the file is missing. Column types follow the Jet fields: SMALLINT = Integer (Short),
-- INT = Long (Integer), REAL = Single, DATETIME = Date/Time (text 'yyyy-MM-dd HH:mm:ss'),
-- VARCHAR = Text.
-- The seed row is a new, unregistered install: PrvniSpusteni 0 runs the first-run setup, and
-- RegCislo + RegKod + 3*CCele + 6*CDesetinne (= 0) is not 1000000, so no registration key.
-- T20 and T30 are the billing start days (day numbers as text).
CREATE TABLE TabStart1 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    CCele SMALLINT,
    CDesetinne REAL,
    DatumSpusteni DATETIME,
    PocetSpusteni SMALLINT,
    PrvniSpusteni SMALLINT,
    RegCislo INT,
    RegJmeno VARCHAR(50),
    RegKod INT,
    T20 VARCHAR(20),
    T30 VARCHAR(30),
    T40 VARCHAR(40),
    T50 VARCHAR(50),
    Verze VARCHAR(20)
);

INSERT INTO TabStart1 (CCele, CDesetinne, DatumSpusteni, PocetSpusteni, PrvniSpusteni,
                       RegCislo, RegJmeno, RegKod, T20, T30, T40, T50, Verze)
VALUES (0, 0, '2006-01-01 00:00:00', 0, 0,
        0, '', 0, '1', '1', '', '', '3.5.01');
