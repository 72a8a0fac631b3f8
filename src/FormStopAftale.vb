''' <summary>
''' A dialog for ending one agreement, identified by the AftaleID field, which the caller must set
''' before the form loads. On load it points all three table adapters at the shared connection
''' string and fills the service and member lookups. It then loads that agreement's row and proposes
''' an end date. OK checks the chosen date against the start date, writes SlutDato into the loaded
''' row, saves it through the adapter and closes with DialogResult.OK.
''' </summary>
Public Class FormStopAftale

    Public AftaleID As Integer

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click

        ' Stopdato skal være større end startdato

        If DateDiff(DateInterval.Day, CDate(Me.DsAftaleEdit.Aftaler.Rows(0)("StartDato")), SlutDatoDateTimePicker.Value) < 0 Then
            ' Reached only when the chosen day is earlier than the start day; the same day gives a
            ' difference of 0 and is accepted.
            MessageBox.Show("Aftalen kan ikke sluttes før startdato.", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            SlutDatoDateTimePicker.Focus()
            Exit Sub
        End If

        ' Taking the date part drops the picker's time of day, so only the date is stored.
        Me.DsAftaleEdit.Aftaler.Rows(0)("SlutDato") = SlutDatoDateTimePicker.Value.Date

        Me.AftalerBindingSource.EndEdit()
        Me.AftalerTableAdapter.Update(Me.DsAftaleEdit)

        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub FormStopAftale_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.KatalogTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlemmerNavnTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.AftalerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Me.KatalogTableAdapter.Fill(Me.DslookupYdelse.Katalog, My.Settings.currAfdeling)
        Me.MedlemmerNavnTableAdapter.Fill(DslookupMedlem.MedlemmerNavn, Today)

        ' Every later access uses Rows(0), so an AftaleID with no matching row fails here and on
        ' OK.
        Me.AftalerTableAdapter.Fill(Me.DsAftaleEdit.Aftaler, AftaleID)

        ' The proposed end is the day before OpkrævetTilDato, so an agreement charged up to the
        ' 1st of a month is proposed to end on the last day of the month before.
        Me.SlutDatoDateTimePicker.Value = DateAdd(DateInterval.Day, -1, CDate(Me.DsAftaleEdit.Aftaler.Rows(0)("OpkrævetTilDato")))

    End Sub

End Class
