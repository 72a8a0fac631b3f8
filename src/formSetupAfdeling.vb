''' <summary>
''' Edits one department's settings, account list and reminder-fee data in a tabbed form. The caller
''' sets the department ID, accounting ID and tab index before showing the form. Load points every
''' table adapter at the configured connection string and fills the data sets with those IDs. The
''' close button writes the department rows back and returns OK.
''' </summary>
Public Class formSetupAfdeling
    Public formSetupAfdelingAfdelingID As Integer
    Public formSetupAfdelingRegnskabID As Integer
    Public tabPageIndex As Integer
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click

        ' Commits pending edits from bound controls so that Update sees them.
        Me.AfdelingBindingSource.EndEdit()
        Me.AfdelingTableAdapter.Update(Me.DsAfdeling.Afdeling)
        ' The settings flag is refreshed from row 0, but only when this is the current department.
        If formSetupAfdelingAfdelingID = My.Settings.currAfdeling Then
            My.Settings.VisCpr = CBool(Me.DsAfdeling.Afdeling.Rows(0).Item("visCpr"))
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.Close()

    End Sub

    Private Sub Afd_Regnskab_Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PapirFakturaerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        AfdelingTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        KontiRykkerGebyrTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Konti_AfdelingTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr


        Me.PapirFakturaerTableAdapter.Fill(Me.DsAfdeling.PapirFakturaer)
        Me.KontiRykkerGebyrTableAdapter.Fill(Me.DsAfdeling.KontiRykkerGebyr, formSetupAfdelingRegnskabID)


        Me.AfdelingTableAdapter.Fill(Me.DsAfdeling.Afdeling, formSetupAfdelingAfdelingID)
        Me.Konti_AfdelingTableAdapter.Fill(Me.DsComboBox.Konti_Afdeling, formSetupAfdelingAfdelingID, formSetupAfdelingRegnskabID)

        If Me.DsAfdeling.Afdeling.Rows.Count > 0 Then
            ' The Faktura option is checked only when the flag is False; otherwise the designer
            ' default stays.
            If CBool(Me.DsAfdeling.Afdeling.Rows(0).Item("BetIdMedlemnr")) = False Then _
                RadioButtonFaktura.Checked = True
        End If

        Me.Text = Me.Text & " - " & funcForening.getAfdelingNavn(formSetupAfdelingAfdelingID)

        TabControl1.SelectedIndex = tabPageIndex

    End Sub

    Private Sub NumeriskTekst(sender As Object, e As KeyPressEventArgs) Handles FakturaGebyrTextBox.KeyPress, BSGebyrTextBox.KeyPress, MailGebyrTextBox.KeyPress
        ' Digits, backspace (8), '#' (35), '$' (36), '.' (46) and ',' (44) pass through; any other
        ' key is dropped.
        If (Not (IsNumeric(e.KeyChar)) _
            And (Not (Asc(e.KeyChar)) = 8) And (Not (Asc(e.KeyChar)) = 36) And (Not (Asc(e.KeyChar)) = 35) _
            And (Not (Asc(e.KeyChar)) = 46) And (Not (Asc(e.KeyChar)) = 44)) Then
            e.Handled = True
        End If


    End Sub

End Class
