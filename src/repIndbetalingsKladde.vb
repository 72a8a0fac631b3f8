' On load, fills dsKasseKladde.Indbetaling for My.Settings.currRegnskab and renders it in
' ReportViewer1.
Imports Microsoft.Reporting.WinForms

Public Class repIndbetalingsKladde

	Private Sub repIndbetalingsKladde_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		setReportHeader(ReportViewer1.LocalReport)
		' Set before Fill so the query uses rdConnStr.
		Me.IndbetalingTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
		Me.IndbetalingTableAdapter.Fill(Me.dsKasseKladde.Indbetaling, My.Settings.currRegnskab)
		' Runs last so the viewer shows the filled rows.
		Me.ReportViewer1.RefreshReport()

	End Sub
End Class
