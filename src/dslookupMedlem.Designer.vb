Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dslookupMedlem
    Inherits Global.System.Data.DataSet

    Private tableSkyldigeMedlemmer As SkyldigeMedlemmerDataTable

    Private tableSkyldigeMedlemmerNavn As SkyldigeMedlemmerNavnDataTable

    Private tableSkyldigeMedlemmerAdresse As SkyldigeMedlemmerAdresseDataTable

    Private tableMedlemmer As MedlemmerDataTable

    Private tableMedlemmerAlle As MedlemmerAlleDataTable

    Private tableMedlemmerNavn As MedlemmerNavnDataTable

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
    Public ReadOnly Property SkyldigeMedlemmer() As SkyldigeMedlemmerDataTable
        Get
            Return Me.tableSkyldigeMedlemmer
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkyldigeMedlemmerNavn() As SkyldigeMedlemmerNavnDataTable
        Get
            Return Me.tableSkyldigeMedlemmerNavn
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkyldigeMedlemmerAdresse() As SkyldigeMedlemmerAdresseDataTable
        Get
            Return Me.tableSkyldigeMedlemmerAdresse
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Medlemmer() As MedlemmerDataTable
        Get
            Return Me.tableMedlemmer
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedlemmerAlle() As MedlemmerAlleDataTable
        Get
            Return Me.tableMedlemmerAlle
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedlemmerNavn() As MedlemmerNavnDataTable
        Get
            Return Me.tableMedlemmerNavn
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dslookupMedlem = CType(MyBase.Clone,dslookupMedlem)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSkyldigeMedlemmer = CType(MyBase.Tables("SkyldigeMedlemmer"),SkyldigeMedlemmerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkyldigeMedlemmer) Is Nothing) Then
                Me.tableSkyldigeMedlemmer.InitVars
            End If
        End If
        Me.tableSkyldigeMedlemmerNavn = CType(MyBase.Tables("SkyldigeMedlemmerNavn"),SkyldigeMedlemmerNavnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkyldigeMedlemmerNavn) Is Nothing) Then
                Me.tableSkyldigeMedlemmerNavn.InitVars
            End If
        End If
        Me.tableSkyldigeMedlemmerAdresse = CType(MyBase.Tables("SkyldigeMedlemmerAdresse"),SkyldigeMedlemmerAdresseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkyldigeMedlemmerAdresse) Is Nothing) Then
                Me.tableSkyldigeMedlemmerAdresse.InitVars
            End If
        End If
        Me.tableMedlemmer = CType(MyBase.Tables("Medlemmer"),MedlemmerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlemmer) Is Nothing) Then
                Me.tableMedlemmer.InitVars
            End If
        End If
        Me.tableMedlemmerAlle = CType(MyBase.Tables("MedlemmerAlle"),MedlemmerAlleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlemmerAlle) Is Nothing) Then
                Me.tableMedlemmerAlle.InitVars
            End If
        End If
        Me.tableMedlemmerNavn = CType(MyBase.Tables("MedlemmerNavn"),MedlemmerNavnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlemmerNavn) Is Nothing) Then
                Me.tableMedlemmerNavn.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dslookupMedlem"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dslookupMedlem.xsd"
        Me.EnforceConstraints = true
        Me.tableSkyldigeMedlemmer = New SkyldigeMedlemmerDataTable()
        MyBase.Tables.Add(Me.tableSkyldigeMedlemmer)
        Me.tableSkyldigeMedlemmerNavn = New SkyldigeMedlemmerNavnDataTable()
        MyBase.Tables.Add(Me.tableSkyldigeMedlemmerNavn)
        Me.tableSkyldigeMedlemmerAdresse = New SkyldigeMedlemmerAdresseDataTable()
        MyBase.Tables.Add(Me.tableSkyldigeMedlemmerAdresse)
        Me.tableMedlemmer = New MedlemmerDataTable()
        MyBase.Tables.Add(Me.tableMedlemmer)
        Me.tableMedlemmerAlle = New MedlemmerAlleDataTable()
        MyBase.Tables.Add(Me.tableMedlemmerAlle)
        Me.tableMedlemmerNavn = New MedlemmerNavnDataTable()
        MyBase.Tables.Add(Me.tableMedlemmerNavn)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Class SkyldigeMedlemmerDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("SkyldigeMedlemmer", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("MedlemIdent")}
        End Sub

        Public Function FindByMedlemIdent(ByVal MedlemIdent As Integer) As Global.System.Data.DataRow
            Return Me.Rows.Find(MedlemIdent)
        End Function
    End Class

    Public Class SkyldigeMedlemmerNavnDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("SkyldigeMedlemmerNavn", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String))
        End Sub
    End Class

    Public Class SkyldigeMedlemmerAdresseDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("SkyldigeMedlemmerAdresse", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "MedlemAdresse", GetType(String))
        End Sub
    End Class

    Public Class MedlemmerDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("Medlemmer", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "MedlemAdresse", GetType(String))
        End Sub
    End Class

    Public Class MedlemmerAlleDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("MedlemmerAlle", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String))
        End Sub
    End Class

    Public Class MedlemmerNavnDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("MedlemmerNavn", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "MedlemAdresse", GetType(String))
        End Sub
    End Class
