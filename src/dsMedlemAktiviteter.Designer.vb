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
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal MedlemIdent As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT MedlemIdent, MedlemNavn FROM Medlemmer WHERE (MedlemIdent = @MedlemIdent)", "@MedlemIdent", MedlemIdent)
        End Function
    End Class

    Public Class MedlemAktiviteterTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MedlemID, AktivitetID FROM MedlemAktiviteter")
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As dsMedlemAktiviteter) As Integer
            Return Me.UpdateBy(dataSet.MedlemAktiviteter,
                "INSERT INTO [MedlemAktiviteter] ([MedlemID], [AktivitetID]) VALUES (@MedlemID, @AktivitetID)",
                "UPDATE [MedlemAktiviteter] SET [AktivitetID] = @AktivitetID WHERE ([MedlemID] = @Original_MedlemID) AND ([AktivitetID] = @Original_AktivitetID)",
                "DELETE FROM [MedlemAktiviteter] WHERE ([MedlemID] = @Original_MedlemID) AND ([AktivitetID] = @Original_AktivitetID)", "MedlemID", "AktivitetID")
        End Function
    End Class
End Namespace
