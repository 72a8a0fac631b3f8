Imports System.Data.Common

''' <summary>
''' Funktion selects the mode: 1 create, 2 edit, 3 closed view, 4 restart from a closed agreement.
''' Set Funktion and the parm fields before the form loads.
''' </summary>
Public Class AftaleEdit
    Public parmAftaleIdent As Int32
    Public parmMedlemIdent As Int32
    Public parmYdelseIdent As Int32
    Public Funktion As Int16

    Private Sub AftaleEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Connection strings must be set before any Fill, or the adapters keep the connection
            ' string they were created with.
            Me.AftalerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            Me.KatalogTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            Me.MedlemmerNavnTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            Me.KatalogTableAdapter.Fill(Me.DslookupYdelse.Katalog, My.Settings.currAfdeling)
            Me.MedlemmerNavnTableAdapter.Fill(Me.DslookupMedlem.MedlemmerNavn, Today)

            Select Case Funktion
                Case 1 'Opret ny 
                    Dim dr As dsAftaleEdit.AftalerRow
                    Me.Text = "Opret ny aftale"

                    ' Sæt hoved felter da binding ikke virker, da rækken ikke er persisteret.
                    dr = Me.DsAftaleEdit.Aftaler.NewAftalerRow() ' Opret ny række

                    ' A parameter of 0 means not preset, so the matching combo stays enabled for
                    ' the user to pick.
                    dr.MedlemIdent = Me.parmMedlemIdent ' Sæt værdier i den nye række
                    dr.YdelseIdent = Me.parmYdelseIdent
                    ' Disable comboBoxe for hoved felter der ikke ændres.
                    Me.mccbMedlem.Enabled = (Me.parmMedlemIdent = 0)
                    Me.cbYdelse.Enabled = (Me.parmYdelseIdent = 0)

                    ' Sæt en masse standard værdier
                    dr.StartDato = Dato.getForsteINasteMaaned
                    ' btnGem copies StartDato over this again on save, since its picker is hidden
                    ' in this mode.
                    dr.OpkrævetTilDato = dr.StartDato

                    ' Disable SlutDato velvidende at det ikke kan udfyldes lige nu ;-)
                    Me.OpkrævetTilDatoDateTimePicker.Visible = False
                    Me.lbOpgjortTilDato.Visible = False
                    Me.Label1.Visible = False
                    Me.lbSlutDato.Visible = False

                    ' The row is added only after its fields are set. From here it is Rows(0),
                    ' which btnGem relies on.
                    Me.DsAftaleEdit.Aftaler.AddAftalerRow(dr) ' Tilføj ny række til datasættet.
                    ' Under Mono the box bound to no service (0) chooses none but still shows the first
                    ' subscription, which filling the list chose: its name is cleared (on .NET the box is
                    ' empty already).
                    If Me.parmYdelseIdent = 0 Then Me.cbYdelse.Text = ""
                Case 2 'Redigér
                    Me.AftalerTableAdapter.Fill(Me.DsAftaleEdit.Aftaler, parmAftaleIdent)
                    Me.Text = "Redigér aftale"
                    ' Disable comboBoxe for hoved felter der ikke ændres.
                    Me.mccbMedlem.Enabled = False
                    ' Disable SlutDato velvidende at det ikke kan udfyldes lige nu ;-)
                    Me.lbSlutDato.Visible = False
                ' Read-only: Gem is disabled, so closing the dialog only cancels.
                Case 3 'Daybrowse
                    Me.Text = "Lukket aftale"

                    ' Fyld datasættene på sædvanlig måde
                    Me.AftalerTableAdapter.Fill(Me.DsAftaleEdit.Aftaler, parmAftaleIdent)

                    ' Disable inputfields for lukket aftale samt add/delete knapper
                    ' mm.
                    Me.mccbMedlem.Enabled = False
                    Me.cbYdelse.Enabled = False
                    Me.OpkrævetTilDatoDateTimePicker.Enabled = False
                    Me.StartDatoDateTimePicker.Enabled = False
                    Me.GroupBox1.Enabled = False
                    Me.BemærkningTextBox.Enabled = False
                    Me.btnGem.Enabled = False
                Case 4 'Ny Aftale på Lukket Aftale
                    Dim drNytBrugerID As dsAftaleEdit.viewAftalerRow
                    Dim dr As dsAftaleEdit.AftalerRow

                    Me.Text = "Genstart aftale"

                    ' Disable  SlutDato velvidende at det ikke kan udfyldes lige nu ;-)
                    ' betyder 'Genstart aftale'
                    Me.Label1.Visible = False
                    Me.lbSlutDato.Visible = False

                    ' Oprettelse af datasæt til søgning i aftale som skal lukkes.
                    ' Søgningen sker på den 'kinda' manuelle måde for at kunne trække den unikke
                    ' aftalenøgle ud med datasættet
                    Dim PDT As New dsAftaleEdit.viewAftalerDataTable()
                    Dim vAftaler As New dsAftaleEditTableAdapters.viewAftalerTableAdapter

                    vAftaler.Connection.ConnectionString = evtaNor.Settings.rdConnStr
                    vAftaler.Fill(PDT, Me.parmAftaleIdent)

                    ' Vi bruger kun den 1.ste row fra det fyldte data sæt
                    ' For at hente den unikke nøgle til aftalen
                    drNytBrugerID = PDT.Rows(0)

                    ' Sæt hoved felter da binding ikke virker, da rækken ikke er persisteret.
                    dr = Me.DsAftaleEdit.Aftaler.NewAftalerRow() ' Opret ny række
                    dr.MedlemIdent = drNytBrugerID.MedlemIdent
                    dr.YdelseIdent = drNytBrugerID.YdelseIdent
                    ' A restart begins with zero one-off amounts rather than carrying over those
                    ' of the closed agreement.
                    dr.EngangsBetaling = 0
                    dr.EngangsMoms = 0

                    dr.StartDato = Dato.getForsteINasteMaaned()
                    dr.OpkrævetTilDato = dr.StartDato

                    ' Disable comboBoxe for hoved felter der ikke ændres.
                    Me.mccbMedlem.Enabled = False
                    Me.cbYdelse.Enabled = False

                    ' Disable SlutDato velvidende at det ikke kan udfyldes lige nu ;-)
                    Me.OpkrævetTilDatoDateTimePicker.Visible = False
                    Me.lbOpgjortTilDato.Visible = False

                    Me.DsAftaleEdit.Aftaler.AddAftalerRow(dr) ' Tilføj ny række til datasættet.
                    Me.AftalerBindingSource.ResumeBinding()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Settings.ProgramNavn)
        End Try
    End Sub

    Private Sub btnGem_Click(sender As Object, e As EventArgs) Handles btnGem.Click
        Try
            ' In modes 1 and 4 the table holds only the new row. Its billed-to date follows
            ' whatever start date the user chose.
            If Me.Funktion = 1 Or Me.Funktion = 4 Then
                Me.DsAftaleEdit.Aftaler.Rows(0)("OpkrævetTilDato") = Me.DsAftaleEdit.Aftaler.Rows(0)("StartDato")
            End If
            ' Validate then EndEdit push pending edits into the row before Update writes it. The
            ' amount boxes update only on validation.
            Me.Validate()
            Me.AftalerBindingSource.EndEdit()
            Me.AftalerTableAdapter.Update(Me.DsAftaleEdit.Aftaler)
            ' OK is set only after Update succeeds. On an exception the dialog stays open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only shows an error icon. e.Cancel is never set, so focus can leave and saving is not
    ''' blocked.
    ''' </summary>
    Private Sub cbYdelse_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cbYdelse.Validating
        If Me.cbYdelse.SelectedValue IsNot Nothing Then
            Me.ErrorProvider1.SetError(Me.cbYdelse, "")
        Else
            Me.ErrorProvider1.SetError(Me.cbYdelse, "Du skal angive abonnement.")
        End If
    End Sub

    Private Sub cbMedlem_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles mccbMedlem.Validating
        If Me.mccbMedlem.SelectedValue IsNot Nothing Then
            Me.ErrorProvider1.SetError(Me.mccbMedlem, "")
        Else
            Me.ErrorProvider1.SetError(Me.mccbMedlem, "Du skal angive medlem.")
        End If
    End Sub
End Class
