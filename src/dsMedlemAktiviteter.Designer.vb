'''<summary>
'''One member (Medlemmer) and the member-activity links (MedlemAktiviteter), joined by the relation
'''FK_MedlemAktiviteter_Medlemmer without a constraint: every link is filled, the member after them.
'''A link is unique, so linking a member to an activity twice fails in the grid (its DataError).
'''</summary>
Partial Public Class dsMedlemAktiviteter
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsMedlemAktiviteter")
        Me.Medlemmer = New Global.IxdeRix.SimpleDataTable("Medlemmer", "MedlemIdent", GetType(Integer), "MedlemNavn", GetType(String))
        Me.MedlemAktiviteter = New Global.IxdeRix.SimpleDataTable("MedlemAktiviteter", "MedlemID", GetType(Integer), "AktivitetID", GetType(Integer))
        Me.MedlemAktiviteter.Constraints.Add("Link", New Global.System.Data.DataColumn() {Me.MedlemAktiviteter.Columns("MedlemID"), Me.MedlemAktiviteter.Columns("AktivitetID")}, True)
        MyBase.Tables.Add(Me.Medlemmer)
        MyBase.Tables.Add(Me.MedlemAktiviteter)
        MyBase.Relations.Add("FK_MedlemAktiviteter_Medlemmer", Me.Medlemmer.Columns("MedlemIdent"), Me.MedlemAktiviteter.Columns("MedlemID"), False)
    End Sub

    Public ReadOnly Property Medlemmer() As Global.System.Data.DataTable

    Public ReadOnly Property MedlemAktiviteter() As Global.System.Data.DataTable
End Class

Namespace dsMedlemAktiviteterTableAdapters

    Public Class MedlemmerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemIdent, MedlemNavn FROM Medlemmer WHERE (MedlemIdent = @MedlemIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal MedlemIdent As Integer) As Integer
            Return Me.FillBy(dataTable, MedlemIdent)
        End Function
    End Class

    '''<summary>Every member-activity link; added, changed and removed links are written back.</summary>
    Public Class MedlemAktiviteterTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemID, AktivitetID FROM MedlemAktiviteter", Me.Connection)
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [MedlemAktiviteter] ([MedlemID], [AktivitetID]) VALUES (@MedlemID, @AktivitetID)", Me.Connection)
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [MedlemAktiviteter] SET [AktivitetID] = @AktivitetID " &
                "WHERE ([MedlemID] = @Original_MedlemID) AND ([AktivitetID] = @Original_AktivitetID)", Me.Connection)
            adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM [MedlemAktiviteter] " &
                "WHERE ([MedlemID] = @Original_MedlemID) AND ([AktivitetID] = @Original_AktivitetID)", Me.Connection)
            adapter.InsertCommand.Parameters.Add("@MedlemID", Global.System.Data.SqlDbType.Int, 0, "MedlemID")
            adapter.InsertCommand.Parameters.Add("@AktivitetID", Global.System.Data.SqlDbType.Int, 0, "AktivitetID")
            adapter.UpdateCommand.Parameters.Add("@AktivitetID", Global.System.Data.SqlDbType.Int, 0, "AktivitetID")
            For Each command As Global.System.Data.SqlClient.SqlCommand In New Global.System.Data.SqlClient.SqlCommand() {adapter.UpdateCommand, adapter.DeleteCommand}
                command.Parameters.Add("@Original_MedlemID", Global.System.Data.SqlDbType.Int, 0, "MedlemID").SourceVersion = Global.System.Data.DataRowVersion.Original
                command.Parameters.Add("@Original_AktivitetID", Global.System.Data.SqlDbType.Int, 0, "AktivitetID").SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As dsMedlemAktiviteter) As Integer
            Return Me.Adapter.Update(dataSet.MedlemAktiviteter)
        End Function
    End Class
End Namespace
