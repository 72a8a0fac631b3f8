''' <summary>A member's agreements (Aftaler) through AftaleEdit, FormStopAftale and funcAftaler.</summary>
Public Class AftaleTests

    ''' <summary>Department 1 with subscription 1 (Kontingent) and cash sale 3 (T-shirt), subscription 2
    ''' of department 2; members 1 (Ann) and 2 (Bo); agreement 1: Ann on Kontingent from 1 Feb 2026,
    ''' collected to 1 May 2026, with a one-off 50 + 12,50 VAT.</summary>
    Private Sub Klub()
        ' Every test calls Klub first, so each starts from a new database; the asserts on
        ' Aftale(2), MedlemIdent 2 and YdelseIdent 1 rely on rows getting idents 1, 2, 3 in the
        ' order inserted here.
        TestDb.NewCustomerDb()
        ' Each extra row differs from Kontingent in one respect, another department or no
        ' subscription, so the list test can show that both are left out of the service list.
        TestDb.Exec("INSERT INTO Katalog (YdelseNavn, AfdelingID, Abonnement) VALUES ('Kontingent', 1, 1), ('Andet', 2, 1), ('T-shirt', 1, 0)")
        ' Member numbers 7 and 8 differ from the idents 1 and 2, so an assert that finds 1 or 2
        ' shows that the ident is stored, not the number.
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, MedlemAdresse) VALUES (7, 'Ann', 'Vej 1'), (8, 'Bo', 'Vej 2')")
        ' The @p0 and @p1 placeholders take the trailing arguments in order; a collected-to date
        ' three months after the start gives the stop and restart tests a collected period to work
        ' against.
        TestDb.Exec("INSERT INTO Aftaler (MedlemIdent, YdelseIdent, StartDato, [OpkrævetTilDato], EngangsBetaling, EngangsMoms) VALUES (1, 1, @p0, @p1, 50, 12.5)", #2/1/2026#, #5/1/2026#)
        TestDb.BehindLogin(1, 1)
    End Sub

    Private Function Aftale(ByVal ident As Integer) As DataRow
        ' Rows(0) throws when no agreement has the ident, so a create that stored nothing fails
        ' here rather than at a value assert.
        Return TestDb.Table("SELECT * FROM Aftaler WHERE Aftaleident = @p0", ident).Rows(0)
    End Function

    ''' <summary>Opens AftaleEdit as its callers do, lets the action fill it, and returns the dialog's result.</summary>
    Private Function VisAftale(ByVal funktion As Short, ByVal aftale As Integer, ByVal medlem As Integer, ByVal ydelse As Integer, ByVal action As Action(Of AftaleEdit)) As DialogResult
        ' The tests use Funktion 1 to create, 2 to edit, 3 to view and 4 to restart, and pass 0
        ' for an ident that is not given; all are set before ShowDialog opens the form.
        Using f As New AftaleEdit With {.Funktion = funktion, .parmAftaleIdent = aftale, .parmMedlemIdent = medlem, .parmYdelseIdent = ydelse}
            ' The action is registered before ShowDialog, which does not return until the dialog
            ' closes, so the action itself must close it, by Gem or Fortryd.
            UiHelper.OnDialog(action)
            Return f.ShowDialog()
        End Using
    End Function

    ' The service given by the caller (the catalogue's btnNyAftale), the member chosen.
    <Fact>
    Public Sub Create_inserts_the_agreement_from_the_first_of_next_month()
        Klub()
        ' Service 1 comes from the caller and no member is given, so the service box is locked and
        ' both members are offered.
        Dim result = VisAftale(1, 0, 0, 1, Sub(f)
                                               Assert.False(f.cbYdelse.Enabled)
                                               Assert.Equal(2, f.mccbMedlem.Items.Count)
                                               f.mccbMedlem.SelectedValue = 2
                                               ' Each box gets the focus before its text is set and
                                               ' hands it on after, as a user moving through the
                                               ' form would.
                                               f.EngangsBetalingMaskedTextBox.Focus()
                                               f.EngangsBetalingMaskedTextBox.Text = "100,00"
                                               f.EngangsMomsMaskedTextBox.Focus()
                                               f.EngangsMomsMaskedTextBox.Text = "25,00"
                                               f.btnGem.Focus()
                                               f.btnGem.PerformClick()
                                           End Sub)
        Assert.Equal(DialogResult.OK, result)
        Dim r = Aftale(2)
        Assert.Equal(2, CInt(r("MedlemIdent")))
        Assert.Equal(1, CInt(r("YdelseIdent")))
        ' A new agreement starts on the first of the month after the day the test runs, not on the
        ' day itself.
        Assert.Equal(Dato.getForsteINasteMaaned, CDate(r("StartDato")))
        ' A collected-to date equal to the start means nothing has been collected yet; SlutDato
        ' stays empty for an open agreement.
        Assert.Equal(CDate(r("StartDato")), CDate(r("OpkrævetTilDato")))
        Assert.Equal(100D, CDec(r("EngangsBetaling")))
        Assert.Equal(25D, CDec(r("EngangsMoms")))
        Assert.True(IsDBNull(r("SlutDato")))
    End Sub

    <Fact>
    Public Sub Edit_saves_the_changes_and_a_closed_agreement_is_read_only()
        Klub()
        Dim result = VisAftale(2, 1, 0, 0, Sub(f)
                                               Assert.False(f.mccbMedlem.Enabled)
                                               Assert.Equal(1, CInt(f.mccbMedlem.SelectedValue))
                                               f.BemærkningTextBox.Focus()
                                               f.BemærkningTextBox.Text = "Rabat"
                                               f.btnGem.Focus()
                                               f.btnGem.PerformClick()
                                           End Sub)
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal("Rabat", Aftale(1)("Bemærkning"))
        ' Closing the agreement directly in the table and then opening it in view mode 3 shows
        ' that a closed agreement offers neither save nor edit and can only be cancelled.
        TestDb.Exec("UPDATE Aftaler SET SlutDato = @p0 WHERE Aftaleident = 1", #4/30/2026#)
        result = VisAftale(3, 1, 0, 0, Sub(f)
                                           Assert.False(f.btnGem.Enabled)
                                           Assert.False(f.GroupBox1.Enabled)
                                           f.btnFortryd.PerformClick()
                                       End Sub)
        Assert.Equal(DialogResult.Cancel, result)
    End Sub

    <Fact>
    Public Sub Stop_proposes_the_day_before_the_collected_to_date_and_refuses_one_before_the_start()
        Klub()
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Using f As New FormStopAftale With {.AftaleID = 1}
            f.Show()
            ' The proposed end is 30 Apr 2026, the day before the collected-to date of 1 May 2026.
            Assert.Equal(#4/30/2026#, f.SlutDatoDateTimePicker.Value.Date)
            ' 31 Jan 2026 is one day before the start of 1 Feb 2026, so OK is refused with the
            ' message and SlutDato stays empty.
            f.SlutDatoDateTimePicker.Value = #1/31/2026#
            f.ButtonOK.PerformClick()
            Assert.Equal({"Aftalen kan ikke sluttes før startdato."}, texts)
            Assert.True(IsDBNull(Aftale(1)("SlutDato")))
            f.SlutDatoDateTimePicker.Value = #3/31/2026#
            f.ButtonOK.PerformClick()
            ' 31 Mar 2026 lies between the start and the collected-to date, so the form closes
            ' with OK and stores it.
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal(#3/31/2026#, CDate(Aftale(1)("SlutDato")))
    End Sub

    <Fact>
    Public Sub Restart_adds_a_new_agreement_for_the_same_member_and_service_without_one_off_amounts()
        Klub()
        TestDb.Exec("UPDATE Aftaler SET SlutDato = @p0 WHERE Aftaleident = 1", #4/30/2026#)
        ' A restart of closed agreement 1 needs only Gem: member and service come from the old
        ' agreement.
        Dim result = VisAftale(4, 1, 0, 0, Sub(f) f.btnGem.PerformClick())
        Assert.Equal(DialogResult.OK, result)
        Dim r = Aftale(2)
        Assert.Equal({1, 1}, {CInt(r("MedlemIdent")), CInt(r("YdelseIdent"))})
        Assert.Equal(Dato.getForsteINasteMaaned, CDate(r("StartDato")))
        Assert.Equal({0D, 0D}, {CDec(r("EngangsBetaling")), CDec(r("EngangsMoms"))})
        Assert.True(IsDBNull(r("SlutDato")))
        ' The old agreement keeps its end date; the restart adds a row rather than reopening it.
        Assert.Equal(#4/30/2026#, CDate(Aftale(1)("SlutDato")))
    End Sub

    <Fact>
    Public Sub Delete_removes_only_the_agreement()
        Klub()
        ' A second agreement on the same service, for Bo, shows that the delete goes by agreement
        ' ident and not by service.
        TestDb.Exec("INSERT INTO Aftaler (MedlemIdent, YdelseIdent) VALUES (2, 1)")
        funcAftaler.sletAftale(1)
        Assert.Equal(1, CInt(TestDb.Scalar("SELECT COUNT(*) FROM Aftaler")))
        Assert.Equal(2, CInt(TestDb.Scalar("SELECT MedlemIdent FROM Aftaler")))
    End Sub

    <Fact>
    Public Sub Settling_sets_the_collected_to_date_and_clears_the_one_off_amounts()
        Klub()
        ' Settling agreement 1 to 1 Aug 2026 moves only the collected-to date and zeroes the
        ' one-off 50 and 12,50; the start date is untouched.
        funcAftaler.AbonnementOpgjort(1, #8/1/2026#)
        Dim r = Aftale(1)
        Assert.Equal(#8/1/2026#, CDate(r("OpkrævetTilDato")))
        Assert.Equal({0D, 0D}, {CDec(r("EngangsBetaling")), CDec(r("EngangsMoms"))})
        Assert.Equal(#2/1/2026#, CDate(r("StartDato")))
    End Sub

    ' Rules the jobs rest on

    <Fact>
    Public Sub Lists_hold_the_departments_subscriptions_and_the_members_not_resigned_before_today()
        Klub()
        ' A member resigned yesterday must not be offered, while members 7 and 8, with no resign
        ' date, are.
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, MedlemUdmeldDato) VALUES (9, 'Udmeldt', @p0)", Today.AddDays(-1))
        ' With the member given (ident 1) the member box is locked and the service box open, the
        ' reverse of the create test.
        VisAftale(1, 0, 1, 0, Sub(f)
                                  Assert.False(f.mccbMedlem.Enabled)
                                  Assert.True(f.cbYdelse.Enabled)
                                  Assert.Equal({"Ann", "Bo"}, f.DslookupMedlem.MedlemmerNavn.AsEnumerable.Select(Function(r) CStr(r("MedlemNavn"))))
                                  ' Only Kontingent is listed: Andet belongs to department 2 and
                                  ' T-shirt is not a subscription.
                                  Assert.Equal({"Kontingent"}, f.DslookupYdelse.Katalog.AsEnumerable.Select(Function(r) CStr(r("YdelseNavn"))))
                                  f.btnFortryd.PerformClick()
                              End Sub)
        ' Cancelling the create leaves only agreement 1.
        Assert.Equal(1, CInt(TestDb.Scalar("SELECT COUNT(*) FROM Aftaler")))
    End Sub

    <Fact>
    Public Sub Stop_on_the_start_day_itself_is_accepted()
        Klub()
        Using f As New FormStopAftale With {.AftaleID = 1}
            f.Show()
            ' The start day itself is the boundary: only a date before StartDato is refused.
            f.SlutDatoDateTimePicker.Value = #2/1/2026#
            f.ButtonOK.PerformClick()
        End Using
        Assert.Equal(#2/1/2026#, CDate(Aftale(1)("SlutDato")))
    End Sub

End Class
