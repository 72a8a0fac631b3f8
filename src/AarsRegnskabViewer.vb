''' <summary>
''' Fills the KontoplanHierakisk table and a local ArsRegnskabHovedtal table for
''' My.Settings.currRegnskab, copies each matching Hovedtal row's Kredit and Debet onto its
''' hierarchy row as text, then renders the report.
''' </summary>
Public Class AarsRegnskabViewer

    Private Sub AarsRegnskabViewer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill, so both adapters read from rdConnStr.
        Me.KontoplanHierakiskTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.KontoplanHierakiskTableAdapter.Fill(Me.dsRegnskab.KontoplanHierakisk, My.Settings.currRegnskab)
        Dim tblHovedtal As New dsRegnskab.ArsRegnskabHovedtalDataTable
        Dim taHovedtal As New dsRegnskabTableAdapters.ArsRegnskabHovedtalTableAdapter
        taHovedtal.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taHovedtal.Fill(tblHovedtal, My.Settings.currRegnskab)

        For Each rowHier As dsRegnskab.KontoplanHierakiskRow In Me.dsRegnskab.KontoplanHierakisk
            Dim thisHovedtalRow As dsRegnskab.ArsRegnskabHovedtalRow = tblHovedtal.FindByKonto(rowHier.KontoIdent)

            ' Hierarchy rows with no Hovedtal row for their KontoIdent keep their filled Kredit
            ' and Debet.
            If Not thisHovedtalRow Is Nothing Then
                rowHier.Kredit = thisHovedtalRow.Kredit.ToString()
                rowHier.Debet = thisHovedtalRow.Debet.ToString()
            End If
        Next

        ' Runs only after the merge, so the report shows the copied values.
        ReportViewer1.RefreshReport()

    End Sub

End Class
