Option Strict Off
Option Explicit On

'''<summary>
'''Lists for combo boxes: a department's accounts of one fiscal year, and a department's fiscal years.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsComboBox
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsComboBox"
        MyBase.Tables.Add(New Global.IxdeRix.SimpleDataTable("Konti_Afdeling", "KontoIdent", GetType(Integer), "Konto", GetType(String)))
        MyBase.Tables.Add(New Global.IxdeRix.SimpleDataTable("ArsRegnskab_Afdeling", "ArsRegnskabIdent", GetType(Integer), "ArsRegnskabNavn", GetType(String)))
    End Sub

    Public ReadOnly Property Konti_Afdeling() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("Konti_Afdeling")
        End Get
    End Property

    Public ReadOnly Property ArsRegnskab_Afdeling() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("ArsRegnskab_Afdeling")
        End Get
    End Property
End Class

Namespace dsComboBoxTableAdapters

    '''<summary>The accounts (not the headings) of the department's fiscal year, as "number name".</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class Konti_AfdelingTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlan.KontoIdent, CONVERT(nvarchar(10), KontoPlan.KontoNummer) + ' ' + KontoPlan.KontoNavn AS Konto" & vbCrLf & _
                "FROM KontoPlan INNER JOIN ArsRegnskab ON KontoPlan.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent" & vbCrLf & _
                "WHERE (ArsRegnskab.AfdelingID = @AfdelingID) AND (KontoPlan.ArsRegnskab = @RegnskabID) AND (KontoPlan.DriftFinans <> 0)" & vbCrLf & _
                "ORDER BY KontoPlan.KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@RegnskabID", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal AfdelingID As Integer, ByVal RegnskabID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID, RegnskabID)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ArsRegnskab_AfdelingTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ArsRegnskabIdent, ArsRegnskabNavn FROM ArsRegnskab WHERE (AfdelingID = @AfdelingID) ORDER BY FraDato", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function
    End Class
End Namespace
