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
        Inherits dsKatalogTableAdapters.AdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanDriftKonti.KontoPlanDriftDataTable, ByVal RegnskabID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT KontoIdent, KontoNummer, KontoNavn FROM KontoPlan WHERE (ArsRegnskab = @RegnskabID) AND (DriftFinans = 1) ORDER BY KontoNummer",
                "@RegnskabID", RegnskabID)
        End Function
    End Class
End Namespace
