'''<summary>
'''One agreement (Aftaler row) to create, edit or stop, and viewAftaler to read the member and
'''service of an agreement that is restarted. The Aftaler adapter is in dsAftaleEditTableAdapters.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsAftaleEdit
    Inherits Global.System.Data.DataSet
    
    Private tableAftaler As AftalerDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsAftaleEdit"
        Me.tableAftaler = New AftalerDataTable()
        MyBase.Tables.Add(Me.tableAftaler)
    End Sub
    
    Public ReadOnly Property Aftaler() As AftalerDataTable
        Get
            Return Me.tableAftaler
        End Get
    End Property
    
    Public Class AftalerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AftalerRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Aftaler"
            Dim columnAftaleident As Global.System.Data.DataColumn = Me.Columns.Add("Aftaleident", GetType(Integer))
            Me.Columns.Add("MedlemIdent", GetType(Integer)).AllowDBNull = false
            Me.Columns.Add("YdelseIdent", GetType(Integer)).AllowDBNull = false
            Me.Columns.Add("StartDato", GetType(Date))
            Me.Columns.Add("SlutDato", GetType(Date))
            ' A new agreement has no one-off amount or VAT (0) until one is typed: billing reads them as numbers.
            Me.Columns.Add("EngangsBetaling", GetType(Decimal)).DefaultValue = 0D
            Me.Columns.Add("EngangsMoms", GetType(Decimal)).DefaultValue = 0D
            Me.Columns.Add("Bemærkning", GetType(String)).MaxLength = 255
            Me.Columns.Add("OpkrævetTilDato", GetType(Date))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnAftaleident}, true))
            columnAftaleident.AutoIncrement = true
            columnAftaleident.AutoIncrementSeed = -1
            columnAftaleident.AutoIncrementStep = -1
            columnAftaleident.AllowDBNull = false
            columnAftaleident.ReadOnly = true
        End Sub
        
        Public Function NewAftalerRow() As AftalerRow
            Return CType(Me.NewRow,AftalerRow)
        End Function
        
        Public Sub AddAftalerRow(ByVal row As AftalerRow)
            Me.Rows.Add(row)
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AftalerDataTable()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AftalerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AftalerRow)
        End Function
    End Class
    
    Public Class AftalerRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public Property MedlemIdent() As Integer
            Get
                Return CType(Me("MedlemIdent"),Integer)
            End Get
            Set
                Me("MedlemIdent") = value
            End Set
        End Property
        
        Public Property YdelseIdent() As Integer
            Get
                Return CType(Me("YdelseIdent"),Integer)
            End Get
            Set
                Me("YdelseIdent") = value
            End Set
        End Property
        
        Public Property StartDato() As Date
            Get
                Return CType(Me("StartDato"),Date)
            End Get
            Set
                Me("StartDato") = value
            End Set
        End Property
        
        Public Property OpkrævetTilDato() As Date
            Get
                Return CType(Me("OpkrævetTilDato"),Date)
            End Get
            Set
                Me("OpkrævetTilDato") = value
            End Set
        End Property
        
        Public Property EngangsBetaling() As Decimal
            Get
                Return CType(Me("EngangsBetaling"),Decimal)
            End Get
            Set
                Me("EngangsBetaling") = value
            End Set
        End Property
        
        Public Property EngangsMoms() As Decimal
            Get
                Return CType(Me("EngangsMoms"),Decimal)
            End Get
            Set
                Me("EngangsMoms") = value
            End Set
        End Property
    End Class
    
    Public Class viewAftalerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewAftalerRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "viewAftaler"
            Me.Columns.Add("Aftaleident", GetType(Integer))
            Me.Columns.Add("MedlemIdent", GetType(Integer))
            Me.Columns.Add("YdelseIdent", GetType(Integer))
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewAftalerDataTable()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewAftalerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewAftalerRow)
        End Function
    End Class
    
    Public Class viewAftalerRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public ReadOnly Property MedlemIdent() As Integer
            Get
                Return CType(Me("MedlemIdent"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property YdelseIdent() As Integer
            Get
                Return CType(Me("YdelseIdent"),Integer)
            End Get
        End Property
    End Class
End Class

Namespace dsAftaleEditTableAdapters
    
    '''<summary>
    '''The member and service of one agreement, read through viewAftaler.
    '''</summary>
    Partial Public Class viewAftalerTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Aftaleident, MedlemIdent, YdelseIdent FROM viewAftaler WHERE (Aftaleident = @AftaleIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AftaleIdent", Global.System.Data.SqlDbType.Int, 4, "Aftaleident")
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As dsAftaleEdit.viewAftalerDataTable, ByVal AftaleIdent As Integer) As Integer
            Return Me.FillBy(dataTable, AftaleIdent)
        End Function
    End Class
    
    '''<summary>
    '''Holds the dataset's Aftaler adapter, as the forms' designers set it.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property AftalerTableAdapter() As AftalerTableAdapter
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
