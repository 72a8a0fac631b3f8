''' <summary>
''' Set the public fields before showing the form; Load reads them once to build ReportViewer1's
''' report through funcFaktura, choosing a positive invoice number over Medie.
''' </summary>
Public Class Faktura
    Public parmFakturaNr As Integer
    Public parmFakturaDato As Date
    Public Medie As Int16

    Private Sub Faktura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        If (parmFakturaNr > 0) Then
            funcFaktura.CreateFaktura(parmFakturaNr, parmFakturaDato, Me.ReportViewer1.LocalReport)
        Else
            ' If neither value is positive, no report is built before the refresh.
            If Medie > 0 Then
                funcFaktura.CreateFakturaList(Medie, Me.ReportViewer1.LocalReport)
            End If
        End If

        Me.Cursor = Cursors.Default

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
