' Handlers for the payment tab of the cash-book form. They record an incoming payment as a
' posting, select all or no rows in the payment grid, prepare the tab when it is opened, and show
' a posting list. The register handler checks the date, the text, the member and the amount, in
' that order. It stops at the first failure and moves focus to that control. Otherwise it builds a
' typePostering, passes it to insertPostering, refills the Indbetaling table for the current
' accounting year and clears the inputs.
Partial Public Class KasseKladde
    Inherits System.Windows.Forms.Form

    Private Sub btnRegistrerIndbetaling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrerIndbetaling.Click
        ' Any exception from validation, insertion or the refill ends up in the message below,
        ' prefixed with the handler name, and the inputs are left as typed.
        Try

            'Bogføringsdato
            If Not DatoIRegnskab(dtpIndbetalingBogforDato.Value, My.Settings.currRegnskab) Then
                MessageBox.Show("Bogføringsdato er uden for aktuelle regnskab.",
                                evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                dtpIndbetalingBogforDato.Focus()
                Exit Sub
            End If

            'Posteringstekst
            If Trim(tbIndbetalingPosteringsTekst.Text) = "" Then
                MessageBox.Show("Posteringstekst skal udfyldes.",
                                evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                tbIndbetalingPosteringsTekst.Focus()
                Exit Sub
            End If

            'Medlem
            If ComboBoxMedlemNummer.SelectedValue Is Nothing Then
                MessageBox.Show("Medlem skal angives.", evtaNor.Settings.constPROGRAMNAVN,
                                MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                ComboBoxMedlemNummer.Focus()
                Exit Sub
            End If

            'Indbetalingsbeløb
            If Not IsNumeric(tbIndbetalingBelob.Text) Then
                MessageBox.Show("Beløb skal udfyldes med tal større end nul.",
                                evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                tbIndbetalingBelob.Focus()
                Exit Sub
            End If
            ' IsNumeric only guarantees that CDbl can parse the text. Values such as "-5" or "0"
            ' pass that check and are rejected here.
            If CDbl(tbIndbetalingBelob.Text) <= 0 Then
                MessageBox.Show("Beløb skal udfyldes med tal større end nul.",
                                evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                tbIndbetalingBelob.Focus()
                Exit Sub
            End If

            ' The posting is an incoming ("I") credit on the debtor account, with debit and every
            ' VAT amount set to zero.
            Dim pst As New typePostering()

            pst.PosteringType = "I"
            pst.BilagNummer = 0
            ' The booking date stays DBNull, and the chosen date goes only into PeriodeFra.
            pst.Bogførdato = DBNull.Value
            pst.HestIdent = 0
            pst.AftaleIdent = 0
            ' Taking the date part drops the time of day, so PeriodeFra is
            ' midnight of the chosen date, whatever the current culture.
            pst.PeriodeFra = dtpIndbetalingBogforDato.Value.Date
            ' PeriodeTil is today's date, so a back-dated entry spans from the chosen date to
            ' today.
            pst.PeriodeTil = Today
            ' Mid from position 1 keeps at most 25 and 43 characters, and shorter text is kept
            ' whole. The text is not trimmed, so leading spaces count toward the limit.
            pst.KortPosteringText = Mid(tbIndbetalingPosteringsTekst.Text, 1, 25)
            pst.LangPosteringText = Mid(tbIndbetalingPosteringsTekst.Text, 1, 43)
            pst.Konto = DebitorKonto
            pst.MedlemIdent = 0
            ' The Nothing check above ensures that SelectedValue holds a value before it is
            ' converted.
            pst.BetalerMedlemIdent = CInt(ComboBoxMedlemNummer.SelectedValue)
            pst.Kredit = CDbl(tbIndbetalingBelob.Text)
            pst.Debet = 0
            pst.MomsKonto = 0
            pst.KreditMoms = 0
            pst.DebetMoms = 0
            pst.Flag = 0
            pst.MomsAfregningsDato = DBNull.Value
            pst.KreditorIdent = 0
            pst.ArsRegnskab = My.Settings.currRegnskab
            pst.OpkrevMedie = 0
            pst.swSpecial = DBNull.Value.ToString()

            Call insertPostering(pst)

            ' The refill comes after the insert so the grid includes the new posting.
            Me.IndbetalingTableAdapter.Fill(Me.DsKasseKladde.Indbetaling, My.Settings.currRegnskab)

            MedlemBokseTomme()

            ' This handler itself clears only the amount and balance boxes, and it leaves the date
            ' and posting text as they are.
            tbIndbetalingBelob.Text = ""
            tbDebitorSaldo.Text = ""

            'Focus skal sættes tilbage øverst
            TextBoxFakturaNummerSoeg.Focus()

        Catch ex As Exception
            MessageBox.Show("Kassekladde.btnRegistrerIndbetaling_Click: " & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub btnMarkerAlle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkerAlleIndbetalinger.Click
        For Each r As DataGridViewRow In gwIndbetalingsKladdeOversigt.Rows
            r.Selected = True
        Next
    End Sub

    Private Sub btnMarkerIngen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkerIngenIndbetalinger.Click
        For Each r As DataGridViewRow In gwIndbetalingsKladdeOversigt.Rows
            r.Selected = False
        Next
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim idx As Integer

        idx = TabControl1.SelectedIndex

        ' Only the payment tab (index 2) does any work. The other cases are deliberately empty.
        Select Case idx
            Case 0 'Kommunikation
            Case 1 'Kostpris
            Case 2 'Indbetaling
                ' A voucher number is fetched again each time the payment tab is selected.
                TextBoxBilagNr.Text = funcKasseKladde.getBilagNummer().ToString

                MedlemBokseTomme()

                TextBoxFakturaNummerSoeg.Focus()
            Case 3 'Udbetaling
            Case 4 'Tilskud/Gaver
        End Select
    End Sub

    Private Sub ButtonVisPosteringListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisPosteringListe.Click
        ' ShowDialog blocks until the list is closed, and Using then disposes the form.
        Using frm As New Posteringliste
            frm.ShowDialog()
        End Using
    End Sub

End Class
