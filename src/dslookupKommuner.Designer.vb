Option Strict Off
Option Explicit On

'''<summary>
'''The municipalities (Kommuner), edited in formSetupKommuner; the table has the shape of dsMedlem's Kommuner.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dslookupKommuner
    Inherits Global.System.Data.DataSet

    Private tableKommuner As KommunerDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dslookupKommuner"
        Me.tableKommuner = New KommunerDataTable()
        MyBase.Tables.Add(Me.tableKommuner)
    End Sub

    Public ReadOnly Property Kommuner() As KommunerDataTable
        Get
            Return Me.tableKommuner
        End Get
    End Property

    Public Class KommunerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Kommuner")
            With Me.Columns.Add("KommuneNavn", GetType(String))
                .AllowDBNull = false
                .MaxLength = 36
            End With
            With Me.Columns.Add("KommuneNummer", GetType(String))
                .AllowDBNull = false
                .MaxLength = 3
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("KommuneNummer")}
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KommunerDataTable()
        End Function
    End Class
End Class

Namespace dslookupKommunerTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KommunerTableAdapter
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
                    Dim t As New dslookupKommuner.KommunerDataTable()
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KommuneNavn, KommuneNummer FROM Kommuner ORDER BY KommuneNummer", Me.Connection)
                    Me._adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [Kommuner] ([KommuneNavn], [KommuneNummer]) VALUES (@KommuneNavn, @KommuneNummer)", t)
                    Me._adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [Kommuner] SET [KommuneNavn] = @KommuneNavn, [KommuneNummer] = @KommuneNummer WHERE ([KommuneNummer] = @Original_KommuneNummer)", t)
                    Me._adapter.DeleteCommand = RowCommand(Me.Connection, "DELETE FROM [Kommuner] WHERE ([KommuneNummer] = @Original_KommuneNummer)", t)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupKommuner.KommunerDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dslookupKommuner.KommunerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
