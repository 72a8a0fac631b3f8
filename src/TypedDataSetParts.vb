'''<summary>
'''What the typed data sets written for the first commit's forms share, kept once: a plain table for
'''queries whose rows are read by column name, and the row event argument.
'''</summary>
Public Class SimpleDataTable
    Inherits Global.System.Data.DataTable

    '''<summary>The columns come as name, type pairs.</summary>
    Public Sub New(ByVal name As String, ByVal ParamArray namesAndTypes() As Object)
        MyBase.New(name)
        For i As Integer = 0 To namesAndTypes.Length - 2 Step 2
            Me.Columns.Add(CStr(namesAndTypes(i)), CType(namesAndTypes(i + 1), Global.System.Type))
        Next
    End Sub

    '''<summary>The columns are read by name, so there are no column fields to refresh.</summary>
    Friend Sub InitVars()
    End Sub

    Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
        Return CType(Global.System.Activator.CreateInstance(Me.GetType()), Global.System.Data.DataTable)
    End Function
End Class

'''<summary>Row event argument class</summary>
Public Class RowChangeEvent(Of TRow As Global.System.Data.DataRow)
    Inherits Global.System.EventArgs

    Public Sub New(ByVal row As TRow, ByVal action As Global.System.Data.DataRowAction)
        Me.Row = row
        Me.Action = action
    End Sub

    Public ReadOnly Property Row() As TRow

    Public ReadOnly Property Action() As Global.System.Data.DataRowAction
End Class

'''<summary>
'''What each generated table adapter carries, kept once: the connection (My.Settings' Conn until the
'''caller sets it), ClearBeforeFill, a Fill from one query whose parameters come as name, value
'''pairs, and an Update whose commands take one parameter per column of the table.
'''</summary>
Public MustInherit Class TableAdapterBase
    Inherits Global.System.ComponentModel.Component

    Private _connection As Global.System.Data.SqlClient.SqlConnection

    Protected ReadOnly Adapter As New Global.System.Data.SqlClient.SqlDataAdapter()

    Public Property ClearBeforeFill() As Boolean = True

    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
            End If
            Return Me._connection
        End Get
        Set(value As Global.System.Data.SqlClient.SqlConnection)
            Me._connection = value
        End Set
    End Property

    Protected Function FillBy(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray nameValues() As Object) As Integer
        Dim cmd As New Global.System.Data.SqlClient.SqlCommand(sql, Me.Connection)
        For i As Integer = 0 To nameValues.Length - 2 Step 2
            cmd.Parameters.AddWithValue(CStr(nameValues(i)), nameValues(i + 1))
        Next
        Me.Adapter.SelectCommand = cmd
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Return Me.Adapter.Fill(dataTable)
    End Function

    '''<summary>
    '''Writes the table's changes back. Each command gets @column (current value) for every column
    '''and @Original_column (value as loaded) for each key column; a command that is Nothing is not
    '''offered.
    '''</summary>
    Protected Function UpdateBy(ByVal dataTable As Global.System.Data.DataTable, ByVal insertSql As String, ByVal updateSql As String, ByVal deleteSql As String, ByVal ParamArray keys() As String) As Integer
        Me.Adapter.InsertCommand = Me.RowCommand(dataTable, keys, insertSql)
        Me.Adapter.UpdateCommand = Me.RowCommand(dataTable, keys, updateSql)
        Me.Adapter.DeleteCommand = Me.RowCommand(dataTable, keys, deleteSql)
        Return Me.Adapter.Update(dataTable)
    End Function

    Private Function RowCommand(ByVal dataTable As Global.System.Data.DataTable, ByVal keys() As String, ByVal sql As String) As Global.System.Data.SqlClient.SqlCommand
        If sql Is Nothing Then
            Return Nothing
        End If
        Dim cmd As New Global.System.Data.SqlClient.SqlCommand(sql, Me.Connection)
        For Each col As Global.System.Data.DataColumn In dataTable.Columns
            Dim t As Global.System.Data.SqlDbType = Global.System.Data.SqlDbType.Int
            If col.DataType Is GetType(String) Then t = Global.System.Data.SqlDbType.NVarChar
            If col.DataType Is GetType(Date) Then t = Global.System.Data.SqlDbType.DateTime
            If col.DataType Is GetType(Decimal) Then t = Global.System.Data.SqlDbType.Money
            If col.DataType Is GetType(Short) Then t = Global.System.Data.SqlDbType.SmallInt
            If col.DataType Is GetType(Boolean) Then t = Global.System.Data.SqlDbType.Bit
            cmd.Parameters.Add("@" & col.ColumnName, t, 0, col.ColumnName)
            If Global.System.Array.IndexOf(keys, col.ColumnName) >= 0 Then
                cmd.Parameters.Add("@Original_" & col.ColumnName, t, 0, col.ColumnName).SourceVersion = Global.System.Data.DataRowVersion.Original
            End If
        Next
        Return cmd
    End Function
End Class
