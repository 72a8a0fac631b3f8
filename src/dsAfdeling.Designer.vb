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
        Inherits Global.IxdeRix.InitAdapterBase

        Private Const Felter As String = dsAfdeling_EditTableAdapters.AfdelingTableAdapter.Felter & ", TlfSted1, Tlf1, TlfSted2, Tlf2, BrevHoved1, BrevHoved2, BrevHoved3, BrevHoved4, " & _
            "RykkerMailFolgeText, Gebyr1, Gebyr2, Gebyr3, Gebyr4"

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim sel As String = "SELECT AfdelingID, " & Felter & " FROM Afdeling WHERE (AfdelingID = "
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter(sel & "@AfdelingID)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [Afdeling] SET " & SetList(Felter) & " WHERE ([AfdelingID] = @Original_AfdelingID);" & vbCrLf & _
                sel & "@Original_AfdelingID)", New dsAfdeling().Afdeling)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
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
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT FIK_ID, Betegnelse FROM System_Girokort ORDER BY FIK_ID", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>The operating accounts of a fiscal year, for the reminder fee.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KontiRykkerGebyrTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, CONVERT(nvarchar(10), KontoNummer) + ' ' + KontoNavn AS Konto FROM KontoPlan " & _
                "WHERE (ArsRegnskab = @ArsRegnskabID) AND (DriftFinans = 1) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskabID", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal ArsRegnskabID As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskabID)
        End Function
    End Class

    '''<summary>Each department's four fees (Afdeling.Gebyr1-4).</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class GebyrerTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT AfdelingID, Gebyr1, Gebyr2, Gebyr3, Gebyr4 FROM Afdeling", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable)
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
