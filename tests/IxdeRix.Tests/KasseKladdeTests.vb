Imports System.Text
Imports Microsoft.Reporting.WinForms

''' <summary>The cash journal (vouchers, invoice drafts, payments).</summary>
Public Class KasseKladdeTests

    ''' <summary>The texts of the message boxes shown since Klub(), each answered Yes.</summary>
    Private Meddelelser As List(Of String)

    ''' <summary>Department 1 (25 % VAT, invoice counter 100), fiscal year 1 = 2026 with debtors 1000,
    ''' bank 2000, membership fees 3000 (automatic VAT), sales VAT 4000, purchase VAT 4100, debtor
    ''' payments 2100 as KontoIdent 1 to 6, and member 1 (number 7, Ann).</summary>
    Private Sub Klub()
        ' Answering starts before the database and windows exist, so any box raised by a step
        ' below or by a form's load is answered Yes at once and its text lands in Meddelelser.
        Meddelelser = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        ' The inserts below use literal ids (department 1, fiscal year 1, member 1), so they rely
        ' on each table starting empty in the new database.
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn, MomsProcent, FakturaNummer) VALUES ('Klub', 25, 100)")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (1, '2026', @p0, @p1)", #1/1/2026#, #12/31/2026#)
        ' DriftFinans 1 marks the one operating account and 2 the balance accounts; postings and
        ' fixed accounts refer to KontoIdent 1 to 6, not to KontoNummer.
        TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn, AutoAfloftMoms) VALUES " &
                    "(0, 1, 1, 1, 2, 1000, 'Debitorer', 0), (0, 1, 1, 2, 2, 2000, 'Bank', 0), (0, 1, 1, 3, 1, 3000, 'Kontingent', 1), " &
                    "(0, 1, 1, 4, 2, 4000, 'Salgsmoms', 0), (0, 1, 1, 5, 2, 4100, 'Købsmoms', 0), (0, 1, 1, 6, 2, 2100, 'Indbetalinger', 0)")
        ' Ties fixed-account roles to KontoIdent values: role 1 to debtors, 3 to debtor payments,
        ' 4 to purchase VAT and 5 to sales VAT; role 2 gets no row.
        TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (1, 1, 1), (1, 3, 6), (1, 4, 5), (1, 5, 4)")
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, MedlemAdresse) VALUES (7, 'Ann', 'Vej 1')")
        ' Logs in to department 1 and fiscal year 1, the rows just inserted, so the windows opened
        ' by the tests read this club's data.
        TestDb.BehindLogin(1, 1)
    End Sub

    ''' <summary>One journal line; dates as Date or Nothing.</summary>
    Private Sub Linie(ByVal type As String, ByVal konto As Integer, ByVal kredit As Decimal, ByVal debet As Decimal, Optional ByVal bilag As Integer = 0, Optional ByVal tmpBilag As Integer = 0,
                      Optional ByVal bogfoert As Object = Nothing, Optional ByVal fra As Object = Nothing, Optional ByVal betaler As Integer = 0, Optional ByVal kMoms As Decimal = 0, Optional ByVal dMoms As Decimal = 0,
                      Optional ByVal aftale As Integer = 0, Optional ByVal til As Object = Nothing, Optional ByVal tekst As String = "Tekst")
        ' Values bind by position. konto is @p0, betaler is @p1 and fills both member and payer,
        ' aftale is @p2, and so on up to dMoms at @p13, so the argument list must keep this order.
        ' @p9 fills both texts, and ArsRegnskab is always 1.
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, AftaleIdent, PosteringType, BilagNummer, TmpBilagNummer, [BogførDato], PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, Kredit, Debet, KreditMoms, DebetMoms) " &
                    "VALUES (1, @p0, @p1, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p9, @p10, @p11, @p12, @p13)",
                    konto, betaler, aftale, type, bilag, tmpBilag, bogfoert, fra, til, tekst, kredit, debet, kMoms, dMoms)
    End Sub

    Private Function Tekst(ByVal report As LocalReport) As String
        ' Render returns the report as bytes in the named format; decoding them as UTF-8 gives a
        ' string the tests can search.
        Return Encoding.UTF8.GetString(report.Render("TEXT"))
    End Function

    <Fact>
    Public Sub Posting_list_prints_the_draft_vouchers()
        Klub()
        ' One voucher in two lines sharing bilag 12 and tmpBilag 1: 100 plus 25 VAT credited to
        ' membership fees, against 125 debited to bank.
        Linie("P", 3, 100, 0, bilag:=12, tmpBilag:=1, fra:=#3/5/2026#, kMoms:=25)
        Linie("P", 2, 0, 125, bilag:=12, tmpBilag:=1, fra:=#3/5/2026#)
        Using f As New Posteringliste
            ' Showing the form runs its load, which the assertions rely on to have filled
            ' dsKasseKladde and the report.
            f.Show()
            Dim text = Tekst(f.ReportViewer1.LocalReport)
            ' The two lines come out as one overview row, with balance 0 because 100 + 25 credit
            ' equals 125 debit.
            Assert.Equal(1, f.dsKasseKladde.PosteringOversigt.Rows.Count)
            Assert.Equal(0D, CDec(f.dsKasseKladde.PosteringOversigt.Rows(0)("Balance")))
            Assert.Contains("12", text)
        End Using
    End Sub

    <Fact>
    Public Sub Invoice_draft_list_prints_the_drafts_of_the_department()
        Klub()
        ' Only this report's test gives the System table a licence row before opening the window.
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        ' A draft line of type L for payer 1; the report must show its text and the payer's name,
        ' Ann.
        Linie("L", 3, 300, 0, betaler:=1, kMoms:=75, tekst:="Kontingent marts")
        Using f As New repFakturaKladde
            f.Show()
            Dim text = Tekst(f.rvFakturaKladder.LocalReport)
            Assert.Contains("Kontingent marts", text)
            Assert.Contains("Ann", text)
        End Using
    End Sub

    <Fact>
    Public Sub Payment_list_prints_the_unposted_payments()
        Klub()
        Linie("I", 1, 250, 0, fra:=#3/5/2026#, betaler:=1, tekst:="Indbetaling")
        ' The same kind of line but with a posting date; the list must leave it out.
        Linie("I", 1, 80, 0, bogfoert:=#3/5/2026#, betaler:=1, tekst:="Bogført")
        Using f As New repIndbetalingsKladde
            f.Show()
            Dim text = Tekst(f.ReportViewer1.LocalReport)
            Assert.Contains("Indbetaling", text)
            Assert.DoesNotContain("Bogført", text)
        End Using
    End Sub

    ' Rules the lists rest on
    <Fact>
    Public Sub Invoice_drafts_are_summed_per_payer_of_the_department()
        Klub()
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Anden')")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn) VALUES (2, 'Anden')")
        ' Worked total: the 100 line with 25 VAT and the 40 line count, but the posted 70 line and
        ' the other department's 99 line do not, so the one payer row holds 100 + 25 + 40 = 165.
        Linie("L", 3, 100, 0, betaler:=1, kMoms:=25)
        Linie("L", 3, 40, 0, betaler:=1)
        Linie("L", 3, 70, 0, betaler:=1, bogfoert:=#3/1/2026#)
        Linie("L", 3, 99, 0, betaler:=1)
        ' Linie always writes fiscal year 1, so the 99 line is moved to the other department's
        ' year afterwards.
        TestDb.Exec("UPDATE Posteringer SET ArsRegnskab = 2 WHERE Kredit = 99")
        Dim t As New dsKasseKladde.FakturaKladdeOversigtDataTable
        Dim ta As New dsKasseKladdeTableAdapters.FakturaKladdeOversigtTableAdapter
        ' Points the generated adapter at the test database instead of the connection it was built
        ' with.
        ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Fills for 1, which is both the seeded department's id and its fiscal year's id.
        ta.Fill(t, 1)
        Assert.Equal(1, t.Rows.Count)
        ' The row reports member number 7 of member ident 1, not the ident itself.
        Assert.Equal(7, t.Rows(0)("MedlemNummer"))
        Assert.Equal(165D, CDec(t.Rows(0)("Total")))
    End Sub

    <Fact>
    Public Sub Owing_members_are_those_whose_posted_debtor_lines_leave_a_debt_by_the_date()
        Klub()
        ' Bo and Cy become member idents 2 and 3, matching betaler 2 and 3 below.
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn) VALUES (8, 'Bo'), (9, 'Cy')")
        ' Worked case for 15 March: Ann owes 375. Bo's 200 is cleared by his 200 payment on 2
        ' March. Cy's 50 is posted on 1 April, after the date. So only Ann is listed.
        Linie("F", 1, 0, 375, bilag:=100, bogfoert:=#3/1/2026#, betaler:=1)
        Linie("F", 1, 0, 200, bilag:=101, bogfoert:=#3/1/2026#, betaler:=2)
        Linie("I", 1, 200, 0, bogfoert:=#3/2/2026#, betaler:=2)
        Linie("F", 1, 0, 50, bilag:=102, bogfoert:=#4/1/2026#, betaler:=3)
        Dim t As New dslookupMedlem.SkyldigeMedlemmerDataTable
        Dim ta As New dslookupMedlemTableAdapters.SkyldigeMedlemmerTableAdapter
        ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Besides the date, the fill takes two more values, both 1, the same as the seeded
        ' department and fiscal year ids.
        ta.Fill(t, #3/15/2026#, 1, 1)
        Assert.Equal(1, t.Rows.Count)
        Assert.NotNull(t.FindByMedlemIdent(1))
    End Sub

    ''' <summary>The invoice tab's due date: the first weekday of the next month, also from a month's last day
    ''' (31 January gives Sunday 1 February, so Monday 2 February).</summary>
    <Fact>
    Public Sub Due_date_is_the_first_weekday_of_the_next_month()
        Assert.Equal(#2/2/2026#, Dato.CalcForfaldsDato(#1/31/2026#))
    End Sub

End Class
