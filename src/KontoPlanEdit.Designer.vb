'''<summary>
'''Rows of KontoPlanFastKontoOpsatning: which account (KontoIdent, 0 for none) fills each fixed
'''role (FastKonto) in a fiscal year.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class KontoPlanEdit
    Inherits Global.System.Data.DataSet
    
    Private tableFastKonto As FastKontoDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "KontoPlanEdit"
        Me.tableFastKonto = New FastKontoDataTable()
        MyBase.Tables.Add(Me.tableFastKonto)
    End Sub
    
    Public ReadOnly Property FastKonto() As FastKontoDataTable
        Get
            Return Me.tableFastKonto
        End Get
    End Property
    
    Public Class FastKontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FastKontoRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FastKonto"
            Me.Columns.Add("ArsRegnskab", GetType(Integer))
            Me.Columns.Add("FastKonto", GetType(Integer))
            Me.Columns.Add("KontoIdent", GetType(Integer))
        End Sub
        
        Public Function NewFastKontoRow() As FastKontoRow
            Return CType(Me.NewRow,FastKontoRow)
        End Function
        
        Public Sub AddFastKontoRow(ByVal row As FastKontoRow)
            Me.Rows.Add(row)
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FastKontoDataTable()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FastKontoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FastKontoRow)
        End Function
    End Class
    
    Public Class FastKontoRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public Property ArsRegnskab() As Integer
            Get
                Return CType(Me("ArsRegnskab"),Integer)
            End Get
            Set
                Me("ArsRegnskab") = value
            End Set
        End Property
        
        Public Property FastKonto() As Integer
            Get
                Return CType(Me("FastKonto"),Integer)
            End Get
            Set
                Me("FastKonto") = value
            End Set
        End Property
        
        Public Property KontoIdent() As Integer
            Get
                Return CType(Me("KontoIdent"),Integer)
            End Get
            Set
                Me("KontoIdent") = value
            End Set
        End Property
    End Class
End Class

Namespace KontoPlanEditTableAdapters
    
    '''<summary>
    '''Reads a year's fixed-account rows and writes new rows and changed accounts back; a row is
    '''known by its year and role.
    '''</summary>
    Partial Public Class FastKontoTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ArsRegnskab, FastKonto, KontoIdent FROM KontoPlanFastKontoOpsatning WHERE (ArsRegnskab = @ArsRegnskab) ORDER BY FastKonto", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4, "ArsRegnskab")
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [KontoPlanFastKontoOpsatning] ([ArsRegnskab], [FastKonto], [KontoIdent]) VALUES (@ArsRegnskab, @FastKonto, @KontoIdent)", Me.Connection)
            adapter.InsertCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, "ArsRegnskab")
            adapter.InsertCommand.Parameters.Add("@FastKonto", Global.System.Data.SqlDbType.Int, 0, "FastKonto")
            adapter.InsertCommand.Parameters.Add("@KontoIdent", Global.System.Data.SqlDbType.Int, 0, "KontoIdent")
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [KontoPlanFastKontoOpsatning] SET [KontoIdent] = @KontoIdent WHERE ([ArsRegnskab] = @Original_ArsRegnskab) AND ([FastKonto] = @Original_FastKonto)", Me.Connection)
            adapter.UpdateCommand.Parameters.Add("@KontoIdent", Global.System.Data.SqlDbType.Int, 0, "KontoIdent")
            adapter.UpdateCommand.Parameters.Add("@Original_ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, "ArsRegnskab").SourceVersion = Global.System.Data.DataRowVersion.Original
            adapter.UpdateCommand.Parameters.Add("@Original_FastKonto", Global.System.Data.SqlDbType.Int, 0, "FastKonto").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanEdit.FastKontoDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As KontoPlanEdit.FastKontoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
