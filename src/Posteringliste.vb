''' <summary>
''' On load, fills the posting overview table filtered by My.Settings.currRegnskab, sets the report
''' header parameters and renders the report in print layout at page width.
''' </summary>
Public Class Posteringliste

    Private Sub Posteringliste_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill so the query runs against the configured
        ' database.
        PosteringOversigtTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.PosteringOversigtTableAdapter.Fill(Me.dsKasseKladde.PosteringOversigt, My.Settings.currRegnskab)

        Dim paramList As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        Report.getReportHeader(paramList)
        ReportViewer1.LocalReport.SetParameters(paramList)

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

        ' Runs last so the report draws with the filled data and header parameters already in
        ' place.
        ReportViewer1.RefreshReport()

    End Sub


End Class
