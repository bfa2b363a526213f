-- Irpef.mdb: income tax (IRPEF) brackets and deductions, contribution reductions, regional
-- surcharge, minimum pension, ISTAT indices, redemption and rejoining percentages, regions and
-- survivors' pension tables. SQLite script; the build runs it with sqlite3 into Archivi/Irpef.mdb.
-- Amounts before 2002 are in lire, from 2002 in euro. Dates are written 'YYYY-MM-DD 00:00:00'.

-- ISTAT consumer price index (FOI). Columns 1-12 are the months and column 13 the yearly mean
-- (the code reads them by position). Each year is in the base of its period, as linked by
-- CoefficienteRaccordo; InflazioneAnno is the yearly change in percent.
CREATE TABLE IndiciIstat (
    Anno INT NOT NULL PRIMARY KEY,
    Gennaio REAL, Febbraio REAL, Marzo REAL, Aprile REAL, Maggio REAL, Giugno REAL,
    Luglio REAL, Agosto REAL, Settembre REAL, Ottobre REAL, Novembre REAL, Dicembre REAL,
    Media REAL,
    InflazioneAnno REAL,
    CoeffRaccordo REAL
);

CREATE TABLE CoefficienteRaccordo (
    AnnoBase INT NOT NULL,
    AnnoInizio INT NOT NULL,
    AnnoFine INT,
    Coefficiente REAL,
    PRIMARY KEY (AnnoBase, AnnoInizio)
);

CREATE TABLE IRPEF (
    DataInizio DATETIME NOT NULL,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale CURRENCY,
    Percentuale REAL,
    ImpostaMassima CURRENCY,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);

CREATE TABLE NotaxFamiglia (
    DataInizio DATETIME NOT NULL PRIMARY KEY,
    BaseCalcoloDeduzione CURRENCY,
    DeduzioneConiuge CURRENCY,
    DeduzionePerFiglio CURRENCY,
    DeduzioneFiglioMenoTreAnni CURRENCY,
    DeduzioneAltriFamiliari CURRENCY
);

CREATE TABLE TipoRiduzioni (
    CodiceRiduzione TEXT(3) NOT NULL PRIMARY KEY,
    NomeRiduzione TEXT(50)
);

CREATE TABLE Riduzioni (
    DataInizio DATETIME NOT NULL,
    CodiceRiduzione TEXT(3) NOT NULL,
    PercStipendio REAL,
    PercSuStipendio REAL,
    PercContingenza REAL,
    PercSuContingenza REAL,
    PRIMARY KEY (DataInizio, CodiceRiduzione)
);

-- SiglaRegione: the three-letter code the registration request stores as the user's Localita.
CREATE TABLE Regioni (
    CodiceRegione TEXT(2) NOT NULL PRIMARY KEY,
    NomeRegione TEXT(50),
    SiglaRegione TEXT(3)
);

CREATE TABLE IrpefRegionale (
    CodiceRegione TEXT(2) NOT NULL,
    DataInizio DATETIME NOT NULL,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale CURRENCY,
    Percentuale REAL,
    ImpostaMassima CURRENCY,
    PRIMARY KEY (CodiceRegione, DataInizio, ImportoIniziale)
);

CREATE TABLE PensioneMinima (
    Anno INT NOT NULL PRIMARY KEY,
    ImportoMensile CURRENCY,
    ImportoAnnuale CURRENCY
);

CREATE TABLE DetrazioniLavoro (
    DataInizio DATETIME NOT NULL,
    DataFine DATETIME,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale CURRENCY,
    ImportoDetrazione CURRENCY,
    DetrazioneMinima CURRENCY,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);

CREATE TABLE DetrazioniPensioni (
    DataInizio DATETIME NOT NULL,
    DataFine DATETIME,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale CURRENCY,
    ImportoDetrazione CURRENCY,
    DetrazioneMinima CURRENCY,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);

