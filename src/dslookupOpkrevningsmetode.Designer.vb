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

    Partial Public Class SystemOpkrevningsMetodeTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Opkrevningsmetode, OpkrevningsMetodeText FROM SystemOpkrevningsMetode ORDER BY Opkrevningsmetode", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupOpkrevningsmetode.SystemOpkrevningsMetodeDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class
End Namespace
