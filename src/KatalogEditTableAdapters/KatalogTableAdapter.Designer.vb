Namespace KatalogEditTableAdapters

    '''<summary>One catalogue item for the edit dialog; a new row is inserted and refreshed with its identity.</summary>
    Public Class KatalogTableAdapter
        Inherits dsKatalogTableAdapters.AdapterBase

        Private Const Felter As String = "YdelseNavn, YdelseBemarkning, YdelsePris, YdelseMoms, PrisPeriode, ForudBetaling, FakturaTextKort, FakturaTextLang, " &
            "BetalingsFri, MomsKonto, PrisPeriodeAntal, OpkrævningsPeriode, Abonnement, KontoIdent, AfdelingID"

        Public Overloads Overridable Function Fill(ByVal dataTable As KatalogEdit.KatalogDataTable, ByVal YdelseIdent As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT YdelseIdent, " & Felter & " FROM Katalog WHERE (YdelseIdent = @YdelseIdent)", "@YdelseIdent", YdelseIdent)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As KatalogEdit.KatalogDataTable) As Integer
            Me.Adapter.InsertCommand = Me.RowCommand(dataTable, "INSERT INTO [Katalog] (" & Felter & ") VALUES (@YdelseNavn, @YdelseBemarkning, @YdelsePris, @YdelseMoms, " &
                "@PrisPeriode, @ForudBetaling, @FakturaTextKort, @FakturaTextLang, @BetalingsFri, @MomsKonto, @PrisPeriodeAntal, @OpkrævningsPeriode, @Abonnement, @KontoIdent, @AfdelingID);" & vbCrLf &
                "SELECT YdelseIdent, " & Felter & " FROM Katalog WHERE (YdelseIdent = SCOPE_IDENTITY())")
            Me.Adapter.UpdateCommand = Me.RowCommand(dataTable, "UPDATE [Katalog] SET [YdelseNavn] = @YdelseNavn, [YdelseBemarkning] = @YdelseBemarkning, [YdelsePris] = @YdelsePris, " &
                "[YdelseMoms] = @YdelseMoms, [PrisPeriode] = @PrisPeriode, [ForudBetaling] = @ForudBetaling, [FakturaTextKort] = @FakturaTextKort, [FakturaTextLang] = @FakturaTextLang, " &
                "[BetalingsFri] = @BetalingsFri, [MomsKonto] = @MomsKonto, [PrisPeriodeAntal] = @PrisPeriodeAntal, [OpkrævningsPeriode] = @OpkrævningsPeriode, [Abonnement] = @Abonnement, " &
                "[KontoIdent] = @KontoIdent, [AfdelingID] = @AfdelingID WHERE ([YdelseIdent] = @Original_YdelseIdent);" & vbCrLf &
                "SELECT YdelseIdent, " & Felter & " FROM Katalog WHERE (YdelseIdent = @YdelseIdent)")
            Me.Adapter.UpdateCommand.Parameters.Add("@Original_YdelseIdent", Global.System.Data.SqlDbType.Int, 0, "YdelseIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return Me.Adapter.Update(dataTable)
        End Function

        ' One parameter per column of the table, typed as the column is, taking the row's current value.
        Private Function RowCommand(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String) As Global.System.Data.SqlClient.SqlCommand
            Dim cmd As New Global.System.Data.SqlClient.SqlCommand(sql, Me.Connection)
            For Each col As Global.System.Data.DataColumn In dataTable.Columns
                Dim t As Global.System.Data.SqlDbType = Global.System.Data.SqlDbType.Int
                If col.DataType Is GetType(String) Then t = Global.System.Data.SqlDbType.NVarChar
                If col.DataType Is GetType(Decimal) Then t = Global.System.Data.SqlDbType.Money
                If col.DataType Is GetType(Short) Then t = Global.System.Data.SqlDbType.SmallInt
                If col.DataType Is GetType(Boolean) Then t = Global.System.Data.SqlDbType.Bit
                cmd.Parameters.Add("@" & col.ColumnName, t, 0, col.ColumnName)
            Next
            Return cmd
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
