Imports System.Reflection

''' <summary>A subscription and an agreement made through the program's own dialogs are billed.</summary>
Partial Public Class MedlemTests

    ' From the main window's menu: Katalog → new subscription (Kvartal, 300), Medlem → Opret aftale with
    ' the one-off amounts left blank, then Kassekladde → Fakturakladder → Opgør.
    <Fact>
    Public Sub Subscription_and_agreement_made_in_the_dialogs_are_billed_by_Opgor()
        ' This is MedlemTests' own Klub: department 1, and fiscal year 1 with fixed account 100.
        Klub()
        ' Account 10 is the booking account that the catalog dialog picks below.
        TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn) VALUES (0, 1, 1, 10, 1, 1010, 'Kontingent')")
        ' Opens the Medlem window on member number 7.
        Dim w = Vindue(Medlem(7, "Ann", #1/1/2020#))
        Dim hoved = CType(w.MdiParent, formIxdeRix)
        ' Raises Form.OnActivated through reflection, as Vindue does, for the children opened
        ' later.
        Dim aktiver = Sub(f As Form) GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
        ' beskeder collects every message box, and the test ends by requiring it empty, so any
        ' warning along the way fails the test.
        Dim beskeder = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Dim betalingsfri As String = Nothing
        hoved.KatalogToolStripMenuItem.PerformClick()
        Dim katalog = hoved.MdiChildren.OfType(Of Katalog).Single()
        aktiver(katalog)
        UiHelper.OnDialog(Of Katalog_Edit)(Sub(d)
                                              ' Each control is selected before its value is set,
                                              ' as a user would move through the dialog.
                                              d.BogforKontoComboBox.Select()
                                              d.BogforKontoComboBox.SelectedValue = 10
                                              For Each c As Control In {d.YdelseNavnTextBox, d.FakturaTextKortTextBox, d.FakturaTextLangTextBox}
                                                  c.Select()
                                                  c.Text = "Roning"
                                              Next
                                              d.YdelsePrisMaskedTextBox.Select()
                                              d.YdelsePrisMaskedTextBox.Text = "300,00"
                                              d.PrisPeriodeComboBox.Select()
                                              d.PrisPeriodeComboBox.SelectedValue = 4S
                                              ' Setting SelectedValue in code raises no
                                              ' SelectionChangeCommitted, so that event is raised
                                              ' through reflection to let the dialog react to the
                                              ' period choice.
                                              GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.PrisPeriodeComboBox, {EventArgs.Empty})
                                              ' Read after the period is chosen; the test expects
                                              ' 'Ingen'.
                                              betalingsfri = d.BetalingsFriComboBox.Text
                                              d.btnGem.Select()
                                              d.btnGem.PerformClick()
                                          End Sub)
        ' The dialog's handler is set before this click, which opens the dialog.
        katalog.btnNyYdelse.PerformClick()
        UiHelper.OnDialog(Of AftaleEdit)(Sub(d)
                                            ' The only catalog row is the one just saved, so its
                                            ' YdelseIdent is the new subscription.
                                            d.cbYdelse.SelectedValue = CInt(TestDb.Scalar("SELECT YdelseIdent FROM Katalog"))
                                            d.btnGem.Focus()
                                            d.btnGem.PerformClick()
                                        End Sub)
        ' Opret aftale sits on tabKonto, which must be showing for the click to work.
        w.TabControl1.SelectedTab = w.tabKonto
        w.btnOpretAftale.PerformClick()
        hoved.KassekladdeToolStripMenuItem.PerformClick()
        Dim kladde = hoved.MdiChildren.OfType(Of KasseKladde).Single()
        aktiver(kladde)
        ' Tab index 1 holds the agreement billing.
        kladde.TabControl1.SelectedIndex = 1
        kladde.AbonnementOpgorDato.Value = Today
        kladde.btnFakturerAftaler.PerformClick()
        ' Watching ends before the asserts, so a failed assertion leaves no handler behind.
        UiHelper.StopWatching()
        Assert.Empty(beskeder)
        Assert.Equal("Ingen", betalingsfri)
        ' A prepaid quarter from the first of next month, which the end of next month reaches.
        Dim start As Date = Dato.getForsteINasteMaaned
        ' For example, if today is 10 March, start is 1 April, and the posting credits 300 for 1
        ' April to 30 June.
        Assert.Equal({300D, start, start.AddMonths(3).AddDays(-1)}, TestDb.Table("SELECT Kredit, PeriodeFra, PeriodeTil FROM Posteringer WHERE PosteringType = 'L'").Rows.Cast(Of DataRow).Single().ItemArray)
        ' Continuing the example, the agreement is then billed up to 1 July, the day after the
        ' quarter.
        Assert.Equal(start.AddMonths(3), TestDb.Scalar("SELECT [OpkrævetTilDato] FROM Aftaler"))
        w.Close()
    End Sub

End Class
