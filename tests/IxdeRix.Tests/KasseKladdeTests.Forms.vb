Imports System.Reflection

''' <summary>The cash journal through its windows and modules (they need funcMedlem, dsMedlem,
''' funcArsRegnskab and formPbsAdvis in the build).</summary>
Partial Public Class KasseKladdeTests

    ''' <summary>Runs a handler that the test cannot reach by a click: Activated (no window manager
    ''' under Xvfb), Leave, and buttons the designer hides.</summary>
    Friend Shared Sub Kald(ByVal target As Object, ByVal handler As String)
        ' GetMethod with NonPublic and Instance finds only a non-public instance method, so a
        ' public, misspelt or missing handler makes this line throw a NullReferenceException, and
        ' an overloaded one an AmbiguousMatchException; the handler gets the target as sender and
        ' EventArgs.Empty, so it must accept (Object, EventArgs).
        target.GetType.GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {target, EventArgs.Empty})
    End Sub

    Private Function Kladde() As KasseKladde
        Dim f As New KasseKladde
        ' The form is shown first, so its controls exist, and Activated is then raised by hand as
        ' opening it in the program would; the caller disposes the form.
        f.Show()
        Kald(f, "KasseKladde_Activated")
        Return f
    End Function

    Private Function Linjer(ByVal where As String) As DataTable
        ' The where text is pasted into the SQL as given; ordering by PosteringIdent makes Rows(0)
        ' the line inserted first.
        Return TestDb.Table("SELECT * FROM Posteringer WHERE " & where & " ORDER BY PosteringIdent")
    End Function

    <Fact>
    Public Sub Draft_vouchers_of_the_year_are_listed_and_unbalanced_ones_marked()
        Klub()
        ' Voucher 1 balances: 100 credit plus 25 credit VAT against 125 debit.
        Linie("P", 3, 100, 0, bilag:=1, tmpBilag:=1, fra:=#3/5/2026#, kMoms:=25)
        Linie("P", 2, 0, 125, bilag:=1, tmpBilag:=1, fra:=#3/5/2026#)
        Linie("P", 2, 0, 50, bilag:=2, tmpBilag:=2, fra:=#3/6/2026#)
        ' Voucher 2 is moved to another accounting year, so it is left out of this year's list.
        TestDb.Exec("UPDATE Posteringer SET ArsRegnskab = 2 WHERE TmpBilagNummer = 2")
        ' Voucher 3 has only a 40 debit, so it does not balance and is the row that must be
        ' yellow.
        Linie("P", 2, 0, 40, bilag:=3, tmpBilag:=3, fra:=#3/7/2026#)
        Using f = Kladde()
            Assert.Equal(2, f.gwPosteringOversigt.Rows.Count)
            ' Reading FormattedValue raises the grid's CellFormatting for each balance cell, as
            ' painting would, so any colouring done there has run before the colour asserts.
            For Each r As DataGridViewRow In f.gwPosteringOversigt.Rows
                Dim shown = r.Cells("dgwBalance").FormattedValue
            Next
            Assert.NotEqual(Drawing.Color.Yellow, f.gwPosteringOversigt.Rows(0).DefaultCellStyle.BackColor)
            Assert.Equal(Drawing.Color.Yellow, f.gwPosteringOversigt.Rows(1).DefaultCellStyle.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub New_voucher_saves_type_P_draft_lines_with_automatic_VAT()
        Klub()
        ' An already posted voucher 5 makes 6 the proposed number and 5 a used one.
        Linie("P", 2, 0, 10, bilag:=5, bogfoert:=#2/1/2026#)
        Dim texts = Meddelelser
        Using f As New KasseKladde
            ' The dialog action is registered before the click that opens Postering_edit modally.
            UiHelper.OnDialog(Of Postering_edit)(
                Sub(p)
                    Assert.Equal("6", p.tbBilagNummer.Text)
                    p.tbBilagNummer.Text = "5"
                    ' Leaving the box with the used number 5 raises the message asserted after the
                    ' dialog.
                    Kald(p, "tbBilagNummer_Leave")
                    p.tbBilagNummer.Text = "6"
                    p.dtpBogforDato.Value = #3/5/2026#
                    p.ComboBoxKontoNr.SelectedValue = 3
                    Assert.False(p.tbMoms.Enabled)
                    p.tbPosteringsTekst.Text = "Kontingent"
                    ' Index 1 is credit and index 2 debit, matching Kredit on the first saved line
                    ' and Debet on the second.
                    p.cbKreditDebet.SelectedIndex = 1
                    ' The 125 entered on account 3 is stored as Kredit 100 and KreditMoms 25, the
                    ' VAT being a fifth of the gross.
                    p.tbBelob.Text = "125,00"
                    p.btnRegistrer.PerformClick()
                    p.ComboBoxKontoNr.SelectedValue = 2
                    p.cbKreditDebet.SelectedIndex = 2
                    p.tbBelob.Text = "125,00"
                    p.btnRegistrer.PerformClick()
                    ' The balance label reads 0 once 125 credit and 125 debit are registered, so
                    ' the voucher can be finished.
                    Assert.Equal(0D, CDec(p.Labelbalance.Text))
                    p.btnAfslutPostering.PerformClick()
                    p.btnLuk.PerformClick()
                End Sub)
            f.Show()
            Kald(f, "KasseKladde_Activated")
            f.btnNyPostering.PerformClick()
            Assert.Equal(1, f.DsKasseKladde.PosteringOversigt.Rows.Count)
        End Using
        UiHelper.StopWatching()
        Assert.Contains("Bilagnummeret er brugt", texts)
        Dim t = Linjer("TmpBilagNummer > 0")
        Assert.Equal(2, t.Rows.Count)
        Assert.All(t.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("P", r("PosteringType")))
        Assert.All(t.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(6, r("BilagNummer")))
        Assert.Equal(100D, CDec(t.Rows(0)("Kredit")))
        Assert.Equal(25D, CDec(t.Rows(0)("KreditMoms")))
        Assert.Equal(125D, CDec(t.Rows(1)("Debet")))
        ' The date chosen in the dialog is stored as the line's PeriodeFra.
        Assert.Equal(#3/5/2026#, t.Rows(1)("PeriodeFra"))
    End Sub

    <Fact>
    Public Sub Edited_voucher_is_read_back_and_a_line_taken_up_for_change()
        Klub()
        ' Draft voucher 4 with temporary number 7 is opened; the dialog must show the voucher
        ' number, not the temporary one.
        Linie("P", 3, 100, 0, bilag:=4, tmpBilag:=7, fra:=#3/5/2026#, kMoms:=25, tekst:="Kontingent")
        Linie("P", 2, 0, 125, bilag:=4, tmpBilag:=7, fra:=#3/5/2026#)
        Dim vist As String = Nothing
        Using f = Kladde()
            UiHelper.OnDialog(Of Postering_edit)(
                Sub(p)
                    Assert.Equal("4", p.tbBilagNummer.Text)
                    Assert.Equal(#3/5/2026#, p.dtpBogforDato.Value.Date)
                    ' The grid must show account ident 3 by its number and name, 3000 Kontingent.
                    vist = p.KasseKladdeDataGridView(p.KontoNummer.Index, 0).FormattedValue & " " & p.KasseKladdeDataGridView(p.KontoNavn.Index, 0).FormattedValue
                    p.KasseKladdeDataGridView.Rows(0).Selected = True
                    ' RedigerPostering takes the selected line back into the entry fields; Luk
                    ' then closes without saving, so the table still holds two lines.
                    Kald(p, "RedigerPostering")
                    Assert.Equal("Kontingent", p.tbPosteringsTekst.Text)
                    Assert.Equal(3, p.ComboBoxKontoNr.SelectedValue)
                    p.btnLuk.PerformClick()
                End Sub)
            f.btnRedigerPostering.PerformClick()
        End Using
        Assert.Equal("3000 Kontingent", vist)
        Assert.Equal(2, TestDb.Scalar("SELECT COUNT(*) FROM Posteringer"))
    End Sub

    <Fact>
    Public Sub Voucher_is_deleted_and_marks_set_and_cleared()
        Klub()
        Linie("P", 2, 0, 10, bilag:=1, tmpBilag:=1, fra:=#3/5/2026#)
        Linie("P", 2, 0, 20, bilag:=2, tmpBilag:=2, fra:=#3/5/2026#)
        Using f = Kladde()
            ' Mark all selects both vouchers and mark none clears them; then only voucher 1 is
            ' selected and deleted.
            f.btnMarkerAllePosteringer.PerformClick()
            Assert.Equal(2, f.gwPosteringOversigt.SelectedRows.Count)
            f.btnMarkerIngenPosteringer.PerformClick()
            Assert.Equal(0, f.gwPosteringOversigt.SelectedRows.Count)
            f.gwPosteringOversigt.Rows(0).Selected = True
            f.btnSletPostering.PerformClick()
            Assert.Equal(1, f.gwPosteringOversigt.Rows.Count)
        End Using
        UiHelper.StopWatching()
        ' Only voucher 2's line remains, so the scalar reads its temporary number.
        Assert.Equal(2, TestDb.Scalar("SELECT TmpBilagNummer FROM Posteringer"))
    End Sub

    <Fact>
    Public Sub Balanced_vouchers_are_posted_with_VAT_lines()
        Klub()
        Linie("P", 3, 100, 0, bilag:=1, tmpBilag:=1, fra:=#3/5/2026#, kMoms:=25)
        Linie("P", 2, 0, 125, bilag:=1, tmpBilag:=1, fra:=#3/5/2026#)
        ' Voucher 2 has a debit of 40 only, so it is refused with the message and stays in the
        ' list.
        Linie("P", 2, 0, 40, bilag:=2, tmpBilag:=2, fra:=#3/6/2026#)
        Dim texts = Meddelelser
        Using f = Kladde()
            f.btnMarkerAllePosteringer.PerformClick()
            f.btnBogforBilag.PerformClick()
            Assert.Equal(1, f.gwPosteringOversigt.Rows.Count)
        End Using
        UiHelper.StopWatching()
        Assert.Contains("Bilag 2 balancerer ikke, det kan ikke bogføres.", texts)
        ' Posting voucher 1 adds a third line, on account 4, carrying the 25 VAT as a credit, and
        ' all three take the period date 5 Mar 2026 as BogførDato.
        Dim t = Linjer("BilagNummer = 1")
        Assert.Equal(3, t.Rows.Count)
        Assert.All(t.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(#3/5/2026#, r("BogførDato")))
        Assert.Equal(4, t.Rows(2)("Konto"))
        Assert.Equal(25D, CDec(t.Rows(2)("Kredit")))
    End Sub

    ''' <summary>A monthly 100 + 25 VAT subscription (July payment-free) on account 3 and member 1's
    ''' agreement collected to 1 June with a one-off charge of 50.</summary>
    Private Sub Abonnement()
        TestDb.Exec("INSERT INTO Katalog (YdelseNavn, YdelsePris, YdelseMoms, PrisPeriode, ForudBetaling, FakturaTextKort, FakturaTextLang, BetalingsFri, Abonnement, KontoIdent, AfdelingID) " &
                    "VALUES ('Kontingent', 100, 25, 3, 1, 'Kontingent', 'Kontingent', 7, 1, 3, 1)")
        ' @p0 fills both StartDato and the collected-to date, so nothing has been collected yet.
        TestDb.Exec("INSERT INTO Aftaler (MedlemIdent, YdelseIdent, StartDato, EngangsBetaling, EngangsMoms, [OpkrævetTilDato]) VALUES (1, 1, @p0, 50, 0, @p0)", #6/1/2026#)
    End Sub

    <Fact>
    Public Sub Subscriptions_are_billed_per_period_without_the_free_month()
        Klub()
        Abonnement()
        Using f = Kladde()
            f.TabControl1.SelectedIndex = 1
            ' Billing to 20 Aug 2026 covers June through September: four months with July free
            ' give 3 × 100 = 300 and 3 × 25 = 75 VAT, to 30 Sep, and move the collected-to date to
            ' 1 Oct.
            f.AbonnementOpgorDato.Value = #8/20/2026#
            f.btnFakturerAftaler.PerformClick()
            Assert.Equal(1, f.DsKasseKladde.FakturaKladdeOversigt.Rows.Count)
        End Using
        Dim t = Linjer("PosteringType = 'L'")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal(300D, CDec(t.Rows(0)("Kredit")))
        Assert.Equal(75D, CDec(t.Rows(0)("KreditMoms")))
        Assert.Equal(#9/30/2026#, t.Rows(0)("PeriodeTil"))
        ' The one-off 50 comes as a second line of the same draft.
        Assert.Equal(50D, CDec(t.Rows(1)("Kredit")))
        Assert.Equal(#10/1/2026#, TestDb.Scalar("SELECT [OpkrævetTilDato] FROM Aftaler"))
    End Sub

    <Fact>
    Public Sub Reversing_drafts_removes_agreement_lines_and_moves_the_date_back()
        Klub()
        Abonnement()
        ' Billing to 30 Sep 2026 makes the draft that is reversed below.
        FakturerAbonnementer(#9/30/2026#)
        Using f = Kladde()
            f.TabControl1.SelectedIndex = 1
            f.gwFakturaKladdeOversigt.Rows(0).Selected = True
            ' Reversing leaves one L line and sets the collected-to date back to 1 June 2026, the
            ' start.
            f.btnTilbageForKladde.PerformClick()
        End Using
        UiHelper.StopWatching()
        Assert.Equal(1, Linjer("PosteringType = 'L'").Rows.Count)
        Assert.Equal(#6/1/2026#, TestDb.Scalar("SELECT [OpkrævetTilDato] FROM Aftaler"))
    End Sub

    <Fact>
    Public Sub Manual_draft_adds_cash_sales_and_free_lines_and_deletes_a_line()
        Klub()
        ' A fee of 25 and collection method 1 for every member make the fee appear on the form's
        ' label.
        TestDb.Exec("UPDATE Afdeling SET Gebyr1 = 25")
        TestDb.Exec("UPDATE Medlemmer SET OpkrevningsMetode = 1")
        ' Hø costs 50 plus 12,50 VAT on account 3 and is a cash sale, not a subscription.
        TestDb.Exec("INSERT INTO Katalog (YdelseNavn, YdelsePris, YdelseMoms, FakturaTextKort, FakturaTextLang, Abonnement, KontoIdent, AfdelingID) VALUES ('Hø', 50, 12.5, 'Hø', 'Hø', 0, 3, 1)")
        Using f As New FakturaKladdeEdit With {.parmMedlemIdent = 1}
            f.Show()
            Assert.Contains("25,00", f.Label8.Text)
            f.cbKasseSalg.SelectedValue = 1
            f.AntalEnheder.Value = 3
            ' Three units give the text 3 x Hø and 3 × 12,50 = 37,50 VAT.
            f.btnTilfojKasseSalg.PerformClick()
            Dim salg = Linjer("PosteringType = 'L'")
            Assert.Equal("3 x Hø", salg.Rows(0)("KortPosteringText"))
            Assert.Equal(37.5D, CDec(salg.Rows(0)("KreditMoms")))
            f.tbFakturaTekst.Text = "Trøje"
            f.cbKonto.SelectedValue = 3
            f.tbBelob.Text = "200"
            f.tbMoms.Text = "50"
            ' A free line of 200 plus 50 VAT on account 3 makes the second row.
            f.btnTilfojFakturaLinie.PerformClick()
            Assert.Equal(2, f.PosteringerDataGridView.Rows.Count)
            Assert.Equal("Ann", f.PosteringerDataGridView(f.DataGridViewTextBoxColumn4.Index, 0).FormattedValue)
            f.PosteringerDataGridView.Rows(0).Selected = True
            ' Row 0 is the cash sale, added first; deleting it leaves only the 200 line, billed to
            ' member 1 (Ann).
            f.btnSletFakturaLinie.PerformClick()
            Assert.Equal(1, f.PosteringerDataGridView.Rows.Count)
        End Using
        Dim t = Linjer("PosteringType = 'L'")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(1, t.Rows(0)("BetalerMedlemIdent"))
        Assert.Equal(200D, CDec(t.Rows(0)("Kredit")))
    End Sub

    ' A new invoice draft starts without an account, so a line without one is refused
    <Fact>
    Public Sub New_invoice_draft_starts_without_an_account_and_refuses_a_line_without_one()
        Klub()
        Dim w = TestDb.MainWindow()
        w.KassekladdeToolStripMenuItem.PerformClick()
        Dim f = w.MdiChildren.OfType(Of KasseKladde).Single()
        Kald(f, "KasseKladde_Activated")
        f.TabControl1.SelectedIndex = 1
        Dim konto As Object = 0
        ' The account box is read before anything is chosen in it, and must be empty.
        UiHelper.OnDialog(Of FakturaKladdeEdit)(Sub(d)
                                                    konto = d.cbKonto.SelectedValue
                                                    d.FakturaMedlem.SelectedValue = 1
                                                    d.tbFakturaTekst.Text = "Trøje"
                                                    d.tbBelob.Text = "200"
                                                    ' With no account the line is refused with Konto
                                                    ' skal angives. and nothing is stored.
                                                    d.btnTilfojFakturaLinie.PerformClick()
                                                    d.btnLuk.PerformClick()
                                                End Sub)
        f.btnNyFakturaKladde.PerformClick()
        UiHelper.StopWatching()
        Assert.Null(konto)
        Assert.Contains("Konto skal angives.", Meddelelser)
        Assert.Equal(0, Linjer("PosteringType = 'L'").Rows.Count)
        w.Close()
    End Sub

    <Fact>
    Public Sub Posting_drafts_makes_invoices_and_credit_notes()
        Klub()
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn) VALUES (8, 'Bo')")
        ' Member 1's draft of 300 plus 75 VAT must become an invoice, member 2's −100 and −25 a
        ' credit note.
        Linie("L", 3, 300, 0, betaler:=1, kMoms:=75)
        Linie("L", 3, -100, 0, betaler:=2, kMoms:=-25)
        Using f = Kladde()
            f.TabControl1.SelectedIndex = 1
            f.FakturaBogforDato.Value = #3/5/2026#
            f.btnMarkerAlleFakturKladder.PerformClick()
            f.btnFakturaKladdeBogfor.PerformClick()
            Assert.Equal(0, f.gwFakturaKladdeOversigt.Rows.Count)
        End Using
        UiHelper.StopWatching()
        ' The department's invoice counter ends at 102 after the two documents.
        Assert.Equal(102, TestDb.Scalar("SELECT FakturaNummer FROM Afdeling"))
        Dim faktura = Linjer("PosteringType = 'F'")
        Assert.Equal(1, faktura.Rows(0)("Konto"))
        ' The invoice debits the gross 375 on account 1; the credit note credits 125, its sign
        ' turned.
        Assert.Equal(375D, CDec(faktura.Rows(0)("Debet")))
        Dim kredit = Linjer("PosteringType = 'K'")
        Assert.Equal(125D, CDec(kredit.Rows(0)("Kredit")))
        Assert.Equal(0, Linjer("[BogførDato] IS NULL").Rows.Count)
    End Sub

    <Fact>
    Public Sub Payment_is_registered_from_the_invoice_number()
        Klub()
        ' Invoice 100 to member 1 for 375, already posted.
        Linie("F", 1, 0, 375, bilag:=100, bogfoert:=#3/1/2026#, betaler:=1)
        Using f = Kladde()
            f.TabControl1.SelectedIndex = 2
            f.TextBoxFakturaNummerSoeg.Text = "100"
            Kald(f, "TextBoxFakturaNummerSoeg_Leave")
            ' The member's debt of 375 shows as a balance of -375,00.
            Assert.Equal("-375,00", f.tbDebitorSaldo.Text)
            f.dtpIndbetalingBogforDato.Value = #3/10/2026#
            ' The payment credits 375 on account 1 for member 1 and takes the payment date as
            ' PeriodeFra.
            f.btnRegistrerIndbetaling.PerformClick()
            Assert.Equal(1, f.gwIndbetalingsKladdeOversigt.Rows.Count)
        End Using
        Dim t = Linjer("PosteringType = 'I'")
        Assert.Equal(1, t.Rows(0)("Konto"))
        Assert.Equal(1, t.Rows(0)("BetalerMedlemIdent"))
        Assert.Equal(375D, CDec(t.Rows(0)("Kredit")))
        Assert.Equal(#3/10/2026#, t.Rows(0)("PeriodeFra"))
    End Sub

    ''' <summary>The payment tab as the user opens it from the main window, after another window; members 7 Ann and
    ''' 8 Bo owe 375 and 200 on invoices 100 and 101. Closing the window closes the main window.</summary>
    Private Function Indbetalinger() As KasseKladde
        Klub()
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, MedlemAdresse) VALUES (8, 'Bo', 'Vej 2')")
        Linie("F", 1, 0, 375, bilag:=100, bogfoert:=#3/1/2026#, betaler:=1)
        Linie("F", 1, 0, 200, bilag:=101, bogfoert:=#3/1/2026#, betaler:=2)
        Dim w = TestDb.MainWindow()
        w.RegnskabToolStripMenuItem.PerformClick()
        w.KassekladdeToolStripMenuItem.PerformClick()
        ' Single also proves that the menu opened exactly one journal.
        Dim f = w.MdiChildren.OfType(Of KasseKladde).Single()
        AddHandler f.FormClosed, Sub() w.Close()
        Kald(f, "KasseKladde_Activated")
        f.TabControl1.SelectedIndex = 2
        Return f
    End Function

    ' A member number typed after a refused payment (no member for a credit note's number)
    <Fact>
    Public Sub After_a_refused_payment_a_member_number_selects_the_member_and_its_balance()
        Dim f = Indbetalinger()
        ' Credit note 102 for member 1: searching its number chooses no member, so Registrér is
        ' refused.
        Linie("K", 1, 50, 0, bilag:=102, bogfoert:=#3/2/2026#, betaler:=1)
        f.TextBoxFakturaNummerSoeg.Text = "102"
        Kald(f, "TextBoxFakturaNummerSoeg_Leave")
        f.btnRegistrerIndbetaling.PerformClick()
        ' Member number 8 then chooses Bo in all boxes, with his balance of 200 as the amount.
        f.TextBoxMedlemNummerSoeg.Text = "8"
        Kald(f, "TextBoxMedlemNummerSoeg_Leave")
        Assert.Contains("Medlem skal angives.", Meddelelser)
        Assert.Equal({"8", "Bo", "200,00"}, {f.ComboBoxMedlemNummer.Text, f.ComboBoxMedlemNavn.Text, f.tbIndbetalingBelob.Text})
        f.Close()
        UiHelper.StopWatching()
    End Sub

    ' After a payment, a search that finds nothing and on activation, no member stays chosen
    <Fact>
    Public Sub After_a_payment_a_failed_search_or_activation_no_member_is_chosen_until_one_is_typed()
        Dim f = Indbetalinger()
        Dim boks = Function() String.Join("|", f.ComboBoxMedlemNummer.Text, f.ComboBoxMedlemNavn.Text, f.cbIndbetalingMedlemAdresse.Text, f.tbIndbetalingBelob.Text)
        ' Each trigger runs after member 8 is chosen and both searches hold 999, a number no one
        ' has; the first, a click on Registrér, also registers Bo's payment.
        For Each efter In {"btnRegistrerIndbetaling", "TextBoxFakturaNummerSoeg_Leave", "TextBoxMedlemNummerSoeg_Leave", "KasseKladde_Activated"}
            f.TextBoxMedlemNummerSoeg.Text = "8"
            Kald(f, "TextBoxMedlemNummerSoeg_Leave")
            f.TextBoxFakturaNummerSoeg.Text = "999"
            f.TextBoxMedlemNummerSoeg.Text = "999"
            If efter.StartsWith("btn") Then f.btnRegistrerIndbetaling.PerformClick() Else Kald(f, efter)
            ' All four boxes must be empty after each trigger.
            Assert.Equal("|||", boks())
        Next
        f.tbIndbetalingBelob.Text = "20,00"
        ' An amount without a member is refused.
        f.btnRegistrerIndbetaling.PerformClick()
        Assert.Contains("Medlem skal angives.", Meddelelser)
        f.TextBoxMedlemNummerSoeg.Text = "7"
        Kald(f, "TextBoxMedlemNummerSoeg_Leave")
        ' Typing 7 chooses Ann and replaces the typed 20,00 with her balance.
        Assert.Equal("7|Ann|Vej 1|375,00", boks())
        ' The only payment line is the one registered for Bo in the first turn of the loop.
        Assert.Equal(1, Linjer("PosteringType = 'I'").Rows.Count)
        f.Close()
        UiHelper.StopWatching()
    End Sub

    ' The address box shows the member chosen (also the first, which the emptied boxes stand on), and a pick in
    ' it or in the name box with the keys chooses that member in all three boxes, with balance and amount
    <Fact>
    Public Sub The_address_box_shows_the_member_chosen_and_a_pick_with_the_keys_in_it_or_the_name_box_chooses_that_member()
        Dim f = Indbetalinger()
        Dim boks = Function() String.Join("|", f.ComboBoxMedlemNummer.Text, f.ComboBoxMedlemNavn.Text, f.cbIndbetalingMedlemAdresse.Text, f.tbIndbetalingBelob.Text)
        f.TextBoxMedlemNummerSoeg.Text = "7"
        Kald(f, "TextBoxMedlemNummerSoeg_Leave")
        Assert.Equal("7|Ann|Vej 1|375,00", boks())
        f.cbIndbetalingMedlemAdresse.Focus()
        ' Key Down in the address box moves to the next member, Bo, and updates number, name and
        ' amount; key Up in the name box moves back to Ann.
        UiHelper.Xdotool("key Down")
        Assert.Equal("8|Bo|Vej 2|200,00", boks())
        f.ComboBoxMedlemNavn.Focus()
        UiHelper.Xdotool("key Up")
        Assert.Equal("7|Ann|Vej 1|375,00", boks())
        f.Close()
        UiHelper.StopWatching()
    End Sub

    ' A window fills its lists from the login's catalog when it first opens, and refills them when brought back from
    ' the menu, also when one of its controls had the focus
    <Fact>
    Public Sub Invoices_booked_are_offered_for_payment_when_the_journal_is_brought_back_from_the_menu()
        Klub()
        ' Member 1's draft of 300 plus 75 is posted below and later found as invoice 100.
        Linie("L", 3, 300, 0, betaler:=1, kMoms:=75)
        Dim w = TestDb.MainWindow()
        ' The screen's size, as a window manager maximises it (Xvfb runs none).
        w.Bounds = Screen.PrimaryScreen.Bounds
        ' As in the program, the adapters' own setting names another catalog than the login's.
        My.Settings.Item("Conn") = TestDb.ConnectionString("andet")
        w.KassekladdeToolStripMenuItem.PerformClick()
        Dim f = w.MdiChildren.OfType(Of KasseKladde).Single()
        ' Choosing the tab gives the tab control the focus, as a click on it does.
        f.TabControl1.SelectedIndex = 1
        f.FakturaBogforDato.Value = #3/5/2026#
        f.btnMarkerAlleFakturKladder.PerformClick()
        f.btnFakturaKladdeBogfor.PerformClick()
        ' Another window and then the journal again from the menu bring it back; its payment tab
        ' must then find the invoice posted meanwhile.
        w.RegnskabToolStripMenuItem.PerformClick()
        w.KassekladdeToolStripMenuItem.PerformClick()
        f.TabControl1.SelectedIndex = 2
        f.TextBoxFakturaNummerSoeg.Text = "100"
        Kald(f, "TextBoxFakturaNummerSoeg_Leave")
        Assert.Equal({"7", "375,00"}, {f.ComboBoxMedlemNummer.Text, f.tbIndbetalingBelob.Text})
        ' Brought back, it fills the main window again, and its Registrér takes a click.
        UiHelper.Klik(f.btnRegistrerIndbetaling, New Drawing.Point(5, 5))
        ' The click on Registrér stored one payment.
        Assert.Equal(1, Linjer("PosteringType = 'I'").Rows.Count)
        w.Close()
    End Sub

    <Fact>
    Public Sub Payments_are_marked_deleted_and_posted_under_one_voucher()
        Klub()
        ' Posted voucher 4 makes 5 the number proposed for the payments.
        Linie("P", 2, 0, 10, bilag:=4, bogfoert:=#2/1/2026#)
        Linie("I", 1, 100, 0, fra:=#3/5/2026#, betaler:=1, tekst:="Indbetaling")
        Linie("I", 1, 50, 0, fra:=#3/6/2026#, betaler:=1, tekst:="Indbetaling")
        ' The 20 line is the one deleted, so only 100 and 50 are posted.
        Linie("I", 1, 20, 0, fra:=#3/7/2026#, betaler:=1, tekst:="Fejl")
        Using f = Kladde()
            f.TabControl1.SelectedIndex = 2
            Assert.Equal("5", f.TextBoxBilagNr.Text)
            Kald(f, "btnMarkerAlle_Click")
            Assert.Equal(3, f.gwIndbetalingsKladdeOversigt.SelectedRows.Count)
            Kald(f, "btnMarkerIngen_Click")
            Assert.Equal(0, f.gwIndbetalingsKladdeOversigt.SelectedRows.Count)
            f.gwIndbetalingsKladdeOversigt.Rows(2).Selected = True
            f.btnSletIndbetaling.PerformClick()
            Kald(f, "btnMarkerAlle_Click")
            f.btnBogforIndbetaling.PerformClick()
            Assert.Equal(0, f.gwIndbetalingsKladdeOversigt.Rows.Count)
        End Using
        UiHelper.StopWatching()
        Dim t = Linjer("PosteringType = 'I'")
        Assert.Equal(4, t.Rows.Count)
        Assert.All(t.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(5, r("BilagNummer")))
        Assert.Equal(150D, CDec(t.Compute("SUM(Debet)", "Konto = 6")))
        ' The first line takes its own period date as BogførDato.
        Assert.Equal(#3/5/2026#, t.Rows(0)("BogførDato"))
    End Sub


    ''' <summary>A PBS delivery line: record type at 3, section/transaction code at 14, member key at
    ''' 26, amount in øre at 57 and date ddmmyy at 104.</summary>
    Private Shared Function PbsLinie(ByVal type As String, Optional ByVal kode As String = "", Optional ByVal medlem As String = "", Optional ByVal oere As Integer = 0, Optional ByVal dato As String = "000000", Optional ByVal cvr As String = "") As String
        ' The line starts as 128 spaces, and each Remove of n characters followed by an Insert of
        ' n keeps that length, so a type not of 3 characters, a cvr not of 8 or a kode not of 4
        ' would shift every later field.
        Dim l As New Text.StringBuilder(New String(" "c, 128))
        l.Remove(0, 5).Insert(0, "BS" & type)
        If cvr <> "" Then l.Remove(5, 8).Insert(5, cvr)
        If kode <> "" Then l.Remove(13, 4).Insert(13, kode)
        ' PadLeft only pads, so a member key longer than 15 digits would push the later fields
        ' right.
        If medlem <> "" Then l.Remove(25, 15).Insert(25, medlem.PadLeft(15, "0"c))
        ' The 13-digit format writes 12550 øre as 0000000012550; a negative amount would add a
        ' sign and shift the date.
        l.Remove(56, 13).Insert(56, oere.ToString("0000000000000"))
        l.Remove(103, 6).Insert(103, dato)
        Return l.ToString
    End Function

    <Fact>
    Public Sub PBS_file_gives_payment_drafts_and_notices()
        Klub()
        ' The licence's SE number matches the cvr in the file's 002 line, so the file is accepted.
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn, SE_Nummer) VALUES ('T1', 'Roklubben', '12345678')")
        Dim file = IO.Path.GetTempFileName()
        ' Two 042 records for member key 7, of 12550 and 4000 øre, lie inside a section opened by
        ' 012 and closed by 092.
        IO.File.WriteAllLines(file, {PbsLinie("002", cvr:="12345678"), PbsLinie("012", "0211"),
                                     PbsLinie("042", "0236", "7", 12550, "050326"), PbsLinie("042", "0237", "7", 4000, "060326"),
                                     PbsLinie("092"), PbsLinie("992")})
        Dim texts = Meddelelser
        Dim open = Sub(d As Form)
                       ' The dialog shown is a Form whose private owner field holds the
                       ' FileDialog; its private file name box and open button are set and clicked
                       ' through reflection.
                       Dim dlg = d.GetType.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)
                       CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), ComboBox).Text = file
                       CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), Button).PerformClick()
                   End Sub
        ' The handler is registered again before each read, as each read opens its own dialog.
        UiHelper.OnDialog(Of Form)(open)
        Indlaes_PBS()
        Dim t = Linjer("PosteringType = 'I'")
        ' 12550 øre is 125,50, dated 050326, for member key 7, which is ident 1.
        Assert.Equal(125.5D, CDec(t.Rows(0)("Kredit")))
        Assert.Equal(1, t.Rows(0)("BetalerMedlemIdent"))
        Assert.Equal(#3/5/2026#, t.Rows(0)("PeriodeFra"))
        ' The read also stores a notice of type 2 and reports it in a message.
        Assert.Equal(2S, TestDb.Scalar("SELECT AdvisType FROM PBS_Advis"))
        Assert.Contains("Indlæsning af PBS-fil medførte advis'er.", texts)

        ' With an SE number that no longer matches the file the second read is refused; its
        ' message is answered OK and no payment line is added.
        TestDb.Exec("UPDATE [System] SET SE_Nummer = '87654321'")
        UiHelper.AnswerMessageBoxes(DialogResult.OK)
        UiHelper.OnDialog(Of Form)(open)
        Indlaes_PBS()
        UiHelper.StopWatching()
        Assert.Equal(1, Linjer("PosteringType = 'I'").Rows.Count)

        ' A file that ends inside a section, without its 092 line, is read to its end.
        TestDb.Exec("UPDATE [System] SET SE_Nummer = '12345678'")
        ' Without the 092 and 992 lines the 5000 øre record is still read, giving the second
        ' payment line.
        IO.File.WriteAllLines(file, {PbsLinie("002", cvr:="12345678"), PbsLinie("012", "0211"), PbsLinie("042", "0236", "7", 5000, "070326")})
        UiHelper.OnDialog(Of Form)(open)
        Indlaes_PBS()
        UiHelper.StopWatching()
        Assert.Equal(2, Linjer("PosteringType = 'I'").Rows.Count)
    End Sub

End Class
