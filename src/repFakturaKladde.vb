''' <summary>
''' Loads the invoice draft rows for the current department into the report's dataset on form load,
''' then sets the header and renders the report.
''' </summary>
Public Class repFakturaKladde

    Private Sub repFakturaKladde_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FakturaKladdeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.FakturaKladdeTableAdapter.Fill(Me.DsKasseKladde.FakturaKladde, My.Settings.currAfdeling)

        Call setReportHeader(rvFakturaKladder.LocalReport)

        Me.rvFakturaKladder.RefreshReport()
    End Sub
End Class
