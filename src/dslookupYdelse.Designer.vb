'''<summary>
'''The subscriptions (Katalog, Abonnement = 1) of one department, by name, for the agreement forms'
'''service list.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dslookupYdelse
    Inherits Global.System.Data.DataSet
    
    Private tableKatalog As KatalogDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dslookupYdelse"
        Me.tableKatalog = New KatalogDataTable()
        MyBase.Tables.Add(Me.tableKatalog)
    End Sub
    
    Public ReadOnly Property Katalog() As KatalogDataTable
        Get
            Return Me.tableKatalog
        End Get
    End Property
    
    Public Class KatalogDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("Katalog")
            Me.Columns.Add("YdelseIdent", GetType(Integer))
            Me.Columns.Add("YdelseNavn", GetType(String))
        End Sub
    End Class
End Class

Namespace dslookupYdelseTableAdapters
    
    Partial Public Class KatalogTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT YdelseIdent, YdelseNavn FROM Katalog WHERE (AfdelingID = @AfdelingID) AND (Abonnement = 1) ORDER BY YdelseNavn", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4, "AfdelingID")
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupYdelse.KatalogDataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function
    End Class
End Namespace
