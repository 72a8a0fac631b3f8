-- Catalogue (issue 6): the price-period and payment-free-month lookups that Katalog_Edit and the
-- catalogue window show (the same texts as evtaNor.Settings.constPRISPERIODE and constMAANEDNAVNE).
CREATE TABLE [lookupPrisPeriode] ([PrisPeriode] smallint NOT NULL PRIMARY KEY, [PrisPeriodeTekst] nvarchar(20) NOT NULL)
GO
INSERT INTO [lookupPrisPeriode] ([PrisPeriode], [PrisPeriodeTekst]) VALUES (1, 'Pr. gang'), (2, 'Uge'), (3, 'Måned'), (4, 'Kvartal'), (5, 'Halvår'), (6, 'År')
GO
CREATE TABLE [lookupBetalingsfri] ([BetalingsFriID] smallint NOT NULL PRIMARY KEY, [BetalingsfriTekst] nvarchar(20) NOT NULL)
GO
INSERT INTO [lookupBetalingsfri] ([BetalingsFriID], [BetalingsfriTekst]) VALUES (0, 'Ingen'), (1, 'Januar'), (2, 'Februar'), (3, 'Marts'), (4, 'April'), (5, 'Maj'), (6, 'Juni'), (7, 'Juli'), (8, 'August'), (9, 'September'), (10, 'Oktober'), (11, 'November'), (12, 'December')
GO
