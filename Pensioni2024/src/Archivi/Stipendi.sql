-- Stipendi.mdb: salary tables of school staff, pension coefficients, school years and GDP index.
-- SQLite script; the build runs it with sqlite3 into Archivi/Stipendi.mdb.
-- Amounts before 2002 are in lire, from 2002 in euro. Stipendi and Funzione hold yearly amounts;
-- Contingenza, VacaAumenti, Vacanza_Contratto, CompensoAggiuntivo and ElementoPerequativo monthly
-- ones. From 1/7/2003 Stipendi includes the contingenza (IIS). Anno is the salary class (years of
-- service at the start of the class), Livello the pay level of TabMansione.LivelloStipendio.
-- Dates are written 'YYYY-MM-DD 00:00:00'.

CREATE TABLE PercentualePensioneContributivo (
    DataInizio DATETIME NOT NULL,
    Eta INT NOT NULL,
    "0" REAL, "1" REAL, "2" REAL, "3" REAL, "4" REAL, "5" REAL,
    "6" REAL, "7" REAL, "8" REAL, "9" REAL, "10" REAL, "11" REAL,
    PRIMARY KEY (DataInizio, Eta)
);

CREATE TABLE PosizioniRetributive (
    Anno INT NOT NULL,
    Livello INT NOT NULL,
    Posizione SMALLINT NOT NULL,
    PRIMARY KEY (Anno, Livello, Posizione)
);

CREATE TABLE Stipendi (
    DataInizio DATETIME NOT NULL,
    Anno INT NOT NULL,
    Livello INT NOT NULL,
    Importo CURRENCY,
    Classe TEXT(10),
    PRIMARY KEY (DataInizio, Anno, Livello)
);

CREATE TABLE Funzione (
    DataInizio DATETIME NOT NULL,
    Anno INT NOT NULL,
    Livello INT NOT NULL,
    Importo CURRENCY,
    PRIMARY KEY (DataInizio, Anno, Livello)
);

CREATE TABLE VacaAumenti (
    DataInizio DATETIME NOT NULL,
    DataFine DATETIME,
    Anno INT NOT NULL,
    Livello INT NOT NULL,
    Importo CURRENCY,
    TipoAumento TEXT(4),
    PRIMARY KEY (DataInizio, Anno, Livello)
);

CREATE TABLE Contingenza (
    DataInizio DATETIME NOT NULL,
    Anno INT NOT NULL,
    Livello INT NOT NULL,
    Importo CURRENCY,
    PRIMARY KEY (DataInizio, Anno, Livello)
);

CREATE TABLE CompensoAggiuntivo (
    DataInizio DATETIME NOT NULL,
    DataFine DATETIME,
    Anno INT NOT NULL,
    Livello INT NOT NULL,
    Importo CURRENCY,
    PRIMARY KEY (DataInizio, Anno, Livello)
);

CREATE TABLE IndicePIL (
    Anno INT NOT NULL PRIMARY KEY,
    IndicePIL REAL
);

CREATE TABLE AnniScolastici (
    CodiceAnno INT NOT NULL PRIMARY KEY,
    DataInizio DATETIME,
    DataFine DATETIME,
    AnnoScolastico TEXT(9)
);

CREATE TABLE ElementoPerequativo (
    DataInizio DATETIME NOT NULL,
    DataFine DATETIME,
    Anno INT NOT NULL,
    Livello INT NOT NULL,
    Importo CURRENCY,
    PRIMARY KEY (DataInizio, Anno, Livello)
);

CREATE TABLE Vacanza_Contratto (
    DataInizio DATETIME NOT NULL,
    DataFine DATETIME,
    Anno INT NOT NULL,
    Livello INT NOT NULL,
    Importo CURRENCY,
    TipoAumento TEXT(4),
    Recuperata BIT,
    PRIMARY KEY (DataInizio, Anno, Livello)
);

-- Saved queries: the dates on which each table changes.
CREATE VIEW QDateStipendi AS SELECT DISTINCT DataInizio FROM Stipendi;
CREATE VIEW qdatevacaaumenti AS SELECT DISTINCT DataInizio, TipoAumento FROM VacaAumenti;
CREATE VIEW qdatecompensoaggiuntivo AS SELECT DISTINCT DataInizio FROM CompensoAggiuntivo;
CREATE VIEW qdatecontingenza AS SELECT DISTINCT DataInizio FROM Contingenza;
CREATE VIEW QDatePercentualePensioneContributivo AS
    SELECT DISTINCT DataInizio FROM PercentualePensioneContributivo ORDER BY DataInizio;
