''' <summary>The Setup window itself and the jobs its buttons start.</summary>
Partial Public Class SetupTests

    Private Shared Function Opsaetning() As Setup
        ' The window is opened directly, not through the main window. DoEvents lets its load and
        ' binding events finish before the caller asserts.
        Dim f As New Setup
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The Setup window as the user opens it: the main window behind the login, then its Opsætning menu item.</summary>
    Private Shared Function FraMenu() As Setup
        ' The window is opened the way a user opens it. Single throws unless exactly one Setup is
        ' an MDI child of the main window.
        Dim w = TestDb.MainWindow()
        w.OpsætningToolStripMenuItem.PerformClick()
        Return w.MdiChildren.OfType(Of Setup).Single()
    End Function

    ''' <summary>Notes the grid's rows (column c), renames the first in the grid, deletes the second, types a row into the grid's new-row line as a user does (column, value, ...), saves.</summary>
    Private Shared Sub RetGrid(ByVal g As DataGridView, ByVal c As Integer, ByVal navn As String, ByVal gem As Button, ByVal vist As List(Of String), ByVal ParamArray ny() As Object)
        ' Records the grid's values in column c joined with "/", skipping the new-row line. For
        ' the municipalities this gives "Roskilde/Lejre".
        vist.Add(String.Join("/", g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(c).Value)))
        g.CurrentCell = g.Rows(0).Cells(c)
        g.BeginEdit(False)
        g.EditingControl.Text = navn
        ' The rename is committed to row 0 before the delete.
        g.EndEdit()
        Dim bs = CType(g.DataSource, BindingSource)
        ' The second row is removed through the BindingSource, not through the grid, so the change
        ' lands in the bound list that Gem saves.
        bs.RemoveAt(1)
        Dim rk = g.NewRowIndex
        ' ny holds pairs of (DataPropertyName, value). Each column is found by its data property,
        ' so the pairs do not depend on column order.
        For i As Integer = 0 To ny.Length - 1 Step 2
            Dim navnet = CStr(ny(i))
            g.CurrentCell = g(g.Columns.Cast(Of DataGridViewColumn).First(Function(k) k.DataPropertyName = navnet).Index, rk)
            ' DoEvents lets the grid settle on the new-row cell before the edit begins.
            ' BeginEdit(True) selects the cell's text, so the typed value replaces it.
            Application.DoEvents()
            g.BeginEdit(True)
            ' Each typed value is committed when the next CurrentCell assignment moves away. The
            ' last one is committed by the move back to row 0 below, before Gem is clicked.
            g.EditingControl.Text = CStr(ny(i + 1))
        Next
        g.CurrentCell = g(c, 0)
        gem.PerformClick()
        g.FindForm().Close()
    End Sub

    ''' <summary>Notes the title of the next dialog of type T and closes it unsaved.</summary>
    Private Shared Sub Lukket(Of T As Form)(ByVal aabnet As List(Of String))
        ' The handler is registered before the button click that opens the dialog. The title is
        ' recorded and the dialog is closed without its save button.
        UiHelper.OnDialog(Of T)(Sub(d)
                                    aabnet.Add(d.Text)
                                    d.Close()
                                End Sub)
    End Sub

    ''' <summary>The column's values, sorted.</summary>
    Private Shared Function Celler(ByVal grid As DataGridView, ByVal kolonne As String) As String()
        ' Convert.ToString turns an empty cell into "", and sorting makes the assertions
        ' independent of the grid's own row order.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(kolonne).Value)).OrderBy(Function(v) v).ToArray()
    End Function

    <Fact>
    Public Sub Setup_shows_association_departments_years_users_fees_and_the_selected_years_balances_and_budget()
        Forening()
        Kontoplan()
        ' An 800 credit on account 2 in year 1 is the actual figure that appears beside the budget
        ' of 1000 below.
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, PosteringType, BogførDato, Kredit) VALUES (1, 2, 'P', @p0, 800)", #6/1/2025#)
        ' Two users with different CustID values are inserted, but only 'ann' is expected in the
        ' users grid.
        TestDb.LoginExec("INSERT INTO [User] (UserNavn, Password, CustID) VALUES ('ann', 'pw', 'T1'), ('bo', 'pw', 'K2')")
        Dim f = Opsaetning()
        Assert.Equal({"Roklubben", "Roskilde", "Kajak", "2026"}, {f.LicensNavnTextBox.Text, f.ByTextBox.Text, f.TextBoxcurrAfdeling.Text, f.TextBoxcurrRegnskab.Text})
        Assert.Equal({"Kajak"}, Celler(f.AfdelingListeDataGridView, "colAfdelingNavn"))
        Assert.Equal({"2025", "2026"}, Celler(f.ArsRegnskabListeDataGridView, "colArsRegnskabNavn"))
        Assert.Equal({"ann"}, Celler(f.UserDataGridView, "DataGridViewTextBoxColumn7"))
        Assert.Equal(25D, CDec(f.Gebyr1Label1.Text))
        ' Position 1 is the year 2026, whose parent is 2025. Its primo account 5010 holds 500.
        f.FKArsRegnskabAfdelingBindingSource.Position = 1
        Application.DoEvents()
        Assert.Equal("2025", f.ParentNavnLabel1.Text)
        Assert.Equal({"5010"}, Celler(f.PrimoKontiDataGridView, "DataGridViewTextBoxColumn11"))
        Assert.Equal(500D, CDec(f.PrimoKontiDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn16").Value))
        Assert.Equal({1000D, 800D}, {CDec(f.BudgetDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn22").Value), CDec(f.BudgetDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn23").Value)})
        ' Moving back to position 0 selects 2025, the year with no primo accounts, so the grid
        ' must empty.
        f.ArsRegnskabListeDataGridView.Rows(0).Selected = True
        f.FKArsRegnskabAfdelingBindingSource.Position = 0
        Application.DoEvents()
        Assert.Equal(0, f.PrimoKontiDataGridView.RowCount)
    End Sub

    <Fact>
    Public Sub Setup_buttons_open_the_association_lookup_and_department_dialogs_and_show_what_they_saved()
        Forening()
        Dim f = Opsaetning()
        Dim aabnet As New List(Of String)
        ' The dialog is modal, so each answer is registered with OnDialog before the click that
        ' opens it.
        UiHelper.OnDialog(Of formSetupForening)(Sub(d)
                                                     Skriv(d.LicensNavnTextBox, "Roklubben Øst")
                                                     d.ButtonGem.PerformClick()
                                                 End Sub)
        Klik(f.ButtonRedigerStamData)
        Assert.Equal("Roklubben Øst", f.LicensNavnTextBox.Text)
        ' The municipalities, postcode and activity dialogs are each noted and closed unsaved; all
        ' three must open.
        Lukket(Of formSetupKommuner)(aabnet)
        Klik(f.ButtonKommuner)
        Lukket(Of formSetupPostBy)(aabnet)
        Klik(f.ButtonPostnumre)
        Lukket(Of Aktiviteter)(aabnet)
        Klik(f.ButtonAktiviteter)
        Assert.Equal(3, aabnet.Count)

        UiHelper.OnDialog(Of Afdeling_Edit)(Sub(d)
                                                Aktiver(d)
                                                Skriv(d.AfdelingNavnTextBox, "Roning")
                                                d.btnGem.PerformClick()
                                            End Sub)
        Klik(f.ButtonNyAfdeling)
        Assert.Equal({"Kajak", "Roning"}, Celler(f.AfdelingListeDataGridView, "colAfdelingNavn"))

        ' Find returns the list index of department 1, and position 1 is its second year. Tab 6 is
        ' selected so the next assertion can check that the department dialog opens on the same
        ' tab.
        f.AfdelingListeBindingSource.Position = f.AfdelingListeBindingSource.Find("AfdelingID", 1)
        f.FKArsRegnskabAfdelingBindingSource.Position = 1
        f.TabControl3.SelectedIndex = 6
        UiHelper.OnDialog(Of formSetupAfdeling)(Sub(d)
                                                    aabnet.Add(d.TabControl1.SelectedIndex & "/" & d.formSetupAfdelingRegnskabID)
                                                    Skriv(d.EMail_FromTextBox, "kasserer@roklubben.dk")
                                                    d.btnClose.PerformClick()
                                                End Sub)
        Klik(f.ButtonRedigerAfdeling)
        ' "6/2" is the dialog's tab index, then the fiscal-year id it was given.
        Assert.Equal("6/2", aabnet.Last())
        ' The email is checked both in the database and in the window's label, so the change must
        ' be saved and also shown.
        Assert.Equal("kasserer@roklubben.dk", TestDb.Scalar("SELECT eMail_From FROM Afdeling WHERE AfdelingID = 1"))
        Assert.Equal("kasserer@roklubben.dk", f.EMail_FromLabel1.Text)
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Municipalities_postcodes_and_activities_show_their_rows_and_save_what_is_added_renamed_and_deleted()
        Forening()
        TestDb.Exec("INSERT INTO Kommuner (KommuneNummer, KommuneNavn) VALUES ('265', 'Roskilde'), ('350', 'Lejre')")
        TestDb.Exec("INSERT INTO Postby (Postnummer, [By]) VALUES ('4320', 'Lejre')")
        TestDb.Exec("INSERT INTO Aktiviteter (AktivitetNavn) VALUES ('Roning'), ('Kajak')")
        Dim f = FraMenu()
        Dim vist As New List(Of String)
        ' Each dialog gets RetGrid with its own column pairs. The same vist list collects, in
        ' click order, what every grid showed before it was edited.
        UiHelper.OnDialog(Of formSetupKommuner)(Sub(d) RetGrid(d.KommunerDataGridView, 1, "Roskilde K", d.ButtonGem, vist, "KommuneNummer", "101", "KommuneNavn", "København"))
        Klik(f.ButtonKommuner)
        UiHelper.OnDialog(Of formSetupPostBy)(Sub(d) RetGrid(d.PostbyDataGridView, 1, "Roskilde C", d.ButtonGem, vist, "Postnummer", "2000", "By", "Frederiksberg"))
        Klik(f.ButtonPostnumre)
        UiHelper.OnDialog(Of Aktiviteter)(Sub(d) RetGrid(d.DataGridView1, 1, "Ro", d.btnGem, vist, "AktivitetNavn", "Sejl"))
        Klik(f.ButtonAktiviteter)
        ' The activity grid listed Kajak before Roning, although the rows were inserted the other
        ' way round.
        Assert.Equal({"Roskilde/Lejre", "Roskilde/Lejre", "Kajak/Roning"}, vist)
        Dim gemt = From sql In {"SELECT KommuneNavn FROM Kommuner", "SELECT [By] FROM Postby", "SELECT AktivitetNavn FROM Aktiviteter"}
                   Select String.Join("/", TestDb.Table(sql & " ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        ' Trace for the municipalities: Roskilde is renamed "Roskilde K", Lejre is deleted, 101
        ' København is added; sorted, that is "København/Roskilde K".
        Assert.Equal({"København/Roskilde K", "Frederiksberg/Roskilde C", "Ro/Sejl"}, gemt)
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub A_postcode_already_there_shows_the_constraint_and_the_grid_takes_the_corrected_row()
        Forening()
        Dim f = FraMenu()
        ' Every message box is answered OK, and its text is collected in texts.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Dim hoerer As Boolean
        ' Trace: 4000 is typed and the cell is left, which raises the constraint message. The cell
        ' is then retyped as 4320, and Lejre goes into column 1. Lejre is committed only when the
        ' move to cell (0,0) leaves that cell.
        UiHelper.OnDialog(Of formSetupPostBy)(Sub(d)
                                                  ' 4000 is there already: Tab shows why; back to it, 4320, Tab, then the town.
                                                  Dim g = d.PostbyDataGridView
                                                  Dim rk = g.NewRowIndex
                                                  For Each v In {"4000", "4320", "Lejre"}
                                                      g.CurrentCell = g(If(v = "Lejre", 1, 0), rk)
                                                      Application.DoEvents()
                                                      g.BeginEdit(True)
                                                      g.EditingControl.Text = v
                                                      g.CurrentCell = g(1, rk)
                                                      ' Captured right after the rejected 4000, this shows
                                                      ' whether the binding source still raises
                                                      ' list-changed events once the error has been
                                                      ' handled.
                                                      If v = "4000" Then hoerer = d.PostbyBindingSource.RaiseListChangedEvents
                                                  Next
                                                  g.CurrentCell = g(0, 0)
                                                  d.ButtonGem.PerformClick()
                                                  d.Close()
                                              End Sub)
        Klik(f.ButtonPostnumre)
        Assert.Equal(1, texts.Count)
        Assert.Contains("Postnummer", texts(0))
        Assert.True(hoerer)
        ' Only the existing 4000 row and the corrected 4320 row are stored.
        Assert.Equal("4000 Roskilde/4320 Lejre", String.Join("/", TestDb.Table("SELECT Postnummer, [By] FROM Postby ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1))))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Setup_from_the_menu_selects_the_current_year_and_shows_its_balances_and_budget()
        Forening()
        Kontoplan()
        Dim f = FraMenu()
        ' Opened from the menu, the year grid's current row is the current year, 2026, and its
        ' balances and budget are shown.
        Assert.Equal("2026", f.ArsRegnskabListeDataGridView.CurrentRow.Cells("colArsRegnskabNavn").Value)
        Assert.Equal({"5010"}, Celler(f.PrimoKontiDataGridView, "DataGridViewTextBoxColumn11"))
        Assert.Equal(1000D, CDec(f.BudgetDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn22").Value))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Clicking_a_department_with_one_year_while_the_second_year_is_selected_shows_that_departments_year_and_details()
        Forening()
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn, Gebyr1) VALUES ('Roning', 40)")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (2, 'R2025', @p0, @p1)", #1/1/2025#, #12/31/2025#)
        Dim f = FraMenu()
        Dim g = f.AfdelingListeDataGridView
        ' Row 1 of the year list is selected first, so the next department, which has only one
        ' year, must not keep that position.
        f.ArsRegnskabListeDataGridView.CurrentCell = f.ArsRegnskabListeDataGridView.Rows(1).Cells("colArsRegnskabNavn")
        g.CurrentCell = g.Rows(f.AfdelingListeBindingSource.Find("AfdelingID", 2)).Cells("colAfdelingNavn")
        Application.DoEvents()
        Assert.Equal({"R2025"}, Celler(f.ArsRegnskabListeDataGridView, "colArsRegnskabNavn"))
        ' The fee label must follow the newly clicked department (40), not the one before it.
        Assert.Equal(40D, CDec(f.Gebyr1Label1.Text))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Setup_deletes_a_department_only_when_it_has_no_fiscal_years()
        Forening()
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Roning')")
        Dim f = Opsaetning()
        ' Yes is answered to every confirmation, so any refusal must come from the department's
        ' fiscal years and not from the user.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        f.AfdelingListeBindingSource.Position = f.AfdelingListeBindingSource.Find("AfdelingID", 1)
        Klik(f.ButtonSletAfdeling)
        ' Department 1 has years, so the only message is the refusal and nothing is deleted.
        ' Department 2 has none, and it is removed from both the grid and the table.
        Assert.Equal({"Afdelingen har regnskaber og kan ikke slettes"}, texts)
        f.AfdelingListeBindingSource.Position = f.AfdelingListeBindingSource.Find("AfdelingID", 2)
        Klik(f.ButtonSletAfdeling)
        Assert.Equal({"Kajak"}, Celler(f.AfdelingListeDataGridView, "colAfdelingNavn"))
        Assert.Equal(1, Antal("SELECT COUNT(*) FROM Afdeling"))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Setup_creates_edits_and_deletes_fiscal_years()
        Forening()
        Dim f = Opsaetning()
        UiHelper.OnDialog(Of Regnskab_Opret)(Sub(d)
                                                 d.ArsRegnskabNavnTextBox.Text = "2027"
                                                 d.FraDatoDateTimePicker.Value = #1/1/2027#
                                                 d.TildatoDateTimePicker.Value = #12/31/2027#
                                                 d.TextBoxMomsPct.Text = "25"
                                                 d.btnOpret.PerformClick()
                                             End Sub)
        Klik(f.ButtonNyRegnskab)
        Assert.Equal({"2025", "2026", "2027"}, Celler(f.ArsRegnskabListeDataGridView, "colArsRegnskabNavn"))

        ' Position 2 is the year just created, ArsRegnskabIdent 3.
        f.FKArsRegnskabAfdelingBindingSource.Position = 2
        UiHelper.OnDialog(Of Regnskab_Edit)(Sub(d)
                                                Skriv(d.ArsRegnskabNavnTextBox, "2027/28")
                                                d.TildatoDateTimePicker.Value = #6/30/2028#
                                                ' Setting Value in code is followed by an explicit
                                                ' write through the picker's first binding, so the
                                                ' new end date reaches the bound row before Gem.
                                                d.TildatoDateTimePicker.DataBindings(0).WriteValue()
                                                Skriv(d.MomsPctTextBox, "12,5")
                                                d.btnGem.PerformClick()
                                            End Sub)
        Klik(f.ButtonRedigerRegnskab)
        Dim a = TestDb.Table("SELECT ArsRegnskabNavn, Tildato, MomsPct FROM ArsRegnskab WHERE ArsRegnskabIdent = 3").Rows(0)
        ' Values are read back through ToString, so the date and the 12,50 follow the Danish
        ' formats used throughout these tests.
        Assert.Equal({"2027/28", "30-06-2028 00:00:00", "12,50"}, a.ItemArray.Select(Function(v) v.ToString()).ToArray())
        Assert.Equal("2027/28", Celler(f.ArsRegnskabListeDataGridView, "colArsRegnskabNavn").Last())

        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        f.FKArsRegnskabAfdelingBindingSource.Position = 2
        Klik(f.ButtonSletRegnskab)
        Assert.Equal({"2025", "2026"}, Celler(f.ArsRegnskabListeDataGridView, "colArsRegnskabNavn"))
        ' Deleting the year also removes its fixed-account mapping rows.
        Assert.Equal(0, Antal("SELECT COUNT(*) FROM KontoPlanFastKontoOpsatning WHERE ArsRegnskab = 3"))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub A_year_with_a_parent_is_saved_from_the_year_editor_on_the_first_Gem()
        Forening()
        Dim f = FraMenu()
        ' No message box is expected: a year with a parent must save on its first Gem.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        UiHelper.OnDialog(Of Regnskab_Edit)(Sub(d)
                                                Skriv(d.ArsRegnskabNavnTextBox, "2026 ny")
                                                d.btnGem.PerformClick()
                                                ' If the dialog were left open, the modal call
                                                ' behind Klik would not return, so it is closed here
                                                ' when still visible.
                                                If d.Visible Then d.Close()
                                            End Sub)
        Klik(f.ButtonRedigerRegnskab)
        Assert.Empty(texts)
        ' Parent must stay 1 after the save.
        Assert.Equal({"2026 ny", "1"}, TestDb.Table("SELECT ArsRegnskabNavn, Parent FROM ArsRegnskab WHERE ArsRegnskabIdent = 2").Rows(0).ItemArray.Select(Function(v) v.ToString()))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub The_dialogs_that_the_Setup_window_opens_are_disposed_when_they_close()
        Forening()
        Kontoplan()
        Dim f = FraMenu()
        Dim aabnet As New List(Of Form)
        For Each b In {f.ButtonRedigerStamData, f.ButtonKommuner, f.ButtonPostnumre, f.ButtonAktiviteter, f.ButtonNyAfdeling, f.ButtonRedigerAfdeling, f.ButtonNyRegnskab, f.ButtonRedigerRegnskab, f.ButtonKontoPlan, f.ButtonBudget, f.ButtonSkiftRegnskab}
            ' OnDialog(Of Form) catches whatever form each of the eleven buttons opens. Each one
            ' is kept so that, after it closes, the test can check whether it was disposed.
            UiHelper.OnDialog(Of Form)(Sub(d)
                                           aabnet.Add(d)
                                           d.Close()
                                       End Sub)
            Klik(b)
        Next
        Assert.Equal(11, aabnet.Count)
        Assert.All(aabnet, Sub(d) Assert.True(d.IsDisposed, d.Name))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Deleting_a_year_from_the_Setup_window_deletes_its_chart_of_accounts()
        Forening()
        Kontoplan()
        ' An account is added to year 1 so the test can show that only the deleted year's chart
        ' goes.
        TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn) VALUES (0, 0, 1, 1, 1, 1010, 'Kontingent')")
        Dim f = FraMenu()
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        Klik(f.ButtonSletRegnskab)
        Assert.Equal({"Slet regnskabet 2026 med kontoplan?"}, texts)
        ' Deleting the current year (2026, id 2) removes its chart but keeps year 1's single row.
        Assert.Equal({0, 1}, {Antal("SELECT COUNT(*) FROM KontoPlan WHERE ArsRegnskab = 2"), Antal("SELECT COUNT(*) FROM KontoPlan WHERE ArsRegnskab = 1")})
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub After_deleting_an_account_the_chart_editor_shows_and_changes_the_selected_account()
        Forening()
        Kontoplan()
        Dim f = FraMenu()
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        Dim finans As Boolean
        UiHelper.OnDialog(Of KontoPlan)(Sub(d)
                                            Dim root = d.TreeView1.Nodes(0)
                                            ' Root.Nodes(0).Nodes(0) is account 1010 Kontingent.
                                            ' It is deleted after the Yes confirmation.
                                            d.TreeView1.SelectedNode = root.Nodes(0).Nodes(0)
                                            d.btnSletNode.PerformClick()
                                            d.TreeView1.SelectedNode = root.Nodes(1)
                                            ' With the child gone, root.Nodes(1) is 5010. It shows
                                            ' as Finans before being switched to Drift.
                                            finans = d.RadioButtonFinans.Checked
                                            d.RadioButtonDrift.Checked = True
                                            d.btnClose.PerformClick()
                                        End Sub)
        Klik(f.ButtonKontoPlan)
        Assert.Equal({"Vil du slette konto 1010 - Kontingent ?"}, texts)
        Assert.True(finans)
        ' 5010 is stored with DriftFinans 1, the value the seed rows elsewhere use for operating
        ' accounts.
        Assert.Equal({"1000/0", "5010/1"}, TestDb.Table("SELECT KontoNummer, DriftFinans FROM KontoPlan WHERE ArsRegnskab = 2 ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) r(0) & "/" & r(1)))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub A_closed_year_keeps_its_dates_and_VAT_and_a_year_with_postings_outside_its_dates_is_refused()
        Forening()
        TestDb.Exec("UPDATE ArsRegnskab SET Afsluttet = 1 WHERE ArsRegnskabIdent = 1")
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, PosteringType, BogførDato, Kredit) VALUES (2, 2, 'P', @p0, 10)", #1/5/2027#)
        Dim d As New Regnskab_Edit
        d.parmRegnskab = 1
        d.Show()
        ' In the closed year the dates and VAT cannot be edited, and Label1 is shown.
        Assert.Equal({False, False, False, True}, {d.FraDatoDateTimePicker.Enabled, d.TildatoDateTimePicker.Enabled, d.MomsPctTextBox.Enabled, d.Label1.Visible})
        Assert.False(d.cbKopierKontoplan.Checked)
        d = New Regnskab_Edit
        d.parmRegnskab = 2
        d.Show()
        ' Year 2, which has a parent, opens with the copy-chart box checked.
        Assert.True(d.cbKopierKontoplan.Checked)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        d.btnGem.PerformClick()
        ' The posting on 1/5/2027 lies after year 2's end, so Gem is refused with this message.
        Assert.Equal({"Der er posteringer, der er bogført uden for den angivne regnskabsperiode."}, texts)
        ' A period narrowed past a posting inside the saved one is refused too.
        TestDb.Exec("UPDATE Posteringer SET BogførDato = @p0", #12/15/2026#)
        ' The posting now lies inside the saved period, but the end date is narrowed past it.
        d.TildatoDateTimePicker.Value = #11/30/2026#
        d.btnGem.PerformClick()
        Assert.Equal(2, texts.Count)
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Closing_the_operating_year_books_the_result_and_carries_the_balances_into_the_next_year()
        Forening()
        Kontoplan()
        Dim sql As String = "INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn, PrimoSaldo, KreditDebet, Modpostering) VALUES (0, 0, @p0, @p1, @p2, @p3, @p4, @p5, 0, 0)"
        ' Each call binds year, KontoIdent, DriftFinans, number, name and primo. Kontingent is
        ' operating (1); Bank and Egenkapital are balance accounts (2).
        TestDb.Exec(sql, 1, 2, 1, 1010, "Kontingent", 0D)
        TestDb.Exec(sql, 1, 3, 2, 5010, "Bank", 100D)
        TestDb.Exec(sql, 1, 4, 2, 5900, "Egenkapital", 0D)
        TestDb.Exec(sql, 2, 4, 2, 5900, "Egenkapital", 0D)
        ' Fixed role 6 points to Egenkapital, the account that receives the year's result.
        TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (1, 6, 4)")
        ' The 300 credited to Kontingent and debited to Bank is the year's operating result.
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, PosteringType, BogførDato, Kredit, Debet) VALUES (1, 2, 'P', @p0, 300, 0), (1, 3, 'P', @p0, 0, 300)", #6/1/2025#)
        Dim f = Opsaetning()
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        f.FKArsRegnskabAfdelingBindingSource.Position = 0
        Klik(f.ButtonAfslutRegnskab)
        Assert.StartsWith("Afslut drift for 2025:", texts.Single())
        ' Exactly one result posting is marked 'R'. It credits Egenkapital (KontoIdent 4) with 300
        ' on the year's last day.
        Dim r = TestDb.Table("SELECT Konto, Kredit, BogførDato FROM Posteringer WHERE swSpecial = 'R'").Rows.Cast(Of DataRow).Single()
        Assert.Equal({4D, 300D}, {CDec(r("Konto")), CDec(r("Kredit"))})
        Assert.Equal(#12/31/2025#, r("BogførDato"))
        ' Bank carries over as primo 100 + 300 = 400, and Egenkapital as 0 - 300 = -300.
        Assert.Equal(400D, CDec(TestDb.Scalar("SELECT PrimoSaldo FROM KontoPlan WHERE ArsRegnskab = 2 AND KontoIdent = 3")))
        Assert.Equal(-300D, CDec(TestDb.Scalar("SELECT PrimoSaldo FROM KontoPlan WHERE ArsRegnskab = 2 AND KontoIdent = 4")))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Switching_department_and_year_shows_the_new_current_names()
        Forening()
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Roning')")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (2, 'R2026', @p0, @p1)", #1/1/2026#, #12/31/2026#)
        Dim f = Opsaetning()
        UiHelper.OnDialog(Of Afdeling)(Sub(d)
                                           ' Position 1 is the second department. Its only year,
                                           ' R2026, has id 3.
                                           d.AfdelingBindingSource1.Position = 1
                                           d.ArsRegnskabDataGridView.Rows(0).Selected = True
                                           d.btnSelect.PerformClick()
                                       End Sub)
        Klik(f.ButtonSkiftRegnskab)
        ' The choice is stored in My.Settings, and the Setup window's text boxes show the new
        ' names.
        Assert.Equal({2, 3}, {My.Settings.currAfdeling, My.Settings.currRegnskab})
        Assert.Equal({"Roning", "R2026"}, {f.TextBoxcurrAfdeling.Text, f.TextBoxcurrRegnskab.Text})
        UiHelper.StopWatching()
    End Sub

End Class
