-- The Medlem window's views (dsviewMedlem).

-- One row per member with the texts of its lookups; the two check boxes as Ja/Nej.
CREATE VIEW viewMedlem AS
SELECT Medlemmer.MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Medlemmer.MedlemAdresse, Medlemmer.MedlemStednavn,
       Medlemmer.MedlemPostnr, Postby.[By], Medlemmer.MedlemFodselsDato, Medlemmer.MedlemCPR, lookupKoen.KoenTekst,
       Medlemmer.MedlemIndmeldDato, Medlemmer.MedlemUdmeldDato, Medlemmer.MedlemTelefon, Medlemmer.MedlemMobil, Medlemmer.Email,
       Medlemmer.Email2, Medlemmer.[Bemærkning], Kommuner.KommuneNavn, lookupStatus.StatusTekst, Medlemmer.OpkrevningsMetode,
       SystemOpkrevningsMetode.OpkrevningsMetodeText, Betaler.MedlemNavn AS FakturaMedlem,
       CASE WHEN Medlemmer.MedlCheck1 = 1 THEN N'Ja' ELSE N'Nej' END AS MedlCheck1,
       CASE WHEN Medlemmer.MedlCheck2 = 1 THEN N'Ja' ELSE N'Nej' END AS MedlCheck2
FROM Medlemmer
LEFT OUTER JOIN Postby ON Postby.Postnummer = Medlemmer.MedlemPostnr
LEFT OUTER JOIN lookupKoen ON lookupKoen.KoenID = Medlemmer.MedlemKoen
LEFT OUTER JOIN Kommuner ON Kommuner.KommuneNummer = Medlemmer.MedlemKommune
LEFT OUTER JOIN lookupStatus ON lookupStatus.StatusID = Medlemmer.Status
LEFT OUTER JOIN SystemOpkrevningsMetode ON SystemOpkrevningsMetode.Opkrevningsmetode = Medlemmer.OpkrevningsMetode
LEFT OUTER JOIN Medlemmer AS Betaler ON Betaler.MedlemIdent = Medlemmer.FakturaMedlemIdent
GO

-- Every member's agreements with the service and the department it belongs to.
CREATE VIEW viewMedlemAftaler AS
SELECT Aftaler.Aftaleident, Aftaler.MedlemIdent, Katalog.YdelseNavn, Aftaler.StartDato, Aftaler.SlutDato, Aftaler.[OpkrævetTilDato],
       Afdeling.AfdelingNavn, Aftaler.YdelseIdent
FROM Aftaler
LEFT OUTER JOIN Katalog ON Katalog.YdelseIdent = Aftaler.YdelseIdent
LEFT OUTER JOIN Afdeling ON Afdeling.AfdelingID = Katalog.AfdelingID
GO

CREATE VIEW viewMedlemAktiviteter AS
SELECT Aktiviteter.AktivitetNavn, MedlemAktiviteter.MedlemID
FROM MedlemAktiviteter
INNER JOIN Aktiviteter ON Aktiviteter.AktivitetID = MedlemAktiviteter.AktivitetID
GO
