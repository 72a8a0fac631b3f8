''' <summary>
''' The balance sheet report (Regnskab's btnUdskrivRegnskabFinans): the balance accounts from FraDato to
''' TilDato, with the primo, liabilities, assets and ultimo columns shown as the flags say.
''' </summary>
Public Class FinansRegnskabRapport

    ''' <summary>Read once, in Load: the caller sets them before the form is shown.</summary>
    Public FraDato As DateTime
    Public TilDato As DateTime
    Public visPrimo As Boolean
    Public visPassiver As Boolean
    Public visAktiver As Boolean
    Public visUltimo As Boolean

    Private Sub FinansRegnskabRapport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Dim FinansRapportView As New dsRegnskabView.FinansRapportDataTable
        Dim FinansRapportAdapter As New dsRegnskabViewTableAdapters.FinansRapportTableAdapter()
        FinansRapportAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Primo runs from the fiscal year's start to the day before FraDato, as in the Finans tab.
        FinansRapportAdapter.Fill(FinansRapportView, My.Settings.currRegnskab, funcArsRegnskab.getRegnskabStartDato(My.Settings.currRegnskab),
                                  DateAdd(DateInterval.Day, -1, FraDato.Date), FraDato.Date, TilDato.Date)

        Me.ReportViewer1.Reset()
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.FinansRapport.rdlc"
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsRegnskabView_FinansRapport", FinansRapportView))

        Dim rp_list As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        Report.getReportHeader(rp_list)
        rp_list.Add(New Microsoft.Reporting.WinForms.ReportParameter("visPrimo", visPrimo.ToString()))
        rp_list.Add(New Microsoft.Reporting.WinForms.ReportParameter("visPassiver", visPassiver.ToString()))
        rp_list.Add(New Microsoft.Reporting.WinForms.ReportParameter("visAktiver", visAktiver.ToString()))
        rp_list.Add(New Microsoft.Reporting.WinForms.ReportParameter("visUltimo", visUltimo.ToString()))
        rp_list.Add(New Microsoft.Reporting.WinForms.ReportParameter("RegnskabNavn", funcForening.getAfdelingNavn(My.Settings.currAfdeling) & " / " & funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab)))
        rp_list.Add(New Microsoft.Reporting.WinForms.ReportParameter("Periode", FraDato.ToString("dd-MM-yyyy") & " - " & TilDato.ToString("dd-MM-yyyy")))
        Me.ReportViewer1.LocalReport.SetParameters(rp_list)
        Me.ReportViewer1.RefreshReport()
        Me.Cursor = Cursors.Default
    End Sub
End Class
