-- Customer database: core tables and the lookup rows a new database needs.
-- Column names and sizes follow the program's typed DataSets and SQL.

CREATE TABLE [System] (
    LicensIdent nvarchar(16) NOT NULL PRIMARY KEY,
    LicensNavn nvarchar(50) NULL,
    LicensAdresse1 nvarchar(50) NULL,
    LicensAdresse2 nvarchar(50) NULL,
    LicensPostNummer nvarchar(4) NULL,
    Telefon1Sted nvarchar(50) NULL,
    Telefon1 nvarchar(9) NULL,
    Telefon2Sted nvarchar(50) NULL,
    Telefon2 nvarchar(9) NULL,
    LicensFax nvarchar(9) NULL,
    LicensMail nvarchar(50) NULL,
    LicensWWW nvarchar(200) NULL,
    Logo nvarchar(256) NULL,
    LogoBillede image NULL,
    SE_Nummer nvarchar(8) NULL,
    MedlCheck1 bit NULL DEFAULT 0,
    MedlCheck1Tekst nvarchar(32) NULL,
    MedlCheck2 bit NULL DEFAULT 0,
    MedlCheck2Tekst nvarchar(32) NULL
)
GO

CREATE TABLE Postby (
    Postnummer nvarchar(4) NOT NULL PRIMARY KEY,
    [By] nvarchar(255) NULL
)
GO

CREATE TABLE Kommuner (
    KommuneNummer nvarchar(3) NOT NULL PRIMARY KEY,
    KommuneNavn nvarchar(36) NOT NULL
)
GO

CREATE TABLE System_Girokort (
    FIK_ID int NOT NULL PRIMARY KEY,
    Betegnelse nvarchar(50) NULL
)
GO

CREATE TABLE Afdeling (
    AfdelingID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    AfdelingNavn nvarchar(50) NULL,
    AktivtRegnskabID int NOT NULL DEFAULT 0,
    visBetalerIdent bit NOT NULL DEFAULT 0,
    visBetalerIdentTekst nvarchar(256) NULL,
    visBankInfo bit NOT NULL DEFAULT 0,
    visBankInfoTekst nvarchar(256) NULL,
    BankNavn nvarchar(50) NULL,
    RegNr nvarchar(4) NULL,
    KontoNr nvarchar(10) NULL,
    KreditorNummer nvarchar(8) NULL,
    KortNummer nvarchar(2) NULL,
    BetIdMedlemNr bit NOT NULL DEFAULT 1,
    PBS_Nummer nvarchar(8) NULL,
    PBS_DelSystem nvarchar(3) NULL,
    PBS_DebitorGruppe nvarchar(5) NULL,
    eMail_smtpServer nvarchar(50) NULL,
    eMail_smtpPort nvarchar(4) NULL,
    eMailCCAdresse nvarchar(50) NULL,
    eMailCCNavn nvarchar(50) NULL,
    eMailBccAdresse nvarchar(50) NULL,
    eMail_ReplyTo nvarchar(50) NULL,
    eMail_ReplyToName nvarchar(50) NULL,
    eMail_From nvarchar(50) NULL,
    eMail_FromName nvarchar(50) NULL,
    eMailOpkrTxt nvarchar(400) NULL,
    AnvendtPapirFaktura int NOT NULL DEFAULT 1,
    FakturaFastTekst nvarchar(4000) NULL,
    [RykkerGebyrBeløb] money NOT NULL DEFAULT 0,
    RykkerGebyrKonto int NULL,
    RykkerGebyrText nvarchar(25) NULL,
    AutoPortoBeloeb bit NOT NULL DEFAULT 0,
    PortoBeloeb money NULL,
    PortoKonto int NULL,
    PortoText nvarchar(25) NULL,
    MomsProcent decimal(5,2) NOT NULL DEFAULT 0,
    FakturaNummer int NOT NULL DEFAULT 1,
    KontoUdtogSkyldigText nvarchar(50) NULL DEFAULT N'Os Tilgode',
    KontoUdtogTilgodeText nvarchar(50) NULL DEFAULT N'Dem tilgode',
    KontoUdtogFastTekst nvarchar(4000) NULL,
    KontoUdtogManederBagud smallint NOT NULL DEFAULT 3,
    KontoUdtogKunAfdeling bit NOT NULL DEFAULT 1,
    RykkerText1 nvarchar(4000) NULL,
    RykkerTekst2 nvarchar(4000) NULL,
    RykkerMailFolgeText nvarchar(4000) NULL,
    KontoudtogMailFolgeText nvarchar(max) NULL,
    VisCpr bit NOT NULL DEFAULT 0,
    BrevHoved1 nvarchar(100) NULL,
    BrevHoved2 nvarchar(100) NULL,
    BrevHoved3 nvarchar(100) NULL,
    BrevHoved4 nvarchar(100) NULL,
    TlfSted1 nvarchar(50) NULL,
    Tlf1 nvarchar(9) NULL,
    TlfSted2 nvarchar(50) NULL,
    Tlf2 nvarchar(9) NULL,
    Gebyr1 money NULL DEFAULT 0,
    Gebyr2 money NULL DEFAULT 0,
    Gebyr3 money NULL DEFAULT 0,
    Gebyr4 money NULL DEFAULT 0
)
GO