CREATE TABLE DetrazioniMoglie (
    DataInizio DATETIME NOT NULL,
    DataFine DATETIME,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale CURRENCY,
    DetrazioneMoglie CURRENCY,
    DetrazioneMinima CURRENCY,
    DetrazioneMassima CURRENCY,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);

CREATE TABLE DetrazioniFigli (
    DataInizio DATETIME NOT NULL,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale CURRENCY,
    DetrazioneFiglio CURRENCY,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);

CREATE TABLE Detrazionialtrifamiliari (
    DataInizio DATETIME NOT NULL,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale CURRENCY,
    ImportoDetrazione CURRENCY,
    DetrazioneMinima CURRENCY,
    DetrazioneAltri CURRENCY,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);

CREATE TABLE Percentuali_Riscatto_Laurea (
    Eta INT NOT NULL,
    AnniUtiliPensione INT NOT NULL,
    Percentuale REAL,
    PRIMARY KEY (Eta, AnniUtiliPensione)
);

CREATE TABLE TipoNormativaRiscatto (
    CodiceNormativa INT NOT NULL PRIMARY KEY,
    Descrizione TEXT(80)
);

CREATE TABLE Percentuali_Ricongiunzione (
    Eta INT NOT NULL,
    DurataAssicurativa INT NOT NULL,
    Percentuale REAL,
    PRIMARY KEY (Eta, DurataAssicurativa)
);

CREATE TABLE TipoNormativaRicongiunzione (
    CodiceNormativa INT NOT NULL PRIMARY KEY,
    Descrizione TEXT(80)
);

CREATE TABLE MisuraPensioneSuperstiti (
    Codice INT NOT NULL PRIMARY KEY,
    Beneficiari TEXT(80),
    Percentuale REAL
);

-- Cut of the survivors' pension by the survivor's income, between "da" and "finoa" times the
-- yearly minimum pension (impda and impfinoa in euro).
CREATE TABLE RiduzionePensioneSuperstiti (
    anno INT NOT NULL,
    da INT NOT NULL,
    finoa INT,
    impda CURRENCY,
    impfinoa CURRENCY,
    percentuale REAL,
    PRIMARY KEY (anno, da)
);

