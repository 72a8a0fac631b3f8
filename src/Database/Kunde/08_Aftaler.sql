-- Agreements with the member's and the service's names (AftaleEdit reads an agreement's member
-- and service here when it is restarted).
CREATE VIEW viewAftaler AS
SELECT Aftaler.Aftaleident, Aftaler.MedlemIdent, Medlemmer.MedlemNavn, Aftaler.YdelseIdent, Katalog.YdelseNavn,
       Aftaler.StartDato, Aftaler.SlutDato, Aftaler.[OpkrævetTilDato]
FROM Aftaler
LEFT OUTER JOIN Medlemmer ON Medlemmer.MedlemIdent = Aftaler.MedlemIdent
LEFT OUTER JOIN Katalog ON Katalog.YdelseIdent = Aftaler.YdelseIdent
GO
