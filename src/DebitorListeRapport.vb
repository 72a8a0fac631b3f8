' Loads debtor rows and report header data into the datasets, then renders the local report with
' the date passed as a parameter.
Imports Microsoft.Reporting.WinForms
Public Class DebitorListeRapport

    ''' <summary>
    ''' Set this before the form loads, because Load uses it both to filter the debtor fill and as
    ''' the shown report parameter.
    ''' </summary>
    Public Dato As Date

    Private Sub DebitorListeRapport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DebitorerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.ReportHeaderTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.DebitorerTableAdapter.Fill(Me.dsRegnskab.Debitorer, Dato, FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab), My.Settings.currAfdeling)
        Me.ReportHeaderTableAdapter.Fill(Me.dsForeningStamData.ReportHeader)

        ' Angivelse af parameter for visning af rapport.
        Dim p As List(Of ReportParameter) = New List(Of ReportParameter)
        p.Add(New ReportParameter("Dato", Dato.ToString("dd-MM-yyyy")))
        Me.ReportViewer1.LocalReport.SetParameters(p)

        ' Refreshing last makes the render use the filled data and the parameter.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