CREATE VIEW QDateVacanza AS SELECT DISTINCT DataInizio FROM Vacanza_Contratto;

-- Transformation coefficients (percent) for ages 57 to 71 by year of introduction; columns 1-11
-- step each month towards the next age, as VbAvvioPensione.AggiornaTabellaContributiva does.
INSERT INTO PercentualePensioneContributivo
WITH cf(DataInizio, Lista) AS (VALUES
    ('1996-01-01 00:00:00', '[4.720,4.860,5.006,5.163,5.334,5.514,5.706,5.911,6.136,6.136,6.136,6.136,6.136,6.136,6.136]'),
    ('2010-01-01 00:00:00', '[4.419,4.538,4.664,4.798,4.940,5.093,5.257,5.432,5.620,5.620,5.620,5.620,5.620,5.620,5.620]'),
    ('2013-01-01 00:00:00', '[4.304,4.416,4.535,4.661,4.796,4.940,5.094,5.259,5.435,5.624,5.826,6.046,6.283,6.541,6.541]'),
    ('2016-01-01 00:00:00', '[4.246,4.354,4.468,4.589,4.719,4.856,5.002,5.159,5.326,5.506,5.700,5.910,6.135,6.378,6.378]'),
    ('2019-01-01 00:00:00', '[4.200,4.304,4.414,4.532,4.657,4.790,4.932,5.083,5.245,5.419,5.604,5.804,6.021,6.257,6.513]'),
    ('2021-01-01 00:00:00', '[4.186,4.289,4.399,4.515,4.639,4.770,4.910,5.060,5.220,5.391,5.575,5.772,5.985,6.215,6.466]'),
    ('2023-01-01 00:00:00', '[4.270,4.378,4.493,4.615,4.744,4.882,5.028,5.184,5.352,5.531,5.723,5.931,6.154,6.395,6.655]'),
    ('2025-01-01 00:00:00', '[4.204,4.307,4.417,4.532,4.655,4.786,4.925,5.074,5.233,5.403,5.587,5.784,5.996,6.225,6.472]')),
eta AS (SELECT DataInizio, 57 + j.key AS Eta, j.value AS P FROM cf, json_each(cf.Lista) j),
passo AS (SELECT DataInizio, Eta, P, (IFNULL(LEAD(P) OVER (PARTITION BY DataInizio ORDER BY Eta), P) - P) / 12 AS S FROM eta)
SELECT DataInizio, Eta, round(P, 4), round(P + S, 4), round(P + 2 * S, 4), round(P + 3 * S, 4),
       round(P + 4 * S, 4), round(P + 5 * S, 4), round(P + 6 * S, 4), round(P + 7 * S, 4),
       round(P + 8 * S, 4), round(P + 9 * S, 4), round(P + 10 * S, 4), round(P + 11 * S, 4)
FROM passo;

-- Pay levels with the 2024 yearly salary of class 0 (euro); the other dates and classes are
-- proportions of it. Lire amounts are rounded to the thousand.
CREATE TEMP TABLE Liv (Livello INT, Base REAL);
INSERT INTO Liv VALUES (20, 16800), (21, 17500), (30, 17900), (31, 18300), (40, 20000), (41, 20500),
    (50, 21500), (60, 24500), (61, 24800), (70, 26300), (71, 26900), (72, 28500), (80, 27200),
    (90, 29000), (100, 45000);
-- Salary classes: 0, 3, 8, 14, 20, 27, 35 up to 1995; 0, 3, 9, 15, 21, 28, 35 from 1996.
CREATE TEMP TABLE Classe (Anno INT, Molt REAL);
INSERT INTO Classe VALUES (0, 1.00), (3, 1.03), (8, 1.10), (9, 1.12), (14, 1.22), (15, 1.24),
    (20, 1.34), (21, 1.36), (27, 1.46), (28, 1.48), (35, 1.56);

INSERT INTO Stipendi
WITH dat(DataInizio, Fattore, Cambio) AS (VALUES
    ('1985-01-01 00:00:00', 0.22, 1936.27), ('1990-01-01 00:00:00', 0.33, 1936.27),
    ('1996-01-01 00:00:00', 0.42, 1936.27), ('2001-01-01 00:00:00', 0.48, 1936.27),
    ('2002-01-01 00:00:00', 0.50, 1), ('2003-07-01 00:00:00', 0.76, 1),
    ('2008-01-01 00:00:00', 0.86, 1), ('2019-01-01 00:00:00', 0.925, 1),
    ('2022-01-01 00:00:00', 0.955, 1), ('2024-01-01 00:00:00', 1.0, 1))
