Imports Microsoft.Reporting.WinForms

''' <summary>The Medlem window's prints: record card, membership cards, member list and mail list.</summary>
Partial Class Medlem
    Inherits System.Windows.Forms.Form

    Private Sub btnUdskrivStamkort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivStamkort.Click
        If valgtMedlem() Is Nothing Then Exit Sub
        ' Clone copies the columns but no rows, so the report gets exactly one member.
        Dim medlem As DataTable = Me.DsviewMedlem.viewMedlem.Clone()
        ' ImportRow copies the current member's underlying DataRow into the empty clone.
        medlem.ImportRow(valgtMedlem().Row)
        Dim lr As New LocalReport
        lr.ReportEmbeddedResource = "IxdeRix.Stamkort.rdlc"
        lr.DataSources.Add(New ReportDataSource("Medlem", medlem))
        Dim params As New List(Of ReportParameter)
        ' The shared header parameters are gathered first, and this report adds none of its own.
        Report.getReportHeader(params)
        lr.SetParameters(params)
        Report.UdskrivRapport(lr)
    End Sub

    Private Sub btnUdskrivMedlemskort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivMedlemskort.Click
        ' With an empty list there is no member, and no dialog opens.
        If valgtMedlem() Is Nothing Then Exit Sub
        Using frm As New MedlemsKortGyldighed
            frm.MedlemIdent = CInt(valgtMedlem()("MedlemIdent"))
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonPrintMedlemskort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintMedlemskort.Click
        ' MedlemIdent 0: a card for every member enrolled today.
        Using frm As New MedlemsKortGyldighed
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonVisMedlemListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisMedlemListe.Click
        Dim dato As Date = DateTimePickerMedlemListe.Value.Date
        Dim liste As dsMedlem.MedlemListeDataTable
        Dim params As New List(Of ReportParameter)
        Report.getReportHeader(params)
        ' The date option lists members as of that day. Otherwise the whole calendar year of the
        ' picked date is listed.
        If RadioButtonDato.Checked Then
            liste = New dsMedlem.MedlemListeDataTable
            Dim ta As New dsMedlemTableAdapters.MedlemListeTableAdapter
            ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            ta.Fill(liste, dato)
            params.Add(New ReportParameter("Periode", "pr. " & dato.ToString("dd-MM-yyyy")))
        Else
            liste = New dsMedlem.MedlemListePeriodeDataTable
            Dim ta As New dsMedlemTableAdapters.MedlemListePeriodeTableAdapter
            ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            ' The picked date supplies only its year, so any day in that year gives the same
            ' period from 1 January to 31 December.
            ta.Fill(liste, New Date(dato.Year, 1, 1), New Date(dato.Year, 12, 31))
            params.Add(New ReportParameter("Periode", "i " & dato.Year.ToString))
        End If
        ' Both branches use the MedlemListe report and data set, so only the rows and the Periode
        ' text differ.
        visRapport("Medlemsliste", "MedlemListe", liste, params)
    End Sub

    Private Sub ButtonMailList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMailList.Click
        Dim liste As New dsMedlem.MailListDataTable
        Dim ta As New dsMedlemTableAdapters.MailListTableAdapter
        ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' The mail list always uses today's date, and the date picker is not read.
        ta.Fill(liste, Today)
        Dim params As New List(Of ReportParameter)
        Report.getReportHeader(params)
        params.Add(New ReportParameter("Dato", Today.ToString("dd-MM-yyyy")))
        visRapport("Mailliste", "MailList", liste, params)
    End Sub

    ''' <summary>Shows the report (IxdeRix.[navn].rdlc, data set of the same name) in a window of its own.</summary>
    Private Sub visRapport(ByVal titel As String, ByVal navn As String, ByVal data As DataTable, ByVal params As List(Of ReportParameter))
        Using frm As New Form With {.Text = titel, .Size = New Size(900, 700), .ShowIcon = False, .ShowInTaskbar = False}
            Dim rv As New ReportViewer With {.Dock = DockStyle.Fill}
            ' navn names both the embedded resource and the report data set, so the rdlc's data
            ' set must carry the same name.
            rv.LocalReport.ReportEmbeddedResource = "IxdeRix." & navn & ".rdlc"
            rv.LocalReport.DataSources.Add(New ReportDataSource(navn, data))
            rv.LocalReport.SetParameters(params)
            frm.Controls.Add(rv)
            ' The report is refreshed after its data and parameters are set and before the modal
            ' window opens. Using disposes the window when it closes.
            rv.RefreshReport()
            frm.ShowDialog()
        End Using
    End Sub
End Class
