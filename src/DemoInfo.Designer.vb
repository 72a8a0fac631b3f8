Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DemoInfo
    Inherits Global.System.Data.DataSet

    Private tableDemoInfo As DemoInfoDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DemoInfo() As DemoInfoDataTable
        Get
            Return Me.tableDemoInfo
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DemoInfo = CType(MyBase.Clone,DemoInfo)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDemoInfo = CType(MyBase.Tables("DemoInfo"),DemoInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDemoInfo) Is Nothing) Then
                Me.tableDemoInfo.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DemoInfo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DemoInfo.xsd"
        Me.EnforceConstraints = true
        Me.tableDemoInfo = New DemoInfoDataTable()
        MyBase.Tables.Add(Me.tableDemoInfo)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DemoInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As DemoInfoRowChangeEvent)

    Public Class DemoInfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DemoInfoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DemoInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DemoInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class DemoInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DemoInfoRow)
        Private columnDemoInfoID As Global.System.Data.DataColumn
        Private columndemoForening As Global.System.Data.DataColumn
        Private columndemoNavn As Global.System.Data.DataColumn
        Private columndemoMail As Global.System.Data.DataColumn
        Private columndemoDato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DemoInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property DemoInfoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemoInfoID
            End Get
        End Property

        Public ReadOnly Property demoForeningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndemoForening
            End Get
        End Property

        Public ReadOnly Property demoNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndemoNavn
            End Get
        End Property

        Public ReadOnly Property demoMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndemoMail
            End Get
        End Property

        Public ReadOnly Property demoDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndemoDato
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DemoInfoRow
            Get
                Return CType(Me.Rows(index),DemoInfoRow)
            End Get
        End Property

        Public Event DemoInfoRowChanging As DemoInfoRowChangeEventHandler

        Public Event DemoInfoRowChanged As DemoInfoRowChangeEventHandler

        Public Event DemoInfoRowDeleting As DemoInfoRowChangeEventHandler

        Public Event DemoInfoRowDeleted As DemoInfoRowChangeEventHandler

        Public Overloads Sub AddDemoInfoRow(ByVal row As DemoInfoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDemoInfoRow(ByVal demoForening As String, ByVal demoNavn As String, ByVal demoMail As String, ByVal demoDato As Date) As DemoInfoRow
            Dim rowDemoInfoRow As DemoInfoRow = CType(Me.NewRow,DemoInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, demoForening, demoNavn, demoMail, demoDato}
            rowDemoInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDemoInfoRow)
            Return rowDemoInfoRow
        End Function

        Public Function FindByDemoInfoID(ByVal DemoInfoID As Integer) As DemoInfoRow
            Return CType(Me.Rows.Find(New Object() {DemoInfoID}),DemoInfoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DemoInfoDataTable = CType(MyBase.Clone,DemoInfoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DemoInfoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDemoInfoID = MyBase.Columns("DemoInfoID")
            Me.columndemoForening = MyBase.Columns("demoForening")
            Me.columndemoNavn = MyBase.Columns("demoNavn")
            Me.columndemoMail = MyBase.Columns("demoMail")
            Me.columndemoDato = MyBase.Columns("demoDato")
        End Sub

        Private Sub InitClass()
            Me.columnDemoInfoID = New Global.System.Data.DataColumn("DemoInfoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemoInfoID)
            Me.columndemoForening = New Global.System.Data.DataColumn("demoForening", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndemoForening)
            Me.columndemoNavn = New Global.System.Data.DataColumn("demoNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndemoNavn)
            Me.columndemoMail = New Global.System.Data.DataColumn("demoMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndemoMail)
            Me.columndemoDato = New Global.System.Data.DataColumn("demoDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndemoDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDemoInfoID}, true))
            Me.columnDemoInfoID.AutoIncrement = true
            Me.columnDemoInfoID.AutoIncrementSeed = -1
            Me.columnDemoInfoID.AutoIncrementStep = -1
            Me.columnDemoInfoID.AllowDBNull = false
            Me.columnDemoInfoID.ReadOnly = true
            Me.columnDemoInfoID.Unique = true
            Me.columndemoForening.MaxLength = 100
            Me.columndemoNavn.MaxLength = 100
            Me.columndemoMail.MaxLength = 100
        End Sub

        Public Function NewDemoInfoRow() As DemoInfoRow
            Return CType(Me.NewRow,DemoInfoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DemoInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DemoInfoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DemoInfoRowChanged(Me, New DemoInfoRowChangeEvent(CType(e.Row,DemoInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DemoInfoRowChanging(Me, New DemoInfoRowChangeEvent(CType(e.Row,DemoInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DemoInfoRowDeleted(Me, New DemoInfoRowChangeEvent(CType(e.Row,DemoInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DemoInfoRowDeleting(Me, New DemoInfoRowChangeEvent(CType(e.Row,DemoInfoRow), e.Action))
        End Sub

        Public Sub RemoveDemoInfoRow(ByVal row As DemoInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DemoInfoRow
        Inherits Global.System.Data.DataRow

        Private tableDemoInfo As DemoInfoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDemoInfo = CType(Me.Table,DemoInfoDataTable)
        End Sub

        Public Property DemoInfoID() As Integer
            Get
                Return CType(Me(Me.tableDemoInfo.DemoInfoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDemoInfo.DemoInfoIDColumn) = value
            End Set
        End Property

        Public Property demoForening() As String
            Get
                Try
                    Return CType(Me(Me.tableDemoInfo.demoForeningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'demoForening' in table 'DemoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemoInfo.demoForeningColumn) = value
            End Set
        End Property

        Public Property demoNavn() As String
            Get
                Try
                    Return CType(Me(Me.tableDemoInfo.demoNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'demoNavn' in table 'DemoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemoInfo.demoNavnColumn) = value
            End Set
        End Property

        Public Property demoMail() As String
            Get
                Try
                    Return CType(Me(Me.tableDemoInfo.demoMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'demoMail' in table 'DemoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemoInfo.demoMailColumn) = value
            End Set
        End Property

        Public Property demoDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableDemoInfo.demoDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'demoDato' in table 'DemoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemoInfo.demoDatoColumn) = value
            End Set
        End Property

        Public Function IsdemoForeningNull() As Boolean
            Return Me.IsNull(Me.tableDemoInfo.demoForeningColumn)
        End Function

        Public Sub SetdemoForeningNull()
            Me(Me.tableDemoInfo.demoForeningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdemoNavnNull() As Boolean
            Return Me.IsNull(Me.tableDemoInfo.demoNavnColumn)
        End Function

        Public Sub SetdemoNavnNull()
            Me(Me.tableDemoInfo.demoNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdemoMailNull() As Boolean
            Return Me.IsNull(Me.tableDemoInfo.demoMailColumn)
        End Function

        Public Sub SetdemoMailNull()
            Me(Me.tableDemoInfo.demoMailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdemoDatoNull() As Boolean
            Return Me.IsNull(Me.tableDemoInfo.demoDatoColumn)
        End Function

        Public Sub SetdemoDatoNull()
            Me(Me.tableDemoInfo.demoDatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class

Namespace DemoInfoTableAdapters

    Partial Public Class DemoInfoTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New DemoInfo.DemoInfoDataTable()
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT DemoInfoID, demoForening, demoNavn, demoMail, demoDato FROM DemoInfo", Me.Connection)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [DemoInfo] ([demoForening], [demoNavn], [demoMail], [demoDato]) VALUES (@demoForening, @demoNavn, @demoMail, @demoDato);" & vbCrLf & "SELECT DemoInfoID, demoForening, demoNavn, demoMail, demoDato FROM DemoInfo WHERE (DemoInfoID = SCOPE_IDENTITY())", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As DemoInfo.DemoInfoDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As DemoInfo.DemoInfoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
