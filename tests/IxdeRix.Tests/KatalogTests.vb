Imports System.IO

''' <summary>The catalogue window (subscriptions and cash-sale items) and its edit dialog.</summary>
Public Class KatalogTests

    ' Department 1, fiscal year 1 with operating account 10 "Kontingent"; subscription "Roning"
    ' (monthly, July free, prepaid, 150 + 37,50) with one agreement active today and one ended, cash
    ' sale "T-shirt", and a subscription of department 2. Returns Roning's YdelseIdent.
    Private Function Seed() As Integer
        ' Logs in to department 1 and fiscal year 1 before those rows exist; the year inserted
        ' next gets id 1 in the new database.
        TestDb.NewCustomerDb()
        TestDb.BehindLogin(1, 1)
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn) VALUES (1, '2026')")
        ' Account 10 is operating (DriftFinans 1) and 20 is a balance account; the edit dialog is
        ' expected to offer only 10, so its account list holds one item.
        TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn) VALUES (0, 1, 1, 10, 1, 1010, 'Kontingent')")
        TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn) VALUES (0, 1, 1, 20, 2, 5010, 'Bank')")
        ' Every item is tied to account 10. The eight parameters are name, price, VAT, price
        ' period, prepaid, payment-free month, subscription flag and department, in that order.
        Dim sql As String = "INSERT INTO Katalog (YdelseNavn, YdelsePris, YdelseMoms, PrisPeriode, ForudBetaling, FakturaTextKort, FakturaTextLang, BetalingsFri, Abonnement, KontoIdent, AfdelingID) " &
            "VALUES (@p0, @p1, @p2, @p3, @p4, 'Kort', 'Lang', @p5, @p6, 10, @p7)"
        ' The browse test reads this price back as 1.234,50, the Danish format with a thousands
        ' dot and a decimal comma.
        TestDb.Exec(sql, "Roning", 1234.5D, 308.63D, 3S, True, 7S, True, 1)
        TestDb.Exec(sql, "T-shirt", 100D, 25D, 1S, False, 0S, False, 1)
        ' Kajak belongs to department 2, so no list of the logged-in department shows it, and it
        ' survives the delete test.
        TestDb.Exec(sql, "Kajak", 50D, 0D, 6S, True, 0S, True, 2)
        Dim id As Integer = CInt(TestDb.Scalar("SELECT YdelseIdent FROM Katalog WHERE YdelseNavn = 'Roning'"))
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn) VALUES (7, 'Ann Hansen')")
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn) VALUES (8, 'Bo Berg')")
        ' Ann's agreement started two months ago and has no end date, so it is active today. Bo's
        ' below ended a year ago, which keeps him out of the agreement grid and the recipients
        ' file.
        TestDb.Exec("INSERT INTO Aftaler (MedlemIdent, YdelseIdent, StartDato, OpkrævetTilDato) VALUES (1, @p0, @p1, @p1)", id, Today.AddMonths(-2))
        TestDb.Exec("INSERT INTO Aftaler (MedlemIdent, YdelseIdent, StartDato, SlutDato) VALUES (2, @p0, @p1, @p2)", id, Today.AddYears(-2), Today.AddYears(-1))
        Return id
    End Function

    ' Xvfb has no window manager to give the window the focus: raise Activated as it would.
    Private Sub Activate(ByVal f As Form)
        ' OnActivated is protected, hence the non-public instance lookup; invoking it raises
        ' Activated for the handlers the form attached.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
    End Sub

    Private Function OpenKatalog() As Katalog
        Dim f As New Katalog
        f.Show()
        ' The browse test shows that activation reloads the window's data: a price changed in the
        ' database appears after the next Activate.
        Activate(f)
        Return f
    End Function

    ' Presses the save dialog's accept button (with the file name the code gives) once it opens.
    ' Mono's save dialog opens in the folder used last, so the file name is given with the folder.
    Private Sub SaveWhenAsked(ByVal folder As String)
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing while the modal save
        ' dialog runs its own message loop inside the button click.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The dialog type is matched by name, and only once it is visible
                               ' and has an accept button.
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType.Name = "DialogForm" AndAlso x.Visible AndAlso x.AcceptButton IsNot Nothing)
                               If d IsNot Nothing Then
                                   ' Stopped before clicking, so the handler runs once and does
                                   ' not fire again after the dialog closes.
                                   t.Stop()
                                   ' Breadth-first walk of the control tree. The list grows while
                                   ' it is read, so the loop runs by index and ends when the index
                                   ' reaches the count; Integer.MaxValue is only an open upper
                                   ' bound.
                                   Dim all As New List(Of Control) From {d}
                                   For i As Integer = 0 To Integer.MaxValue
                                       If i >= all.Count Then Exit For
                                       all.AddRange(all(i).Controls.Cast(Of Control))
                                   Next
                                   ' The file-name box is found by its text ending in .xls, the
                                   ' name the code proposed; First throws if no such box exists.
                                   Dim name = all.OfType(Of ComboBox).First(Function(c) c.Text.EndsWith(".xls"))
                                   ' Puts the folder in front of the proposed name, so the file
                                   ' lands where the test reads it.
                                   name.Text = Path.Combine(folder, name.Text)
                                   d.AcceptButton.PerformClick()
                               End If
                           End Sub
        ' Started before the click, since PerformClick does not return until the dialog it opens
        ' has closed.
        t.Start()
    End Sub

    <Fact>
    Public Sub Browse_lists_the_departments_subscriptions_and_cash_sales_with_their_agreements()
        Seed()
        Dim f = OpenKatalog()
        ' Only Roning is listed here: T-shirt is a cash sale with its own grid, and Kajak belongs
        ' to department 2.
        Assert.Equal(New String() {"Roning"}, f.gwYdelse.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
        Assert.Equal("T-shirt", f.gwKasseSalg.Rows(0).Cells(0).Value)
        Assert.Equal(1, f.gwKasseSalg.Rows.Count)
        Assert.Equal("Kontingent", f.lbKonto.Text)
        Assert.Equal("1.234,50", f.lbPris.Text)
        Assert.Equal("Måned", f.lbPrisPeriode.Text)
        Assert.Equal("Juli", f.lbBetalingsFri.Text)
        Assert.Equal("Ja", f.lbForud.Text)
        ' Only Ann's agreement is listed; Bo's ended one is not.
        Assert.Equal("Ann Hansen", f.AftaleMedlemmerDataGridView.Rows.Cast(Of DataGridViewRow).Single().Cells(1).Value)

        ' Changed behind the window's back; the next activation must pick it up.
        TestDb.Exec("UPDATE Katalog SET YdelsePris = 99 WHERE YdelseNavn = 'T-shirt'")
        Activate(f)
        ' lbkPris is the cash-sale price label, now 99 instead of 100.
        Assert.Equal("99,00", f.lbkPris.Text)
        f.Close()
    End Sub

    ' Types into the dialog's fields as a user does: each field gets the focus (Nothing: only passes
    ' through it), and clicking Gem moves it away, which commits the value to the row.
    Private Sub Fill(ByVal dlg As Katalog_Edit, ByVal ParamArray fields() As Object)
        ' Arguments come in pairs of control and value, hence the step of 2; with no pairs the
        ' loop is skipped and only Gem is clicked.
        For i As Integer = 0 To fields.Length - 1 Step 2
            Dim c As Control = CType(fields(i), Control)
            c.Select()
            If TypeOf c Is ComboBox Then
                ' Combo boxes take the value, not the text, such as KontoIdent 10 or a period as
                ' Short.
                CType(c, ComboBox).SelectedValue = fields(i + 1)
            ElseIf fields(i + 1) IsNot Nothing Then
                c.Text = CStr(fields(i + 1))
            End If
        Next
        ' Focus must leave the last field before the click. With no pairs, this submits the dialog
        ' as it stands, which the tests use to trigger its checks.
        dlg.btnGem.Select()
        dlg.btnGem.PerformClick()
    End Sub

    ' The dialog itself, then through the window's buttons
    <Fact>
    Public Sub Edit_dialog_checks_then_inserts_or_updates_the_item()
        Dim id As Integer = Seed()
        ' The checks show OK boxes, so the returned list lets each check message be read back
        ' after Gem.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        ' parmYdelseIdent 0 opens the dialog for a new subscription, -1 for a new cash sale and a
        ' real id for editing, as the saved Abonnement flags and the titles show.
        Dim dlg As New Katalog_Edit With {.parmYdelseIdent = 0}
        dlg.Show()
        Fill(dlg)
        ' The account check comes first: an empty dialog fails on it before any text is checked.
        Assert.Equal("Du skal angive en bogføringskonto.", texts.Last())
        Assert.Equal(1, dlg.BogforKontoComboBox.Items.Count)
        ' With account, name and short text given, the next failing check is the long text.
        Fill(dlg, dlg.BogforKontoComboBox, 10, dlg.YdelseNavnTextBox, "Svømning", dlg.FakturaTextKortTextBox, "Svøm")
        Assert.Equal("Du skal angive lang fakturatekst.", texts.Last())
        Fill(dlg, dlg.FakturaTextLangTextBox, "Svømning pr. måned", dlg.YdelsePrisMaskedTextBox, "150,50", dlg.ForudBetalingCheckBox, Nothing)
        Dim row = TestDb.Table("SELECT Abonnement, KontoIdent, AfdelingID, PrisPeriode, BetalingsFri, ForudBetaling, YdelsePris FROM Katalog WHERE YdelseNavn = 'Svømning'").Rows(0)
        ' Worked row: subscription, account 10, logged-in department 1, price period 3, no
        ' payment-free month, prepaid, and "150,50" parsed as 150.5.
        Assert.Equal(New Object() {True, 10, 1, 3S, 0S, True, 150.5D}, row.ItemArray)

        dlg = New Katalog_Edit With {.parmYdelseIdent = -1}
        dlg.Show()
        ' A cash sale has no price period to pick.
        Assert.False(dlg.PrisPeriodeComboBox.Enabled)
        Fill(dlg, dlg.BogforKontoComboBox, 10, dlg.YdelseNavnTextBox, "Kasket", dlg.FakturaTextKortTextBox, "Kasket", dlg.FakturaTextLangTextBox, "Kasket")
        Assert.False(CBool(TestDb.Scalar("SELECT Abonnement FROM Katalog WHERE YdelseNavn = 'Kasket'")))

        ' Set in the database so the edit dialog opens on a period other than 3, which leaves the
        ' payment-free month locked.
        TestDb.Exec("UPDATE Katalog SET PrisPeriode = 4 WHERE YdelseIdent = @p0", id)
        dlg = New Katalog_Edit With {.parmYdelseIdent = id}
        dlg.Show()
        Assert.Equal("Redigér ydelse - Abonnement", dlg.Text)
        Assert.False(dlg.BetalingsFriComboBox.Enabled)
        Fill(dlg, dlg.YdelseNavnTextBox, "Roning 2")
        Assert.Equal("Roning 2", TestDb.Scalar("SELECT YdelseNavn FROM Katalog WHERE YdelseIdent = @p0", id))
        ' Three seeded items plus Svømning and Kasket make 5; the edit changed Roning in place
        ' rather than adding a row.
        Assert.Equal(5, TestDb.Scalar("SELECT COUNT(*) FROM Katalog"))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub New_and_edit_buttons_open_the_dialog_and_refresh_their_list()
        Seed()
        Dim f = OpenKatalog()
        Dim title As String = Nothing
        ' The handler runs when the next Katalog_Edit opens, which happens inside PerformClick
        ' below, so the title can only be captured there.
        UiHelper.OnDialog(Of Katalog_Edit)(Sub(d)
                                              title = d.Text
                                              Fill(d, d.BogforKontoComboBox, 10, d.YdelseNavnTextBox, "Atletik", d.FakturaTextKortTextBox, "A", d.FakturaTextLangTextBox, "A")
                                          End Sub)
        f.btnNyYdelse.PerformClick()
        Assert.Equal("Opret ny ydelse - Abonnement", title)
        ' After the dialog closes, the subscription list is reloaded with the new item in its
        ' first row.
        Assert.Equal("Atletik", f.gwYdelse.Rows(0).Cells(0).Value)

        ' Tab 1 is the cash-sale page; its edit button acts on the selected row, T-shirt.
        f.TabControl1.SelectedIndex = 1
        UiHelper.OnDialog(Of Katalog_Edit)(Sub(d)
                                              title = d.Text
                                              Fill(d, d.YdelseNavnTextBox, "Hue")
                                          End Sub)
        f.btnkRediger.PerformClick()
        Assert.Equal("Redigér ydelse - Kassesalg", title)
        Assert.Equal("Hue", f.gwKasseSalg.Rows(0).Cells(0).Value)
        f.Close()
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Delete_refuses_a_subscription_with_agreements_and_deletes_others()
        Dim id As Integer = Seed()
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        Dim f = OpenKatalog()
        ' Roning is selected and has agreements, so the delete is refused with one message and no
        ' confirmation question.
        f.btnSletYdelse.PerformClick()
        Assert.Equal("Der er aftaler på abonnementet - det kan ikke slettes", texts.Single())
        Assert.Equal(1, f.gwYdelse.Rows.Count)
        f.TabControl1.SelectedIndex = 1
        ' A cash sale has no agreements to check; the confirmation is answered Yes and the row
        ' goes.
        f.btnkSlet.PerformClick()
        Assert.Equal("Vil du slette kassesalg T-shirt", texts.Last())
        Assert.Equal(0, f.gwKasseSalg.Rows.Count)

        ' With no agreements left, the same delete on Roning now asks and succeeds.
        TestDb.Exec("DELETE FROM Aftaler")
        f.TabControl1.SelectedIndex = 0
        f.btnSletYdelse.PerformClick()
        Assert.Equal("Vil du slette abonnement Roning", texts.Last())
        ' Only department 2's Kajak remains in the table.
        Assert.Equal(New Object() {"Kajak"}, TestDb.Table("SELECT YdelseNavn FROM Katalog").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        f.Close()
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub New_agreement_is_made_for_the_selected_subscription_and_listed_below_it()
        Dim id As Integer = Seed()
        Dim f = OpenKatalog()
        Dim given As Object() = Nothing
        UiHelper.OnDialog(Of AftaleEdit)(Sub(d)
                                            ' The window must open the agreement dialog with
                                            ' Funktion 1 and the selected subscription's id.
                                            given = New Object() {d.Funktion, d.parmYdelseIdent}
                                            ' Member ident 2 is Bo, whose earlier agreement ended;
                                            ' the new one is active, so Bo joins the list.
                                            d.mccbMedlem.SelectedValue = 2
                                            d.btnGem.Focus()
                                            d.btnGem.PerformClick()
                                        End Sub)
        f.btnNyAftale.PerformClick()
        Assert.Equal(New Object() {1S, id}, given)
        Assert.Equal(New Object() {"Ann Hansen", "Bo Berg"}, f.AftaleMedlemmerDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value).ToArray())
        f.Close()
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Recipients_list_holds_the_agreements_active_today()
        Seed()
        ' A fresh folder per run, so a file left by an earlier run cannot make the read below
        ' pass.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "katalog" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        Dim f = OpenKatalog()
        SaveWhenAsked(folder)
        f.ExcelButton.PerformClick()
        f.Close()
        UiHelper.StopWatching()
        ' The code names the file after the selected subscription.
        Dim text As String = File.ReadAllText(Path.Combine(folder, "Ydelsesmodtagere Roning.xls"))
        Assert.Contains("Ann Hansen", text)
        ' Only agreements active today are exported, and Bo's ended a year ago.
        Assert.DoesNotContain("Bo Berg", text)
    End Sub

    ' --- the rules the jobs rest on ---

    <Fact>
    Public Sub A_price_period_other_than_month_clears_and_locks_the_payment_free_month()
        Dim id As Integer = Seed()
        Dim dlg As New Katalog_Edit With {.parmYdelseIdent = id}
        dlg.Show()
        ' Roning's period 3 leaves the payment-free month open, showing July.
        Assert.True(dlg.BetalingsFriComboBox.Enabled)
        Assert.Equal("Juli", dlg.BetalingsFriComboBox.Text)
        dlg.PrisPeriodeComboBox.Select()
        dlg.PrisPeriodeComboBox.SelectedValue = CShort(6)
        ' Setting SelectedValue from code does not raise SelectionChangeCommitted, which only user
        ' changes raise, so the protected method is invoked through reflection to run the form's
        ' reaction.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dlg.PrisPeriodeComboBox, New Object() {EventArgs.Empty})
        Assert.False(dlg.BetalingsFriComboBox.Enabled)
        Fill(dlg)
        ' Saving stores the new period 6 and clears the payment-free month from 7 to 0.
        Assert.Equal(New Object() {6S, 0S}, TestDb.Table("SELECT PrisPeriode, BetalingsFri FROM Katalog WHERE YdelseIdent = @p0", id).Rows(0).ItemArray)
    End Sub

End Class
