Option Strict Off
Option Explicit On

Namespace dsStatistikTableAdapters

    '''<summary>The age groups' list on the Medlem window; its Fill reads the statistics' view.</summary>
    Public Class viewStatistikAldersGrupperTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase
    End Class

    '''<summary>The fiscal year's accounts, as number and name, for "invoiced on account" in the grant count.</summary>
    Public Class TilskudKrevetKontoTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, CONVERT(nvarchar(10), KontoNummer) + ' ' + KontoNavn AS Konto FROM KontoPlan " &
                "WHERE (ArsRegnskab = @RegnskabID) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@RegnskabID", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsStatistik.TilskudKrevetKontoDataTable, ByVal RegnskabID As Integer) As Integer
            Return Me.FillBy(dataTable, RegnskabID)
        End Function
    End Class
End Namespace
