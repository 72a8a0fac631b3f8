'''<summary>The payment-free month: 0 Ingen, 1 to 12 the months.</summary>
Partial Public Class dslookupBetalingsfri
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dslookupBetalingsfri")
        Me.lookupBetalingsfri = New lookupBetalingsfriDataTable()
        MyBase.Tables.Add(Me.lookupBetalingsfri)
    End Sub

    Public ReadOnly Property lookupBetalingsfri() As lookupBetalingsfriDataTable

    Public Class lookupBetalingsfriDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("lookupBetalingsfri")
            Me.Columns.Add("BetalingsFriID", GetType(Short))
            Me.Columns.Add("BetalingsfriTekst", GetType(String))
        End Sub
    End Class
End Class

Namespace dslookupBetalingsfriTableAdapters

    Public Class lookupBetalingsfriTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT BetalingsFriID, BetalingsfriTekst FROM lookupBetalingsfri ORDER BY BetalingsFriID", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupBetalingsfri.lookupBetalingsfriDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class
End Namespace
