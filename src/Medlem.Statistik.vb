''' <summary>The Medlem window's statistics: the municipal grant count, the head federation count and the age groups.</summary>
Partial Class Medlem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Metode is 1 for the per-day count and 2 otherwise, and the other values are sent even when
    ''' the year group is disabled: an unchecked months box has already reset the count to 0.
    ''' </summary>
    Private Sub ButtonTilskudsBerettigede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTilskudsBerettigede.Click
        Dim frm As New formKommuneTilskud
        frm.Dato = DateTimePickerOpgoerDato.Value.Date
        frm.Metode = If(RadioButtonOpgorPrDag.Checked, 1S, 2S)
        frm.KrevetMaaneder = CInt(NumericUpDownKrevedeMaaneder.Value)
        frm.KrevetPosteringer = If(CheckBoxKrevetFakturering.Checked, 1, 0)
        ' With invoicing unchecked the combo sits at index -1, so SelectedValue is Nothing and
        ' account 0 is sent.
        frm.PosteringerKonto = If(ComboBoxKrevetKonto.SelectedValue Is Nothing, 0, CInt(ComboBoxKrevetKonto.SelectedValue))
        frm.AldersGrense = CInt(NumericUpDownAldersGrense.Value)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Metode follows the same pattern as the grant count: 1 when the statistics date option is
    ''' checked, 2 otherwise.
    ''' </summary>
    Private Sub ButtonSpecialForbundOpgorelse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecialForbundOpgorelse.Click
        Dim frm As New formSpecialforbundStatistik
        frm.Dato = DateTimePickerSpecForbOpgorDato.Value.Date
        frm.Metode = If(RadioButtonStatistikDato.Checked, 1S, 2S)
        frm.ShowDialog()
    End Sub

    Private Sub ButtonRedigerAldersGruppering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRedigerAldersGruppering.Click
        Dim frm As New FormEditAldersGruppering
        If frm.ShowDialog() = DialogResult.OK Then
            ' Only an OK result refills the age groups; a cancelled edit leaves the loaded list as
            ' it was.
            Me.ViewStatistikAldersGrupperTableAdapter.Fill(Me.DsStatistik.viewStatistikAldersGrupper)
        End If
    End Sub

    Private Sub CheckBoxKrevedeMaaneder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxKrevedeMaaneder.CheckedChanged
        NumericUpDownKrevedeMaaneder.Enabled = CheckBoxKrevedeMaaneder.Checked
        ' The count is forced to 0 while disabled, so a hidden old number is never passed to the
        ' grant count.
        If CheckBoxKrevedeMaaneder.Checked = False Then
            NumericUpDownKrevedeMaaneder.Value = 0
        End If
    End Sub

    Private Sub CheckBoxKrevetFakturering_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxKrevetFakturering.CheckedChanged
        If CheckBoxKrevetFakturering.Checked = False Then
            ' Index -1 clears the selection, which ButtonTilskudsBerettigede_Click turns into
            ' account 0.
            ComboBoxKrevetKonto.SelectedIndex = -1
        End If
        ComboBoxKrevetKonto.Enabled = CheckBoxKrevetFakturering.Checked
    End Sub

    ''' <summary>The requirements on months and collections belong to the count for the year.</summary>
    Private Sub RadioButtonOpgor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOpgorAar.CheckedChanged, RadioButtonOpgorPrDag.CheckedChanged
        ' Choosing the per-day count disables the year-only requirements group.
        GroupBoxOpgorPrAar.Enabled = RadioButtonOpgorAar.Checked
    End Sub
End Class
