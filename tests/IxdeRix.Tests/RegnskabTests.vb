Imports System.IO

''' <summary>The accounts window, its reports, the account card, the debtor list and the annual report.</summary>
Partial Public Class RegnskabTests

    ''' <summary>
    ''' Fiscal years 2024 and 2025 (child); operating accounts Kontingent (1) and Udgifter (2), balance
    ''' accounts Bank (3, primo 1000), Debitorer (4, the debtor account) and Egenkapital (5, primo -1000,
    ''' the result account). Invoices 101 (Ann, 300) and 102 (Bo, 150, collected), Ann pays 200, postage 50.
    ''' </summary>
    Private Sub Seed()
        ' Each test that seeds starts from a new customer database, so the balances asserted below
        ' come only from the rows inserted here.
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Hovedafdeling')")
        ' The second year's Parent of 1 ties it to the first year row; both years span a full
        ' calendar year, and the postings below all fall in the first.
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato, Parent) VALUES (1, '2024', @p0, @p1, 0), (1, '2025', @p2, @p3, 1)",
                    #1/1/2024#, #12/31/2024#, #1/1/2025#, #12/31/2025#)
        For year As Integer = 1 To 2
            ' Each pass inserts six accounts for one year. The heading 'Drift' has DriftFinans 0,
            ' the two operating accounts 1, and the three balance accounts 2. @p4 = 6 * year - 5
            ' gives 1 for the first year and 7 for the second, which is the row id of that year's
            ' heading when ids start at 1 and six rows go in per year. BudgetKredit is 4000 + 1000
            ' * year, so 5000 and 6000. Primo balances of 1000 and -1000 are set only in the first
            ' year.
            TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn, BudgetKredit, PrimoSaldo) VALUES " &
                        "(0, 0, @p0, 0, 0, 100, 'Drift', 0, 0), (@p4, 0, @p0, 1, 1, 1000, 'Kontingent', @p1, 0), (@p4, 0, @p0, 2, 1, 2000, 'Udgifter', -1000, 0), " &
                        "(0, 0, @p0, 3, 2, 5000, 'Bank', 0, @p2), (0, 0, @p0, 4, 2, 5100, 'Debitorer', 0, 0), (0, 0, @p0, 5, 2, 6000, 'Egenkapital', 0, @p3)",
                        year, 4000 + 1000 * year, If(year = 1, 1000, 0), If(year = 1, -1000, 0), 6 * year - 5)
            ' Fixed roles 1 and 6 are mapped to KontoIdent 4 and 5 in each year; these are the
            ' debtor and result accounts named in the summary.
            TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (@p0, 1, 4), (@p0, 6, 5)", year)
        Next
        ' The first member has an email address and OpkrevningsMetode 2; the second has no email
        ' and method 1.
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, Email, OpkrevningsMetode) VALUES (7, 'Ann', 'ann@example.org', 2), (8, 'Bo', NULL, 1)")
        ' Every voucher is booked as a debit line and a credit line of the same amount, so debits
        ' and credits balance per voucher. Invoice 101 debits Debitorer 300 and credits Kontingent
        ' 300 for member 1.
        Book(4, "F", 101, #2/1/2024#, 300, 0, 1, Nothing, #3/1/2024#)
        Book(1, "L", 101, #2/1/2024#, 0, 300, 1)
        ' Invoice 102 is the only posting with a PeriodeFra; it debits Debitorer 150 for member 2
        ' and credits Kontingent 150.
        Book(4, "F", 102, #2/5/2024#, 150, 0, 2, #2/10/2024#, #3/5/2024#)
        Book(1, "L", 102, #2/5/2024#, 0, 150, 2)
        ' Payment I1 moves 200 from Debitorer to Bank for member 1, leaving that member owing 300
        ' - 200 = 100.
        Book(3, "I", 1, #3/1/2024#, 200, 0, 1)
        Book(4, "I", 1, #3/1/2024#, 0, 200, 1)
        ' Postage P2 debits Udgifter 50 and credits Bank 50. Bank then ends at 1000 + 200 - 50 =
        ' 1150.
        Book(2, "P", 2, #4/1/2024#, 50, 0)
        Book(3, "P", 2, #4/1/2024#, 0, 50)
        TestDb.BehindLogin(1, 1)
    End Sub

    ''' <summary>
    ''' Every line goes into fiscal year 1. The member is written as both MedlemIdent and
    ''' BetalerMedlemIdent, the text is type plus voucher number ("F101"), and OpkrevMedie gets the
    ''' member only on "F" lines, 0 on the rest. fra and til are Object so that an omitted period
    ''' can be passed as Nothing.
    ''' </summary>
    Private Sub Book(ByVal konto As Integer, ByVal type As String, ByVal bilag As Integer, ByVal dato As Date, ByVal debet As Decimal, ByVal kredit As Decimal,
                     Optional ByVal medlem As Integer = 0, Optional ByVal fra As Object = Nothing, Optional ByVal til As Object = Nothing)
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, PosteringType, BilagNummer, [BogførDato], PeriodeFra, PeriodeTil, LangPosteringText, Debet, Kredit, OpkrevMedie) " &
                    "VALUES (1, @p0, @p1, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)",
                    konto, medlem, type, bilag, dato, fra, til, type & bilag, debet, kredit, If(type = "F", medlem, 0))
    End Sub

    ''' <summary>What a report window shows, as the viewer renders it.</summary>
    Private Function Shown(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer) As String
        ' The tests search this rendered text for labels such as "dsRegnskab: 5 rows".
        Return Text.Encoding.UTF8.GetString(viewer.LocalReport.Render("Text"))
    End Function

    <Fact>
    Public Sub Annual_report_viewer_shows_each_account_with_the_years_debits_and_credits()
        Seed()
        Dim f As New AarsRegnskabViewer
        f.Show()
        ' ToDictionary throws on a repeated name. Both seeded years use the same account names, so
        ' this line also requires the report to hold only one year's accounts.
        Dim konti = f.dsRegnskab.KontoplanHierakisk.ToDictionary(Function(r) CStr(r("KontoNavn")))
        ' Kontingent credit is 300 + 150 from the two invoices. Egenkapital has no postings, so
        ' its debit is 0. Udgifter takes its Overskrift from its parent heading.
        Assert.Equal(450D, konti("Kontingent").Kredit)
        Assert.Equal(200D, konti("Bank").Debet)
        Assert.Equal(50D, konti("Bank").Kredit)
        Assert.Equal(0D, konti("Egenkapital").Debet)
        Assert.Equal("Drift", konti("Udgifter")("Overskrift"))
        ' There are five rows, one for each first-year account other than the Drift heading.
        Assert.Contains("dsRegnskab: 5 rows", Shown(f.ReportViewer1))
        f.Close()
    End Sub

    ''' <summary>The account card as Regnskab's Vis button opens it ("F": balance account, else operating).</summary>
    Private Function OpenKontoKort(ByVal konto As Integer, ByVal driftFinans As String) As KontoKort
        ' Seeding happens inside the opener, so every account-card test starts from fresh data
        ' covering the whole of 2024 in fiscal year 1.
        Seed()
        Dim k As New KontoKort With {.Konto = konto, .StartDato = #1/1/2024#, .SlutDato = #12/31/2024#, .Regnskab = 1, .DriftFinans = driftFinans}
        k.Show()
        Return k
    End Function

    <Fact>
    Public Sub Account_card_runs_the_balance_from_primo_shows_the_voucher_prints_and_exports()
        Dim k = OpenKontoKort(3, "F")   ' Bank
        ' Running balance for Bank: primo 1000, then +200 to 1200, then -50 to 1150. The fourth
        ' value repeats the closing balance.
        Assert.Equal(New Object() {1000D, 1200D, 1150D, 1150D}, k.DsKontoKort.KontoKort.Select(Function(r) r("Saldo")).ToArray())
        ' Row 1 is the payment line. Selecting it loads voucher I1, whose debit and credit lines
        ' give the two BilagView rows.
        k.KontoKortDataGridView.Rows(1).Selected = True
        Assert.Equal(2, k.DsKontoKort.BilagView.Count)

        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Printing is detected by the file count in a PDF folder under the user profile rising
        ' above the count taken here.
        Dim printed As Integer = If(Directory.Exists(folder), Directory.GetFiles(folder).Length, 0)
        k.ButtonUdskriv.PerformClick()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".pdf")
        ' The answer has to be armed before the click, because the save dialog blocks until it is
        ' dismissed.
        AnswerFileDialog(k.SaveKontoKort, file)
        k.ButtonVisKort.PerformClick()
        ' The first four bytes must be the PDF signature.
        Assert.Equal("%PDF", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(file), 0, 4))
        IO.File.Delete(file)
        ' Polls up to 100 times at 100 ms, about ten seconds in all, because the printed file may
        ' appear after the click returns.
        For i As Integer = 1 To 100
            If Directory.Exists(folder) AndAlso Directory.GetFiles(folder).Length > printed Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(Directory.GetFiles(folder).Length > printed)
        k.Close()
    End Sub

    ''' <summary>Answers the next file dialog: types the file name and clicks its OK button.</summary>
    Private Sub AnswerFileDialog(ByVal dialog As FileDialog, ByVal file As String)
        ' The Tick handler runs while the modal dialog's message loop is pumping, and checks every
        ' 50 ms for a visible form of type DialogForm whose caption matches the dialog's Title.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType.Name = "DialogForm" AndAlso x.Visible AndAlso x.Text = dialog.Title)
                               If form Is Nothing Then Exit Sub
                               ' The timer is stopped before acting, so the dialog is answered
                               ' only once.
                               t.Stop()
                               ' The file-name box is found as the combo box whose text still
                               ' equals the dialog's preset FileName.
                               For Each c In Descendants(form).OfType(Of ComboBox).Where(Function(x) x.Text = dialog.FileName)
                                   c.Text = file
                               Next
                               CType(form.AcceptButton, Button).PerformClick()
                           End Sub
        t.Start()
    End Sub

    Private Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        ' Walks the tree depth-first and yields each control before its own descendants, so nested
        ' combo boxes are reached as well.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    <Fact>
    Public Sub Debtor_list_report_shows_the_balances_at_the_date()
        Seed()
        ' At year end, member 1 owes 100 (300 invoiced - 200 paid) and member 2 owes the
        ' uncollected 150, which gives the two debtor rows.
        Dim r As New DebitorListeRapport With {.Dato = #12/31/2024#}
        r.Show()
        Dim text = Shown(r.ReportViewer1)
        Assert.Contains("Dato = 31-12-2024", text)
        ' The pattern allows any run of spaces and any number of trailing zeros after the decimal
        ' comma.
        Assert.Matches("Ann +100,0+", text)
        Assert.Contains("dsRegnskab_Debitorer: 2 rows", text)
        Assert.Contains("ReportHeader: 1 row", text)
        r.Close()
    End Sub

    ' Rules the jobs rest on.

    <Fact>
    Public Sub Operating_account_card_counts_credits_and_shows_the_invoice_of_a_line()
        Dim k = OpenKontoKort(1, "D")   ' Kontingent
        ' Operating accounts run on credits: 0, then 300 after invoice 101, then 450 after invoice
        ' 102, then 450 repeated at the end.
        Assert.Equal(New Object() {0D, 300D, 450D, 450D}, k.DsKontoKort.KontoKort.Select(Function(r) r("Saldo")).ToArray())
        ' Row 1 is invoice 101's credit line. Its voucher shows the Debitorer and Kontingent
        ' sides, in that order.
        k.KontoKortDataGridView.Rows(1).Selected = True
        Assert.Equal("Faktura 101", k.lbBilag.Text)
        Assert.Equal(New Object() {"Debitorer", "Kontingent"}, k.DsKontoKort.BilagView.Select(Function(r) r("KontoNavn")).ToArray())
        k.Close()
    End Sub

End Class
