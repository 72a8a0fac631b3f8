'''<summary>The price periods (1 Pr. gang, 2 Uge, 3 Måned, 4 Kvartal, 5 Halvår, 6 År).</summary>
Partial Public Class dslookupPrisPeriode
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dslookupPrisPeriode")
        Me.lookupPrisPeriode = New lookupPrisPeriodeDataTable()
        MyBase.Tables.Add(Me.lookupPrisPeriode)
    End Sub

    Public ReadOnly Property lookupPrisPeriode() As lookupPrisPeriodeDataTable

    Public Class lookupPrisPeriodeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("lookupPrisPeriode")
            Me.Columns.Add("PrisPeriode", GetType(Short))
            Me.Columns.Add("PrisPeriodeTekst", GetType(String))
        End Sub
    End Class
End Class

Namespace dslookupPrisPeriodeTableAdapters

    Public Class lookupPrisPeriodeTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PrisPeriode, PrisPeriodeTekst FROM lookupPrisPeriode ORDER BY PrisPeriode", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupPrisPeriode.lookupPrisPeriodeDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class
End Namespace
