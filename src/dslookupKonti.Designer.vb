Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dslookupKonti
    Inherits Global.System.Data.DataSet

    Private tableKontoPlanNummer As KontoPlanNummerDataTable

    Private tableKontoPlanNavn As KontoPlanNavnDataTable

    Private tableKontoPlan As KontoPlanDataTable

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
    Public ReadOnly Property KontoPlanNummer() As KontoPlanNummerDataTable
        Get
            Return Me.tableKontoPlanNummer
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KontoPlanNavn() As KontoPlanNavnDataTable
        Get
            Return Me.tableKontoPlanNavn
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KontoPlan() As KontoPlanDataTable
        Get
            Return Me.tableKontoPlan
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dslookupKonti = CType(MyBase.Clone,dslookupKonti)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKontoPlanNummer = CType(MyBase.Tables("KontoPlanNummer"),KontoPlanNummerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKontoPlanNummer) Is Nothing) Then
                Me.tableKontoPlanNummer.InitVars
            End If
        End If
        Me.tableKontoPlanNavn = CType(MyBase.Tables("KontoPlanNavn"),KontoPlanNavnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKontoPlanNavn) Is Nothing) Then
                Me.tableKontoPlanNavn.InitVars
            End If
        End If
        Me.tableKontoPlan = CType(MyBase.Tables("KontoPlan"),KontoPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKontoPlan) Is Nothing) Then
                Me.tableKontoPlan.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dslookupKonti"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dslookupKonti.xsd"
        Me.EnforceConstraints = true
        Me.tableKontoPlanNummer = New KontoPlanNummerDataTable()
        MyBase.Tables.Add(Me.tableKontoPlanNummer)
        Me.tableKontoPlanNavn = New KontoPlanNavnDataTable()
        MyBase.Tables.Add(Me.tableKontoPlanNavn)
        Me.tableKontoPlan = New KontoPlanDataTable()
        MyBase.Tables.Add(Me.tableKontoPlan)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class KontoPlanNummerDataTable
        Inherits Global.System.Data.TypedTableBase(Of KontoPlanNummerRow)
        Private columnKontoIdent As Global.System.Data.DataColumn
        Private columnKontoNummer As Global.System.Data.DataColumn
        Private columnKontoNavn As Global.System.Data.DataColumn
        Private columnDriftFinans As Global.System.Data.DataColumn
        Private columnAutoAfloftMoms As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KontoPlanNummer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KontoPlanNummerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKontoIdent = MyBase.Columns("KontoIdent")
            Me.columnKontoNummer = MyBase.Columns("KontoNummer")
            Me.columnKontoNavn = MyBase.Columns("KontoNavn")
            Me.columnDriftFinans = MyBase.Columns("DriftFinans")
            Me.columnAutoAfloftMoms = MyBase.Columns("AutoAfloftMoms")
        End Sub

        Private Sub InitClass()
            Me.columnKontoIdent = New Global.System.Data.DataColumn("KontoIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoIdent)
            Me.columnKontoNummer = New Global.System.Data.DataColumn("KontoNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNummer)
            Me.columnKontoNavn = New Global.System.Data.DataColumn("KontoNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNavn)
            Me.columnDriftFinans = New Global.System.Data.DataColumn("DriftFinans", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriftFinans)
            Me.columnAutoAfloftMoms = New Global.System.Data.DataColumn("AutoAfloftMoms", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoAfloftMoms)
            Me.columnKontoIdent.AllowDBNull = false
            Me.columnKontoNavn.MaxLength = 50
            Me.columnDriftFinans.AllowDBNull = false
            Me.columnAutoAfloftMoms.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KontoPlanNummerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KontoPlanNummerRow)
        End Function

    End Class

    Partial Public Class KontoPlanNummerRow
        Inherits Global.System.Data.DataRow

        Private tableKontoPlanNummer As KontoPlanNummerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKontoPlanNummer = CType(Me.Table,KontoPlanNummerDataTable)
        End Sub

    End Class

    Partial Public Class KontoPlanNavnDataTable
        Inherits Global.System.Data.TypedTableBase(Of KontoPlanNavnRow)
        Private columnKontoIdent As Global.System.Data.DataColumn
        Private columnKontoNummer As Global.System.Data.DataColumn
        Private columnKontoNavn As Global.System.Data.DataColumn
        Private columnDriftFinans As Global.System.Data.DataColumn
        Private columnAutoAfloftMoms As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KontoPlanNavn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KontoPlanNavnDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKontoIdent = MyBase.Columns("KontoIdent")
            Me.columnKontoNummer = MyBase.Columns("KontoNummer")
            Me.columnKontoNavn = MyBase.Columns("KontoNavn")
            Me.columnDriftFinans = MyBase.Columns("DriftFinans")
            Me.columnAutoAfloftMoms = MyBase.Columns("AutoAfloftMoms")
        End Sub

        Private Sub InitClass()
            Me.columnKontoIdent = New Global.System.Data.DataColumn("KontoIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoIdent)
            Me.columnKontoNummer = New Global.System.Data.DataColumn("KontoNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNummer)
            Me.columnKontoNavn = New Global.System.Data.DataColumn("KontoNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNavn)
            Me.columnDriftFinans = New Global.System.Data.DataColumn("DriftFinans", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriftFinans)
            Me.columnAutoAfloftMoms = New Global.System.Data.DataColumn("AutoAfloftMoms", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoAfloftMoms)
            Me.columnKontoIdent.AllowDBNull = false
            Me.columnKontoNavn.MaxLength = 50
            Me.columnDriftFinans.AllowDBNull = false
            Me.columnAutoAfloftMoms.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KontoPlanNavnRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KontoPlanNavnRow)
        End Function

    End Class

    Partial Public Class KontoPlanNavnRow
        Inherits Global.System.Data.DataRow

        Private tableKontoPlanNavn As KontoPlanNavnDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKontoPlanNavn = CType(Me.Table,KontoPlanNavnDataTable)
        End Sub

    End Class

    Partial Public Class KontoPlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of KontoPlanRow)
        Private columnKontoIdent As Global.System.Data.DataColumn
        Private columnKontoNummer As Global.System.Data.DataColumn
        Private columnKontoNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KontoPlan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KontoPlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKontoIdent = MyBase.Columns("KontoIdent")
            Me.columnKontoNummer = MyBase.Columns("KontoNummer")
            Me.columnKontoNavn = MyBase.Columns("KontoNavn")
        End Sub

        Private Sub InitClass()
            Me.columnKontoIdent = New Global.System.Data.DataColumn("KontoIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoIdent)
            Me.columnKontoNummer = New Global.System.Data.DataColumn("KontoNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNummer)
            Me.columnKontoNavn = New Global.System.Data.DataColumn("KontoNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNavn)
            Me.columnKontoIdent.AllowDBNull = false
            Me.columnKontoNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KontoPlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KontoPlanRow)
        End Function

    End Class

    Partial Public Class KontoPlanRow
        Inherits Global.System.Data.DataRow

        Private tableKontoPlan As KontoPlanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKontoPlan = CType(Me.Table,KontoPlanDataTable)
        End Sub

    End Class
End Class

Namespace dslookupKontiTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class KontoPlanNummerTableAdapter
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
            tableMapping.DataSetTable = "KontoPlanNummer"
            tableMapping.ColumnMappings.Add("KontoIdent", "KontoIdent")
            tableMapping.ColumnMappings.Add("KontoNummer", "KontoNummer")
            tableMapping.ColumnMappings.Add("KontoNavn", "KontoNavn")
            tableMapping.ColumnMappings.Add("DriftFinans", "DriftFinans")
            tableMapping.ColumnMappings.Add("AutoAfloftMoms", "AutoAfloftMoms")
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
            Me._commandCollection(0).CommandText = "SELECT KontoIdent, KontoNummer, KontoNavn, DriftFinans, AutoAfloftMoms"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM KontoPlan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ArsRegnskab = @ArsRegnskab) AND (DriftFinans > @DriftFinans)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY KontoNummer"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArsRegnskab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DriftFinans", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DriftFinans", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupKonti.KontoPlanNummerDataTable, ByVal ArsRegnskab As Integer, ByVal DriftFinans As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ArsRegnskab,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DriftFinans,Short)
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
    Partial Public Class KontoPlanNavnTableAdapter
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
            tableMapping.DataSetTable = "KontoPlanNavn"
            tableMapping.ColumnMappings.Add("KontoIdent", "KontoIdent")
            tableMapping.ColumnMappings.Add("KontoNummer", "KontoNummer")
            tableMapping.ColumnMappings.Add("KontoNavn", "KontoNavn")
            tableMapping.ColumnMappings.Add("DriftFinans", "DriftFinans")
            tableMapping.ColumnMappings.Add("AutoAfloftMoms", "AutoAfloftMoms")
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
            Me._commandCollection(0).CommandText = "SELECT KontoIdent, KontoNummer, KontoNavn, DriftFinans, AutoAfloftMoms"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM KontoPlan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ArsRegnskab = @ArsRegnskab) AND (DriftFinans > @DriftFinans)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY KontoNavn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArsRegnskab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DriftFinans", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DriftFinans", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupKonti.KontoPlanNavnDataTable, ByVal ArsRegnskab As Integer, ByVal DriftFinans As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ArsRegnskab,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DriftFinans,Short)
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
    Partial Public Class KontoPlanTableAdapter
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
            tableMapping.DataSetTable = "KontoPlan"
            tableMapping.ColumnMappings.Add("KontoIdent", "KontoIdent")
            tableMapping.ColumnMappings.Add("KontoNummer", "KontoNummer")
            tableMapping.ColumnMappings.Add("KontoNavn", "KontoNavn")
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
            Me._commandCollection(0).CommandText = "SELECT KontoIdent, KontoNummer, KontoNavn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM KontoPlan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ArsRegnskab = @ArsRegnskab)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY KontoNummer"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArsRegnskab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupKonti.KontoPlanDataTable, ByVal ArsRegnskab As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ArsRegnskab,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _backupDataSetBeforeUpdate As Boolean

        Private _connection As Global.System.Data.IDbConnection

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        Public Overridable Function UpdateAll(ByVal dataSet As dslookupKonti) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Try 
                workTransaction.Commit
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
            End Try
            Return result
        End Function

        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
