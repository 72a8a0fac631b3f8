'''<summary>The members whose agreement on one catalogue item is active on a date (report repYdelseModtagere).</summary>
Partial Public Class dsYdelseModtagere
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsYdelseModtagere")
        Me.YdelseModtagere = New YdelseModtagereDataTable()
        MyBase.Tables.Add(Me.YdelseModtagere)
    End Sub

    Public ReadOnly Property YdelseModtagere() As YdelseModtagereDataTable

    Public Class YdelseModtagereDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("YdelseModtagere")
            Me.Columns.Add("YdelseNavn", GetType(String))
            Me.Columns.Add("MedlemNummer", GetType(Integer))
            Me.Columns.Add("MedlemNavn", GetType(String))
            Me.Columns.Add("StartDato", GetType(Date))
            Me.Columns.Add("SlutDato", GetType(Date))
            Me.Columns.Add("OpkrævetTilDato", GetType(Date))
        End Sub
    End Class
End Class

Namespace dsYdelseModtagereTableAdapters

    Public Class YdelseModtagereTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Katalog.YdelseNavn, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Aftaler.StartDato, Aftaler.SlutDato, Aftaler.OpkrævetTilDato " &
                "FROM Aftaler INNER JOIN Medlemmer ON Medlemmer.MedlemIdent = Aftaler.MedlemIdent INNER JOIN Katalog ON Katalog.YdelseIdent = Aftaler.YdelseIdent " &
                "WHERE (Aftaler.YdelseIdent = @YdelseIdent) AND (Aftaler.StartDato <= @Dato) AND (Aftaler.SlutDato IS NULL OR Aftaler.SlutDato >= @Dato) " &
                "ORDER BY Medlemmer.MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 4)
            adapter.SelectCommand.Parameters.Add("@YdelseIdent", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsYdelseModtagere.YdelseModtagereDataTable, ByVal Dato As Date, ByVal YdelseIdent As Integer) As Integer
            Return Me.FillBy(dataTable, Dato, YdelseIdent)
        End Function
    End Class
End Namespace