SELECT DataInizio, Anno, Livello,
       CASE WHEN Cambio > 1 THEN round(Base * Fattore * Molt * Cambio / 1000) * 1000
            ELSE round(Base * Fattore * Molt, 2) END,
       CASE Anno WHEN 0 THEN '0-2' WHEN 3 THEN CASE WHEN DataInizio < '1996' THEN '3-7' ELSE '3-8' END
            WHEN 8 THEN '8-13' WHEN 9 THEN '9-14' WHEN 14 THEN '14-19' WHEN 15 THEN '15-20'
            WHEN 20 THEN '20-26' WHEN 21 THEN '21-27' WHEN 27 THEN '27-34' WHEN 28 THEN '28-34'
            ELSE 'da 35' END
FROM dat, Classe, Liv
WHERE Anno IN (0, 3, 35) OR (Anno IN (8, 14, 20, 27)) = (DataInizio < '1996');

INSERT INTO PosizioniRetributive SELECT 1988, Livello, Anno FROM Liv, Classe WHERE Anno IN (0, 3, 8, 14, 20, 27, 35);
INSERT INTO PosizioniRetributive SELECT 1995, 0, Anno FROM Classe WHERE Anno IN (0, 3, 9, 15, 21, 28, 35);

-- Indennita' integrativa speciale, monthly, class 0 only.
INSERT INTO Contingenza
WITH dat(DataInizio, Fattore, Cambio) AS (VALUES
    ('1985-01-01 00:00:00', 0.62, 1936.27), ('1990-01-01 00:00:00', 0.85, 1936.27),
    ('1996-01-01 00:00:00', 0.98, 1936.27), ('2001-01-01 00:00:00', 0.995, 1936.27),
    ('2002-01-01 00:00:00', 1.0, 1))
SELECT DataInizio, 0, Livello,
       CASE WHEN Cambio > 1 THEN round((500 + 0.6 * Livello) * Fattore * Cambio / 1000) * 1000
            ELSE round(500 + 0.6 * Livello, 2) END
FROM dat, Liv;

-- Indennita' di funzione (1989-1995), yearly lire.
INSERT INTO Funzione
SELECT d.DataInizio, Anno, Livello, round(Livello * 20000 * Molt * d.F / 1000) * 1000
FROM (SELECT '1989-01-01 00:00:00' AS DataInizio, 1.0 AS F UNION ALL SELECT '1992-01-01 00:00:00', 1.1) d, Classe, Liv
WHERE Livello < 100;

-- Contract increases (Au) and contract gaps (Va), monthly, class 0.
INSERT INTO VacaAumenti
WITH per(DataInizio, DataFine, Quota, Cambio, Tipo) AS (VALUES
    ('1994-01-01 00:00:00', '1996-01-01 00:00:00', 0.0024, 1936.27, 'Va'),
    ('2010-01-01 00:00:00', '2018-04-01 00:00:00', 0.0006, 1, 'Va'),
    ('2018-04-01 00:00:00', '2019-01-01 00:00:00', 0.0032, 1, 'Au'),
    ('2019-04-01 00:00:00', '2022-01-01 00:00:00', 0.0007, 1, 'Va'),
    ('2024-01-01 00:00:00', '2030-12-31 00:00:00', 0.0040, 1, 'Va'))
SELECT DataInizio, DataFine, 0, Livello,
       CASE WHEN Cambio > 1 THEN round(Base * Quota * Cambio / 1000) * 1000 ELSE round(Base * Quota, 2) END, Tipo
FROM per, Liv;

INSERT INTO Vacanza_Contratto
SELECT DataInizio, DataFine, Anno, Livello, Importo, TipoAumento, DataInizio < '2024-01-01' FROM VacaAumenti WHERE TipoAumento = 'Va';

