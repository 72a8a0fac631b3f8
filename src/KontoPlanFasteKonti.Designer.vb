'''<summary>
'''For the fixed-account setup of a year: the fixed roles, the year's accounts to choose from,
'''and the year's rows of KontoPlanFastKontoOpsatning (KontoPlanEdit's FastKonto table).
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class KontoPlanFasteKonti
    Inherits Global.System.Data.DataSet
    
    Private tableFasteKonti As FasteKontiDataTable
    
    Private tableKontoPlan As KontoPlanDataTable
    
    Private tableFasteKontiSetup As KontoPlanEdit.FastKontoDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "KontoPlanFasteKonti"
        Me.tableFasteKonti = New FasteKontiDataTable()
        MyBase.Tables.Add(Me.tableFasteKonti)
        Me.tableKontoPlan = New KontoPlanDataTable()
        MyBase.Tables.Add(Me.tableKontoPlan)
        Me.tableFasteKontiSetup = New KontoPlanEdit.FastKontoDataTable()
        Me.tableFasteKontiSetup.TableName = "FasteKontiSetup"
        MyBase.Tables.Add(Me.tableFasteKontiSetup)
    End Sub
    
    Public ReadOnly Property FasteKonti() As FasteKontiDataTable
        Get
            Return Me.tableFasteKonti
        End Get
    End Property
    
    Public ReadOnly Property KontoPlan() As KontoPlanDataTable
        Get
            Return Me.tableKontoPlan
        End Get
    End Property
    
    Public ReadOnly Property FasteKontiSetup() As KontoPlanEdit.FastKontoDataTable
        Get
            Return Me.tableFasteKontiSetup
        End Get
    End Property
    
    Public Class FasteKontiDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("FasteKonti")
            Me.Columns.Add("FastKontoID", GetType(Integer))
            Me.Columns.Add("FastKontoNavn", GetType(String))
        End Sub
    End Class
    
    Public Class KontoPlanDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("KontoPlan")
            Me.Columns.Add("KontoIdent", GetType(Integer))
            Me.Columns.Add("KontoNavn", GetType(String))
        End Sub
    End Class
End Class

Namespace KontoPlanFasteKontiTableAdapters
    
    '''<summary>
    '''The fixed roles (1 debtors … 6 year result).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class FasteKontiTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Public Property ClearBeforeFill() As Boolean = true
        
        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT FastKontoID, FastKontoNavn FROM KontoPlanFastKonto ORDER BY FastKontoID", Me.Connection)
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanFasteKonti.FasteKontiDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''The accounts (not the headings) of a year that a fixed role can be given.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KontoPlanTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Public Property ClearBeforeFill() As Boolean = true
        
        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, KontoNavn FROM KontoPlan WHERE (ArsRegnskab = @ArsRegnskab) AND (DriftFinans <> 0) ORDER BY KontoNummer", Me.Connection)
                    Me._adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4, "ArsRegnskab")
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanFasteKonti.KontoPlanDataTable, ByVal ArsRegnskab As Integer) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = ArsRegnskab
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''The year's fixed-account rows, read and saved as KontoPlanEdit's FastKonto adapter does.
    '''</summary>
    Partial Public Class FasteKontiSetupTableAdapter
        Inherits KontoPlanEditTableAdapters.FastKontoTableAdapter
    End Class
End Namespace
