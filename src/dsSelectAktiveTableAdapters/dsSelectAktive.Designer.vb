Option Strict Off
Option Explicit On

Namespace dsSelectAktiveTableAdapters

    '''<summary>Every department, to choose the current one from (the Afdeling window).</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class AfdelingTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT AfdelingID, AfdelingNavn, AktivtRegnskabID FROM Afdeling ORDER BY AfdelingNavn", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsSelectAktive.AfdelingDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>Every fiscal year, shown under its department through FK_ArsRegnskab_Afdeling.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ArsRegnskabTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ArsRegnskabIdent, AfdelingID, ArsRegnskabNavn, FraDato, Tildato, Afsluttet FROM ArsRegnskab ORDER BY FraDato", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsSelectAktive.ArsRegnskabDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class
End Namespace
