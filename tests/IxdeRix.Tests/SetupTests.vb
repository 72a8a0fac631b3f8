''' <summary>The Setup window (Opsætning) and its dialogs.</summary>
Partial Public Class SetupTests

    ''' <summary>Association T1 (postcode 4000 Roskilde), department 1 Kajak with years 1 "2025" and 2 "2026" (child of 1), behind the login in 1 / 2.</summary>
    Private Shared Sub Forening()
        ' NyDb comes first because TestDb.Exec writes to whichever catalog
        ' evtaNor.Settings.rdConnStr names, and NyDb points it at a fresh one.
        NyDb()
        TestDb.Exec("INSERT INTO Postby (Postnummer, [By]) VALUES ('4000', 'Roskilde')")
        TestDb.Exec("INSERT INTO System (LicensIdent, LicensNavn, LicensPostNummer) VALUES ('T1', 'Roklubben', '4000')")
        ' In a fresh catalog this department and the two years below become ID 1, 1 and 2. The
        ' tests address them by those numbers, so these inserts must stay first and in this order.
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn, Gebyr1) VALUES ('Kajak', 25)")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato, Parent, MomsPct) VALUES (1, '2025', @p0, @p1, 0, 25)", #1/1/2025#, #12/31/2025#)
        ' Parent 1 makes 2026 the child of the 2025 row. @p0 and @p1 are bound in order to the two
        ' date arguments.
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato, Parent, MomsPct) VALUES (1, '2026', @p0, @p1, 1, 25)", #1/1/2026#, #12/31/2026#)
        ' Current department 1 and current year 2, the 2026 row.
        TestDb.BehindLogin(1, 2)
    End Sub

    ''' <summary>Brings the box's tab to the front, types into it and leaves it, so the binding writes the value.</summary>
    Private Shared Sub Skriv(ByVal c As Control, ByVal tekst As String)
        ' VisFane runs first so the control sits on a selected tab page before it is edited.
        VisFane(c)
        ' For a check box the text goes through CBool, so "True" checks it and text that is
        ' neither a boolean nor a number throws. Any other control takes the text as it is.
        If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = CBool(tekst) Else c.Text = tekst
        ' Each binding on the control pushes its value to the data source now, without waiting for
        ' the control to lose focus, so a save right after sees it.
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>Fresh customer and login catalogs; windows earlier tests left open are closed, so that the dialog watchers find only this test's.</summary>
    Private Shared Sub NyDb()
        ' ToList copies Application.OpenForms first, because closing a form removes it from that
        ' collection while the loop walks it.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        ' Each call gives a catalog with a new unique name, so no rows carry over from an earlier
        ' test.
        TestDb.NewCustomerDb()
        TestDb.NewLoginDb()
    End Sub

    ''' <summary>Brings the tabs that hold the control to the front.</summary>
    Private Shared Sub VisFane(ByVal c As Control)
        Dim p As Control = c.Parent
        Do Until p Is Nothing
            ' Every TabPage ancestor is selected in its own TabControl, innermost first. For a box
            ' on page B of a tab control placed on page A, B is selected and then A, so nested
            ' tabs all come forward.
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        Loop
        ' Lets the tab switch's queued messages run before the caller types or clicks.
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the button on its tab.</summary>
    Private Shared Sub Klik(ByVal b As Button)
        VisFane(b)
        ' PerformClick raises Click only when the button can be selected, which a button on a
        ' hidden tab page cannot; hence VisFane first.
        b.PerformClick()
    End Sub

    ''' <summary>Raises Activated, as a window manager does when the window comes to the front (Xvfb runs none).</summary>
    Private Shared Sub Aktiver(ByVal f As Form)
        ' Reflection reaches the protected Form.OnActivated, which raises the form's Activated
        ' event with empty arguments.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
    End Sub

    ''' <summary>Shows a grid window whose rows the test adds itself (Mono's grid otherwise keeps a new row of its own pending).</summary>
    Private Shared Sub Vis(ByVal f As Form, ByVal grid As DataGridView)
        ' This is set before Show, so the grid never gets to start a row of its own.
        grid.AllowUserToAddRows = False
        f.Show()
        ' Lets Load and the first layout run before the test adds rows.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' When the query returns no row, ExecuteScalar gives Nothing and CInt turns it into 0.
    ''' </summary>
    Private Shared Function Antal(ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        Return CInt(TestDb.Scalar(sql, args))
    End Function

    <Fact>
    Public Sub Association_data_is_created_with_the_association_ident_then_saved()
        NyDb()
        ' Department and year 0: nothing is current, and the System table starts empty.
        TestDb.BehindLogin(0, 0)
        ' The postcode row gives the combo box's value "4000" a row to match.
        TestDb.Exec("INSERT INTO Postby (Postnummer, [By]) VALUES ('4000', 'Roskilde')")
        Dim f As New formSetupForening
        f.Show()
        Skriv(f.LicensNavnTextBox, "Roklubben")
        f.ComboBox1.SelectedValue = "4000"
        ' Setting SelectedValue in code moves no focus, so the binding is written by hand.
        f.ComboBox1.DataBindings(0).WriteValue()
        ' The first save has to create the System row.
        f.ButtonGem.PerformClick()
        ' A new window reloads from the catalog, so the name shown proves the first save was
        ' stored.
        f = New formSetupForening
        f.Show()
        Application.DoEvents()
        Assert.Equal("Roklubben", f.LicensNavnTextBox.Text)
        Skriv(f.LicensMailTextBox, "post@roklubben.dk")
        ' The second save must update the same row: the test expects one row that carries T1, the
        ' ident BehindLogin put in My.Settings.ForeningIdent.
        f.ButtonGem.PerformClick()
        Dim r = TestDb.Table("SELECT LicensIdent, LicensNavn, LicensMail FROM System").Rows
        Assert.Equal(1, r.Count)
        Assert.Equal("T1", r(0)("LicensIdent"))
        Assert.Equal("post@roklubben.dk", r(0)("LicensMail"))
    End Sub

    <Fact>
    Public Sub Municipalities_and_postcodes_are_saved_from_their_grids()
        NyDb()
        Dim k As New formSetupKommuner
        Vis(k, k.KommunerDataGridView)
        ' Values go in column order, name then number, so "265" is the KommuneNummer the assert
        ' looks up.
        k.DslookupKommuner.Kommuner.Rows.Add("Roskilde", "265")
        k.ButtonGem.PerformClick()
        ' The row already saved is edited, so the second save must update it rather than add a
        ' second Roskilde.
        k.DslookupKommuner.Kommuner.Rows(0)("KommuneNavn") = "Roskilde Kommune"
        k.ButtonGem.PerformClick()
        Assert.Equal("Roskilde Kommune", TestDb.Scalar("SELECT KommuneNavn FROM Kommuner WHERE KommuneNummer = '265'"))
        Dim p As New formSetupPostBy
        Vis(p, p.PostbyDataGridView)
        ' Column order here is Postnummer, then By.
        p.DsSetupPostBy.Postby.Rows.Add("4000", "Roskilde")
        p.ButtonGem.PerformClick()
        ' The reopened window holds the saved row loaded from the catalog, so deleting it and
        ' saving must remove it there.
        p = New formSetupPostBy
        Vis(p, p.PostbyDataGridView)
        p.DsSetupPostBy.Postby.Rows(0).Delete()
        p.ButtonGem.PerformClick()
        Assert.Equal(0, Antal("SELECT COUNT(*) FROM Postby"))
    End Sub

    <Fact>
    Public Sub Activities_are_added_renamed_and_deleted_unless_members_use_them()
        NyDb()
        Dim f As New Aktiviteter
        Vis(f, f.DataGridView1)
        For Each navn As String In {"Roning", "Kajak"}
            ' NewRow fills the table's column defaults before the name is set.
            Dim r = f.DsAktiviteter.Aktiviteter.NewRow()
            r("AktivitetNavn") = navn
            f.DsAktiviteter.Aktiviteter.Rows.Add(r)
        Next
        f.btnGem.PerformClick()
        Dim kajak As Integer = CInt(TestDb.Scalar("SELECT AktivitetID FROM Aktiviteter WHERE AktivitetNavn = 'Kajak'"))
        ' Member 1 is linked to Kajak with no Medlemmer row. Kajak is the activity the later
        ' delete must refuse.
        TestDb.Exec("INSERT INTO MedlemAktiviteter (MedlemID, AktivitetID) VALUES (1, @p0)", kajak)

        f = New Aktiviteter
        Vis(f, f.DataGridView1)
        ' Select finds the row by name, whatever position it loaded in.
        f.DsAktiviteter.Aktiviteter.Select("AktivitetNavn = 'Roning'")(0)("AktivitetNavn") = "Ro"
        f.btnGem.PerformClick()
        Assert.Equal(1, Antal("SELECT COUNT(*) FROM Aktiviteter WHERE AktivitetNavn = 'Ro'"))

        f = New Aktiviteter
        Vis(f, f.DataGridView1)
        ' The watcher is set up before the save, so the warning is answered with OK and its text
        ' collected in texts.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        f.DsAktiviteter.Aktiviteter.Select("AktivitetID = " & kajak)(0).Delete()
        f.btnGem.PerformClick()
        Assert.Equal({"Der er medlemmer tilknyttet aktiviteten, den kan ikke slettes"}, texts)
        ' RejectChanges brings the refused Kajak row back to unchanged, so the next save does not
        ' try to delete it again.
        f.DsAktiviteter.Aktiviteter.RejectChanges()
        f.DsAktiviteter.Aktiviteter.Select("AktivitetNavn = 'Ro'")(0).Delete()
        f.btnGem.PerformClick()
        ' Only Kajak should remain, as Ro had no members.
        Assert.Equal(1, Antal("SELECT COUNT(*) FROM Aktiviteter"))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub A_new_department_is_inserted_and_its_settings_are_saved()
        Forening()
        Dim n As New Afdeling_Edit
        ' Department 0 asks the window for a new department.
        n.parmAfdelingID = 0
        n.Show()
        ' Activated is raised by hand before typing, so whatever the window does on activation has
        ' run.
        Aktiver(n)
        Skriv(n.AfdelingNavnTextBox, "Roning")
        n.btnGem.PerformClick()
        ' Kajak holds ID 1, so the new department should get 2.
        Assert.Equal(2, n.DsAfdeling_Edit.Afdeling(0).AfdelingID)
        ' The test expects 25 although no VAT rate was typed.
        Assert.Equal(25D, CDec(TestDb.Scalar("SELECT MomsProcent FROM Afdeling WHERE AfdelingNavn = 'Roning'")))

        Dim f As New formSetupAfdeling
        ' The window opens on department 1, year 2, at tab index 5.
        f.formSetupAfdelingAfdelingID = 1
        f.formSetupAfdelingRegnskabID = 2
        f.tabPageIndex = 5
        f.Show()
        Application.DoEvents()
        Assert.Equal(5, f.TabControl1.SelectedIndex)
        Assert.EndsWith(" - Kajak", f.Text)
        ' Skriv brings each box's own tab forward, so the fields can lie on different pages.
        Skriv(f.BankNavnTextBox, "Banken")
        Skriv(f.PBS_NummerTextBox, "12345678")
        Skriv(f.FakturaFastTekstTextBox, "Tak")
        Skriv(f.KontoUdtogManederBagudTextBox, "6")
        Skriv(f.RykkerText1TextBox, "Husk")
        Skriv(f.FakturaGebyrTextBox, "30")
        Skriv(f.EMail_FromTextBox, "kasserer@roklubben.dk")
        Skriv(f.BrevHoved1TextBox, "Roklubben")
        Skriv(f.VisCprCheckBox, "True")
        ' The close button must save: the values are read back from the catalog straight after.
        f.btnClose.PerformClick()
        Dim a = TestDb.Table("SELECT BankNavn, PBS_Nummer, FakturaFastTekst, KontoUdtogManederBagud, RykkerText1, Gebyr1, eMail_From, BrevHoved1, VisCpr FROM Afdeling WHERE AfdelingID = 1").Rows(0)
        ' Decimal columns are formatted "0.00", so the fee typed as "30" into Gebyr1 reads
        ' "30,00". This assumes a culture with a decimal comma; every other column is compared as
        ' ToString.
        Assert.Equal({"Banken", "12345678", "Tak", "6", "Husk", "30,00", "kasserer@roklubben.dk", "Roklubben", "True"},
                     a.ItemArray.Select(Function(v) If(TypeOf v Is Decimal, CDec(v).ToString("0.00"), v.ToString())).ToArray())
        ' The VisCpr choice is expected in My.Settings as well as in the catalog.
        Assert.True(My.Settings.VisCpr)
    End Sub

    ''' <summary>Year 2's chart: heading 1000 with operating account 1010 (budget 1000), balance account 5010 (opening 500); fixed role 6 is 5010.</summary>
    Private Shared Sub Kontoplan()
        ' Every account goes into year 2, with KreditDebet and Modpostering 0. The arguments fill
        ' Parent, NodeLevel, KontoIdent, DriftFinans, KontoNummer, KontoNavn, BudgetKredit and
        ' PrimoSaldo, in that order.
        Dim sql As String = "INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn, BudgetKredit, PrimoSaldo, KreditDebet, Modpostering) VALUES (@p0, @p1, 2, @p2, @p3, @p4, @p5, @p6, @p7, 0, 0)"
        TestDb.Exec(sql, 0, 0, 1, 0, 1000, "Drift", 0D, 0D)
        ' Parent 1 is the heading's KontoIdent, so 1010 hangs under 1000 at level 1.
        TestDb.Exec(sql, 1, 1, 2, 1, 1010, "Kontingent", 1000D, 0D)
        TestDb.Exec(sql, 0, 0, 3, 2, 5010, "Bank", 0D, 500D)
        ' Fixed role 6 points at KontoIdent 3, the 5010 account, not at its account number.
        TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (2, 6, 3)")
    End Sub

    ''' <summary>
    ''' Always makes the year for department 1, running from 1 Jan to 31 Dec 2027 with 25 percent
    ''' VAT. kopierFra 0 copies no chart; any other value is the year ident to copy from.
    ''' </summary>
    Private Shared Function OpretRegnskab(ByVal navn As String, ByVal kopierFra As Integer) As Integer
        Dim f As New Regnskab_Opret
        f.parmAfdelingID = 1
        f.Show()
        Application.DoEvents()
        f.ArsRegnskabNavnTextBox.Text = navn
        f.FraDatoDateTimePicker.Value = #1/1/2027#
        f.TildatoDateTimePicker.Value = #12/31/2027#
        f.TextBoxMomsPct.Text = "25"
        If kopierFra <> 0 Then
            f.cbKopierKontoplan.Checked = True
            f.KopierKontoplanFra.SelectedValue = kopierFra
        End If
        f.btnOpret.PerformClick()
        ' OK shows the window accepted the input and created the year.
        Assert.Equal(DialogResult.OK, f.DialogResult)
        ' The new year is found by name, so each call needs a name not used before.
        Return CInt(TestDb.Scalar("SELECT ArsRegnskabIdent FROM ArsRegnskab WHERE ArsRegnskabNavn = @p0", navn))
    End Function

    <Fact>
    Public Sub A_new_fiscal_year_gets_empty_fixed_accounts_or_a_copy_of_the_chosen_years_chart()
        Forening()
        Kontoplan()
        Dim tom As Integer = OpretRegnskab("2027", 0)
        Dim a = TestDb.Table("SELECT AfdelingID, FraDato, Tildato, Afsluttet, MomsPct, Parent FROM ArsRegnskab WHERE ArsRegnskabIdent = @p0", tom).Rows(0)
        ' Dates and decimals are compared as culture strings, day-month-year and decimal comma.
        ' Parent 0 marks a year not copied from another.
        Assert.Equal({"1", "01-01-2027 00:00:00", "31-12-2027 00:00:00", "False", "25,00", "0"}, a.ItemArray.Select(Function(v) v.ToString()).ToArray())
        ' An empty year is expected to get six fixed-account rows, each with KontoIdent 0.
        Assert.Equal(6, Antal("SELECT COUNT(*) FROM KontoPlanFastKontoOpsatning WHERE ArsRegnskab = @p0 AND KontoIdent = 0", tom))
        Assert.Equal(0, Antal("SELECT COUNT(*) FROM KontoPlan WHERE ArsRegnskab = @p0", tom))

        Dim kopi As Integer = OpretRegnskab("2027 kopi", 2)
        ' The copy records year 2 as its Parent.
        Assert.Equal(2, Antal("SELECT Parent FROM ArsRegnskab WHERE ArsRegnskabIdent = @p0", kopi))
        Assert.Equal(3, Antal("SELECT COUNT(*) FROM KontoPlan WHERE ArsRegnskab = @p0", kopi))
        ' Role 6 still points at KontoIdent 3 in the copy, so copied accounts keep their idents.
        Assert.Equal(3, Antal("SELECT KontoIdent FROM KontoPlanFastKontoOpsatning WHERE ArsRegnskab = @p0 AND FastKonto = 6", kopi))
    End Sub

    <Fact>
    Public Sub Deleting_a_fiscal_year_removes_its_fixed_accounts_groups_and_summaries_only()
        Forening()
        ' Both years get one row in each of the three linked tables, so the check can see that
        ' year 2's rows survive.
        For Each y As Integer In {1, 2}
            TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (@p0, 1, 0)", y)
            TestDb.Exec("INSERT INTO KontoPlanGruppeKonto (ArsRegnskabID, GruppeKontoNummer) VALUES (@p0, 10)", y)
            TestDb.Exec("INSERT INTO KontoPlanSamleKonto (ArsRegnskabID, SamleKontoNummer) VALUES (@p0, 20)", y)
        Next
        Assert.True(Afdeling_Regnskaber.SletRegnskab(1))
        ' Each string is a table with its year column. With " = 1" added it reads, for example,
        ' "SELECT COUNT(*) FROM KontoPlanGruppeKonto WHERE ArsRegnskabID = 1".
        For Each t As String In {"ArsRegnskab WHERE ArsRegnskabIdent", "KontoPlanFastKontoOpsatning WHERE ArsRegnskab", "KontoPlanGruppeKonto WHERE ArsRegnskabID", "KontoPlanSamleKonto WHERE ArsRegnskabID"}
            Assert.Equal(0, Antal("SELECT COUNT(*) FROM " & t & " = 1"))
            ' Year 2 keeps its rows even though its Parent is the year that was deleted.
            Assert.Equal(1, Antal("SELECT COUNT(*) FROM " & t & " = 2"))
        Next
    End Sub

    <Fact>
    Public Sub Choosing_a_department_and_year_sets_the_current_ones()
        Forening()
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Roning')")
        ' Year idents 1 and 2 already exist, so R2026 gets 3.
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (2, 'R2026', @p0, @p1)", #1/1/2026#, #12/31/2026#)
        Dim f As New Afdeling
        f.Show()
        Application.DoEvents()
        ' On opening, the first department, Kajak, is selected.
        Assert.Equal("Kajak", f.AfdelingDataGridView.SelectedRows(0).Cells(0).Value)
        f.AfdelingBindingSource1.Position = f.AfdelingBindingSource1.Find("AfdelingID", 2)
        ' Once department 2 is current, the year grid shows only R2026 in row 0.
        f.ArsRegnskabDataGridView.Rows(0).Selected = True
        f.btnSelect.PerformClick()
        Assert.Equal(2, My.Settings.currAfdeling)
        Assert.Equal(3, My.Settings.currRegnskab)
    End Sub

End Class
