-- Statements and reminders: every booked line on a debtor account (the fiscal year's
-- fixed account 1), by paying member and department, with what it adds to the member's debt
-- (debit less credit).
CREATE VIEW viewKontoUdtog AS
SELECT Posteringer.BetalerMedlemIdent AS MedlemIdent, ArsRegnskab.AfdelingID, Posteringer.PosteringIdent,
       Posteringer.[BogførDato], Posteringer.BilagNummer, Posteringer.PosteringType, Posteringer.LangPosteringText,
       Posteringer.Debet, Posteringer.Kredit, Posteringer.Debet - Posteringer.Kredit AS Beloeb
FROM Posteringer
INNER JOIN ArsRegnskab ON ArsRegnskab.ArsRegnskabIdent = Posteringer.ArsRegnskab
INNER JOIN KontoPlanFastKontoOpsatning ON KontoPlanFastKontoOpsatning.ArsRegnskab = Posteringer.ArsRegnskab
       AND KontoPlanFastKontoOpsatning.FastKonto = 1 AND KontoPlanFastKontoOpsatning.KontoIdent = Posteringer.Konto
WHERE Posteringer.[BogførDato] IS NOT NULL
GO
