''' <summary>
''' Loads operating-account rows for the current accounting and a date range into a typed table,
''' then shows them in ReportViewer1 through one of two embedded RDLC reports. The caller sets the
''' public fields before the form loads, because the Load handler reads them only once.
''' visArsRegnskab picks the layout. The extended report gets six named parameters and the account
''' overview gets nine, each added after whatever Report.getReportHeader puts into the same list.
''' Each Boolean flag decides only whether its parameter carries an accounting name or is passed
''' with no value.
''' </summary>
Public Class DriftRegnskabRapport

    ''' <summary>
    ''' FraDato and TilDato bound the rows requested by Fill, and they appear without the year in
    ''' the Periode parameter.
    ''' </summary>
    Public FraDato As DateTime
    Public TilDato As DateTime
    ''' <summary>
    ''' When one of these flags is False, its report parameter is still sent, but with an empty
    ''' Values collection. SidsteAarBudget, DetteAarIndtaegt and DetteAarUdgift are read only by the
    ''' account overview branch.
    ''' </summary>
    Public SidsteAarBudget As Boolean
    Public SidsteAarResultat As Boolean
    Public DetteAarBudget As Boolean
    Public DetteAarIndtaegt As Boolean
    Public DetteAarUdgift As Boolean
    Public DetteAarResultat As Boolean
    Public NaesteAarBudget As Boolean
    ''' <summary>
    ''' True selects DriftRegnskabUdvidet.rdlc with the title "Driftsregnskab". False selects
    ''' DriftKontoOversigt.rdlc with the title "Kontooversigt".
    ''' </summary>
    Public visArsRegnskab As Boolean

    Private Sub DriftRegnskabRapport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor
        Dim DriftRapportView As New dsRegnskabView.DriftRapportDataTable
        Dim DriftRapportAdapter As New dsRegnskabViewTableAdapters.DriftRapportTableAdapter()
        ' The connection string is replaced before Fill, so the query runs against
        ' evtaNor.Settings.rdConnStr.
        DriftRapportAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Fill filters by My.Settings.currRegnskab and the two dates. The same setting is used
        ' later to look up the accounting names put into parameters.
        DriftRapportAdapter.Fill(DriftRapportView, My.Settings.currRegnskab, FraDato, TilDato)

        ' Reset clears any earlier report definition and data sources, so the data source added
        ' next and the embedded resource set below apply to a fresh local report.
        Me.ReportViewer1.Reset()
        ' The name "dsRegnskabView_DriftRapport" is how the RDLC layouts find this table, and both
        ' layouts read the same table.
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsRegnskabView_DriftRapport", DriftRapportView))
        If visArsRegnskab = True Then
            Me.Text = "Driftsregnskab"

            Dim rp_list As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.DriftRegnskabUdvidet.rdlc"
            Dim SidsteAarRes As New Microsoft.Reporting.WinForms.ReportParameter("resForrigeAar")
            Dim DetteAarRes As New Microsoft.Reporting.WinForms.ReportParameter("resDetteAar")
            Dim DetteAarBdg As New Microsoft.Reporting.WinForms.ReportParameter("bdgDetteAar")
            Dim NaesteAarBdg As New Microsoft.Reporting.WinForms.ReportParameter("bdgNaesteAar")
            Dim RegnskabNavn As New Microsoft.Reporting.WinForms.ReportParameter("RegnskabNavn")
            Dim RegnskabPeriode As New Microsoft.Reporting.WinForms.ReportParameter("Periode")

            ' resForrigeAar is labelled with the name of the accounting that getRegnskabParent
            ' returns for the current one, and bdgNaesteAar below with the one getRegnskabChild
            ' returns. The other two parameters use the current accounting's own name.
            If Me.SidsteAarResultat = True Then SidsteAarRes.Values.Add(funcArsRegnskab.getRegnskabNavn(funcArsRegnskab.getRegnskabParent(My.Settings.currRegnskab)))
            If Me.DetteAarResultat = True Then DetteAarRes.Values.Add(funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab))
            If Me.DetteAarBudget = True Then DetteAarBdg.Values.Add(funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab))
            If Me.NaesteAarBudget = True Then NaesteAarBdg.Values.Add(funcArsRegnskab.getRegnskabNavn(funcArsRegnskab.getRegnskabChild(My.Settings.currRegnskab)))
            RegnskabNavn.Values.Add(funcForening.getAfdelingNavn(My.Settings.currAfdeling) & " / " & funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab))
            ' With FraDato on 1 January and TilDato on 31 March, an English culture gives "1.
            ' January - 31. March". Month names follow the current culture, and the year is left
            ' out.
            RegnskabPeriode.Values.Add(FraDato.ToString("d. MMMM") & " - " & Me.TilDato.ToString("d. MMMM"))

            ' getReportHeader receives the list first, so any parameters it adds come before the
            ' report-specific ones.
            Report.getReportHeader(rp_list)
            rp_list.Add(SidsteAarRes)
            rp_list.Add(DetteAarRes)
            rp_list.Add(DetteAarBdg)
            rp_list.Add(NaesteAarBdg)
            rp_list.Add(RegnskabNavn)
            rp_list.Add(RegnskabPeriode)
            ' Parameters are set only after ReportEmbeddedResource has loaded the definition that
            ' declares them. RefreshReport then renders with them.
            Me.ReportViewer1.LocalReport.SetParameters(rp_list)
            Me.ReportViewer1.RefreshReport()
        Else
            Me.Text = "Kontooversigt"

            Dim rp_list As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.DriftKontoOversigt.rdlc"
            Dim SidsteAarBdg As New Microsoft.Reporting.WinForms.ReportParameter("bdgForrigeAar")
            Dim SidsteAarRes As New Microsoft.Reporting.WinForms.ReportParameter("resForrigeAar")
            Dim DetteAarBdg As New Microsoft.Reporting.WinForms.ReportParameter("bdgDetteAar")
            Dim DetteAarIns As New Microsoft.Reporting.WinForms.ReportParameter("indtDetteAar")
            Dim DetteAarUdg As New Microsoft.Reporting.WinForms.ReportParameter("udgDetteAar")
            Dim DetteAarRes As New Microsoft.Reporting.WinForms.ReportParameter("resDetteAar")
            Dim NaesteAarBdg As New Microsoft.Reporting.WinForms.ReportParameter("bdgNaesteAar")
            Dim RegnskabNavn As New Microsoft.Reporting.WinForms.ReportParameter("RegnskabNavn")
            Dim RegnskabPeriode As New Microsoft.Reporting.WinForms.ReportParameter("Periode")

            ' In this branch, bdgForrigeAar and resForrigeAar both take their name from
            ' getRegnskabParent, and the three current-year parameters share the current
            ' accounting's name.
            If Me.SidsteAarBudget = True Then SidsteAarBdg.Values.Add(funcArsRegnskab.getRegnskabNavn(funcArsRegnskab.getRegnskabParent(My.Settings.currRegnskab)))
            If Me.SidsteAarResultat = True Then SidsteAarRes.Values.Add(funcArsRegnskab.getRegnskabNavn(funcArsRegnskab.getRegnskabParent(My.Settings.currRegnskab)))
            If Me.DetteAarBudget = True Then DetteAarBdg.Values.Add(funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab))
            If Me.DetteAarIndtaegt = True Then DetteAarIns.Values.Add(funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab))
            If Me.DetteAarUdgift = True Then DetteAarUdg.Values.Add(funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab))
            If Me.DetteAarResultat = True Then DetteAarRes.Values.Add(funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab))
            If Me.NaesteAarBudget = True Then NaesteAarBdg.Values.Add(funcArsRegnskab.getRegnskabNavn(funcArsRegnskab.getRegnskabChild(My.Settings.currRegnskab)))
            RegnskabNavn.Values.Add(funcForening.getAfdelingNavn(My.Settings.currAfdeling) & " / " & funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab))
            RegnskabPeriode.Values.Add(FraDato.ToString("d. MMMM") & " - " & Me.TilDato.ToString("d. MMMM"))

            ' As in the other branch, header parameters go in first, and all parameters are sent
            ' in one SetParameters call below.
            Report.getReportHeader(rp_list)
            rp_list.Add(SidsteAarBdg)
            rp_list.Add(SidsteAarRes)
            rp_list.Add(DetteAarBdg)
            rp_list.Add(DetteAarIns)
            rp_list.Add(DetteAarUdg)
            rp_list.Add(DetteAarRes)
            rp_list.Add(NaesteAarBdg)
            rp_list.Add(RegnskabNavn)
            rp_list.Add(RegnskabPeriode)

            Me.ReportViewer1.LocalReport.SetParameters(rp_list)
            Me.ReportViewer1.RefreshReport()
        End If
        ' Restores the cursor that was set at the start, once either report has been refreshed.
        Me.Cursor = Cursors.Default
    End Sub
End Class