-- Compenso individuale accessorio (ATA) and retribuzione professionale docenti, monthly; the
-- teachers' amount grows with the class (0, 15, 28).
INSERT INTO CompensoAggiuntivo
WITH imp(DataInizio, DataFine, Livelli, Anno, Importo) AS (VALUES
    ('1999-07-01 00:00:00', '2001-12-31 00:00:00', '[30,31]', 0, 100000),
    ('1999-07-01 00:00:00', '2001-12-31 00:00:00', '[40,41,50]', 0, 128000),
    ('2001-01-01 00:00:00', '2001-12-31 00:00:00', '[60,61,70,71,72]', 0, 170000),
    ('2001-01-01 00:00:00', '2001-12-31 00:00:00', '[60,61,70,71,72]', 15, 210000),
    ('2001-01-01 00:00:00', '2001-12-31 00:00:00', '[60,61,70,71,72]', 28, 260000),
    ('2002-01-01 00:00:00', '2007-12-31 00:00:00', '[30,31]', 0, 51.65),
    ('2002-01-01 00:00:00', '2007-12-31 00:00:00', '[40,41,50]', 0, 66.11),
    ('2002-01-01 00:00:00', '2007-12-31 00:00:00', '[60,61,70,71,72]', 0, 87.80),
    ('2002-01-01 00:00:00', '2007-12-31 00:00:00', '[60,61,70,71,72]', 15, 108.46),
    ('2002-01-01 00:00:00', '2007-12-31 00:00:00', '[60,61,70,71,72]', 28, 134.28),
    ('2008-01-01 00:00:00', '2099-12-31 00:00:00', '[30,31]', 0, 64.70),
    ('2008-01-01 00:00:00', '2099-12-31 00:00:00', '[40,41,50]', 0, 82.80),
    ('2008-01-01 00:00:00', '2099-12-31 00:00:00', '[60,61,70,71,72]', 0, 164.00),
    ('2008-01-01 00:00:00', '2099-12-31 00:00:00', '[60,61,70,71,72]', 15, 202.00),
    ('2008-01-01 00:00:00', '2099-12-31 00:00:00', '[60,61,70,71,72]', 28, 257.50))
SELECT DataInizio, DataFine, Anno, j.value, Importo FROM imp, json_each(imp.Livelli) j
ORDER BY DataInizio, Anno, j.value;

-- Elemento perequativo (from April 2018), monthly, class 0; lower levels get more.
INSERT INTO ElementoPerequativo
SELECT d.DataInizio, d.DataFine, 0, Livello, round(34 - 0.27 * Livello)
FROM (SELECT '2018-04-01 00:00:00' AS DataInizio, '2018-12-31 00:00:00' AS DataFine
      UNION ALL SELECT '2019-01-01 00:00:00', '2099-12-31 00:00:00') d, Liv
WHERE Livello < 100;

-- GDP index for the contributory capital (values held by ClsIndiciIstat, then 2022-2024).
INSERT INTO IndicePIL VALUES
    (1987, 1.142703), (1988, 1.126341), (1989, 1.115314), (1990, 1.105217), (1991, 1.101013),
    (1992, 1.09775), (1993, 1.088611), (1994, 1.072991), (1995, 1.065726), (1996, 1.062054),
    (1997, 1.055871), (1998, 1.053597), (1999, 1.056503), (2000, 1.051781), (2001, 1.047781),
    (2002, 1.043679), (2003, 1.041614), (2004, 1.039272), (2005, 1.040506), (2006, 1.035386),
    (2007, 1.033937), (2008, 1.034625), (2009, 1.033201), (2010, 1.017935), (2011, 1.016165),
    (2012, 1.011344), (2013, 1.001643), (2014, 1.0), (2015, 1.005058), (2016, 1.004648),
    (2017, 1.005205), (2018, 1.013478), (2019, 1.018254), (2020, 1.019199), (2021, 1.0),
    (2022, 1.004), (2023, 1.023082), (2024, 1.036603);
-- Years not yet published (a retirement can fall in them): an assumed factor of 1.02.
INSERT INTO IndicePIL
WITH RECURSIVE a(Anno) AS (SELECT 2025 UNION ALL SELECT Anno + 1 FROM a WHERE Anno < 2050)
SELECT Anno, 1.02 FROM a;

-- School years from 1/9 to 31/8, coded by the starting year.
INSERT INTO AnniScolastici
WITH RECURSIVE a(Anno) AS (SELECT 1960 UNION ALL SELECT Anno + 1 FROM a WHERE Anno < 2050)
SELECT Anno, Anno || '-09-01 00:00:00', (Anno + 1) || '-08-31 00:00:00', Anno || '/' || (Anno + 1) FROM a;

DROP TABLE Liv;
DROP TABLE Classe;
