Partial Class Medlem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs every time the window gets focus, not only on first load, so every fill and
    ''' setting below is reapplied after each switch back.
    ''' </summary>
    Private Sub Medlem_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This is reread on each activation, so a changed setting shows as soon as the window
        ' regains focus.
        MedlemCPRMaskedTextBox.Visible = My.Settings.VisCpr
        ' Postings cover the range between the two period pickers. Balances below use only the
        ' period end date.
        Me.PosteringerTableAdapter.Fill(Me.DsviewMedlem.Posteringer, Me.PeriodeStartDateTimePicker.Value, Me.PeriodeSlutDateTimePicker.Value)
        Me.ViewMedlemAftalerTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAftaler)
        Me.ViewMedlemTableAdapter.Fill(Me.DsviewMedlem.viewMedlem)
        Me.ViewMedlemAktiviteterTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAktiviteter)
        Me.SaldiTableAdapter.Fill(Me.DsviewMedlem.Saldi, Me.PeriodeSlutDateTimePicker.Value, My.Settings.currAfdeling)
        ' A value of zero or less means no member is being searched, and the position is left as
        ' the fill set it.
        If soegMedlem > 0 Then
            ' This comes after viewMedlem is refilled so the reloaded list is searched. Find looks
            ' up MedlemIdent and returns -1 when no row matches.
            Me.ViewMedlemBindingSource.Position = Me.ViewMedlemBindingSource.Find("MedlemIdent", soegMedlem)
        End If
        Me.TilskudKrevetKontoTableAdapter.Fill(Me.DsStatistik.TilskudKrevetKonto, My.Settings.currRegnskab)

        ' With invoicing unchecked, the account choice is cleared to no selection and not just
        ' disabled.
        If CheckBoxKrevetFakturering.Checked = False Then
            ComboBoxKrevetKonto.SelectedIndex = -1
        End If
        ComboBoxKrevetKonto.Enabled = CheckBoxKrevetFakturering.Checked
        NumericUpDownKrevedeMaaneder.Enabled = CheckBoxKrevedeMaaneder.Checked
        ' Unchecked months reset to 0, so a stale count never survives a later activation.
        If CheckBoxKrevedeMaaneder.Checked = False Then
            NumericUpDownKrevedeMaaneder.Value = 0
        End If

        Me.MedlCheckTableAdapter.Fill(Me.DsviewMedlem.MedlCheck)

        ' Only the first row of MedlCheck is read, so the fill must return at least one row or
        ' this line throws. DBNull counts as hidden.
        If Not IsDBNull(Me.DsviewMedlem.MedlCheck.Rows(0).Item("MedlCheck1")) Then
            MedlCheck1TekstLabel1.Visible = CBool(Me.DsviewMedlem.MedlCheck.Rows(0).Item("MedlCheck1"))
        Else
            MedlCheck1TekstLabel1.Visible = False
        End If
        ' The text box follows its label so the two always show or hide together.
        MedlemCheck1TextBox.Visible = MedlCheck1TekstLabel1.Visible

        If Not IsDBNull(Me.DsviewMedlem.MedlCheck.Rows(0).Item("MedlCheck2")) Then
            MedlCheck2TekstLabel1.Visible = CBool(Me.DsviewMedlem.MedlCheck.Rows(0).Item("MedlCheck2"))
        Else
            MedlCheck2TekstLabel1.Visible = False
        End If
        ' The second text box follows its label the same way.
        MedlemCheck2TextBox.Visible = MedlCheck2TekstLabel1.Visible

        ' The filter is applied last so it acts on the freshly loaded rows.
        setFilter()
    End Sub

End Class
