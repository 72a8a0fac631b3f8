Option Strict Off
Option Explicit On

'''<summary>
'''The rest of dsArsRegnskabEdit: one fiscal year for Regnskab_Opret and Regnskab_Edit, the years and
'''fixed-account roles a new year is made from, and a year's budget and opening balances (Setup).
'''</summary>
Partial Public Class dsArsRegnskabEdit

    Partial Public Class ArsRegnskabDataTable

        Public Sub AddArsRegnskabRow(ByVal row As ArsRegnskabRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewArsRegnskabRow() As ArsRegnskabRow
            Return CType(Me.NewRow, ArsRegnskabRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArsRegnskabDataTable = CType(MyBase.Clone, ArsRegnskabDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArsRegnskabDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArsRegnskabIdent = MyBase.Columns("ArsRegnskabIdent")
            Me.columnAfdelingID = MyBase.Columns("AfdelingID")
            Me.columnArsRegnskabNavn = MyBase.Columns("ArsRegnskabNavn")
            Me.columnFraDato = MyBase.Columns("FraDato")
            Me.columnTildato = MyBase.Columns("Tildato")
            Me.columnParent = MyBase.Columns("Parent")
            Me.columnAfsluttet = MyBase.Columns("Afsluttet")
            Me.columnMomsPct = MyBase.Columns("MomsPct")
        End Sub

        Private Sub InitClass()
            Me.columnArsRegnskabIdent = MyBase.Columns.Add("ArsRegnskabIdent", GetType(Integer))
            Me.columnAfdelingID = MyBase.Columns.Add("AfdelingID", GetType(Integer))
            Me.columnArsRegnskabNavn = MyBase.Columns.Add("ArsRegnskabNavn", GetType(String))
            Me.columnFraDato = MyBase.Columns.Add("FraDato", GetType(Date))
            Me.columnTildato = MyBase.Columns.Add("Tildato", GetType(Date))
            Me.columnParent = MyBase.Columns.Add("Parent", GetType(Integer))
            Me.columnAfsluttet = MyBase.Columns.Add("Afsluttet", GetType(Boolean))
            Me.columnMomsPct = MyBase.Columns.Add("MomsPct", GetType(Decimal))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.columnArsRegnskabIdent}
            Me.columnArsRegnskabIdent.AutoIncrement = true
            Me.columnArsRegnskabIdent.AutoIncrementSeed = -1
            Me.columnArsRegnskabIdent.AutoIncrementStep = -1
            Me.columnArsRegnskabIdent.ReadOnly = true
            Me.columnAfdelingID.AllowDBNull = false
            Me.columnArsRegnskabNavn.MaxLength = 50
            Me.columnAfsluttet.AllowDBNull = false
            Me.columnAfsluttet.DefaultValue = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArsRegnskabRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArsRegnskabRow)
        End Function
    End Class

    Public Delegate Sub ArsRegnskabRowChangeEventHandler(ByVal sender As Object, ByVal e As ArsRegnskabRowChangeEvent)

    Public Class ArsRegnskabRowChangeEvent
        Inherits Global.System.EventArgs

        Public Sub New(ByVal row As ArsRegnskabRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As ArsRegnskabRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    Public Class ArsRegnskabRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ArsRegnskabIdent() As Integer
            Get
                Return CType(Me("ArsRegnskabIdent"), Integer)
            End Get
            Set
                Me("ArsRegnskabIdent") = value
            End Set
        End Property

        Public Property AfdelingID() As Integer
            Get
                Return CType(Me("AfdelingID"), Integer)
            End Get
            Set
                Me("AfdelingID") = value
            End Set
        End Property

        Public Property ArsRegnskabNavn() As String
            Get
                Return CType(Me("ArsRegnskabNavn"), String)
            End Get
            Set
                Me("ArsRegnskabNavn") = value
            End Set
        End Property

        Public Property FraDato() As Date
            Get
                Return CType(Me("FraDato"), Date)
            End Get
            Set
                Me("FraDato") = value
            End Set
        End Property

        Public Property Tildato() As Date
            Get
                Return CType(Me("Tildato"), Date)
            End Get
            Set
                Me("Tildato") = value
            End Set
        End Property

        Public Property Parent() As Integer
            Get
                Return CType(Me("Parent"), Integer)
            End Get
            Set
                Me("Parent") = value
            End Set
        End Property

        Public Property Afsluttet() As Boolean
            Get
                Return CType(Me("Afsluttet"), Boolean)
            End Get
            Set
                Me("Afsluttet") = value
            End Set
        End Property

        Public Property MomsPct() As Decimal
            Get
                Return CType(Me("MomsPct"), Decimal)
            End Get
            Set
                Me("MomsPct") = value
            End Set
        End Property
    End Class

    Public Class SourceFasteKontiDataTable
        Inherits Global.System.Data.TypedTableBase(Of SourceFasteKontiRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "SourceFasteKonti"
            Me.Columns.Add("FastKontoID", GetType(Integer))
            Me.Columns.Add("FastKontoNavn", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SourceFasteKontiDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SourceFasteKontiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SourceFasteKontiRow)
        End Function
    End Class

    Public Class SourceFasteKontiRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property FastKontoID() As Integer
            Get
                Return CType(Me("FastKontoID"), Integer)
            End Get
            Set
                Me("FastKontoID") = value
            End Set
        End Property
    End Class

    Public Class TargetFasteKontiDataTable
        Inherits Global.System.Data.TypedTableBase(Of TargetFasteKontiRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "TargetFasteKonti"
            Me.Columns.Add("ArsRegnskab", GetType(Integer))
            Me.Columns.Add("FastKonto", GetType(Integer))
            Me.Columns.Add("KontoIdent", GetType(Integer))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TargetFasteKontiDataTable()
        End Function

        Public Function NewTargetFasteKontiRow() As TargetFasteKontiRow
            Return CType(Me.NewRow, TargetFasteKontiRow)
        End Function

        Public Sub AddTargetFasteKontiRow(ByVal row As TargetFasteKontiRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TargetFasteKontiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TargetFasteKontiRow)
        End Function
    End Class

    Public Class TargetFasteKontiRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ArsRegnskab() As Integer
            Get
                Return CType(Me("ArsRegnskab"), Integer)
            End Get
            Set
                Me("ArsRegnskab") = value
            End Set
        End Property

        Public Property FastKonto() As Integer
            Get
                Return CType(Me("FastKonto"), Integer)
            End Get
            Set
                Me("FastKonto") = value
            End Set
        End Property

        Public Property KontoIdent() As Integer
            Get
                Return CType(Me("KontoIdent"), Integer)
            End Get
            Set
                Me("KontoIdent") = value
            End Set
        End Property
    End Class

    Public Class SourceRegnskabDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("SourceRegnskab", "ArsRegnskabIdent", GetType(Integer), "ArsRegnskabNavn", GetType(String), "FraDato", GetType(Date), "Tildato", GetType(Date))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    Public Class BudgetDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Budget", "KontoPlanIdent", GetType(Integer), "KontoIdent", GetType(Integer), "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), _
                "BudgetKredit", GetType(Decimal), "SidsteResultat", GetType(Decimal))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    Public Class PrimoSaldiDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("PrimoSaldi", "KontoPlanIdent", GetType(Integer), "KontoIdent", GetType(Integer), "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), _
                "PrimoSaldo", GetType(Decimal))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class
End Class

Namespace dsArsRegnskabEditTableAdapters

    '''<summary>One fiscal year by its ident; Update inserts a new one (refreshed with its identity) or saves changes.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ArsRegnskabTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dsArsRegnskabEdit.ArsRegnskabDataTable()
            Dim sel As String = "SELECT ArsRegnskabIdent, AfdelingID, ArsRegnskabNavn, FraDato, Tildato, Parent, Afsluttet, MomsPct FROM ArsRegnskab WHERE (ArsRegnskabIdent = "
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter(sel & "@Ident)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Ident", Global.System.Data.SqlDbType.Int)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [ArsRegnskab] ([AfdelingID], [ArsRegnskabNavn], [FraDato], [Tildato], [Parent], [Afsluttet], [MomsPct]) " & _
                "VALUES (@AfdelingID, @ArsRegnskabNavn, @FraDato, @Tildato, @Parent, @Afsluttet, @MomsPct);" & vbCrLf & sel & "SCOPE_IDENTITY())", t)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [ArsRegnskab] SET [AfdelingID] = @AfdelingID, [ArsRegnskabNavn] = @ArsRegnskabNavn, [FraDato] = @FraDato, " & _
                "[Tildato] = @Tildato, [Parent] = @Parent, [Afsluttet] = @Afsluttet, [MomsPct] = @MomsPct WHERE ([ArsRegnskabIdent] = @Original_ArsRegnskabIdent);" & vbCrLf & _
                sel & "@Original_ArsRegnskabIdent)", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsArsRegnskabEdit.ArsRegnskabDataTable, ByVal Ident As Integer) As Integer
            Return Me.FillBy(dataTable, Ident)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsArsRegnskabEdit.ArsRegnskabDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        '''<summary>The number of the year's postings booked before Start or after Slut.</summary>
        Public Overridable Function qPosteringerUderforDatoer(ByVal Start As Date, ByVal ArsRegnskab As Integer, ByVal Slut As Date) As Integer
            Dim cmd As New Global.System.Data.SqlClient.SqlCommand("SELECT COUNT(*) FROM Posteringer WHERE (ArsRegnskab = @ArsRegnskab) AND ((BogførDato < @Start) OR (BogførDato > @Slut))", Me.Connection)
            cmd.Parameters.Add("@Start", Global.System.Data.SqlDbType.DateTime).Value = Start
            cmd.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int).Value = ArsRegnskab
            cmd.Parameters.Add("@Slut", Global.System.Data.SqlDbType.DateTime).Value = Slut
            Dim wasClosed As Boolean = (Me.Connection.State = Global.System.Data.ConnectionState.Closed)
            If wasClosed Then Me.Connection.Open()
            Try
                Return CInt(cmd.ExecuteScalar())
            Finally
                If wasClosed Then Me.Connection.Close()
            End Try
        End Function
    End Class

    '''<summary>The department's fiscal years, to copy a chart of accounts from.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SourceRegnskabTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ArsRegnskabIdent, ArsRegnskabNavn, FraDato, Tildato FROM ArsRegnskab WHERE (AfdelingID = @AfdelingID) ORDER BY FraDato", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsArsRegnskabEdit.SourceRegnskabDataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function
    End Class

    '''<summary>The fixed-account roles.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SourceFasteKontiTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT FastKontoID, FastKontoNavn FROM KontoPlanFastKonto ORDER BY FastKontoID", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsArsRegnskabEdit.SourceFasteKontiDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>Saves a year's fixed-account rows.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TargetFasteKontiTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ArsRegnskab, FastKonto, KontoIdent FROM KontoPlanFastKontoOpsatning", Me.Connection)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [KontoPlanFastKontoOpsatning] ([ArsRegnskab], [FastKonto], [KontoIdent]) VALUES (@ArsRegnskab, @FastKonto, @KontoIdent)", _
                New dsArsRegnskabEdit.TargetFasteKontiDataTable())
            Return adapter
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsArsRegnskabEdit.TargetFasteKontiDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    '''<summary>The year's operating accounts with their budget and the parent year's result.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class BudgetTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlan.KontoPlanIdent, KontoPlan.KontoIdent, KontoPlan.KontoNummer, KontoPlan.KontoNavn, KontoPlan.BudgetKredit," & vbCrLf & _
                "(SELECT ISNULL(SUM(Posteringer.Kredit - Posteringer.Debet), 0) FROM Posteringer INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.Parent" & vbCrLf & _
                "WHERE (ArsRegnskab.ArsRegnskabIdent = KontoPlan.ArsRegnskab) AND (Posteringer.Konto = KontoPlan.KontoIdent) AND (Posteringer.BogførDato IS NOT NULL)) AS SidsteResultat" & vbCrLf & _
                "FROM KontoPlan WHERE (KontoPlan.ArsRegnskab = @ArsRegnskab) AND (KontoPlan.DriftFinans = 1) ORDER BY KontoPlan.KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsArsRegnskabEdit.BudgetDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class

    '''<summary>The year's balance accounts with their opening balance.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PrimoSaldiTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlanIdent, KontoIdent, KontoNummer, KontoNavn, PrimoSaldo FROM KontoPlan " & _
                "WHERE (ArsRegnskab = @ArsRegnskab) AND (DriftFinans = 2) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsArsRegnskabEdit.PrimoSaldiDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property ArsRegnskabTableAdapter() As ArsRegnskabTableAdapter

        Public Property BudgetTableAdapter() As BudgetTableAdapter

        Public Property PrimoSaldiTableAdapter() As PrimoSaldiTableAdapter

        Public Property TargetFasteKontiTableAdapter() As TargetFasteKontiTableAdapter

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
