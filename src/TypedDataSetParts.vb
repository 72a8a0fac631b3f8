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