CREATE TABLE ArsRegnskab (
    ArsRegnskabIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    AfdelingID int NOT NULL,
    ArsRegnskabNavn nvarchar(50) NULL,
    FraDato smalldatetime NULL,
    Tildato smalldatetime NULL,
    Afsluttet bit NOT NULL DEFAULT 0,
    Parent int NULL DEFAULT 0,
    MomsPct decimal(5,2) NULL DEFAULT 0
)
GO

-- A year's chart of accounts goes with the year (Afdeling_Regnskaber.SletRegnskab: "Slet regnskabet ... med kontoplan?").
CREATE TABLE KontoPlan (
    KontoPlanIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Parent int NOT NULL,
    NodeLevel smallint NOT NULL,
    ArsRegnskab int NOT NULL REFERENCES ArsRegnskab (ArsRegnskabIdent) ON DELETE CASCADE,
    KontoIdent int NOT NULL,
    GruppeKonto int NULL,
    SamleKonto int NULL,
    DriftFinans smallint NOT NULL,
    KontoNummer int NULL,
    KontoNavn nvarchar(50) NULL,
    BudgetKredit money NULL,
    PrimoSaldo money NULL,
    AutoAfloftMoms bit NOT NULL DEFAULT 0,
    KreditDebet smallint NULL,
    Modpostering int NULL
)
GO

-- The fixed-account roles (FastKontoOpslag: 1 debtors .. 6 year result).
CREATE TABLE KontoPlanFastKonto (
    FastKontoID int NOT NULL PRIMARY KEY,
    FastKontoNavn nvarchar(50) NULL
)
GO

CREATE TABLE KontoPlanFastKontoOpsatning (
    ArsRegnskab int NOT NULL,
    FastKonto int NOT NULL,
    KontoIdent int NOT NULL DEFAULT 0,
    PRIMARY KEY (ArsRegnskab, FastKonto)
)
GO

CREATE TABLE KontoPlanGruppeKonto (
    GruppeKontoIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ArsRegnskabID int NOT NULL,
    GruppeKontoNummer int NULL,
    GruppeKontoNavn nvarchar(50) NULL
)
GO

CREATE TABLE KontoPlanSamleKonto (
    SamleKontoIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ArsRegnskabID int NOT NULL,
    SamleKontoNummer int NULL,
    SamleKontoNavn nvarchar(50) NULL
)
GO

