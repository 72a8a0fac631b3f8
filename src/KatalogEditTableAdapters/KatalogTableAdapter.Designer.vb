Namespace KatalogEditTableAdapters

    '''<summary>One catalogue item for the edit dialog; a new row is inserted and refreshed with its identity.</summary>
    Public Class KatalogTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Const columns As String = "YdelseIdent, YdelseNavn, YdelseBemarkning, YdelsePris, YdelseMoms, PrisPeriode, ForudBetaling, FakturaTextKort, FakturaTextLang, BetalingsFri, MomsKonto, PrisPeriodeAntal, OpkrævningsPeriode, Abonnement, KontoIdent, AfdelingID"
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT " & columns & " FROM Katalog WHERE (YdelseIdent = @YdelseIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@YdelseIdent", Global.System.Data.SqlDbType.Int, 4)
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [Katalog] ([YdelseNavn], [YdelseBemarkning], [YdelsePris], [YdelseMoms], [PrisPeriode], [ForudBetaling], [FakturaTextKort], [FakturaTextLang], [BetalingsFri], [MomsKonto], [PrisPeriodeAntal], [OpkrævningsPeriode], [Abonnement], [KontoIdent], [AfdelingID]) " &
                "VALUES (@YdelseNavn, @YdelseBemarkning, @YdelsePris, @YdelseMoms, @PrisPeriode, @ForudBetaling, @FakturaTextKort, @FakturaTextLang, @BetalingsFri, @MomsKonto, @PrisPeriodeAntal, @OpkrævningsPeriode, @Abonnement, @KontoIdent, @AfdelingID);" & vbCrLf &
                "SELECT " & columns & " FROM Katalog WHERE (YdelseIdent = SCOPE_IDENTITY())", Me.Connection)
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [Katalog] SET [YdelseNavn] = @YdelseNavn, [YdelseBemarkning] = @YdelseBemarkning, [YdelsePris] = @YdelsePris, [YdelseMoms] = @YdelseMoms, [PrisPeriode] = @PrisPeriode, [ForudBetaling] = @ForudBetaling, " &
                "[FakturaTextKort] = @FakturaTextKort, [FakturaTextLang] = @FakturaTextLang, [BetalingsFri] = @BetalingsFri, [MomsKonto] = @MomsKonto, [PrisPeriodeAntal] = @PrisPeriodeAntal, [OpkrævningsPeriode] = @OpkrævningsPeriode, [Abonnement] = @Abonnement, " &
                "[KontoIdent] = @KontoIdent, [AfdelingID] = @AfdelingID WHERE ([YdelseIdent] = @Original_YdelseIdent);" & vbCrLf &
                "SELECT " & columns & " FROM Katalog WHERE (YdelseIdent = @Original_YdelseIdent)", Me.Connection)
            For Each command As Global.System.Data.SqlClient.SqlCommand In New Global.System.Data.SqlClient.SqlCommand() {adapter.InsertCommand, adapter.UpdateCommand}
                With command.Parameters
                    .Add("@YdelseNavn", Global.System.Data.SqlDbType.NVarChar, 0, "YdelseNavn")
                    .Add("@YdelseBemarkning", Global.System.Data.SqlDbType.NVarChar, 0, "YdelseBemarkning")
                    .Add("@YdelsePris", Global.System.Data.SqlDbType.Money, 0, "YdelsePris")
                    .Add("@YdelseMoms", Global.System.Data.SqlDbType.Money, 0, "YdelseMoms")
                    .Add("@PrisPeriode", Global.System.Data.SqlDbType.SmallInt, 0, "PrisPeriode")
                    .Add("@ForudBetaling", Global.System.Data.SqlDbType.Bit, 0, "ForudBetaling")
                    .Add("@FakturaTextKort", Global.System.Data.SqlDbType.NVarChar, 0, "FakturaTextKort")
                    .Add("@FakturaTextLang", Global.System.Data.SqlDbType.NVarChar, 0, "FakturaTextLang")
                    .Add("@BetalingsFri", Global.System.Data.SqlDbType.SmallInt, 0, "BetalingsFri")
                    .Add("@MomsKonto", Global.System.Data.SqlDbType.Int, 0, "MomsKonto")
                    .Add("@PrisPeriodeAntal", Global.System.Data.SqlDbType.SmallInt, 0, "PrisPeriodeAntal")
                    .Add("@OpkrævningsPeriode", Global.System.Data.SqlDbType.SmallInt, 0, "OpkrævningsPeriode")
                    .Add("@Abonnement", Global.System.Data.SqlDbType.Bit, 0, "Abonnement")
                    .Add("@KontoIdent", Global.System.Data.SqlDbType.Int, 0, "KontoIdent")
                    .Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, "AfdelingID")
                End With
            Next
            adapter.UpdateCommand.Parameters.Add("@Original_YdelseIdent", Global.System.Data.SqlDbType.Int, 0, "YdelseIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As KatalogEdit.KatalogDataTable, ByVal YdelseIdent As Integer) As Integer
            Return Me.FillBy(dataTable, YdelseIdent)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As KatalogEdit.KatalogDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Public Class TableAdapterManager
        Inherits dsKatalogTableAdapters.TableAdapterManager

        Public Property KatalogTableAdapter() As KatalogTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As KatalogEdit) As Integer
            If (dataSet Is Nothing) OrElse Not dataSet.HasChanges Then
                Return 0
            End If
            Return Me.KatalogTableAdapter.Update(dataSet.Katalog)
        End Function
    End Class
End Namespace
