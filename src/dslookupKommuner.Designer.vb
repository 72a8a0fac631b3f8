Option Strict Off
Option Explicit On

'''<summary>
'''The municipalities (Kommuner), edited in formSetupKommuner; the table has the shape of dsMedlem's Kommuner.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dslookupKommuner
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dslookupKommuner"
        MyBase.Tables.Add(New KommunerDataTable())
    End Sub

    Public ReadOnly Property Kommuner() As KommunerDataTable
        Get
            Return CType(MyBase.Tables("Kommuner"), KommunerDataTable)
        End Get
    End Property

    Public Class KommunerDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Kommuner", "KommuneNavn", GetType(String), "KommuneNummer", GetType(String))
        End Sub
    End Class
End Class

Namespace dslookupKommunerTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KommunerTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dslookupKommuner.KommunerDataTable()
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KommuneNavn, KommuneNummer FROM Kommuner ORDER BY KommuneNummer", Me.Connection)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [Kommuner] ([KommuneNavn], [KommuneNummer]) VALUES (@KommuneNavn, @KommuneNummer)", t)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [Kommuner] SET [KommuneNavn] = @KommuneNavn, [KommuneNummer] = @KommuneNummer WHERE ([KommuneNummer] = @Original_KommuneNummer)", t)
            adapter.DeleteCommand = RowCommand(Me.Connection, "DELETE FROM [Kommuner] WHERE ([KommuneNummer] = @Original_KommuneNummer)", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dslookupKommuner.KommunerDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dslookupKommuner.KommunerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
