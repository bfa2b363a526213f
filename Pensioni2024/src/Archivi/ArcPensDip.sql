-- ArcPensDip.Mdb: the employee archive (personal data, services, pay) and the code tables of the
-- program. SQLite script; the build runs it with sqlite3 into Archivi/ArcPensDip.Mdb.
-- Employee tables start empty. Dates are written 'YYYY-MM-DD 00:00:00'.

CREATE TABLE TabMansione (
    CodiceMansione SMALLINT NOT NULL PRIMARY KEY,
    NomeMansione TEXT(50),
    OreMansione SMALLINT,
    LivelloStipendio INT,
    TipoMansione TEXT(3),
    TipoContratto TEXT(1),
    ImmissioneInruolo TEXT(1)
);

CREATE TABLE Anagrafe (
    CodiceLavoratore TEXT(7) NOT NULL PRIMARY KEY,
    Cognome TEXT(50),
    Nome TEXT(50),
    DataNascita DATETIME,
    Sesso TEXT(1),
    Codice_Coniuge SMALLINT,
    FigliMinori3Anni SMALLINT,
    FigliMaggiori3Anni SMALLINT,
    AltriFamiliari SMALLINT,
    CodicePensione TEXT(3),
    MesePensione TEXT(2),
    AnnoPensione TEXT(4),
    DataPensione DATETIME,
    TipoCalcoloPensione TEXT(50),
    CodiceCessazione TEXT(4),
    DataCessazione DATETIME,
    MeseCalcoloStipendio TEXT(2),
    AnnoCalcoloStipendio TEXT(4),
    DataCalcoloStipendio DATETIME,
    MeseCalcolo INT,
    AnnoCalcolo INT,
    MesiConvenzionali INT,
    CkOrfanoDiGuerra SMALLINT,
    MansionePensionamento TEXT(3),
    DataImmissioneGiuridica DATETIME,
    DataImmissioneEconomica DATETIME,
    CodiceMansioneImmissione SMALLINT,
    DataInizioContributivo DATETIME,
    DataInizioTFR DATETIME,
    AnniPreruolo INT,
    MesiPreruolo INT,
    GiorniPreruolo INT,
    AnniMilitare SMALLINT,
    MesiMilitare SMALLINT,
    GiorniMilitare SMALLINT,
    DataRicostruzioneCarriera DATETIME,
    CodiceComuneNasc TEXT(4),
    PersoneACarico TEXT(5),
    OpzioneTuttoContributivo BIT
);

CREATE TABLE ServiziRuolo (
    CodiceLavoratore TEXT(7) NOT NULL,
    DataInizio DATETIME NOT NULL,
    CodiceMotivazione INT,
    CodiceMansione SMALLINT,
    AnnoClasseStipendio SMALLINT,
    NomeClasseStipendio TEXT(20),
    PosizioneStipendio SMALLINT,
    OrarioSvolto INT,
    OreAggiuntive SMALLINT,
    AnniGiuriEconom SMALLINT,
    MesiGiuriEconom SMALLINT,
    AnniSoloEconom SMALLINT,
    MesiSoloEconom SMALLINT,
    ImportoAdPersonam CURRENCY,
    ImportoAggiuntivoPensione CURRENCY,
    ImportoAggiuntivoBuonuscita CURRENCY,
    CodiceTipoImporto INT,
    PRIMARY KEY (CodiceLavoratore, DataInizio),
    FOREIGN KEY (CodiceLavoratore) REFERENCES Anagrafe ON DELETE CASCADE
);

CREATE TABLE ServiziPreruolo (
    CodiceLavoratore TEXT(7) NOT NULL,
    DataInizio DATETIME NOT NULL,
    DataFine DATETIME,
    CodiceTipoPreruolo TEXT(4),
    CodiceMansione SMALLINT,
    OrarioSvolto INT,
    CodiceTipoRuolo TEXT(1),
    Anni SMALLINT,
    Mesi SMALLINT,
    Giorni SMALLINT,
    PRIMARY KEY (CodiceLavoratore, DataInizio),
    FOREIGN KEY (CodiceLavoratore) REFERENCES Anagrafe ON DELETE CASCADE
);