INSERT INTO IndiciIstat VALUES
(1980, 164.7, 167.9, 171.1, 174.3, 177.5, 180.7, 183.9, 187.1, 190.4, 193.6, 196.8, 200.0, 182.3, 21.1, 1),
(1981, 108.5, 110.4, 112.2, 114.1, 115.9, 117.8, 119.6, 121.5, 123.3, 125.2, 127.0, 128.9, 118.7, 18.7, 1),
(1982, 127.7, 129.6, 131.5, 133.4, 135.2, 137.1, 139.0, 140.9, 142.7, 144.6, 146.5, 148.4, 138.0, 16.3, 1),
(1983, 147.8, 149.8, 151.8, 153.8, 155.8, 157.8, 159.7, 161.7, 163.7, 165.7, 167.7, 169.7, 158.8, 15.0, 1),
(1984, 167.1, 168.6, 170.2, 171.7, 173.3, 174.8, 176.4, 177.9, 179.5, 181.0, 182.6, 184.1, 175.6, 10.6, 1),
(1985, 183.2, 184.5, 185.9, 187.3, 188.6, 190.0, 191.4, 192.7, 194.1, 195.5, 196.8, 198.2, 190.7, 8.6, 1),
(1986, 103.1, 103.7, 104.2, 104.8, 105.3, 105.8, 106.4, 106.9, 107.4, 108.0, 108.5, 109.1, 106.1, 6.1, 1),
(1987, 108.6, 109.1, 109.5, 109.9, 110.3, 110.8, 111.2, 111.6, 112.0, 112.5, 112.9, 113.3, 111.0, 4.6, 1),
(1988, 113.9, 114.3, 114.8, 115.3, 115.8, 116.3, 116.8, 117.3, 117.7, 118.2, 118.7, 119.2, 116.5, 5.0, 1),
(1989, 120.5, 121.1, 121.8, 122.5, 123.2, 123.9, 124.6, 125.2, 125.9, 126.6, 127.3, 128.0, 124.2, 6.6, 1),
(1990, 103.1, 103.7, 104.2, 104.8, 105.3, 105.8, 106.4, 106.9, 107.4, 108.0, 108.5, 109.1, 106.1, 6.1, 1),
(1991, 109.6, 110.2, 110.8, 111.4, 112.0, 112.6, 113.2, 113.8, 114.4, 115.0, 115.6, 116.2, 112.9, 6.4, 1),
(1992, 116.0, 116.6, 117.1, 117.6, 118.2, 118.7, 119.3, 119.8, 120.3, 120.9, 121.4, 121.9, 119.0, 5.4, 1),
(1993, 102.2, 102.6, 102.9, 103.3, 103.7, 104.0, 104.4, 104.7, 105.1, 105.5, 105.8, 106.2, 104.2, 4.2, 1),
(1994, 106.3, 106.7, 107.0, 107.4, 107.7, 108.1, 108.4, 108.8, 109.1, 109.5, 109.8, 110.2, 108.3, 3.9, 1),
(1995, 111.3, 111.8, 112.3, 112.8, 113.3, 113.9, 114.4, 114.9, 115.4, 115.9, 116.4, 116.9, 114.1, 5.4, 1),
(1996, 102.0, 102.4, 102.7, 103.1, 103.4, 103.7, 104.1, 104.4, 104.7, 105.1, 105.4, 105.8, 103.9, 3.9, 1),
(1997, 104.8, 105.0, 105.1, 105.3, 105.4, 105.6, 105.7, 105.9, 106.0, 106.2, 106.3, 106.5, 105.7, 1.7, 1),
(1998, 106.7, 106.8, 107.0, 107.2, 107.3, 107.5, 107.6, 107.8, 108.0, 108.1, 108.3, 108.5, 107.6, 1.8, 1),
(1999, 108.5, 108.6, 108.8, 108.9, 109.1, 109.2, 109.4, 109.5, 109.7, 109.8, 109.9, 110.1, 109.3, 1.6, 1),
(2000, 110.8, 111.0, 111.3, 111.5, 111.8, 112.0, 112.3, 112.5, 112.7, 113.0, 113.2, 113.5, 112.1, 2.6, 1),
(2001, 113.7, 114.0, 114.3, 114.5, 114.8, 115.0, 115.3, 115.5, 115.8, 116.1, 116.3, 116.6, 115.2, 2.7, 1),
(2002, 116.6, 116.9, 117.1, 117.3, 117.6, 117.8, 118.0, 118.3, 118.5, 118.7, 119.0, 119.2, 117.9, 2.4, 1),
(2003, 119.5, 119.7, 120.0, 120.2, 120.5, 120.7, 121.0, 121.2, 121.5, 121.8, 122.0, 122.3, 120.9, 2.5, 1),
(2004, 122.2, 122.4, 122.6, 122.8, 123.0, 123.2, 123.4, 123.6, 123.8, 124.0, 124.2, 124.4, 123.3, 2.0, 1),
(2005, 124.4, 124.6, 124.8, 124.9, 125.1, 125.3, 125.5, 125.7, 125.8, 126.0, 126.2, 126.4, 125.4, 1.7, 1),
(2006, 126.7, 126.9, 127.1, 127.4, 127.6, 127.8, 128.0, 128.2, 128.4, 128.6, 128.9, 129.1, 127.9, 2.0, 1),
(2007, 129.1, 129.2, 129.4, 129.6, 129.8, 130.0, 130.2, 130.3, 130.5, 130.7, 130.9, 131.1, 130.1, 1.7, 1),
(2008, 132.3, 132.6, 133.0, 133.3, 133.7, 134.0, 134.4, 134.8, 135.1, 135.5, 135.8, 136.2, 134.2, 3.2, 1),
(2009, 134.7, 134.8, 134.9, 135.0, 135.0, 135.1, 135.2, 135.3, 135.4, 135.4, 135.5, 135.6, 135.2, 0.7, 1),
(2010, 136.3, 136.5, 136.7, 136.9, 137.1, 137.2, 137.4, 137.6, 137.8, 138.0, 138.2, 138.3, 137.3, 1.6, 1),
(2011, 101.4, 101.7, 101.9, 102.1, 102.4, 102.6, 102.8, 103.0, 103.3, 103.5, 103.7, 104.0, 102.7, 2.7, 1),
(2012, 104.3, 104.6, 104.9, 105.1, 105.4, 105.6, 105.9, 106.2, 106.4, 106.7, 107.0, 107.2, 105.8, 3.0, 1),
(2013, 106.4, 106.5, 106.6, 106.7, 106.8, 106.9, 107.0, 107.1, 107.2, 107.3, 107.4, 107.5, 106.9, 1.1, 1),
(2014, 107.1, 107.1, 107.1, 107.1, 107.1, 107.1, 107.2, 107.2, 107.2, 107.2, 107.2, 107.3, 107.2, 0.2, 1),
(2015, 107.1, 107.1, 107.1, 107.1, 107.1, 107.1, 107.0, 107.0, 107.0, 107.0, 107.0, 107.0, 107.1, -0.1, 1),
(2016, 99.9, 99.9, 99.9, 99.9, 99.9, 99.9, 99.9, 99.9, 99.9, 99.9, 99.9, 99.9, 99.9, -0.1, 1),
(2017, 100.5, 100.6, 100.7, 100.8, 100.9, 101.0, 101.0, 101.1, 101.2, 101.3, 101.4, 101.5, 101.0, 1.1, 1),
(2018, 101.6, 101.7, 101.8, 101.9, 102.0, 102.1, 102.2, 102.3, 102.3, 102.4, 102.5, 102.6, 102.1, 1.1, 1),
(2019, 102.4, 102.4, 102.5, 102.5, 102.6, 102.6, 102.6, 102.7, 102.7, 102.8, 102.8, 102.9, 102.6, 0.5, 1),
(2020, 102.5, 102.4, 102.4, 102.4, 102.4, 102.3, 102.3, 102.3, 102.2, 102.2, 102.2, 102.2, 102.3, -0.3, 1),
(2021, 103.3, 103.5, 103.7, 103.8, 104.0, 104.2, 104.3, 104.5, 104.7, 104.8, 105.0, 105.2, 104.3, 1.9, 1),
(2022, 108.5, 109.3, 110.0, 110.8, 111.6, 112.3, 113.1, 113.8, 114.6, 115.4, 116.1, 116.9, 112.7, 8.1, 1),
(2023, 115.8, 116.4, 116.9, 117.5, 118.0, 118.5, 119.1, 119.6, 120.1, 120.7, 121.2, 121.7, 118.8, 5.4, 1),
(2024, 119.4, 119.5, 119.6, 119.7, 119.8, 119.9, 120.0, 120.1, 120.2, 120.3, 120.4, 120.5, 120.0, 1.0, 1),
(2025, 121.0, 121.2, 121.3, 121.5, 121.7, 121.8, 122.0, 122.1, 122.3, 122.5, 122.6, 122.8, 121.9, 1.6, 1);

