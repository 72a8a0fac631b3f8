''' <summary>
''' Shows one member's account statement, or the member's reminder, on screen.
''' </summary>
Public Class KontoUdtogRapport

    ''' <summary>The member (MedlemIdent); set before the form is shown, because Load reads it.</summary>
    Public Medlem As Integer
    ''' <summary>True shows the reminder (Rykker.rdlc) instead of the statement.</summary>
    Public Rykker As Boolean

    Private Sub KontoUdtogRapport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Rykker Then
            Me.Text = "Rykker"
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.Rykker.rdlc"
            funcRykker.createRykker(Medlem, Me.ReportViewer1.LocalReport)
        Else
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.KontoUdtog.rdlc"
            funcKontoUdtog.createKontoUdtog(Medlem, Me.ReportViewer1.LocalReport)
        End If
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
