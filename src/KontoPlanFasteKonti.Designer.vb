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
    Partial Public Class FasteKontiTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT FastKontoID, FastKontoNavn FROM KontoPlanFastKonto ORDER BY FastKontoID", Me.Connection)
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanFasteKonti.FasteKontiDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''The accounts (not the headings) of a year that a fixed role can be given.
    '''</summary>
    Partial Public Class KontoPlanTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, KontoNavn FROM KontoPlan WHERE (ArsRegnskab = @ArsRegnskab) AND (DriftFinans <> 0) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4, "ArsRegnskab")
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanFasteKonti.KontoPlanDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class
    
    '''<summary>
    '''The year's fixed-account rows, read and saved as KontoPlanEdit's FastKonto adapter does.
    '''</summary>
    Partial Public Class FasteKontiSetupTableAdapter
        Inherits KontoPlanEditTableAdapters.FastKontoTableAdapter
    End Class
End Namespace