-- Links between the bases of the ISTAT series (values held by ClsIndiciIstat).
INSERT INTO CoefficienteRaccordo VALUES
    (1961, 1947, 1966, 1), (1966, 1967, 1970, 1.274), (1970, 1971, 1976, 1.116),
    (1976, 1977, 1980, 1.996), (1980, 1981, 1985, 1.862), (1985, 1986, 1989, 1.907),
    (1989, 1990, 1992, 1.242), (1992, 1993, 1995, 1.189), (1995, 1996, 2010, 1.141),
    (2010, 2011, 2015, 1.373), (2015, 2016, 2100, 1.07);

-- IRPEF brackets: the values held by GarmeTia ClsTabelleDati. ImpostaMassima is the tax due below
-- the bracket's lower bound.
INSERT INTO IRPEF VALUES
    ('1994-01-01 00:00:00', 0, 7200000, 10, 0),
    ('1994-01-01 00:00:00', 7200001, 14400000, 22, 720000),
    ('1994-01-01 00:00:00', 14400001, 30000000, 27, 2304000),
    ('1994-01-01 00:00:00', 30000001, 60000000, 34, 6516000),
    ('1994-01-01 00:00:00', 60000001, 150000000, 41, 16716000),
    ('1994-01-01 00:00:00', 150000001, 1000000000, 46, 53616000),
    ('1996-04-01 00:00:00', 0, 7200001, 10, 0),
    ('1996-04-01 00:00:00', 7200001, 14400001, 22, 720000),
    ('1996-04-01 00:00:00', 14400001, 30000001, 27, 2304000),
    ('1996-04-01 00:00:00', 30000001, 60000001, 34, 6516000),
    ('1996-04-01 00:00:00', 60000001, 150000001, 41, 16716000),
    ('1996-04-01 00:00:00', 150000001, 1000000000, 46, 53616000),
    ('1997-01-01 00:00:00', 0, 7200001, 10, 0),
    ('1997-01-01 00:00:00', 7200001, 14400001, 22, 720000),
    ('1997-01-01 00:00:00', 14400001, 30000001, 27, 2304000),
    ('1997-01-01 00:00:00', 30000001, 60000001, 34, 6516000),
    ('1997-01-01 00:00:00', 60000001, 150000001, 41, 16716000),
    ('1997-01-01 00:00:00', 150000001, 1000000000, 46, 53616000),
    ('1998-01-01 00:00:00', 0, 15000001, 18.5, 0),
    ('1998-01-01 00:00:00', 15000001, 30000001, 26.5, 2775000),
    ('1998-01-01 00:00:00', 30000001, 60000001, 33.5, 6750000),
    ('1998-01-01 00:00:00', 60000001, 135000001, 39.5, 16800000),
    ('1998-01-01 00:00:00', 135000001, 1000000000, 45.5, 46425000),
    ('2000-01-01 00:00:00', 0, 20000001, 18.5, 0),
    ('2000-01-01 00:00:00', 20000001, 30000001, 25.5, 3700000),
    ('2000-01-01 00:00:00', 30000001, 60000001, 33.5, 6250000),
    ('2000-01-01 00:00:00', 60000001, 135000001, 39.5, 16300000),
    ('2000-01-01 00:00:00', 135000001, 1000000000, 45.5, 45925000),
    ('2001-01-01 00:00:00', 0, 20000001, 18, 0),
    ('2001-01-01 00:00:00', 20000001, 30000001, 24, 3600000),
    ('2001-01-01 00:00:00', 30000001, 60000001, 32, 6000000),
    ('2001-01-01 00:00:00', 60000001, 135000001, 39, 15600000),
    ('2001-01-01 00:00:00', 135000001, 1000000000, 45, 44850000),
    ('2002-01-01 00:00:00', 0, 10329.15, 18, 0),
    ('2002-01-01 00:00:00', 10329.151, 15493.7, 24, 1859),
    ('2002-01-01 00:00:00', 15493.701, 30987.42, 32, 3099),
    ('2002-01-01 00:00:00', 30987.421, 69721.69, 39, 8057),
    ('2002-01-01 00:00:00', 69721.691, 1000000000, 45, 23163),
    ('2003-01-01 00:00:00', 0, 15000, 23, 0),
    ('2003-01-01 00:00:00', 15000.01, 29000, 29, 3450),
    ('2003-01-01 00:00:00', 29000.01, 32600, 31, 7510),
    ('2003-01-01 00:00:00', 32600.01, 70000, 39, 8626),
    ('2003-01-01 00:00:00', 70000.01, 1000000000, 45, 23212),
    ('2005-01-01 00:00:00', 0, 26000, 23, 0),
    ('2005-01-01 00:00:00', 26000.01, 33500, 33, 5980),
    ('2005-01-01 00:00:00', 33500.01, 100000, 39, 8455),
    ('2005-01-01 00:00:00', 100000.01, 1000000000, 43, 34390),
    ('2007-01-01 00:00:00', 0, 15000, 23, 0),
    ('2007-01-01 00:00:00', 15000.01, 28000, 27, 3450),
    ('2007-01-01 00:00:00', 28000.01, 55000, 38, 6960),
    ('2007-01-01 00:00:00', 55000.01, 75000, 41, 17220),
    ('2007-01-01 00:00:00', 75000.01, 1000000000, 43, 25420),
    ('2022-01-01 00:00:00', 0, 15000, 23, 0),
    ('2022-01-01 00:00:00', 15000.01, 28000, 25, 3450),
    ('2022-01-01 00:00:00', 28000.01, 50000, 35, 6700),
    ('2022-01-01 00:00:00', 50000.01, 1000000000, 43, 14400),
    ('2024-01-01 00:00:00', 0, 28000, 23, 0),
    ('2024-01-01 00:00:00', 28000.01, 50000, 35, 6440),
    ('2024-01-01 00:00:00', 50000, 1000000000, 43, 14140.0);