CREATE TABLE DatiPeriodiPensione (
    CodiceLavoratore TEXT(7) NOT NULL,
    CodiceDato INT NOT NULL,
    TipoServizi TEXT(50),
    Anni INT,
    Mesi INT,
    Giorni INT,
    ValidoPensione BIT,
    ValidoBuonuscita BIT,
    PRIMARY KEY (CodiceLavoratore, CodiceDato),
    FOREIGN KEY (CodiceLavoratore) REFERENCES Anagrafe ON DELETE CASCADE
);

CREATE TABLE CompensiMensiliTotali (
    CodiceLavoratore TEXT(7) NOT NULL,
    Anno INT NOT NULL,
    NumeroMese INT NOT NULL,
    Stipendio CURRENCY,
    IIS CURRENCY,
    AltriCompensi01 CURRENCY,
    AltriCompensi02 CURRENCY,
    CompensiAccessori CURRENCY,
    ValidoTuttoAnno BIT,
    CodiceValuta TEXT(2),
    PercentualeIIS INT,
    PercentualeAC01 INT,
    PercentualeAC02 INT,
    CodiceMotivazione INT,
    PRIMARY KEY (CodiceLavoratore, Anno, NumeroMese),
    FOREIGN KEY (CodiceLavoratore) REFERENCES Anagrafe ON DELETE CASCADE
);

CREATE TABLE CompensiMensiliDirigenti (
    CodiceLavoratore TEXT(7) NOT NULL,
    CodiceValuta TEXT(2),
    Anno INT NOT NULL,
    NumeroMese INT NOT NULL,
    StipendioBase CURRENCY,
    Vacanza CURRENCY,
    Contingenza CURRENCY,
    RetribuzionePosizione_Fissa CURRENCY,
    RetribuzionePosizione_Variabile CURRENCY,
    RetribuzioneRisultato CURRENCY,
    AdPersonam CURRENCY,
    AltreVoci_Stipendio CURRENCY,
    CompensiAccessori CURRENCY,
    IndennitaReggenza CURRENCY,
    CompensiAccessori_Altri CURRENCY,
    CodiceMotivazione INT,
    PRIMARY KEY (CodiceLavoratore, Anno, NumeroMese),
    FOREIGN KEY (CodiceLavoratore) REFERENCES Anagrafe ON DELETE CASCADE
);

CREATE TABLE CompensiAggiuntivi (
    CodiceLavoratore TEXT(7) NOT NULL,
    Anno INT NOT NULL,
    ImportoCompenso CURRENCY,
    TipoValuta TEXT(2),
    PRIMARY KEY (CodiceLavoratore, Anno),
    FOREIGN KEY (CodiceLavoratore) REFERENCES Anagrafe ON DELETE CASCADE
);

CREATE TABLE Anagrafe_Residenza (
    CodiceLavoratore TEXT(7) NOT NULL PRIMARY KEY,
    FOREIGN KEY (CodiceLavoratore) REFERENCES Anagrafe ON DELETE CASCADE
);

CREATE TABLE TipoPensione (
    CodicePensione TEXT(3) NOT NULL PRIMARY KEY,
    CausalePensione TEXT(50),
    FlagFornero BIT,
    Posizione INT
);

CREATE TABLE TabMotivazione (
    CodiceMotivazione INT NOT NULL PRIMARY KEY,
    NomeMotivazione TEXT(50),
    Tipo TEXT(1)
);

CREATE TABLE TipoMesi (
    NumeroMese INT NOT NULL PRIMARY KEY,
    NomeMese TEXT(20),
    TipoCalcolo TEXT(1)
);

CREATE TABLE TipoDatiUtiliPensione (
    CodiceDato INT NOT NULL PRIMARY KEY,
    Descrizione TEXT(80)
);

CREATE TABLE TipoPreruolo (
    CodiceTipoPreruolo TEXT(4) NOT NULL PRIMARY KEY,
    TipoPreruolo TEXT(50)
);

CREATE TABLE TipoValuta (
    CodiceValuta TEXT(2) NOT NULL PRIMARY KEY,
    NomeValuta TEXT(20)
);

-- Saved query: monthly totals per employee, one row per month, in date order.
CREATE VIEW QueCompensiTotali AS
    SELECT CodiceLavoratore,
           printf('%04d-%02d-01 00:00:00', Anno, NumeroMese) AS DataInizio,
           IFNULL(Stipendio, 0) + IFNULL(IIS, 0) + IFNULL(AltriCompensi01, 0) + IFNULL(AltriCompensi02, 0) AS TotaleStipendio,
           CompensiAccessori
    FROM CompensiMensiliTotali ORDER BY Anno, NumeroMese;

