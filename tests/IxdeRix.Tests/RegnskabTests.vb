''' <summary>Issue 12: the accounts window, its reports, the account card, the debtor list and the annual report.</summary>
Partial Public Class RegnskabTests

    ''' <summary>
    ''' Fiscal years 2024 and 2025 (child); operating accounts Kontingent (1) and Udgifter (2), balance
    ''' accounts Bank (3, primo 1000), Debitorer (4, the debtor account) and Egenkapital (5, primo -1000,
    ''' the result account). Invoices 101 (Ann, 300) and 102 (Bo, 150, collected), Ann pays 200, postage 50.
    ''' </summary>
    Private Sub Seed()
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Hovedafdeling')")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato, Parent) VALUES (1, '2024', @p0, @p1, 0), (1, '2025', @p2, @p3, 1)",
                    #1/1/2024#, #12/31/2024#, #1/1/2025#, #12/31/2025#)
        For year As Integer = 1 To 2
            TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn, BudgetKredit, PrimoSaldo) VALUES " &
                        "(0, 0, @p0, 0, 0, 100, 'Drift', 0, 0), (@p4, 0, @p0, 1, 1, 1000, 'Kontingent', @p1, 0), (@p4, 0, @p0, 2, 1, 2000, 'Udgifter', -1000, 0), " &
                        "(0, 0, @p0, 3, 2, 5000, 'Bank', 0, @p2), (0, 0, @p0, 4, 2, 5100, 'Debitorer', 0, 0), (0, 0, @p0, 5, 2, 6000, 'Egenkapital', 0, @p3)",
                        year, 4000 + 1000 * year, If(year = 1, 1000, 0), If(year = 1, -1000, 0), 6 * year - 5)
            TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (@p0, 1, 4), (@p0, 6, 5)", year)
        Next
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, Email, OpkrevningsMetode) VALUES (7, 'Ann', 'ann@example.org', 2), (8, 'Bo', NULL, 1)")
        Book(4, "F", 101, #2/1/2024#, 300, 0, 1, Nothing, #3/1/2024#)
        Book(1, "L", 101, #2/1/2024#, 0, 300, 1)
        Book(4, "F", 102, #2/5/2024#, 150, 0, 2, #2/10/2024#, #3/5/2024#)
        Book(1, "L", 102, #2/5/2024#, 0, 150, 2)
        Book(3, "I", 1, #3/1/2024#, 200, 0, 1)
        Book(4, "I", 1, #3/1/2024#, 0, 200, 1)
        Book(2, "P", 2, #4/1/2024#, 50, 0)
        Book(3, "P", 2, #4/1/2024#, 0, 50)
        TestDb.BehindLogin(1, 1)
    End Sub

    Private Sub Book(ByVal konto As Integer, ByVal type As String, ByVal bilag As Integer, ByVal dato As Date, ByVal debet As Decimal, ByVal kredit As Decimal,
                     Optional ByVal medlem As Integer = 0, Optional ByVal fra As Object = Nothing, Optional ByVal til As Object = Nothing)
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, PosteringType, BilagNummer, [BogførDato], PeriodeFra, PeriodeTil, LangPosteringText, Debet, Kredit, OpkrevMedie) " &
                    "VALUES (1, @p0, @p1, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)",
                    konto, medlem, type, bilag, dato, fra, til, type & bilag, debet, kredit, If(type = "F", medlem, 0))
    End Sub

    ''' <summary>What a report window shows, as the viewer renders it.</summary>
    Private Function Shown(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer) As String
        Return Text.Encoding.UTF8.GetString(viewer.LocalReport.Render("Text"))
    End Function

    <Fact>
    Public Sub Annual_report_viewer_shows_each_account_with_the_years_debits_and_credits()
        Seed()
        Dim f As New AarsRegnskabViewer
        f.Show()
        Dim konti = f.dsRegnskab.KontoplanHierakisk.ToDictionary(Function(r) CStr(r("KontoNavn")))
        Assert.Equal(450D, konti("Kontingent").Kredit)
        Assert.Equal(200D, konti("Bank").Debet)
        Assert.Equal(50D, konti("Bank").Kredit)
        Assert.Equal(0D, konti("Egenkapital").Debet)
        Assert.Equal("Drift", konti("Udgifter")("Overskrift"))
        Assert.Contains("dsRegnskab: 5 rows", Shown(f.ReportViewer1))
        f.Close()
    End Sub

End Class