CREATE TABLE Medlemmer (
    MedlemIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MedlemNummer int NULL,
    MedlemNavn nvarchar(40) NULL,
    MedlemAdresse nvarchar(40) NULL,
    MedlemStednavn nvarchar(40) NULL,
    MedlemPostnr nvarchar(4) NULL,
    MedlemKommune nvarchar(3) NULL,
    MedlemTelefon nvarchar(9) NULL,
    MedlemMobil nvarchar(9) NULL,
    Email nvarchar(100) NULL,
    Email2 nvarchar(100) NULL,
    MedlemFodselsDato smalldatetime NULL,
    MedlemCPR nvarchar(4) NULL,
    MedlemKoen nvarchar(1) NULL,
    MedlemIndmeldDato date NULL, -- a date: a time of day (FormGenindmeld) would keep the member off that day's lists
    MedlemUdmeldDato smalldatetime NULL,
    [MedlemFunktionInstruktør] bit NULL DEFAULT 0,
    [MedlemFunktionHjælper] bit NULL DEFAULT 0,
    Handicap bit NULL DEFAULT 0,
    [Bemærkning] nvarchar(max) NULL,
    FakturaMedlemIdent int NULL DEFAULT 0,
    Status int NULL,
    OpkrevningsMetode smallint NOT NULL DEFAULT 0,
    MedlCheck1 bit NULL DEFAULT 0,
    MedlCheck2 bit NULL DEFAULT 0
)
GO

CREATE TABLE Katalog (
    YdelseIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    YdelseNavn nvarchar(80) NULL DEFAULT N'',
    YdelseBemarkning nvarchar(255) NULL,
    YdelsePris money NULL DEFAULT 0,
    YdelseMoms money NULL DEFAULT 0,
    PrisPeriode smallint NULL DEFAULT 3,
    ForudBetaling bit NULL DEFAULT 1,
    FakturaTextKort nvarchar(25) NULL,
    FakturaTextLang nvarchar(47) NULL,
    BetalingsFri smallint NULL DEFAULT 0,
    MomsKonto int NULL,
    PrisPeriodeAntal smallint NULL,
    [OpkrævningsPeriode] smallint NULL,
    Abonnement bit NULL,
    KontoIdent int NOT NULL DEFAULT 0,
    AfdelingID int NOT NULL
)
GO

CREATE TABLE Aftaler (
    Aftaleident int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MedlemIdent int NOT NULL,
    YdelseIdent int NOT NULL,
    StartDato smalldatetime NULL,
    SlutDato smalldatetime NULL,
    EngangsBetaling money NULL,
    EngangsMoms money NULL,
    [Bemærkning] nvarchar(255) NULL,
    [OpkrævetTilDato] smalldatetime NULL
)
GO

CREATE TABLE Kreditorer (
    KreditorIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    KreditorNummer nvarchar(50) NULL,
    KreditorNavn nvarchar(50) NULL
)
GO

CREATE TABLE Posteringer (
    PosteringIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ArsRegnskab int NOT NULL,
    Konto int NOT NULL,
    MedlemIdent int NOT NULL DEFAULT 0,
    BetalerMedlemIdent int NULL DEFAULT 0,
    KreditorIdent int NOT NULL DEFAULT 0,
    AftaleIdent int NOT NULL DEFAULT 0,
    HestIdent int NULL DEFAULT 0,
    PosteringType nvarchar(1) NOT NULL,
    BilagNummer int NULL,
    TmpBilagNummer int NULL,
    [BogførDato] smalldatetime NULL,
    PeriodeFra smalldatetime NULL,
    PeriodeTil smalldatetime NULL,
    KortPosteringText nvarchar(25) NULL,
    LangPosteringText nvarchar(43) NULL,
    Kredit money NOT NULL DEFAULT 0,
    Debet money NOT NULL DEFAULT 0,
    MomsKonto int NULL,
    KreditMoms money NULL,
    DebetMoms money NULL,
    MomsAfregningsDato smalldatetime NULL,
    Flag smallint NOT NULL DEFAULT 0,
    OpkrevMedie smallint NOT NULL DEFAULT 0,
    swSpecial nvarchar(1) NULL
)
GO

CREATE TABLE PBS_Advis (
    PBSAdvisIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    AfdelingID int NULL,
    AdvisType smallint NULL,
    BilagNummer int NULL,
    HestIdent int NULL,
    PeriodeTil smalldatetime NULL,
    AdvisText nvarchar(50) NULL,
    Konto int NULL,
    MedlemIdent int NULL,
    Kredit money NULL,
    Debet money NULL,
    MomsKonto int NULL,
    KreditMoms money NULL,
    DebetMoms money NULL,
    Flag bit NULL DEFAULT 0
)
GO

CREATE TABLE Aktiviteter (
    AktivitetID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    AktivitetNavn nvarchar(50) NULL
)
GO