-- Roles. LivelloStipendio is the pay level of the salary tables in Stipendi.mdb; OreMansione the
-- weekly hours of the contract; TipoContratto 1 = school, 4 = other administrations.
INSERT INTO TabMansione VALUES
    (1, 'Collaboratore scolastico', 36, 30, 'ATA', '1', 'S'),
    (2, 'Assistente amministrativo', 36, 40, 'ATA', '1', 'S'),
    (3, 'Responsabile amministrativo', 36, 50, 'ATA', '1', 'S'),
    (4, 'Docente scuola dell''infanzia', 25, 60, 'DOC', '1', 'S'),
    (5, 'Docente scuola primaria', 24, 60, 'DOC', '1', 'S'),
    (6, 'Docente diplomato secondaria', 18, 61, 'DOC', '1', 'S'),
    (7, 'Docente laureato scuola media', 18, 70, 'DOC', '1', 'S'),
    (8, 'Docente laureato sc. superiore', 18, 71, 'DOC', '1', 'S'),
    (9, 'Docente di conservatorio', 12, 72, 'DOC', '1', 'S'),
    (10, 'Direttore didattico', 36, 90, 'DIR', '1', 'S'),
    (11, 'Preside', 36, 90, 'DIR', '1', 'S'),
    (12, 'Direttore servizi gen. e amm.', 36, 80, 'ATA', '1', 'S'),
    (13, 'Dirigente scolastico', 36, 100, 'DIR', '1', 'S'),
    (14, 'Altra amministrazione', 36, 20, 'ALT', '4', 'S'),
    (16, 'Ente locale', 36, 21, 'ALT', '4', 'N'),
    (17, 'Assistente tecnico', 36, 40, 'ATA', '1', 'S'),
    (18, 'Guardarobiere', 36, 31, 'ATA', '1', 'S'),
    (19, 'Aiutante cuoco', 36, 31, 'ATA', '1', 'S'),
    (20, 'Infermiere', 36, 41, 'ATA', '1', 'S'),
    (21, 'Cuoco', 36, 41, 'ATA', '1', 'S'),
    (23, 'Collab. scolastico servizi', 36, 30, 'ATA', '1', 'S'),
    (24, 'Coordinatore amministrativo', 36, 50, 'ATA', '1', 'S'),
    (25, 'Docente religione scuola media', 18, 70, 'DOC', '1', 'S'),
    (26, 'Docente religione primaria', 24, 60, 'DOC', '1', 'S'),
    (27, 'Docente religione infanzia', 25, 60, 'DOC', '1', 'S'),
    (28, 'Docente religione superiore', 18, 71, 'DOC', '1', 'S'),
    (30, 'Settore pubblico', 36, 20, 'ALT', '4', 'S'),
    (31, 'Settore privato', 40, 20, 'ALT', '4', 'S'),
    (32, 'Lavoro autonomo', 40, 20, 'ALT', '4', 'S');

INSERT INTO TipoPensione VALUES
    ('Vec', 'Pensione di vecchiaia', 1, 1),
    ('Ant', 'Pensione anticipata', 1, 2),
    ('Anz', 'Pensione di anzianità', 0, 3),
    ('InT', 'Inabilità totale', 1, 4),
    ('InM', 'Inabilità alla mansione', 1, 5),
    ('Pr1', 'Privilegio prima categoria', 1, 6),
    ('Pr2', 'Privilegio altre categorie', 1, 7),
    ('Con', 'Pensione contributiva', 1, 8);

