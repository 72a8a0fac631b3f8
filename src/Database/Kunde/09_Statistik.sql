-- The statistics' views (dsStatistik): the members that the grant and federation counts take in,
-- and the age bands' list on the Medlem window.

-- Active members (status 1) with a birth date, with the texts the reports show and their number of activities.
CREATE VIEW viewStatistikMedlemmer AS
SELECT Medlemmer.MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Medlemmer.MedlemIndmeldDato, Medlemmer.MedlemUdmeldDato,
       Medlemmer.MedlemAdresse, Medlemmer.MedlemStednavn, Medlemmer.MedlemFodselsDato, Medlemmer.MedlemCPR, Postby.[By],
       lookupStatus.StatusTekst AS Status, Medlemmer.MedlemPostnr, lookupKoen.KoenTekst AS [Køn],
       (SELECT COUNT(*) FROM MedlemAktiviteter WHERE MedlemAktiviteter.MedlemID = Medlemmer.MedlemIdent) AS AntalAktiviteter
FROM Medlemmer
LEFT OUTER JOIN Postby ON Postby.Postnummer = Medlemmer.MedlemPostnr
LEFT OUTER JOIN lookupStatus ON lookupStatus.StatusID = Medlemmer.Status
LEFT OUTER JOIN lookupKoen ON lookupKoen.KoenID = Medlemmer.MedlemKoen
WHERE (Medlemmer.Status = 1) AND (Medlemmer.MedlemFodselsDato IS NOT NULL)
GO

CREATE VIEW viewStatistikAldersGrupper AS
SELECT AldersGruppeID, FraAlder, TilAlder, Tekst
FROM StatistikAldersGrupper
GO
