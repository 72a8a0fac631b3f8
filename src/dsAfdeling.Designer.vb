Option Strict Off
Option Explicit On

'''<summary>
'''One department's settings (formSetupAfdeling) with the lists its window offers, and the fees.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsAfdeling
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsAfdeling"
        ' Afdeling: the columns of dsAfdeling_Edit's table and the letterhead, telephone, reminder mail
        ' and fee columns that only this window edits.
        Dim afd As New Global.System.Data.DataTable("Afdeling")
        afd.Merge(New dsAfdeling_Edit.AfdelingDataTable())
        For Each c As String In New String() {"TlfSted1", "Tlf1", "TlfSted2", "Tlf2", "BrevHoved1", "BrevHoved2", "BrevHoved3", "BrevHoved4", "RykkerMailFolgeText"}
            afd.Columns.Add(c, GetType(String))
        Next
        For Each c As String In New String() {"Gebyr1", "Gebyr2", "Gebyr3", "Gebyr4"}
            afd.Columns.Add(c, GetType(Decimal))
        Next
        MyBase.Tables.Add(afd)
        MyBase.Tables.Add("PapirFakturaer").Columns.Add("FIK_ID", GetType(Integer))
        MyBase.Tables("PapirFakturaer").Columns.Add("Betegnelse", GetType(String))
        For Each t As String In New String() {"KontiRykkerGebyr", "KontiAdmGebyr"}
            MyBase.Tables.Add(t).Columns.Add("KontoIdent", GetType(Integer))
            MyBase.Tables(t).Columns.Add("Konto", GetType(String))
        Next
        MyBase.Tables.Add("Gebyrer").Columns.Add("AfdelingID", GetType(Integer))
        For Each c As String In New String() {"Gebyr1", "Gebyr2", "Gebyr3", "Gebyr4"}
            MyBase.Tables("Gebyrer").Columns.Add(c, GetType(Decimal))
        Next
    End Sub

    Public ReadOnly Property Afdeling() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("Afdeling")
        End Get
    End Property

    Public ReadOnly Property PapirFakturaer() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("PapirFakturaer")
        End Get
    End Property

    Public ReadOnly Property KontiRykkerGebyr() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("KontiRykkerGebyr")
        End Get
    End Property

    Public ReadOnly Property Gebyrer() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("Gebyrer")
        End Get
    End Property
End Class

Namespace dsAfdelingTableAdapters

    '''<summary>One department's settings by AfdelingID; Update saves them. getVisCpr reads the CPR flag.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class AfdelingTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private Const Felter As String = dsAfdeling_EditTableAdapters.AfdelingTableAdapter.Felter & ", TlfSted1, Tlf1, TlfSted2, Tlf2, BrevHoved1, BrevHoved2, BrevHoved3, BrevHoved4, " & _
            "RykkerMailFolgeText, Gebyr1, Gebyr2, Gebyr3, Gebyr4"

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Public Property ClearBeforeFill() As Boolean = true

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Dim sel As String = "SELECT AfdelingID, " & Felter & " FROM Afdeling WHERE (AfdelingID = "
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter(sel & "@AfdelingID)", Me.Connection)
                    Me._adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
                    Me._adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [Afdeling] SET " & dsAfdeling_EditTableAdapters.AfdelingTableAdapter.SetList(Felter) & _
                        " WHERE ([AfdelingID] = @Original_AfdelingID);" & vbCrLf & sel & "@Original_AfdelingID)", New dsAfdeling().Afdeling)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal AfdelingID As Integer) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = AfdelingID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overridable Function getVisCpr(ByVal AfdelingID As Integer) As Boolean
            Dim cmd As New Global.System.Data.SqlClient.SqlCommand("SELECT VisCpr FROM Afdeling WHERE (AfdelingID = @AfdelingID)", Me.Connection)
            cmd.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int).Value = AfdelingID
            Dim wasClosed As Boolean = (Me.Connection.State = Global.System.Data.ConnectionState.Closed)
            If wasClosed Then Me.Connection.Open()
            Try
                Dim res As Object = cmd.ExecuteScalar()
                Return (res IsNot Nothing) AndAlso (Not Global.System.Convert.IsDBNull(res)) AndAlso CBool(res)
            Finally
                If wasClosed Then Me.Connection.Close()
            End Try
        End Function
    End Class

    '''<summary>The kinds of paper invoice (System_Girokort).</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PapirFakturaerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Public Property ClearBeforeFill() As Boolean = true

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT FIK_ID, Betegnelse FROM System_Girokort ORDER BY FIK_ID", Me.Connection)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    '''<summary>The operating accounts of a fiscal year, for the reminder fee.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KontiRykkerGebyrTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Public Property ClearBeforeFill() As Boolean = true

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, CONVERT(nvarchar(10), KontoNummer) + ' ' + KontoNavn AS Konto FROM KontoPlan WHERE (ArsRegnskab = @ArsRegnskabID) AND (DriftFinans = 1) ORDER BY KontoNummer", Me.Connection)
                    Me._adapter.SelectCommand.Parameters.Add("@ArsRegnskabID", Global.System.Data.SqlDbType.Int)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal ArsRegnskabID As Integer) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = ArsRegnskabID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    '''<summary>Each department's four fees (Afdeling.Gebyr1-4).</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class GebyrerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Public Property ClearBeforeFill() As Boolean = true

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT AfdelingID, Gebyr1, Gebyr2, Gebyr3, Gebyr4 FROM Afdeling", Me.Connection)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    '''<summary>The window declares it, but reads nothing through it.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KontiAdmGebyrTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = true
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property AfdelingTableAdapter() As AfdelingTableAdapter

        Public Property GebyrerTableAdapter() As GebyrerTableAdapter

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
