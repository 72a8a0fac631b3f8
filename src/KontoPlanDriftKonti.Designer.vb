'''<summary>The operating accounts (DriftFinans 1) of a fiscal year, for the catalogue item's account.</summary>
Partial Public Class KontoPlanDriftKonti
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("KontoPlanDriftKonti")
        Me.KontoPlanDrift = New KontoPlanDriftDataTable()
        MyBase.Tables.Add(Me.KontoPlanDrift)
    End Sub

    Public ReadOnly Property KontoPlanDrift() As KontoPlanDriftDataTable

    Public Class KontoPlanDriftDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("KontoPlanDrift")
            Me.Columns.Add("KontoIdent", GetType(Integer))
            Me.Columns.Add("KontoNummer", GetType(Integer))
            Me.Columns.Add("KontoNavn", GetType(String))
        End Sub
    End Class
End Class

Namespace KontoPlanDriftKontiTableAdapters

    Public Class KontoPlanDriftTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, KontoNummer, KontoNavn FROM KontoPlan WHERE (ArsRegnskab = @RegnskabID) AND (DriftFinans = 1) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@RegnskabID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanDriftKonti.KontoPlanDriftDataTable, ByVal RegnskabID As Integer) As Integer
            Return Me.FillBy(dataTable, RegnskabID)
        End Function
    End Class
End Namespace