-- Tipo: C = career event entered or derived from the career, T = change of the salary tables.
INSERT INTO TabMotivazione VALUES
    (0, 'Nessuna', 'C'),
    (1, 'Servizio di ruolo', 'C'),
    (2, 'Inizio calcolo', 'C'),
    (3, 'Data pensione', 'C'),
    (4, 'Variazione servizio', 'C'),
    (9, 'Fine servizio', 'C'),
    (27, 'Cessazione dal servizio', 'C'),
    (30, 'Variazione posizione', 'C'),
    (31, 'Nuova tabella stipendi', 'T'),
    (32, 'Importo fisso L. 438/92', 'T'),
    (33, 'Aumento contrattuale', 'T'),
    (34, 'Vacanza contrattuale', 'T'),
    (35, 'Altro aumento', 'T'),
    (36, 'Variazione contingenza', 'T'),
    (40, 'Compenso aggiuntivo', 'T'),
    (41, 'Opzione tutto contributivo', 'C'),
    (44, 'Passaggio all''euro', 'T'),
    (45, 'Inizio TFR', 'C'),
    (46, 'Inizio periodo contributivo', 'C'),
    (49, 'Variazione orario', 'C'),
    (50, 'Data calcolo stipendio', 'C'),
    (65, 'Compimento 65 anni', 'C'),
    (100, 'Dato fornito', 'C'),
    (101, 'Immissione economica', 'C'),
    (102, 'Decorrenza giuridica', 'C'),
    (103, 'Conferma in ruolo', 'C'),
    (104, 'Variazione fornita', 'C'),
    (105, 'Ricostruzione carriera', 'C'),
    (107, 'Scatto biennale', 'C'),
    (109, 'Recupero anzianità', 'C'),
    (110, 'Immissione in ruolo', 'C'),
    (114, 'Temporizzazione', 'C'),
    (115, 'Fine temporizzazione', 'C'),
    (120, 'Prima posizione economica', 'C'),
    (121, 'Seconda posizione economica', 'C'),
    (127, 'Cessazione TFS', 'C'),
    (130, 'Inizio carriera dirigente', 'C'),
    (137, 'Passaggio di classe', 'C'),
    (138, 'Passaggio di classe con scatti', 'C'),
    (139, 'Rateo 1996', 'C'),
    (140, 'Rateo 1997', 'C'),
    (150, 'Stipendio da emolumenti', 'C'),
    (152, 'Stipendio alla data di calcolo', 'C'),
    (160, 'Emolumenti mensili', 'C');

INSERT INTO TipoMesi VALUES
    (1, 'Gennaio', 'M'), (2, 'Febbraio', 'M'), (3, 'Marzo', 'M'), (4, 'Aprile', 'M'),
    (5, 'Maggio', 'M'), (6, 'Giugno', 'M'), (7, 'Luglio', 'M'), (8, 'Agosto', 'M'),
    (9, 'Settembre', 'M'), (10, 'Ottobre', 'M'), (11, 'Novembre', 'M'), (12, 'Dicembre', 'M'),
    (13, 'Tredicesima', 'T'), (14, 'Anno', 'A');

INSERT INTO TipoDatiUtiliPensione VALUES
    (1, 'Servizio di ruolo (dalla data di immissione economica)'),
    (2, 'Servizio non di ruolo in conto entrata tesoro'),
    (3, 'Servizio riunito o riunibile'),
    (4, 'Servizio ricongiungibile per iscrizione INPDAP'),
    (5, 'Servizio non di ruolo riscattato e/o computato'),
    (6, 'Servizio non di ruolo riscattabile e/o computabile'),
    (7, 'Periodi ricongiunti ai sensi della legge 29/79 e 45/90'),
    (8, 'Durata legale corso studi'),
    (9, 'Servizio militare'),
    (10, 'Supervalutazioni precedenti il 31/12/1992'),
    (11, 'Supervalutazioni tra il 01/01/1993 ed il 31/12/1995'),
    (12, 'Supervalutazioni tra il 01/01/1996 ed il 31/12/1997'),
    (13, 'Supervalutazioni tra il 01/01/1998 ed il 31/12/2011'),
    (14, 'Supervalutazioni dopo il 31/12/2011');

-- The codes stand for rows 2 to 6 of the services useful for the pension (TipoDatiUtiliPensione).
INSERT INTO TipoPreruolo VALUES
    ('EXSE', 'Non di ruolo in conto entrata Tesoro'),
    ('SERR', 'Servizio riunito o riunibile'),
    ('SERI', 'Servizio ricongiungibile INPDAP'),
    ('SERT', 'Servizio riscattato o computato'),
    ('SERL', 'Servizio riscattabile o computabile');

INSERT INTO TipoValuta VALUES ('Eu', 'Euro'), ('Li', 'Lire');
