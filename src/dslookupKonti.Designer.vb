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

    Public Class KontoPlanNummerDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("KontoPlanNummer", "KontoIdent", GetType(Integer), "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), "DriftFinans", GetType(Short), "AutoAfloftMoms", GetType(Boolean))
        End Sub
    End Class

    Public Class KontoPlanNavnDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("KontoPlanNavn", "KontoIdent", GetType(Integer), "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), "DriftFinans", GetType(Short), "AutoAfloftMoms", GetType(Boolean))
        End Sub
    End Class

    Public Class KontoPlanDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("KontoPlan", "KontoIdent", GetType(Integer), "KontoNummer", GetType(Integer), "KontoNavn", GetType(String))
        End Sub
    End Class
End Class

Namespace dslookupKontiTableAdapters

    Partial Public Class KontoPlanNummerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, KontoNummer, KontoNavn, DriftFinans, AutoAfloftMoms FROM KontoPlan WHERE (ArsRegnskab = @ArsRegnskab) AND (DriftFinans > @DriftFinans) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@DriftFinans", Global.System.Data.SqlDbType.SmallInt, 2)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupKonti.KontoPlanNummerDataTable, ByVal ArsRegnskab As Integer, ByVal DriftFinans As Short) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab, DriftFinans)
        End Function
    End Class

    Partial Public Class KontoPlanNavnTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, KontoNummer, KontoNavn, DriftFinans, AutoAfloftMoms FROM KontoPlan WHERE (ArsRegnskab = @ArsRegnskab) AND (DriftFinans > @DriftFinans) ORDER BY KontoNavn", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@DriftFinans", Global.System.Data.SqlDbType.SmallInt, 2)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupKonti.KontoPlanNavnDataTable, ByVal ArsRegnskab As Integer, ByVal DriftFinans As Short) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab, DriftFinans)
        End Function
    End Class

    Partial Public Class KontoPlanTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, KontoNummer, KontoNavn FROM KontoPlan WHERE (ArsRegnskab = @ArsRegnskab) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupKonti.KontoPlanDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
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
