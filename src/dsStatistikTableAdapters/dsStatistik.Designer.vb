Option Strict Off
Option Explicit On

Namespace dsStatistikTableAdapters

    '''<summary>The age groups' list on the Medlem window; its Fill comes with the statistics issue's view.</summary>
    Public Class viewStatistikAldersGrupperTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase
    End Class

    '''<summary>The fiscal year's accounts, as number and name, for "invoiced on account" in the grant count.</summary>
    Public Class TilskudKrevetKontoTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsStatistik.TilskudKrevetKontoDataTable, ByVal RegnskabID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT KontoIdent, CONVERT(nvarchar(10), KontoNummer) + ' ' + KontoNavn AS Konto FROM KontoPlan " &
                "WHERE (ArsRegnskab = @RegnskabID) ORDER BY KontoNummer", "@RegnskabID", RegnskabID)
        End Function
    End Class
End Namespace
