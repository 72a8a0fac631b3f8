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

    '''<summary>The collection methods (0 none, 1 paper, 2 mail, 3 PBS).</summary>
    Public Class SystemOpkrevningsMetodeDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("SystemOpkrevningsMetode", "Opkrevningsmetode", GetType(Short), _
                       "OpkrevningsMetodeText", GetType(String))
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