-- An activity that members use cannot be deleted (Aktiviteter.btnGem_Click relies on it).
CREATE TABLE MedlemAktiviteter (
    MedlemID int NOT NULL,
    AktivitetID int NOT NULL REFERENCES Aktiviteter (AktivitetID),
    PRIMARY KEY (MedlemID, AktivitetID)
)
GO

-- Age bands for the statistics (FormEditAldersGruppering).
CREATE TABLE StatistikAldersGrupper (
    AldersGruppeID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FraAlder int NULL,
    TilAlder int NULL,
    Tekst nvarchar(20) NULL
)
GO

CREATE TABLE lookupKoen (
    KoenID nvarchar(1) NOT NULL PRIMARY KEY,
    KoenTekst nvarchar(10) NOT NULL
)
GO

CREATE TABLE lookupStatus (
    StatusID int NOT NULL PRIMARY KEY,
    StatusTekst nvarchar(10) NOT NULL
)
GO

CREATE TABLE SystemOpkrevningsMetode (
    Opkrevningsmetode smallint NOT NULL PRIMARY KEY,
    OpkrevningsMetodeText nvarchar(50) NULL
)
GO

CREATE TABLE lookupPrisPeriode (
    PrisPeriode smallint NOT NULL PRIMARY KEY,
    PrisPeriodeTekst nvarchar(20) NULL
)
GO

CREATE TABLE lookupBetalingsfri (
    BetalingsFriID smallint NOT NULL PRIMARY KEY,
    BetalingsfriTekst nvarchar(20) NULL
)
GO

CREATE TABLE lookupKreditDebet (
    KDident int NOT NULL PRIMARY KEY,
    KreditDebet nvarchar(6) NOT NULL
)
GO

INSERT INTO KontoPlanFastKonto (FastKontoID, FastKontoNavn) VALUES
    (1, N'Debitorer'),
    (2, N'Kreditorer'),
    (3, N'Debitorindbetalinger'),
    (4, N'Købsmoms'),
    (5, N'Salgsmoms'),
    (6, N'Årets resultat')
GO

INSERT INTO lookupKoen (KoenID, KoenTekst) VALUES
    (N'M', N'Mand'),
    (N'K', N'Kvinde')
GO

INSERT INTO lookupStatus (StatusID, StatusTekst) VALUES
    (1, N'Aktiv'),
    (2, N'Passiv')
GO

INSERT INTO SystemOpkrevningsMetode (Opkrevningsmetode, OpkrevningsMetodeText) VALUES
    (0, N'Ingen'),
    (1, N'Faktura'),
    (2, N'E-mail'),
    (3, N'Betalingsservice')
GO

INSERT INTO lookupPrisPeriode (PrisPeriode, PrisPeriodeTekst) VALUES
    (1, N'Pr. gang'),
    (2, N'Uge'),
    (3, N'Måned'),
    (4, N'Kvartal'),
    (5, N'Halvår'),
    (6, N'År')
GO

INSERT INTO lookupBetalingsfri (BetalingsFriID, BetalingsfriTekst) VALUES
    (0, N'Ingen'),
    (1, N'Januar'),
    (2, N'Februar'),
    (3, N'Marts'),
    (4, N'April'),
    (5, N'Maj'),
    (6, N'Juni'),
    (7, N'Juli'),
    (8, N'August'),
    (9, N'September'),
    (10, N'Oktober'),
    (11, N'November'),
    (12, N'December')
GO

INSERT INTO lookupKreditDebet (KDident, KreditDebet) VALUES
    (0, N''),
    (1, N'Kredit'),
    (2, N'Debet')
GO

INSERT INTO System_Girokort (FIK_ID, Betegnelse) VALUES
    (1, N'Faktura'),
    (2, N'Faktura med FIK +71')
GO

INSERT INTO StatistikAldersGrupper (FraAlder, TilAlder, Tekst) VALUES
    (0, 12, N' - 12'),
    (13, 17, N'13 - 17'),
    (18, 24, N'18 - 24'),
    (25, 59, N'25 - 59'),
    (60, 999, N'60 -   ')
GO
