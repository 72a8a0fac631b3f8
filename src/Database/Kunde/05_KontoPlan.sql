-- Chart of accounts: the list of fixed-account roles and the group and collective account
-- tables. KontoPlan and KontoPlanFastKontoOpsatning are in 01_Tabeller.sql.

CREATE TABLE [FasteKonti] (
    [FastKontoID] int NOT NULL PRIMARY KEY,
    [FastKontoNavn] nvarchar(50) NOT NULL
)
GO
-- The six roles that FastKontoOpslag reads by number.
INSERT INTO [FasteKonti] ([FastKontoID], [FastKontoNavn]) VALUES (1, N'Debitorer')
GO
INSERT INTO [FasteKonti] ([FastKontoID], [FastKontoNavn]) VALUES (2, N'Kreditorer')
GO
INSERT INTO [FasteKonti] ([FastKontoID], [FastKontoNavn]) VALUES (3, N'Debitorindbetalinger')
GO
INSERT INTO [FasteKonti] ([FastKontoID], [FastKontoNavn]) VALUES (4, N'Købsmoms')
GO
INSERT INTO [FasteKonti] ([FastKontoID], [FastKontoNavn]) VALUES (5, N'Salgsmoms')
GO
INSERT INTO [FasteKonti] ([FastKontoID], [FastKontoNavn]) VALUES (6, N'Årets resultat')
GO
CREATE TABLE [KontoPlanGruppeKonto] (
    [GruppeKontoIdent] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ArsRegnskabID] int NOT NULL,
    [GruppeKontoNavn] nvarchar(50) NULL
)
GO
CREATE TABLE [KontoPlanSamleKonto] (
    [SamleKontoIdent] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ArsRegnskabID] int NOT NULL,
    [SamleKontoNavn] nvarchar(50) NULL
)
GO
