''' <summary>
''' What the generated table adapters repeat: the connection (My.Settings' Conn until the caller
''' sets its ConnectionString), the SqlDataAdapter that InitAdapter builds on first use, and Fill.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public MustInherit Class InitAdapterBase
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
                Me._adapter = Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    ''' <summary>The select command, its parameters in the order FillBy takes their values, and the
    ''' insert, update and delete commands that Update needs, all on Connection.</summary>
    Protected MustOverride Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
    
    Protected Function FillBy(ByVal dataTable As Global.System.Data.DataTable, ByVal ParamArray values() As Object) As Integer
        For i As Integer = 0 To values.Length - 1
            Me.Adapter.SelectCommand.Parameters(i).Value = values(i)
        Next
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Return Me.Adapter.Fill(dataTable)
    End Function
End Class