-- Work and pension deductions: the values held by GarmeTia ClsTabelleDati.
INSERT INTO DetrazioniLavoro VALUES
    ('2007-01-01 00:00:00', '2021-12-31 00:00:00', 0, 3000, 0, 690),
    ('2007-01-01 00:00:00', '2021-12-31 00:00:00', 3000, 8000, 1840, 690),
    ('2007-01-01 00:00:00', '2021-12-31 00:00:00', 8000, 15000, 1338, 0),
    ('2007-01-01 00:00:00', '2021-12-31 00:00:00', 15000, 55000, 1338, 0),
    ('2007-01-01 00:00:00', '2021-12-31 00:00:00', 55000, 10000000, 0, 0),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 0, 15000, 1880, 0),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 15000, 28000, 1190, 1910),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 28000, 50000, 1910, 0),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 50000, 10000000, 0, 0);

INSERT INTO DetrazioniPensioni VALUES
    ('2007-01-01 00:00:00', '2009-12-31 00:00:00', 0, 7500, 1725, 0),
    ('2007-01-01 00:00:00', '2009-12-31 00:00:00', 7500, 55000, 1725, 0),
    ('2010-01-01 00:00:00', '2021-12-31 00:00:00', 0, 7500, 9, 1725),
    ('2010-01-01 00:00:00', '2021-12-31 00:00:00', 7500, 15000, 470, 1255),
    ('2010-01-01 00:00:00', '2021-12-31 00:00:00', 15000, 55000, 1255, 0),
    ('2010-01-01 00:00:00', '2021-12-31 00:00:00', 55000, 1000000, 0, 0),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 0, 3100, 0, 713),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 3100, 8500, 1955, 713),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 8500, 28000, 1255, 700),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 28000, 50000, 700, 0),
    ('2022-01-01 00:00:00', '3000-01-01 00:00:00', 50000, 1000000, 0, 0);

