Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dslookupOpkrevningsmetode
    Inherits Global.System.Data.DataSet

    Private tableSystemOpkrevningsMetode As SystemOpkrevningsMetodeDataTable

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
    Public ReadOnly Property SystemOpkrevningsMetode() As SystemOpkrevningsMetodeDataTable
        Get
            Return Me.tableSystemOpkrevningsMetode
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dslookupOpkrevningsmetode = CType(MyBase.Clone,dslookupOpkrevningsmetode)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSystemOpkrevningsMetode = CType(MyBase.Tables("SystemOpkrevningsMetode"),SystemOpkrevningsMetodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemOpkrevningsMetode) Is Nothing) Then
                Me.tableSystemOpkrevningsMetode.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dslookupOpkrevningsmetode"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dslookupOpkrevningsmetode.xsd"
        Me.EnforceConstraints = true
        Me.tableSystemOpkrevningsMetode = New SystemOpkrevningsMetodeDataTable()
        MyBase.Tables.Add(Me.tableSystemOpkrevningsMetode)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Serializable()>  _
    Partial Public Class SystemOpkrevningsMetodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of SystemOpkrevningsMetodeRow)
        Private columnOpkrevningsmetode As Global.System.Data.DataColumn
        Private columnOpkrevningsMetodeText As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SystemOpkrevningsMetode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub InitVars()
            Me.columnOpkrevningsmetode = MyBase.Columns("Opkrevningsmetode")
            Me.columnOpkrevningsMetodeText = MyBase.Columns("OpkrevningsMetodeText")
        End Sub

        Private Sub InitClass()
            Me.columnOpkrevningsmetode = New Global.System.Data.DataColumn("Opkrevningsmetode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevningsmetode)
            Me.columnOpkrevningsMetodeText = New Global.System.Data.DataColumn("OpkrevningsMetodeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevningsMetodeText)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOpkrevningsmetode}, true))
            Me.columnOpkrevningsmetode.AllowDBNull = false
            Me.columnOpkrevningsmetode.Unique = true
            Me.columnOpkrevningsMetodeText.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SystemOpkrevningsMetodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SystemOpkrevningsMetodeRow)
        End Function

    End Class

    Partial Public Class SystemOpkrevningsMetodeRow
        Inherits Global.System.Data.DataRow

        Private tableSystemOpkrevningsMetode As SystemOpkrevningsMetodeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemOpkrevningsMetode = CType(Me.Table,SystemOpkrevningsMetodeDataTable)
        End Sub

    End Class
End Class

Namespace dslookupOpkrevningsmetodeTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class SystemOpkrevningsMetodeTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SystemOpkrevningsMetode"
            tableMapping.ColumnMappings.Add("Opkrevningsmetode", "Opkrevningsmetode")
            tableMapping.ColumnMappings.Add("OpkrevningsMetodeText", "OpkrevningsMetodeText")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Opkrevningsmetode, OpkrevningsMetodeText FROM SystemOpkrevningsMetode ORDER BY Opkrevningsmetode"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupOpkrevningsmetode.SystemOpkrevningsMetodeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
