-- Billing: the counts that formOpkrevFakturaer shows before a collection run
-- (dsAcceptOpkrevning). setOpkrevningMarkering copies each marked invoice's OpkrevMedie into
-- Flag: 1 paper, 2 e-mail, 3 PBS.

CREATE VIEW [AntalFakturaTil Papir] AS
SELECT COUNT(*) AS Antal FROM Posteringer WHERE (Flag = 1) AND (PosteringType = N'F')
GO

CREATE VIEW [AntalFakturaTil Mail] AS
SELECT COUNT(*) AS Antal FROM Posteringer WHERE (Flag = 2) AND (PosteringType = N'F')
GO

CREATE VIEW [AntalFakturaTil Pbs] AS
SELECT COUNT(*) AS Antal FROM Posteringer WHERE (Flag = 3) AND (PosteringType = N'F')
GO
