''' <summary>The Medlem window's statistics controls.</summary>
Partial Public Class StatistikTests

    <Fact>
    Public Sub Medlem_window_opens_the_counts_with_its_choices()
        ' Klub sets up the members, activities and postings that the count windows read.
        Klub()
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn) VALUES (1, '2026')")
        ' Account ident 300 in year 1 gives the combo box the account that Anna, Bo and Carl are
        ' billed on.
        TestDb.Exec("INSERT INTO KontoPlan (Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn) VALUES (0, 1, 1, 300, 1, 1010, 'Kontingent')")
        Dim w As New Medlem
        w.Show()
        ' The tab holding GroupBox7 is selected, so its controls are on a shown page.
        Dim side = CType(w.GroupBox7.Parent, TabPage)
        CType(side.Parent, TabControl).SelectedTab = side
        ' Without a window manager Mono raises no Activated: run what activation runs.
        GetType(Medlem).GetMethod("Medlem_Activated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w, New Object() {w, EventArgs.Empty})
        Application.DoEvents()
        ' Before any choice, the per-year group and the months box start disabled.
        Assert.False(w.GroupBoxOpgorPrAar.Enabled)
        Assert.False(w.NumericUpDownKrevedeMaaneder.Enabled)
        ' These choices match the direct year count in StatistikTests: method by year, 3 months,
        ' account 300, age limit 25.
        w.RadioButtonOpgorAar.Checked = True
        w.CheckBoxKrevedeMaaneder.Checked = True
        w.NumericUpDownKrevedeMaaneder.Value = 3
        w.CheckBoxKrevetFakturering.Checked = True
        w.ComboBoxKrevetKonto.SelectedValue = 300
        w.NumericUpDownAldersGrense.Value = 25
        w.DateTimePickerOpgoerDato.Value = #6/15/2023#
        Assert.True(w.GroupBoxOpgorPrAar.Enabled AndAlso w.NumericUpDownKrevedeMaaneder.Enabled AndAlso w.ComboBoxKrevetKonto.Enabled)
        Dim viste As String() = Nothing
        ' The handler is registered before the click. It copies the rows shown, then closes the
        ' window so the click returns.
        UiHelper.OnDialog(Of formKommuneTilskud)(Sub(f)
                                                     viste = Vist(f.ReportViewer3, "MedlemsTilskud", "MedlemNummer", "AldersGruppe")
                                                     f.Close()
                                                 End Sub)
        w.ButtonTilskudsBerettigede.PerformClick()
        Assert.Equal({"1 Under 25", "2 Over 25"}, viste)
        w.CheckBoxKrevetFakturering.Checked = False
        Assert.False(w.ComboBoxKrevetKonto.Enabled)
        ' Unchecking billing also clears the account choice.
        Assert.Equal(-1, w.ComboBoxKrevetKonto.SelectedIndex)
        w.RadioButtonStatistikPeriode.Checked = True
        w.DateTimePickerSpecForbOpgorDato.Value = #6/15/2023#
        UiHelper.OnDialog(Of formSpecialforbundStatistik)(Sub(f)
                                                              viste = Vist(f.ReportViewer1, "SF_Medlemmer", "MedlemNummer")
                                                              f.ButtonLuk.PerformClick()
                                                          End Sub)
        w.ButtonSpecialForbundOpgorelse.PerformClick()
        ' The same four members as the direct year count with Metode 2.
        Assert.Equal({"1", "2", "3", "4"}, viste)
        UiHelper.StopWatching()
        w.Close()
    End Sub

End Class
