Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsAcceptOpkrevning
    Inherits Global.System.Data.DataSet

    Private tableAntalFakturaTil_Mail As AntalFakturaTil_MailDataTable

    Private tableAntalFakturaTil_Papir As AntalFakturaTil_PapirDataTable

    Private tableAntalFakturaTil_Pbs As AntalFakturaTil_PbsDataTable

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
    Public ReadOnly Property AntalFakturaTil_Mail() As AntalFakturaTil_MailDataTable
        Get
            Return Me.tableAntalFakturaTil_Mail
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AntalFakturaTil_Papir() As AntalFakturaTil_PapirDataTable
        Get
            Return Me.tableAntalFakturaTil_Papir
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AntalFakturaTil_Pbs() As AntalFakturaTil_PbsDataTable
        Get
            Return Me.tableAntalFakturaTil_Pbs
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAcceptOpkrevning = CType(MyBase.Clone,dsAcceptOpkrevning)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAntalFakturaTil_Mail = CType(MyBase.Tables("AntalFakturaTil Mail"),AntalFakturaTil_MailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAntalFakturaTil_Mail) Is Nothing) Then
                Me.tableAntalFakturaTil_Mail.InitVars
            End If
        End If
        Me.tableAntalFakturaTil_Papir = CType(MyBase.Tables("AntalFakturaTil Papir"),AntalFakturaTil_PapirDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAntalFakturaTil_Papir) Is Nothing) Then
                Me.tableAntalFakturaTil_Papir.InitVars
            End If
        End If
        Me.tableAntalFakturaTil_Pbs = CType(MyBase.Tables("AntalFakturaTil Pbs"),AntalFakturaTil_PbsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAntalFakturaTil_Pbs) Is Nothing) Then
                Me.tableAntalFakturaTil_Pbs.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsAcceptOpkrevning"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAcceptOpkrevning.xsd"
        Me.EnforceConstraints = true
        Me.tableAntalFakturaTil_Mail = New AntalFakturaTil_MailDataTable()
        MyBase.Tables.Add(Me.tableAntalFakturaTil_Mail)
        Me.tableAntalFakturaTil_Papir = New AntalFakturaTil_PapirDataTable()
        MyBase.Tables.Add(Me.tableAntalFakturaTil_Papir)
        Me.tableAntalFakturaTil_Pbs = New AntalFakturaTil_PbsDataTable()
        MyBase.Tables.Add(Me.tableAntalFakturaTil_Pbs)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Serializable()>  _
    Partial Public Class AntalFakturaTil_MailDataTable
        Inherits Global.System.Data.TypedTableBase(Of AntalFakturaTil_MailRow)
        Private columnAntal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AntalFakturaTil Mail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub InitVars()
            Me.columnAntal = MyBase.Columns("Antal")
        End Sub

        Private Sub InitClass()
            Me.columnAntal = New Global.System.Data.DataColumn("Antal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AntalFakturaTil_MailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AntalFakturaTil_MailRow)
        End Function

    End Class

    Partial Public Class AntalFakturaTil_MailRow
        Inherits Global.System.Data.DataRow

        Private tableAntalFakturaTil_Mail As AntalFakturaTil_MailDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAntalFakturaTil_Mail = CType(Me.Table,AntalFakturaTil_MailDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class AntalFakturaTil_PapirDataTable
        Inherits Global.System.Data.TypedTableBase(Of AntalFakturaTil_PapirRow)
        Private columnAntal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AntalFakturaTil Papir"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub InitVars()
            Me.columnAntal = MyBase.Columns("Antal")
        End Sub

        Private Sub InitClass()
            Me.columnAntal = New Global.System.Data.DataColumn("Antal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AntalFakturaTil_PapirRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AntalFakturaTil_PapirRow)
        End Function

    End Class

    Partial Public Class AntalFakturaTil_PapirRow
        Inherits Global.System.Data.DataRow

        Private tableAntalFakturaTil_Papir As AntalFakturaTil_PapirDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAntalFakturaTil_Papir = CType(Me.Table,AntalFakturaTil_PapirDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class AntalFakturaTil_PbsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AntalFakturaTil_PbsRow)
        Private columnAntal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AntalFakturaTil Pbs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub InitVars()
            Me.columnAntal = MyBase.Columns("Antal")
        End Sub

        Private Sub InitClass()
            Me.columnAntal = New Global.System.Data.DataColumn("Antal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntal)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AntalFakturaTil_PbsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AntalFakturaTil_PbsRow)
        End Function

    End Class

    Partial Public Class AntalFakturaTil_PbsRow
        Inherits Global.System.Data.DataRow

        Private tableAntalFakturaTil_Pbs As AntalFakturaTil_PbsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAntalFakturaTil_Pbs = CType(Me.Table,AntalFakturaTil_PbsDataTable)
        End Sub

    End Class
End Class

Namespace dsAcceptOpkrevningTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class AntalFakturaTil_MailTableAdapter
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
            tableMapping.DataSetTable = "AntalFakturaTil Mail"
            tableMapping.ColumnMappings.Add("Antal", "Antal")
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
            Me._commandCollection(0).CommandText = "SELECT Antal FROM [AntalFakturaTil Mail]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsAcceptOpkrevning.AntalFakturaTil_MailDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class AntalFakturaTil_PapirTableAdapter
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
            tableMapping.DataSetTable = "AntalFakturaTil Papir"
            tableMapping.ColumnMappings.Add("Antal", "Antal")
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
            Me._commandCollection(0).CommandText = "SELECT Antal FROM [AntalFakturaTil Papir]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsAcceptOpkrevning.AntalFakturaTil_PapirDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class AntalFakturaTil_PbsTableAdapter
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
            tableMapping.DataSetTable = "AntalFakturaTil Pbs"
            tableMapping.ColumnMappings.Add("Antal", "Antal")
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
            Me._commandCollection(0).CommandText = "SELECT Antal FROM [AntalFakturaTil Pbs]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsAcceptOpkrevning.AntalFakturaTil_PbsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
