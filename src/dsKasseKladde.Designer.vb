Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsKasseKladde
    Inherits Global.System.Data.DataSet

    Private tablePosteringOversigt As PosteringOversigtDataTable

    Private tableFakturaKladdeOversigt As FakturaKladdeOversigtDataTable

    Private tableFakturaKladde As FakturaKladdeDataTable

    Private tableIndbetaling As IndbetalingDataTable

    Private tablegetFakturaBetaler As getFakturaBetalerDataTable

    Private tablegetMedlemIdent As getMedlemIdentDataTable

    Private tableBogfoerIndbetaling As BogfoerIndbetalingDataTable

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
    Public ReadOnly Property PosteringOversigt() As PosteringOversigtDataTable
        Get
            Return Me.tablePosteringOversigt
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaKladdeOversigt() As FakturaKladdeOversigtDataTable
        Get
            Return Me.tableFakturaKladdeOversigt
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaKladde() As FakturaKladdeDataTable
        Get
            Return Me.tableFakturaKladde
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Indbetaling() As IndbetalingDataTable
        Get
            Return Me.tableIndbetaling
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property getFakturaBetaler() As getFakturaBetalerDataTable
        Get
            Return Me.tablegetFakturaBetaler
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property getMedlemIdent() As getMedlemIdentDataTable
        Get
            Return Me.tablegetMedlemIdent
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BogfoerIndbetaling() As BogfoerIndbetalingDataTable
        Get
            Return Me.tableBogfoerIndbetaling
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsKasseKladde = CType(MyBase.Clone,dsKasseKladde)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePosteringOversigt = CType(MyBase.Tables("PosteringOversigt"),PosteringOversigtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosteringOversigt) Is Nothing) Then
                Me.tablePosteringOversigt.InitVars
            End If
        End If
        Me.tableFakturaKladdeOversigt = CType(MyBase.Tables("FakturaKladdeOversigt"),FakturaKladdeOversigtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaKladdeOversigt) Is Nothing) Then
                Me.tableFakturaKladdeOversigt.InitVars
            End If
        End If
        Me.tableFakturaKladde = CType(MyBase.Tables("FakturaKladde"),FakturaKladdeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaKladde) Is Nothing) Then
                Me.tableFakturaKladde.InitVars
            End If
        End If
        Me.tableIndbetaling = CType(MyBase.Tables("Indbetaling"),IndbetalingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndbetaling) Is Nothing) Then
                Me.tableIndbetaling.InitVars
            End If
        End If
        Me.tablegetFakturaBetaler = CType(MyBase.Tables("getFakturaBetaler"),getFakturaBetalerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegetFakturaBetaler) Is Nothing) Then
                Me.tablegetFakturaBetaler.InitVars
            End If
        End If
        Me.tablegetMedlemIdent = CType(MyBase.Tables("getMedlemIdent"),getMedlemIdentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegetMedlemIdent) Is Nothing) Then
                Me.tablegetMedlemIdent.InitVars
            End If
        End If
        Me.tableBogfoerIndbetaling = CType(MyBase.Tables("BogfoerIndbetaling"),BogfoerIndbetalingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBogfoerIndbetaling) Is Nothing) Then
                Me.tableBogfoerIndbetaling.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsKasseKladde"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKasseKladde.xsd"
        Me.EnforceConstraints = true
        Me.tablePosteringOversigt = New PosteringOversigtDataTable()
        MyBase.Tables.Add(Me.tablePosteringOversigt)
        Me.tableFakturaKladdeOversigt = New FakturaKladdeOversigtDataTable()
        MyBase.Tables.Add(Me.tableFakturaKladdeOversigt)
        Me.tableFakturaKladde = New FakturaKladdeDataTable()
        MyBase.Tables.Add(Me.tableFakturaKladde)
        Me.tableIndbetaling = New IndbetalingDataTable()
        MyBase.Tables.Add(Me.tableIndbetaling)
        Me.tablegetFakturaBetaler = New getFakturaBetalerDataTable()
        MyBase.Tables.Add(Me.tablegetFakturaBetaler)
        Me.tablegetMedlemIdent = New getMedlemIdentDataTable()
        MyBase.Tables.Add(Me.tablegetMedlemIdent)
        Me.tableBogfoerIndbetaling = New BogfoerIndbetalingDataTable()
        MyBase.Tables.Add(Me.tableBogfoerIndbetaling)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Class PosteringOversigtDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("PosteringOversigt", "TmpBilagNummer", GetType(Integer), "BilagNummer", GetType(Integer), "tmpBogforDato", GetType(Date), "Debet", GetType(Decimal), "Kredit", GetType(Decimal), "KoebsMoms", GetType(Decimal), "SalgsMoms", GetType(Decimal), "Balance", GetType(Decimal))
        End Sub
    End Class

    Public Class FakturaKladdeOversigtDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("FakturaKladdeOversigt", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "Belob", GetType(Decimal), "Moms", GetType(Decimal), "Total", GetType(Decimal), "LangPosteringText", GetType(String))
        End Sub
    End Class

    Public Class FakturaKladdeDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("FakturaKladde", "PosteringIdent", GetType(Integer), "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "PeriodeFra", GetType(Date), "PeriodeTil", GetType(Date), "LangPosteringText", GetType(String), "Kredit", GetType(Decimal), "KreditMoms", GetType(Decimal))
        End Sub
    End Class

    Public Class IndbetalingDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("Indbetaling", "PosteringIdent", GetType(Integer), "PosteringType", GetType(String), "BilagNummer", GetType(Integer), "PeriodeFra", GetType(Date), "BetalerMedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "LangPosteringText", GetType(String), "Kredit", GetType(Decimal))
        End Sub
    End Class

    Public Class getFakturaBetalerDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("getFakturaBetaler", "MedlemIdent", GetType(Integer), "Debet", GetType(Decimal))
        End Sub
    End Class

    Public Class getMedlemIdentDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("getMedlemIdent", "MedlemIdent", GetType(Integer))
        End Sub
    End Class

    Public Class BogfoerIndbetalingDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("BogfoerIndbetaling", "PosteringIdent", GetType(Integer), "BogførDato", GetType(Date), "KortPosteringText", GetType(String), "LangPosteringText", GetType(String), "BetalerMedlemIdent", GetType(Integer), "Kredit", GetType(Decimal))
        End Sub
    End Class
End Class

Namespace dsKasseKladdeTableAdapters

    Partial Public Class PosteringOversigtTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT TmpBilagNummer, MAX(BilagNummer) AS BilagNummer, MAX(PeriodeFra) AS tmpBogforDato, SUM(Debet) AS Debet, SUM(Kredit) AS Kredit, SUM(ISNULL(DebetMoms, 0)) AS KoebsMoms, SUM(ISNULL(KreditMoms, 0)) AS SalgsMoms, SUM(Debet - Kredit + ISNULL(DebetMoms, 0) - ISNULL(KreditMoms, 0)) AS Balance FROM Posteringer WHERE (ArsRegnskab = @ArsRegnskab) AND (PosteringType = 'P') AND ([BogførDato] IS NULL) GROUP BY TmpBilagNummer ORDER BY TmpBilagNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.PosteringOversigtDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class

    Partial Public Class FakturaKladdeOversigtTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Posteringer.BetalerMedlemIdent AS MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, SUM(Posteringer.Kredit) AS Belob, SUM(ISNULL(Posteringer.KreditMoms, 0)) AS Moms, SUM(Posteringer.Kredit + ISNULL(Posteringer.KreditMoms, 0)) AS Total, MAX(Posteringer.LangPosteringText) AS LangPosteringText FROM Posteringer INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent LEFT OUTER JOIN Medlemmer ON Posteringer.BetalerMedlemIdent = Medlemmer.MedlemIdent WHERE (Posteringer.PosteringType = 'L') AND (Posteringer.[BogførDato] IS NULL) AND (ArsRegnskab.AfdelingID = @AfdelingID) GROUP BY Posteringer.BetalerMedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn ORDER BY Medlemmer.MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.FakturaKladdeOversigtDataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function
    End Class

    Partial Public Class FakturaKladdeTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Posteringer.PosteringIdent, Posteringer.BetalerMedlemIdent AS MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Posteringer.PeriodeFra, Posteringer.PeriodeTil, Posteringer.LangPosteringText, Posteringer.Kredit, Posteringer.KreditMoms FROM Posteringer INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent LEFT OUTER JOIN Medlemmer ON Posteringer.BetalerMedlemIdent = Medlemmer.MedlemIdent WHERE (Posteringer.PosteringType = 'L') AND (Posteringer.[BogførDato] IS NULL) AND (ArsRegnskab.AfdelingID = @AfdelingID) ORDER BY Medlemmer.MedlemNummer, Posteringer.PosteringIdent", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.FakturaKladdeDataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function
    End Class

    Partial Public Class IndbetalingTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Posteringer.PosteringIdent, Posteringer.PosteringType, Posteringer.BilagNummer, Posteringer.PeriodeFra, Posteringer.BetalerMedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Posteringer.LangPosteringText, Posteringer.Kredit FROM Posteringer LEFT OUTER JOIN Medlemmer ON Posteringer.BetalerMedlemIdent = Medlemmer.MedlemIdent WHERE (Posteringer.ArsRegnskab = @ArsRegnskab) AND (Posteringer.PosteringType = 'I') AND (Posteringer.[BogførDato] IS NULL) ORDER BY Posteringer.PeriodeFra, Posteringer.PosteringIdent", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.IndbetalingDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class

    Partial Public Class getFakturaBetalerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Posteringer.BetalerMedlemIdent AS MedlemIdent, Posteringer.Debet FROM Posteringer INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent WHERE (Posteringer.PosteringType = 'F') AND (Posteringer.BilagNummer = @FakturaNummer) AND (ArsRegnskab.AfdelingID = @AfdelingID)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@FakturaNummer", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.getFakturaBetalerDataTable, ByVal FakturaNummer As Integer, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, FakturaNummer, AfdelingID)
        End Function
    End Class

    Partial Public Class getMedlemIdentTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemIdent FROM Medlemmer WHERE (MedlemNummer = @MedlemNummer)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@MedlemNummer", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.getMedlemIdentDataTable, ByVal MedlemNummer As Integer) As Integer
            Return Me.FillBy(dataTable, MedlemNummer)
        End Function
    End Class

    Partial Public Class BogfoerIndbetalingTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PosteringIdent, [BogførDato], KortPosteringText, LangPosteringText, BetalerMedlemIdent, Kredit FROM Posteringer WHERE (PosteringIdent = @PosteringIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@PosteringIdent", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.BogfoerIndbetalingDataTable, ByVal PosteringIdent As Integer) As Integer
            Return Me.FillBy(dataTable, PosteringIdent)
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

        Public Overridable Function UpdateAll(ByVal dataSet As dsKasseKladde) As Integer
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
