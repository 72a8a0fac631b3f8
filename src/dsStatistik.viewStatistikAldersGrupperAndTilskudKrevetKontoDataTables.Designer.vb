Option Strict Off
Option Explicit On

'''<summary>The two dsStatistik tables the Medlem window binds: the age groups' texts and the accounts for the grant count.</summary>
Partial Public Class dsStatistik
    Inherits Global.System.Data.DataSet

    Public Class viewStatistikAldersGrupperDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("viewStatistikAldersGrupper", "Tekst", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    Public Class TilskudKrevetKontoDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("TilskudKrevetKonto", "KontoIdent", GetType(Integer), "Konto", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class
End Class