-- Spouse deduction: the values held by ClsTabelleDati (DetrazioneMoglie); DetrazioneMassima is
-- the highest amount of the period.
INSERT INTO DetrazioniMoglie VALUES
    ('2004-01-01 00:00:00', '2006-12-31 00:00:00', 0, 15493.71, 546.18, 0, 546.18),
    ('2004-01-01 00:00:00', '2006-12-31 00:00:00', 15493.72, 30987.41, 496.6, 0, 546.18),
    ('2004-01-01 00:00:00', '2006-12-31 00:00:00', 30987.42, 51645.69, 459.42, 0, 546.18),
    ('2004-01-01 00:00:00', '2006-12-31 00:00:00', 51645.7, 10000000, 422.23, 0, 546.18),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 0, 15000, 110, 800, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 15001, 29000, 0, 690, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 29001, 29200, 0, 700, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 29201, 34700, 0, 710, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 34701, 35000, 0, 720, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 35001, 35100, 0, 710, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 35101, 35200, 0, 700, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 35201, 40000, 0, 690, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 40001, 80000, 690, -1, 800),
    ('2007-01-01 00:00:00', '3000-12-31 00:00:00', 80001, 100000000, 0, 0, 800);

-- Per child, falling to 0 at 95000 of income (the code raises the ceiling by 15000 for each
-- further child).
INSERT INTO DetrazioniFigli VALUES
    ('2007-01-01 00:00:00', 0, 95000, 800),
    ('2007-01-01 00:00:00', 95000, 100000000, 0),
    ('2013-01-01 00:00:00', 0, 95000, 950),
    ('2013-01-01 00:00:00', 95000, 100000000, 0);

