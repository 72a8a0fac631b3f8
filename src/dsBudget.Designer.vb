'''<summary>
'''Budget of a fiscal year's operating (Drift) accounts; SidsteResultat is filled in by the caller.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsBudget
    Inherits Global.System.Data.DataSet
    
    Private tableBudget As BudgetDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsBudget"
        Me.tableBudget = New BudgetDataTable()
        MyBase.Tables.Add(Me.tableBudget)
    End Sub
    
    Public ReadOnly Property Budget() As BudgetDataTable
        Get
            Return Me.tableBudget
        End Get
    End Property
    
    Public Class BudgetDataTable
        Inherits Global.System.Data.TypedTableBase(Of BudgetRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Budget"
            Me.Columns.Add("KontoPlanIdent", GetType(Integer))
            Me.Columns.Add("KontoIdent", GetType(Integer))
            Me.Columns.Add("DriftFinans", GetType(Short))
            Me.Columns.Add("KontoNummer", GetType(Integer))
            Me.Columns.Add("KontoNavn", GetType(String))
            Me.Columns.Add("BudgetKredit", GetType(Decimal))
            Me.Columns.Add("SidsteResultat", GetType(Decimal))
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BudgetDataTable()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BudgetRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BudgetRow)
        End Function
    End Class
    
    Public Class BudgetRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public Property KontoIdent() As Integer
            Get
                Return CType(Me("KontoIdent"),Integer)
            End Get
            Set
                Me("KontoIdent") = value
            End Set
        End Property
        
        Public Property SidsteResultat() As Decimal
            Get
                Return CType(Me("SidsteResultat"),Decimal)
            End Get
            Set
                Me("SidsteResultat") = value
            End Set
        End Property
    End Class
End Class

Namespace dsBudgetTableAdapters
    
    '''<summary>
    '''A year's Drift accounts with their BudgetKredit; Update saves BudgetKredit.
    '''</summary>
    Partial Public Class BudgetTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlanIdent, KontoIdent, DriftFinans, KontoNummer, KontoNavn, BudgetKredit FROM KontoPlan WHERE (ArsRegnskab = @Regnskab) AND (DriftFinans = 1) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Regnskab", Global.System.Data.SqlDbType.Int, 4, "ArsRegnskab")
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [KontoPlan] SET [BudgetKredit] = @BudgetKredit WHERE ([KontoPlanIdent] = @Original_KontoPlanIdent)", Me.Connection)
            adapter.UpdateCommand.Parameters.Add("@BudgetKredit", Global.System.Data.SqlDbType.Money, 0, "BudgetKredit")
            adapter.UpdateCommand.Parameters.Add("@Original_KontoPlanIdent", Global.System.Data.SqlDbType.Int, 0, "KontoPlanIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As dsBudget.BudgetDataTable, ByVal Regnskab As Integer) As Integer
            Return Me.FillBy(dataTable, Regnskab)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As dsBudget.BudgetDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
