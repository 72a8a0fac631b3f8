''' <summary>Chart of accounts, fixed accounts, copy to a new year, opening balances and budget.</summary>
Partial Public Class KontoPlanTests

    ''' <summary>
    ''' The name must be a numeric year, because CInt turns it into the start date. "2025" gives
    ''' 2025-01-01 to 2025-12-31, since AddYears(1).AddDays(-1) lands on the last day of the same
    ''' year. The year is always put in department 1. Its ident is read back as the table's MAX, so
    ''' this relies on the new row getting the highest ident.
    ''' </summary>
    Private Function NewYear(ByVal navn As String, Optional ByVal parent As Integer = 0, Optional ByVal afsluttet As Boolean = False) As Integer
        Dim fra As New Date(CInt(navn), 1, 1)
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato, Afsluttet, Parent) VALUES (1, @p0, @p1, @p2, @p3, @p4)", navn, fra, fra.AddYears(1).AddDays(-1), afsluttet, parent)
        Return CInt(TestDb.Scalar("SELECT MAX(ArsRegnskabIdent) FROM ArsRegnskab"))
    End Function

    ''' <summary>A heading (driftFinans 0, KontoIdent 0) or an account; returns its KontoPlanIdent.</summary>
    Private Function AddKonto(ByVal year As Integer, ByVal parent As Integer, ByVal kontoIdent As Integer, ByVal nummer As Integer, ByVal navn As String, ByVal driftFinans As Integer, Optional ByVal primo As Decimal = 0) As Integer
        ' Every account is inserted at NodeLevel 0 with only parent, year, KontoIdent,
        ' DriftFinans, number, name and opening balance varying. Like NewYear, the new ident is
        ' read back as the table's MAX.
        TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, GruppeKonto, SamleKonto, DriftFinans, KontoNummer, KontoNavn, BudgetKredit, PrimoSaldo, AutoAfloftMoms, KreditDebet, Modpostering) VALUES (@p0, 0, @p1, @p2, 0, 0, @p3, @p4, @p5, 0, @p6, @p7, 0, 0)", parent, year, kontoIdent, driftFinans, nummer, navn, primo, False)
        Return CInt(TestDb.Scalar("SELECT MAX(KontoPlanIdent) FROM KontoPlan"))
    End Function

    ''' <summary>
    ''' Always writes six role rows. Role n gets the n-th argument, or 0 when fewer were given. For
    ''' example, (fra, 8, 0, 0, 0, 0, 7) maps role 1 to 8, role 6 to 7, and roles 2 to 5 to 0.
    ''' </summary>
    Private Sub MapFasteKonti(ByVal year As Integer, ByVal ParamArray kontoIdent() As Integer)
        For role As Integer = 1 To 6
            TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (@p0, @p1, @p2)", year, role, If(role <= kontoIdent.Length, kontoIdent(role - 1), 0))
        Next
    End Sub

    ''' <summary>
    ''' Books a type 'P' line with voucher 1 on an account given by its KontoIdent.
    ''' </summary>
    Private Sub Book(ByVal year As Integer, ByVal konto As Integer, ByVal dato As Date, ByVal debet As Decimal, ByVal kredit As Decimal)
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, PosteringType, BilagNummer, [BogførDato], Debet, Kredit) VALUES (@p0, @p1, 'P', 1, @p2, @p3, @p4)", year, konto, dato, debet, kredit)
    End Sub

    <Fact>
    Public Sub Copying_a_chart_of_accounts_copies_tree_accounts_and_fixed_roles()
        TestDb.NewCustomerDb()
        Dim fra = NewYear("2025")
        Dim til = NewYear("2026", fra)
        Dim heading = AddKonto(fra, 0, 0, 1000, "Indtægter", 0)
        AddKonto(fra, heading, 7, 1010, "Kontingent", 1)
        AddKonto(fra, 0, 8, 5000, "Debitorer", 2)
        ' Role 1 (8) and role 6 (7) are read back after the copy. The zeros on roles 2 to 5 are
        ' what make MissingFastKonto true for the new year.
        MapFasteKonti(fra, 8, 0, 0, 0, 0, 7)

        funcKontoPlan.KopierKontoPlan(fra, til)

        Dim copy = TestDb.Table("SELECT KontoPlanIdent, Parent, KontoIdent, KontoNavn, DriftFinans FROM KontoPlan WHERE ArsRegnskab = @p0 ORDER BY KontoNummer", til)
        Assert.Equal(3, copy.Rows.Count)
        ' Ordered by KontoNummer, rows 0, 1 and 2 are 1000, 1010 and 5000. The copied heading must
        ' get a new ident, and its child's Parent must point at that new ident rather than the old
        ' one.
        Assert.NotEqual(heading, copy.Rows(0)("KontoPlanIdent"))
        Assert.Equal(copy.Rows(0)("KontoPlanIdent"), copy.Rows(1)("Parent"))
        ' An account at the top level keeps Parent 0 in the copy.
        Assert.Equal(0, copy.Rows(2)("Parent"))
        Assert.Equal("Kontingent", copy.Rows(1)("KontoNavn"))
        Assert.Equal(7, copy.Rows(1)("KontoIdent"))
        Assert.Equal(6, CInt(TestDb.Scalar("SELECT COUNT(*) FROM KontoPlanFastKontoOpsatning WHERE ArsRegnskab = @p0", til)))
        Assert.Equal(8, FastKontoOpslag.getDebitorKonto(til))
        Assert.Equal(7, FastKontoOpslag.getResultatKonto(til))
        Assert.Equal(0, FastKontoOpslag.getKreditMomsKonto(til))
        Assert.True(funcKontoPlan.MissingFastKonto(til))
    End Sub

    <Fact>
    Public Sub Account_helpers_look_in_the_right_year()
        TestDb.NewCustomerDb()
        Dim y1 = NewYear("2025")
        Dim y2 = NewYear("2026", y1)
        AddKonto(y1, 0, 7, 1010, "Kontingent", 1)
        AddKonto(y2, 0, 7, 1011, "Kontingent 2026", 1)
        AddKonto(y2, 0, 12, 5000, "Bank", 2)
        ' All six roles are filled here, so MissingFastKonto is expected false for this year.
        MapFasteKonti(y2, 12, 12, 12, 12, 12, 12)
        Book(y1, 7, New Date(2025, 3, 1), 0, 100)
        ' The logged-in year decides KontoHasPosteringer, which takes no year. The only posting on
        ' 7 is in y1, so it is false under y2 and true after switching to y1.
        TestDb.BehindLogin(1, y2)

        ' 13 is one more than the highest KontoIdent, 12, inserted above.
        Assert.Equal(13, funcKontoPlan.getKontoChain())
        Assert.Equal("Kontingent 2026", funcKontoPlan.getKontoNavn(7, y2))
        Assert.Equal(1010, funcKontoPlan.getKontoNummer(7, y1))
        ' KontoIdent 12 exists only in y2, so looking it up in y1 gives the fallback text.
        Assert.Equal("Ikke angivet", funcKontoPlan.getKontoNavn(12, y1))
        Assert.False(funcKontoPlan.KontoHasPosteringer(7))
        Assert.False(funcKontoPlan.MissingFastKonto(y2))
        Assert.Equal(12, FastKontoOpslag.getDebetMomsKonto(y2))
        TestDb.BehindLogin(1, y1)
        Assert.True(funcKontoPlan.KontoHasPosteringer(7))
    End Sub

End Class