INSERT INTO Detrazionialtrifamiliari VALUES
    ('2007-01-01 00:00:00', 0, 80000, 750, 0, 750),
    ('2007-01-01 00:00:00', 80000, 100000000, 0, 0, 0);

-- Family deductions of the "no tax area" (2005-2006).
INSERT INTO NotaxFamiglia VALUES ('2005-01-01 00:00:00', 78000, 3200, 2900, 3450, 2900);

INSERT INTO TipoRiduzioni VALUES
    ('TES', 'Fondo pensione (Tesoro)'),
    ('INP', 'Contributo INPDAP'),
    ('OPR', 'Opera di previdenza (buonuscita)'),
    ('FCR', 'Fondo credito'),
    ('GES', 'GESCAL'),
    ('ASS', 'Assistenza sanitaria'),
    ('ENA', 'ENAM');

-- Employee contributions: percent (PercStipendio) applied on a percent of the base
-- (PercSuStipendio), for the salary and for the contingenza.
INSERT INTO Riduzioni VALUES
    ('1980-01-01 00:00:00', 'TES', 6.95, 100, 6.95, 100),
    ('1980-01-01 00:00:00', 'OPR', 2.5, 80, 0, 0),
    ('1980-01-01 00:00:00', 'FCR', 0.35, 100, 0.35, 100),
    ('1980-01-01 00:00:00', 'GES', 0.35, 100, 0.35, 100),
    ('1980-01-01 00:00:00', 'ENA', 0.8, 80, 0, 0),
    ('1995-01-01 00:00:00', 'TES', 8.75, 100, 8.75, 100),
    ('1995-01-01 00:00:00', 'OPR', 2.5, 80, 0, 0),
    ('1995-01-01 00:00:00', 'FCR', 0.35, 100, 0.35, 100),
    ('1995-01-01 00:00:00', 'GES', 0.35, 100, 0.35, 100),
    ('1995-01-01 00:00:00', 'ENA', 0.8, 80, 0, 0),
    ('1998-01-01 00:00:00', 'TES', 8.8, 100, 8.8, 100),
    ('1998-01-01 00:00:00', 'OPR', 2.5, 80, 0, 0),
    ('1998-01-01 00:00:00', 'FCR', 0.35, 100, 0.35, 100),
    ('1998-01-01 00:00:00', 'ENA', 0.8, 80, 0, 0);

INSERT INTO Regioni VALUES
    ('1', 'Piemonte', 'PIE'), ('2', 'Valle d''Aosta', 'VDA'), ('3', 'Lombardia', 'LOM'),
    ('4', 'Provincia di Bolzano', 'PAB'), ('5', 'Veneto', 'VEN'), ('6', 'Friuli-Venezia Giulia', 'FVG'),
    ('7', 'Liguria', 'LIG'), ('8', 'Emilia-Romagna', 'EMR'), ('9', 'Toscana', 'TOS'), ('10', 'Umbria', 'UMB'),
    ('11', 'Marche', 'MAR'), ('12', 'Lazio', 'LAZ'), ('13', 'Abruzzo', 'ABR'), ('14', 'Molise', 'MOL'),
    ('15', 'Campania', 'CAM'), ('16', 'Puglia', 'PUG'), ('17', 'Basilicata', 'BAS'), ('18', 'Calabria', 'CAL'),
    ('19', 'Sicilia', 'SIC'), ('20', 'Sardegna', 'SAR'), ('21', 'Provincia di Trento', 'PAT');

