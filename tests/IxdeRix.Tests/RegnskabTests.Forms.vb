Imports System.Reflection

''' <summary>The accounts through the Regnskab window (built once funcArsRegnskab, the statements' and billing's pieces are in).</summary>
Partial Public Class RegnskabTests

    Private Function OpenRegnskab() As Regnskab
        Seed()
        Dim f As New Regnskab
        f.Show()
        ' Lets pending window messages run, so the work that loads the form has filled the
        ' datasets before the test reads them.
        Application.DoEvents()
        Return f
    End Function

    Private Function Cell(ByVal table As DataTable, ByVal navn As String, ByVal column As String) As Decimal
        ' Returns the named column from the first row whose KontoNavn matches; it throws when no
        ' row matches.
        Return CDec(table.Select("KontoNavn = '" & navn & "'")(0)(column))
    End Function

    <Fact>
    Public Sub Accounts_overview_fills_drift_finans_debtors_and_invoices_for_the_period()
        Dim f = OpenRegnskab()
        Dim drift = f.DsRegnskabView1.DriftRapport
        Assert.Equal(New String() {"Kontingent", "Udgifter", "Totaler"}, drift.Select(Function(r) r.KontoNavn).ToArray())
        Assert.Equal(400D, Cell(drift, "Totaler", "DetteResultat"))
        Assert.Equal(5000D, Cell(drift, "Totaler", "NextBudget"))
        Dim finans = f.DsRegnskabView1.FinansRapport
        Assert.Equal(1150D, Cell(finans, "Bank", "UltimoSaldo"))
        Assert.Equal(400D, Cell(finans, "Balance", "UltimoSaldo"))
        Dim debitorer = f.DsRegnskabView2.Debitorer
        Assert.Equal(New Decimal() {100D, 150D, 250D}, debitorer.Select(Function(r) CDec(r("Saldo"))).ToArray())
        ' The third and last debtor row is the total of the two member balances, 100 + 150 = 250.
        Assert.Equal("Mellemværende Total", debitorer(2).MedlemNavn)
        Assert.Equal(2, f.DsRegnskabView1.Fakturaer.Count)
        ' The dataset holds both invoices, but the grid shows only one of them.
        Assert.Equal(1, f.FakturaerDataGridView.Rows.Count)

        ' From March: February's postings move into primo and the invoices leave the list.
        f.dtpStartDato.Value = #3/1/2024#
        ' Moving the start date to 1 March turns February's postings into the debtors' opening
        ' balance and empties the period's income and invoice list.
        Assert.Equal(450D, Cell(f.DsRegnskabView1.FinansRapport, "Debitorer", "Primosaldo"))
        Assert.Equal(0D, Cell(f.DsRegnskabView1.DriftRapport, "Totaler", "Indtægt"))
        Assert.Equal(0, f.DsRegnskabView1.Fakturaer.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub Operating_report_and_annual_statement_take_the_column_flags()
        Dim f = OpenRegnskab()
        f.CheckBoxNextBudget.Checked = True
        Dim text As String = Nothing
        UiHelper.OnDialog(Of DriftRegnskabRapport)(Sub(r)
                                                       text = Shown(r.ReportViewer1)
                                                       r.Close()
                                                   End Sub)
        f.btnUdskrivDriftRegnskab.PerformClick()
        Assert.StartsWith("DriftKontoOversigt", text)
        Assert.Contains("resDetteAar = 2024", text)
        Assert.Contains("bdgNaesteAar = 2025", text)
        ' An empty report parameter shows up as the name, followed by an equals sign and the line
        ' break, so these asserts check that the unchecked columns get no year.
        Assert.Contains("bdgForrigeAar = " & vbCrLf, text)
        Assert.Contains("indtDetteAar = " & vbCrLf, text)
        Assert.Contains("LicensNavn = Roklubben", text)
        Assert.Contains("dsRegnskabView_DriftRapport: 2 rows", text)

        ' With the next year's budget turned off, the annual statement below must leave
        ' bdgNaesteAar empty while it still fills this year's budget.
        f.CheckBoxNaesteAarBudget.Checked = False
        UiHelper.OnDialog(Of DriftRegnskabRapport)(Sub(r)
                                                       text = Shown(r.ReportViewer1)
                                                       r.Close()
                                                   End Sub)
        f.ButtonArsRegnskab.PerformClick()
        UiHelper.StopWatching()
        Assert.StartsWith("DriftRegnskabUdvidet", text)
        Assert.Contains("bdgDetteAar = 2024", text)
        Assert.Contains("bdgNaesteAar = " & vbCrLf, text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Balance_report_takes_the_dates_and_the_primo_liabilities_assets_ultimo_flags()
        Dim f = OpenRegnskab()
        f.TabControl1.SelectedIndex = 1
        f.dtpStartDato.Value = #3/1/2024#
        f.CheckBoxVisPrimo.Checked = False
        Dim text As String = Nothing
        UiHelper.OnDialog(Of FinansRegnskabRapport)(Sub(r)
                                                        text = Shown(r.ReportViewer1)
                                                        r.Close()
                                                    End Sub)
        f.btnUdskrivRegnskabFinans.PerformClick()
        UiHelper.StopWatching()
        Assert.Contains("visPrimo = False", text)
        Assert.Contains("visUltimo = True", text)
        ' The period runs from the chosen start date to the end of the fiscal year, written
        ' day-month-year.
        Assert.Contains("Periode = 01-03-2024 - 31-12-2024", text)
        ' The pattern allows any run of spaces between the columns and any number of decimal zeros
        ' after each amount.
        Assert.Matches("Debitorer +450,0+ +200,0+ +0,0+ +250,0+", text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Closing_the_operating_year_posts_the_result_to_the_result_account()
        Dim f = OpenRegnskab()
        ' Answers the closing confirmation with Yes and collects its text, which reports the
        ' result of 400,00.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        f.ButtonAfslutRegnskab.PerformClick()
        UiHelper.StopWatching()
        Assert.Contains("Resultat på 400,00", texts.Single())
        Assert.Equal(400D, CDec(TestDb.Scalar("SELECT Kredit FROM Posteringer WHERE swSpecial = 'R' AND Konto = 5 AND ArsRegnskab = 1")))
        ' After the result of 400 is posted to account 5, the equity line ends at -1400 in the
        ' balance.
        Assert.Equal(-1400D, Cell(f.DsRegnskabView1.FinansRapport, "Egenkapital", "UltimoSaldo"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Ctrl_click_on_collect_stamps_the_selected_invoices_collected()
        Dim f = OpenRegnskab()
        f.TabControl1.SelectedIndex = 4
        f.FakturaerDataGridView.Rows(0).Selected = True   ' invoice 101, not collected
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        ' Reaches the private keyboard state table of the X11 backend through reflection, so Ctrl
        ' can be held down without a real keyboard.
        Dim keyboard = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim state = CType(keyboard.GetType().GetField("key_state_table", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(keyboard), Byte())
        ' Setting the high bit of the Control entry makes the form see Ctrl as pressed, which
        ' switches the collect button to stamping without collecting.
        state(Keys.ControlKey) = &H80
        Try
            f.ButtonOpkrev.PerformClick()
        Finally
            ' Ctrl is released in Finally, so a failing assert cannot leave it held down for the
            ' tests that follow.
            state(Keys.ControlKey) = 0
            UiHelper.StopWatching()
        End Try
        Assert.Equal("Markerede fakturaer registreres som opkrævede uden at blive opkrævet. I orden ?", texts.Single())
        Assert.Equal(Today, CDate(TestDb.Scalar("SELECT PeriodeFra FROM Posteringer WHERE PosteringType = 'F' AND BilagNummer = 101")))
        ' The stamped invoice drops out of the grid, which lists only invoices that are not yet
        ' collected.
        Assert.Equal(0, f.FakturaerDataGridView.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub Account_card_from_the_main_window_lists_the_lines_of_the_selected_invoice()
        Seed()
        Dim w = TestDb.MainWindow()
        w.RegnskabToolStripMenuItem.PerformClick()
        Dim f = w.MdiChildren.OfType(Of Regnskab).Single()
        ' Calls the Activated handler by name, so the window loads its data before the test picks
        ' a row.
        KasseKladdeTests.Kald(f, "Regnskab_Activated")
        f.DriftRegnskabDataGridView.Rows(0).Selected = True   ' Kontingent
        Dim lines As Object() = Nothing
        UiHelper.OnDialog(Of KontoKort)(Sub(k)
                                            k.KontoKortDataGridView.Rows(1).Selected = True   ' invoice 101
                                            ' Column 1 of the voucher grid holds the account names
                                            ' of the selected invoice's postings.
                                            lines = k.BilagGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value).ToArray()
                                            k.Close()
                                        End Sub)
        f.btnVisKontoKortDrift.PerformClick()
        UiHelper.StopWatching()
        Assert.Equal(New Object() {"Debitorer", "Kontingent"}, lines)
        w.Close()
    End Sub

    ' Rules the jobs rest on.

    <Fact>
    Public Sub Debtors_at_the_end_date_leave_out_later_postings_settled_members_and_other_departments()
        Dim f = OpenRegnskab()
        ' A second department with its own fiscal year adds a debit of 999; it must not show among
        ' the first department's debtors.
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Anden')")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato, Parent) VALUES (2, 'Anden', @p0, @p1, 0)", #1/1/2024#, #12/31/2024#)
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, BetalerMedlemIdent, PosteringType, [BogførDato], Debet, Kredit) VALUES (3, 4, 2, 'F', @p0, 999, 0)", #2/1/2024#)
        Book(4, "I", 3, #3/2/2024#, 0, 100, 1)
        ' With the end date at 1 March, the payment booked on 2 March is not counted yet, so both
        ' members are listed and the total stays 250.
        f.dtpSlutDato.Value = #3/1/2024#
        Assert.Equal(New Object() {"Ann", "Bo", "Mellemværende Total"}, f.DsRegnskabView2.Debitorer.Select(Function(r) r("MedlemNavn")).ToArray())
        Assert.Equal(250D, CDec(f.DsRegnskabView2.Debitorer(2)("Saldo")))
        ' At the year's end the later payment is counted, so Ann's balance is settled and Ann
        ' drops out of the list.
        f.dtpSlutDato.Value = #12/31/2024#
        Assert.Equal(New Object() {"Bo", "Mellemværende Total"}, f.DsRegnskabView2.Debitorer.Select(Function(r) r("MedlemNavn")).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub Closing_the_year_again_replaces_its_result_posting()
        Dim f = OpenRegnskab()
        UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        f.ButtonAfslutRegnskab.PerformClick()
        Book(1, "P", 3, #5/1/2024#, 0, 100)
        f.ButtonAfslutRegnskab.PerformClick()
        UiHelper.StopWatching()
        ' After the year has been closed, 100 more is booked, so the second close must replace the
        ' first result posting: one R row whose Kredit rises from 400 to 500, rather than a second
        ' row beside the first.
        Assert.Equal(500D, CDec(TestDb.Scalar("SELECT SUM(Kredit) FROM Posteringer WHERE swSpecial = 'R'")))
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM Posteringer WHERE swSpecial = 'R'")))
        f.Close()
    End Sub

End Class
