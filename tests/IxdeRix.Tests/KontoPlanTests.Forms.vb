Imports System.Reflection

''' <summary>The chart of accounts through its windows (they need funcArsRegnskab in the build).</summary>
Partial Public Class KontoPlanTests

    ''' <summary>
    ''' Only the direct children's texts, in tree order, so assertions check both which nodes sit
    ''' under a parent and their order.
    ''' </summary>
    Private Function NodeTexts(ByVal node As TreeNode) As String()
        Return node.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray()
    End Function

    Private Sub Drop(ByVal f As KontoPlan, ByVal dragged As TreeNode, ByVal target As TreeNode)
        ' DragEventArgs carries screen coordinates, so a point 2 pixels inside the target node's
        ' bounds is converted from tree coordinates to screen.
        Dim at = f.TreeView1.PointToScreen(New Drawing.Point(target.Bounds.X + 2, target.Bounds.Y + 2))
        ' The data object wraps the dragged TreeNode itself, with Move both allowed and chosen and
        ' no keys held.
        Dim e As New DragEventArgs(New DataObject(dragged), 0, at.X, at.Y, DragDropEffects.Move, DragDropEffects.Move)
        ' The handler is private, so it is called through reflection in place of a real mouse
        ' drag.
        f.GetType.GetMethod("TreeView1_DragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f.TreeView1, e})
    End Sub

    Private Sub TypeInto(ByVal box As TextBoxBase, ByVal text As String)
        box.Text = text
        ' WriteValue pushes the text into the bound field at once instead of waiting for
        ' validation; the box must have at least one binding.
        box.DataBindings(0).WriteValue()
    End Sub

    <Fact>
    Public Sub Chart_editor_adds_renames_moves_and_saves_on_close()
        TestDb.NewCustomerDb()
        Dim y = NewYear("2026")
        Dim indtaegter = AddKonto(y, 0, 0, 1000, "Indtægter", 0)
        AddKonto(y, 0, 0, 2000, "Udgifter", 0)
        AddKonto(y, indtaegter, 7, 1010, "Kontingent", 1)
        MapFasteKonti(y, 7)
        TestDb.BehindLogin(1, y)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)

        ' The year is set before Show, which loads that year's chart and puts its name in the
        ' title.
        Dim f As New KontoPlan With {.parmKontoPlanArsRegnskab = y}
        f.Show()
        Dim root = f.TreeView1.Nodes(0)
        Assert.Equal("Kontoplan - 2026", f.Text)
        Assert.Equal({"1000 - Indtægter", "2000 - Udgifter"}, NodeTexts(root))
        Assert.Equal({"1010 - Kontingent"}, NodeTexts(root.Nodes(0)))
        Assert.Equal(6, f.FasteKontiDataGridView.Rows.Count)

        f.TreeView1.SelectedNode = root.Nodes(1)
        ' The new account goes under the selected node, Udgifter, as its saved Parent later shows.
        f.btnNyKonto.PerformClick()
        TypeInto(f.KontoNummerTextBox, "2010")
        TypeInto(f.KontoNavnTextBox, "Bank")
        ' A balance account is saved with DriftFinans 2, and its budget field is disabled.
        f.RadioButtonFinans.Checked = True
        TypeInto(f.tbPrimoSaldo, "1500")
        Assert.False(f.tbBudget.Enabled)
        ' Moves Kontingent from Indtægter to Udgifter, which then holds the new Bank account and
        ' Kontingent.
        Drop(f, root.Nodes(0).Nodes(0), root.Nodes(1))
        Assert.Equal(2, root.Nodes(1).Nodes.Count)
        ' A drag over the empty area below the nodes keeps the selection that the buttons act on.
        Dim under = f.TreeView1.PointToScreen(New Drawing.Point(2, f.TreeView1.ClientSize.Height - 2))
        Dim over As New DragEventArgs(New DataObject(root.Nodes(1).Nodes(0)), 0, under.X, under.Y, DragDropEffects.Move, DragDropEffects.Move)
        f.GetType.GetMethod("TreeView1_DragOver", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f.TreeView1, over})
        ' The selection stayed on Udgifter, so this new account also lands there, making 3.
        f.btnNyKonto.PerformClick()
        Assert.Equal(3, root.Nodes(1).Nodes.Count)

        f.btnClose.PerformClick()
        ' Closing warns about the fixed accounts; the box is answered Yes and the chart is still
        ' saved.
        Assert.StartsWith("Alle faste konti skal sættes op", texts.Single())
        ' DriftFinans > 0 leaves out the headings. Ordered by KontoIdent, row 0 is the moved
        ' Kontingent (7) and row 1 is the new Bank account.
        Dim saved = TestDb.Table("SELECT Parent, KontoIdent, KontoNummer, KontoNavn, DriftFinans, PrimoSaldo FROM KontoPlan WHERE DriftFinans > 0 ORDER BY KontoIdent")
        Dim udgifterIdent = TestDb.Scalar("SELECT KontoPlanIdent FROM KontoPlan WHERE KontoNummer = 2000")
        Assert.Equal(udgifterIdent, saved.Rows(0)("Parent"))
        ' The new account got KontoIdent 8, one above the highest existing 7.
        Assert.Equal(8, saved.Rows(1)("KontoIdent"))
        Assert.Equal("Bank", saved.Rows(1)("KontoNavn"))
        Assert.Equal(2010, saved.Rows(1)("KontoNummer"))
        Assert.Equal(2, CInt(saved.Rows(1)("DriftFinans")))
        Assert.Equal(1500D, CDec(saved.Rows(1)("PrimoSaldo")))
        Assert.Equal(udgifterIdent, saved.Rows(1)("Parent"))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Chart_editor_keeps_an_account_with_postings_and_deletes_an_empty_heading()
        TestDb.NewCustomerDb()
        Dim y = NewYear("2026")
        AddKonto(y, 0, 0, 2000, "Udgifter", 0)
        AddKonto(y, 0, 7, 1010, "Kontingent", 1)
        Book(y, 7, New Date(2026, 2, 1), 0, 100)
        MapFasteKonti(y, 7, 7, 7, 7, 7, 7)
        TestDb.BehindLogin(1, y)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        Dim f As New KontoPlan With {.parmKontoPlanArsRegnskab = y}
        f.Show()
        Dim root = f.TreeView1.Nodes(0)

        ' Children are ordered by number, so Nodes(0) is Kontingent (1010) and Nodes(1) is
        ' Udgifter (2000), even though Udgifter was added first.
        f.TreeView1.SelectedNode = root.Nodes(0)
        f.btnSletNode.PerformClick()
        ' An account with a posting is refused with a single message and no question.
        Assert.StartsWith("Der er registreret posteringer på konto", texts.Single())
        f.TreeView1.SelectedNode = root.Nodes(1)
        Assert.True(f.btnSletNode.Enabled)
        f.btnSletNode.PerformClick()
        ' The second message is the confirmation, answered Yes.
        Assert.Equal("Vil du slette overskrift 2000 - Udgifter ?", texts(1))
        f.ButtonNyOverskrift.PerformClick()
        ' Udgifter is gone and the new heading takes its place, keeping the count at 2.
        Assert.Equal(2, root.Nodes.Count)
        f.btnClose.PerformClick()

        ' Worked result: Kontingent keeps KontoIdent 7, the new heading is saved with 0, and
        ' Udgifter's row is deleted.
        Assert.Equal(New Object() {7, 0}, TestDb.Table("SELECT KontoIdent FROM KontoPlan ORDER BY KontoIdent DESC").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Fixed_accounts_are_chosen_from_the_chart_editor()
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO System (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Kajak')")
        Dim y = NewYear("2026")
        AddKonto(y, 0, 0, 1000, "Indtægter", 0)
        AddKonto(y, 0, 12, 5000, "Bank", 2)
        AddKonto(y, 0, 13, 5100, "Kasse", 2)
        MapFasteKonti(y)
        TestDb.BehindLogin(1, y)
        Dim w = TestDb.MainWindow()
        ' The menu opens Setup as an MDI child of the main window, looked up next.
        w.OpsætningToolStripMenuItem.PerformClick()
        Dim s = w.MdiChildren.OfType(Of Setup).Single()
        ' Start values that fail the assertions if a dialog handler never ran.
        Dim choices As Integer = -1, vist As String = Nothing, gemt As String = Nothing
        ' Setup's Kontoplan button, the chart's Rediger button; Bank picked with the mouse, Kasse with the keys and Tab,
        ' then Årets resultat's list (0, no account) left with Tab and Bank's with Enter without a pick (Mono's lists
        ' opened on the first account and on the last pick, Kasse).
        UiHelper.OnDialog(Of KontoPlan)(Sub(f)
                                            UiHelper.OnDialog(Of KontoPlanFasteKontiSetup)(Sub(d)
                                                                                               Dim g = d.FasteKontiDataGridView
                                                                                               ' Two choices, Bank and Kasse; the Indtægter heading
                                                                                               ' is not offered.
                                                                                               choices = d.KontoPlanFasteKonti.KontoPlan.Rows.Count
                                                                                               UiHelper.Vaelg(g, 3, 1, 12)
                                                                                               UiHelper.Vaelg(g, 4, 1, 13, Keys.Tab)
                                                                                               UiHelper.Vaelg(g, 5, 1, Nothing, Keys.Tab)
                                                                                               UiHelper.Vaelg(g, 3, 1, Nothing, Keys.Enter)
                                                                                               ' Row 3's name and account, and row 4's account, as
                                                                                               ' the grid formats them.
                                                                                               vist = g(0, 3).FormattedValue & " | " & g(1, 3).FormattedValue & " | " & g(1, 4).FormattedValue
                                                                                               d.btnGem.PerformClick()
                                                                                           End Sub)
                                            f.btnRedigerFastKonto.PerformClick()
                                            ' Read from the chart window's own grid after the
                                            ' dialog saved, to check that it was refreshed.
                                            gemt = f.FasteKontiDataGridView.Rows(3).Cells(2).Value & "/" & f.FasteKontiDataGridView.Rows(4).Cells(2).Value
                                            f.Close()
                                        End Sub)
        ' Mono clicks no button on a tab page that is not showing.
        CType(s.TabRegnskaber.Parent, TabControl).SelectedTab = s.TabRegnskaber
        ' Everything in the handlers above runs inside this click.
        s.ButtonKontoPlan.PerformClick()

        Assert.Equal(2, choices)
        Assert.Equal("Købsmoms | Bank | Kasse", vist)
        ' Row 3 (Købsmoms) ends up with Bank 12 as the debit VAT account and row 4 with Kasse 13
        ' as the credit VAT account; the result account stays 0, as nothing was picked.
        Assert.Equal(12, FastKontoOpslag.getDebetMomsKonto(y))
        Assert.Equal(13, FastKontoOpslag.getKreditMomsKonto(y))
        Assert.Equal(0, FastKontoOpslag.getResultatKonto(y))
        Assert.Equal("Bank/Kasse", gemt)
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Opening_balances_are_computed_from_the_closed_parent_year()
        TestDb.NewCustomerDb()
        ' Only this parent is created with True; the next test's parent, created without it, is
        ' reported as not closed.
        Dim parent = NewYear("2025", 0, True)
        Dim y = NewYear("2026", parent)
        ' Bank starts the parent year at 1000, and the two 2025 postings bring it to 1000 + 250 −
        ' 50 = 1200; the 999 dated 5 January 2026 is left out.
        AddKonto(parent, 0, 9, 5000, "Bank", 2, 1000)
        AddKonto(parent, 0, 7, 1010, "Kontingent", 1)
        Book(parent, 9, New Date(2025, 3, 1), 250, 0)
        Book(parent, 9, New Date(2025, 6, 1), 0, 50)
        Book(parent, 9, New Date(2026, 1, 5), 999, 0)
        AddKonto(y, 0, 9, 5000, "Bank", 2)
        AddKonto(y, 0, 7, 1010, "Kontingent", 1)
        Dim rows As Integer = -1
        ' Registered before getPrimoSaldo below, which opens the dialog and returns only after
        ' Gem.
        UiHelper.OnDialog(Of formGetPrimo)(Sub(d)
                                               ' Only one account is offered: Bank, the balance
                                               ' account; Kontingent (DriftFinans 1) is not.
                                               rows = d.DsFunctionRegnskab.PrimoKonti.Rows.Count
                                               d.ButtonHentSaldi.PerformClick()
                                               d.ButtonGem.PerformClick()
                                           End Sub)

        ' The call runs the dialog and returns True once the balances are saved.
        Assert.True(funcArsRegnskab.getPrimoSaldo(y))
        Assert.Equal(1, rows)
        Assert.Equal(1200D, CDec(TestDb.Scalar("SELECT PrimoSaldo FROM KontoPlan WHERE ArsRegnskab = @p0 AND KontoIdent = 9", y)))
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Opening_balances_are_not_offered_from_an_open_or_missing_parent()
        TestDb.NewCustomerDb()
        Dim open = NewYear("2025")
        Dim y = NewYear("2026", open)
        ' Both windows are shown non-modally, so they are disposed at the end instead of closed by
        ' a button.
        Dim f As New formGetPrimo With {.Regnskab = y}
        f.Show()
        ' The parent exists but was created without the closed flag, so fetching is refused with
        ' this label.
        Assert.Equal("2025 drift ej afsluttet", f.LabelHentFraRegnskab.Text)
        Assert.False(f.ButtonHentSaldi.Enabled)
        Dim g As New formGetPrimo With {.Regnskab = open}
        g.Show()
        ' The 2025 year has no parent, so there is nothing to fetch from.
        Assert.Equal("Ikke angivet", g.LabelHentFraRegnskab.Text)
        Assert.False(g.ButtonHentSaldi.Enabled)
        f.Dispose()
        g.Dispose()
    End Sub

    <Fact>
    Public Sub Budget_shows_the_previous_result_and_saves_the_budget()
        TestDb.NewCustomerDb()
        Dim parent = NewYear("2025")
        Dim y = NewYear("2026", parent)
        AddKonto(parent, 0, 7, 1010, "Kontingent", 1)
        ' The two postings lie in opposite columns, so the previous result shows as 400 − 50 =
        ' 350.
        Book(parent, 7, New Date(2025, 3, 1), 0, 400)
        Book(parent, 7, New Date(2025, 4, 1), 50, 0)
        AddKonto(y, 0, 7, 1010, "Kontingent", 1)
        AddKonto(y, 0, 9, 5000, "Bank", 2)
        Dim f As New formBudget With {.Regnskab = y}
        f.Show()

        ' Only Kontingent is budgeted; the Bank balance account gets no row.
        Assert.Equal(1, f.BudgetDataGridView.Rows.Count)
        Assert.Equal(350D, CDec(f.DsBudget.Budget.Rows(0)("SidsteResultat")))
        Assert.Equal("Resultat 2025", f.BudgetDataGridView.Columns("colSidsteResultat").HeaderText)
        Assert.Equal("Budget 2026", f.BudgetDataGridView.Columns("colBudget").HeaderText)
        ' The 2025 parent year is not closed, so its result is marked preliminary.
        Assert.Equal("Resultatet for 2025 er foreløbigt, da driften ikke er afsluttet", f.LabelStatus.Text)
        ' Written into the cell directly; Gem must still carry it to the table.
        f.BudgetDataGridView.Rows(0).Cells("colBudget").Value = 500D
        f.ButtonGem.PerformClick()

        Assert.Equal(DialogResult.OK, f.DialogResult)
        ' The 500 is stored as BudgetKredit on account 7 of the new year.
        Assert.Equal(500D, CDec(TestDb.Scalar("SELECT BudgetKredit FROM KontoPlan WHERE ArsRegnskab = @p0 AND KontoIdent = 7", y)))
    End Sub

End Class
