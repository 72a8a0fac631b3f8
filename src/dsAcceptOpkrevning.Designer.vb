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

    '''<summary>How many invoices are marked for mail.</summary>
    Public Class AntalFakturaTil_MailDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("AntalFakturaTil Mail", "Antal", GetType(Integer))
        End Sub
    End Class

    '''<summary>How many invoices are marked for paper.</summary>
    Public Class AntalFakturaTil_PapirDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("AntalFakturaTil Papir", "Antal", GetType(Integer))
        End Sub
    End Class

    '''<summary>How many invoices are marked for PBS.</summary>
    Public Class AntalFakturaTil_PbsDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("AntalFakturaTil Pbs", "Antal", GetType(Integer))
        End Sub
    End Class
End Class

Namespace dsAcceptOpkrevningTableAdapters

    Partial Public Class AntalFakturaTil_MailTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Antal FROM [AntalFakturaTil Mail]", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsAcceptOpkrevning.AntalFakturaTil_MailDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class AntalFakturaTil_PapirTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Antal FROM [AntalFakturaTil Papir]", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsAcceptOpkrevning.AntalFakturaTil_PapirDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class AntalFakturaTil_PbsTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Antal FROM [AntalFakturaTil Pbs]", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsAcceptOpkrevning.AntalFakturaTil_PbsDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class
End Namespace
