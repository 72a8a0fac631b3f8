Imports Microsoft.Reporting.WinForms

Public Class frmMedlemskort

    ''' <summary>The member whose card is shown; 0 shows a card for every member enrolled today.</summary>
    Public MedlemIdent As Integer

    ''' <summary>The card's validity as typed in MedlemsKortGyldighed.</summary>
    Public Gyldighed As String

    Private Sub frmMedlemskort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim kort As DataTable
        ' Both branches fill a table on the configured connection with today's date and leave kort
        ' pointing at it, so one data source below serves one card or many.
        If MedlemIdent = 0 Then
            Me.MedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            Me.MedlemmerTableAdapter.Fill(Me.DsMedlemskort.Medlemmer, Today)
            kort = Me.DsMedlemskort.Medlemmer
        Else
            Me.EnkeltMedlemTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            Me.EnkeltMedlemTableAdapter.Fill(Me.DsMedlemskort.EnkeltMedlem, Today, MedlemIdent)
            kort = Me.DsMedlemskort.EnkeltMedlem
        End If
        ' The name "Medlemskort" must match the data set name the report defines, or the report
        ' finds no rows.
        Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("Medlemskort", kort))
        Me.ReportViewer1.LocalReport.SetParameters(New List(Of ReportParameter) From {New ReportParameter("Gyldighed", Gyldighed)})
        ' RefreshReport renders only after the data source and the Gyldighed parameter are in
        ' place, so it comes last.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