End Class

Namespace dslookupMedlemTableAdapters

    Partial Public Class SkyldigeMedlemmerTableAdapter
        Inherits InitAdapterBase

        '''<summary>The members whose posted lines on the debtor account up to @Dato, in the department,
        '''leave them owing; shared by the three owing-member lists.</summary>
        Friend Const Skyldige As String = " FROM Medlemmer INNER JOIN (SELECT Posteringer.BetalerMedlemIdent FROM Posteringer INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent WHERE (Posteringer.Konto = @DebitorKonto) AND (Posteringer.[BogførDato] <= @Dato) AND (ArsRegnskab.AfdelingID = @AfdelingID) GROUP BY Posteringer.BetalerMedlemIdent HAVING (SUM(Posteringer.Debet - Posteringer.Kredit) > 0)) AS Saldi ON Medlemmer.MedlemIdent = Saldi.BetalerMedlemIdent"

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn" & SkyldigeMedlemmerTableAdapter.Skyldige & " ORDER BY Medlemmer.MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 0)
            adapter.SelectCommand.Parameters.Add("@DebitorKonto", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupMedlem.SkyldigeMedlemmerDataTable, ByVal Dato As Date, ByVal DebitorKonto As Integer, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, Dato, DebitorKonto, AfdelingID)
        End Function
    End Class

    Partial Public Class SkyldigeMedlemmerNavnTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn" & SkyldigeMedlemmerTableAdapter.Skyldige & " ORDER BY Medlemmer.MedlemNavn", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 0)
            adapter.SelectCommand.Parameters.Add("@DebitorKonto", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupMedlem.SkyldigeMedlemmerNavnDataTable, ByVal Dato As Date, ByVal DebitorKonto As Integer, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, Dato, DebitorKonto, AfdelingID)
        End Function
    End Class

    Partial Public Class SkyldigeMedlemmerAdresseTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Medlemmer.MedlemAdresse" & SkyldigeMedlemmerTableAdapter.Skyldige & " ORDER BY Medlemmer.MedlemAdresse", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 0)
            adapter.SelectCommand.Parameters.Add("@DebitorKonto", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupMedlem.SkyldigeMedlemmerAdresseDataTable, ByVal Dato As Date, ByVal DebitorKonto As Integer, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, Dato, DebitorKonto, AfdelingID)
        End Function
    End Class

    Partial Public Class MedlemmerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemIdent, MedlemNummer, MedlemNavn, MedlemAdresse FROM Medlemmer WHERE (MedlemUdmeldDato IS NULL) OR (MedlemUdmeldDato >= @Dato) ORDER BY MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 0)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupMedlem.MedlemmerDataTable, ByVal Dato As Date) As Integer
            Return Me.FillBy(dataTable, Dato)
        End Function
    End Class

    Partial Public Class MedlemmerAlleTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemIdent, MedlemNummer, MedlemNavn FROM Medlemmer ORDER BY MedlemNavn", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupMedlem.MedlemmerAlleDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class MedlemmerNavnTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemIdent, MedlemNummer, MedlemNavn, MedlemAdresse FROM Medlemmer WHERE (MedlemUdmeldDato IS NULL) OR (MedlemUdmeldDato >= @Dato) ORDER BY MedlemNavn", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 0)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupMedlem.MedlemmerNavnDataTable, ByVal Dato As Date) As Integer
            Return Me.FillBy(dataTable, Dato)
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

        Public Overridable Function UpdateAll(ByVal dataSet As dslookupMedlem) As Integer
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