-- Regional surcharge: a flat rate (ImpostaMassima 0) until 2023, brackets from 2024.
INSERT INTO IrpefRegionale
SELECT CodiceRegione, b.* FROM Regioni, (VALUES
    ('1998-01-01 00:00:00', 0, 1000000000, 0.5, 0),
    ('2000-01-01 00:00:00', 0, 1000000000, 0.9, 0),
    ('2012-01-01 00:00:00', 0, 1000000000, 1.23, 0),
    ('2024-01-01 00:00:00', 0, 28000, 1.23, 0),
    ('2024-01-01 00:00:00', 28000.01, 50000, 1.73, 344.4),
    ('2024-01-01 00:00:00', 50000.01, 1000000000, 2.33, 725)) b;

INSERT INTO PensioneMinima VALUES
    (1985, 335000, 4355000), (1990, 476000, 6188000), (1996, 627000, 8151000), (2001, 725000, 9425000),
    (2002, 392.69, 5104.97), (2008, 443.12, 5760.56), (2019, 513.01, 6669.13), (2022, 524.34, 6816.42),
    (2023, 563.74, 7328.62), (2024, 598.61, 7781.93), (2025, 603.40, 7844.20);

-- Reserve coefficients for the redemption of the degree course, by age and years of service.
INSERT INTO Percentuali_Riscatto_Laurea
WITH RECURSIVE e(Eta) AS (SELECT 18 UNION ALL SELECT Eta + 1 FROM e WHERE Eta < 70),
a(Anni) AS (SELECT 0 UNION ALL SELECT Anni + 1 FROM a WHERE Anni < 43)
SELECT Eta, Anni, round(5.5 + 0.17 * (Eta - 20) + 0.04 * Anni, 4) FROM e, a;

INSERT INTO TipoNormativaRiscatto VALUES
    (1, 'Riscatto laurea, domande dal 02/10/1982 al 11/07/1997'),
    (2, 'Riscatto laurea D.Lgs. 184/1997, sistema retributivo'),
    (3, 'Riscatto laurea D.Lgs. 184/1997, sistema contributivo');

-- Reserve coefficients for rejoining (L. 29/79), by age and insurance years.
INSERT INTO Percentuali_Ricongiunzione
WITH RECURSIVE e(Eta) AS (SELECT 20 UNION ALL SELECT Eta + 1 FROM e WHERE Eta < 70),
d(Durata) AS (SELECT 0 UNION ALL SELECT Durata + 5 FROM d WHERE Durata < 40)
SELECT Eta, Durata, round(6 + 0.15 * (Eta - 20) + 0.03 * Durata, 4) FROM e, d;

INSERT INTO TipoNormativaRicongiunzione VALUES
    (1, 'Ricongiunzione legge 29/1979'),
    (2, 'Ricongiunzione legge 45/1990');

INSERT INTO MisuraPensioneSuperstiti VALUES
    (1, 'Coniuge solo', 60), (2, 'Coniuge e un figlio', 80), (3, 'Coniuge e due o più figli', 100),
    (4, 'Un figlio solo', 70), (5, 'Due figli', 80), (6, 'Tre o più figli', 100),
    (7, 'Un genitore', 15), (8, 'Due genitori', 30), (9, 'Un fratello o sorella', 15),
    (10, 'Due fratelli o sorelle', 30);

INSERT INTO RiduzionePensioneSuperstiti VALUES
    (2023, 3, 4, 21985.86, 29314.48, 25), (2023, 4, 5, 29314.48, 36643.10, 40),
    (2023, 5, 999, 36643.10, 999999999, 50),
    (2024, 3, 4, 23345.79, 31127.72, 25), (2024, 4, 5, 31127.72, 38909.65, 40),
    (2024, 5, 999, 38909.65, 999999999, 50);
