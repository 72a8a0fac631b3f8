Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

''' <summary>
''' The insert, update and delete commands of the table adapters written on InitAdapterBase: each
''' @name in the statement is bound to the table's column of that name (@Original_name to
''' the value as loaded), typed from the column.
''' </summary>
Friend Module TableAdapterCommands

    Friend Function RowCommand(ByVal conn As SqlConnection, ByVal sql As String, ByVal table As DataTable) As SqlCommand
        Dim cmd As New SqlCommand(sql, conn)
        For Each name As String In Regex.Matches(sql, "@(\w+)").Cast(Of Match).Select(Function(m) m.Groups(1).Value).Distinct()
            Dim col As String = If(name.StartsWith("Original_"), name.Substring(9), name)
            Dim t As Type = table.Columns(col).DataType
            Dim p As SqlParameter = cmd.Parameters.Add("@" & name, If(t Is GetType(String), SqlDbType.NVarChar, If(t Is GetType(Boolean), SqlDbType.Bit,
                If(t Is GetType(Decimal), SqlDbType.Money, If(t Is GetType(Short), SqlDbType.SmallInt, If(t Is GetType(Date), SqlDbType.DateTime, SqlDbType.Int))))), 0, col)
            If name <> col Then p.SourceVersion = DataRowVersion.Original
        Next
        Return cmd
    End Function

    ''' <summary>"[a] = @a, [b] = @b ..." for the columns given as "a, b ...".</summary>
    Friend Function SetList(ByVal felter As String) As String
        Return String.Join(", ", felter.Split(","c).Select(Function(c) "[" & c.Trim() & "] = @" & c.Trim()))
    End Function

End Module
