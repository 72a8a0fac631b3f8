Option Strict Off
Option Explicit On

Namespace dsStatistikTableAdapters

    Partial Public Class viewStatistikAldersGrupperTableAdapter

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Tekst FROM viewStatistikAldersGrupper ORDER BY FraAlder", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsStatistik.viewStatistikAldersGrupperDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>The age band that an age falls in.</summary>
    Public Class getAldersGruppeTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Tekst FROM StatistikAldersGrupper WHERE (FraAlder <= @Alder) AND (TilAlder >= @Alder) ORDER BY FraAlder", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Alder", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsStatistik.getAldersGruppeDataTable, ByVal Alder As Integer) As Integer
            Return Me.FillBy(dataTable, Alder)
        End Function
    End Class

    '''<summary>The age bands, lowest first; Update writes back the edited, added and deleted bands.</summary>
    Public Class EditStatistikAldersGrupperTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Private Const Felter As String = "SELECT AldersGruppeID, FraAlder, TilAlder, Tekst FROM StatistikAldersGrupper "

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dsStatistik.EditStatistikAldersGrupperDataTable()
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter(Felter & "ORDER BY FraAlder", Me.Connection)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [StatistikAldersGrupper] ([FraAlder], [TilAlder], [Tekst]) VALUES (@FraAlder, @TilAlder, @Tekst); " &
                Felter & "WHERE (AldersGruppeID = SCOPE_IDENTITY())", t)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [StatistikAldersGrupper] SET [FraAlder] = @FraAlder, [TilAlder] = @TilAlder, [Tekst] = @Tekst WHERE ([AldersGruppeID] = @Original_AldersGruppeID)", t)
            adapter.DeleteCommand = RowCommand(Me.Connection, "DELETE FROM [StatistikAldersGrupper] WHERE ([AldersGruppeID] = @Original_AldersGruppeID)", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsStatistik.EditStatistikAldersGrupperDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsStatistik.EditStatistikAldersGrupperDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    '''<summary>
    '''The grant and federation counts: the active members with a birth date (view
    '''viewStatistikMedlemmer) enrolled on Dato (periode False) or at some day of the year from AarStart
    '''up to NaesteAar (periode True); one row a member or, where the table has AktivitetNavn, one row a
    '''member and activity. Alder is the age on Dato, IndmeldteMaaneder the started months enrolled in
    '''the year (up to Dato when counting on Dato), AntalOpkrævninger the postings on PosteringerKonto
    '''booked in the year; only members with at least KrevetMaaneder and KrevetPosteringer of these
    '''are given. The columns are the table's own; AldersGruppe is left to the forms.
    '''</summary>
    Public MustInherit Class TilskudTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        '''<summary>The query for the table's columns; FillBy takes Dato, NaesteAar, KrevetMaaneder, KrevetPosteringer, PosteringerKonto, AarStart.</summary>
        Protected Function TilskudAdapter(ByVal dataTable As Global.System.Data.DataTable, ByVal periode As Boolean) As Global.System.Data.SqlClient.SqlDataAdapter
            Dim aktivitet As Boolean = dataTable.Columns.Contains("AktivitetNavn")
            Dim kolonner As String = String.Join(", ", From c As Global.System.Data.DataColumn In dataTable.Columns Where c.ColumnName <> "AldersGruppe" Select "[" & c.ColumnName & "]")
            Dim sidsteDag As String = If(periode, "DATEADD(day, -1, CASE WHEN M.MedlemUdmeldDato IS NULL OR M.MedlemUdmeldDato > @NaesteAar THEN @NaesteAar ELSE M.MedlemUdmeldDato END)", "@Dato")
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT " & kolonner & " FROM (SELECT M.*, " &
                "DATEDIFF(year, M.MedlemFodselsDato, @Dato) - CASE WHEN DATEADD(year, DATEDIFF(year, M.MedlemFodselsDato, @Dato), M.MedlemFodselsDato) > @Dato THEN 1 ELSE 0 END AS Alder, " &
                "DATEDIFF(month, CASE WHEN M.MedlemIndmeldDato > @AarStart THEN M.MedlemIndmeldDato ELSE @AarStart END, " & sidsteDag & ") + 1 AS IndmeldteMaaneder, " &
                "(SELECT COUNT(*) FROM Posteringer WHERE (Posteringer.MedlemIdent = M.MedlemIdent) AND (Posteringer.Konto = @PosteringerKonto) " &
                "AND (Posteringer.[BogførDato] >= @AarStart) AND (Posteringer.[BogførDato] < @NaesteAar)) AS [AntalOpkrævninger]" &
                If(aktivitet, ", Aktiviteter.AktivitetNavn FROM viewStatistikMedlemmer AS M INNER JOIN MedlemAktiviteter ON MedlemAktiviteter.MedlemID = M.MedlemIdent " &
                    "INNER JOIN Aktiviteter ON Aktiviteter.AktivitetID = MedlemAktiviteter.AktivitetID", " FROM viewStatistikMedlemmer AS M") &
                If(periode, " WHERE (M.MedlemIndmeldDato < @NaesteAar) AND (M.MedlemUdmeldDato IS NULL OR M.MedlemUdmeldDato > @AarStart)",
                    " WHERE (M.MedlemIndmeldDato <= @Dato) AND (M.MedlemUdmeldDato IS NULL OR M.MedlemUdmeldDato > @Dato)") &
                ") AS T WHERE (IndmeldteMaaneder >= @KrevetMaaneder) AND ([AntalOpkrævninger] >= CONVERT(int, @KrevetPosteringer)) ORDER BY MedlemNummer" & If(aktivitet, ", AktivitetNavn", ""), Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@NaesteAar", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@KrevetMaaneder", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@KrevetPosteringer", Global.System.Data.SqlDbType.NVarChar)
            adapter.SelectCommand.Parameters.Add("@PosteringerKonto", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@AarStart", Global.System.Data.SqlDbType.DateTime)
            Return adapter
        End Function
    End Class

    '''<summary>Counts on a date: Fill(table, Dato, next 1 January, months, postings, account, this 1 January).</summary>
    Public MustInherit Class TilskudDatoTableAdapter(Of TTable As {Global.System.Data.DataTable, New})
        Inherits TilskudTableAdapter

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.TilskudAdapter(New TTable(), False)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As TTable, ByVal Dato As Date, ByVal NaesteAar As Date, ByVal KrevetMaaneder As Integer,
                                                   ByVal KrevetPosteringer As String, ByVal PosteringerKonto As Integer, ByVal AarStart As Date) As Integer
            Return Me.FillBy(dataTable, Dato, NaesteAar, KrevetMaaneder, KrevetPosteringer, PosteringerKonto, AarStart)
        End Function
    End Class

    '''<summary>Counts for the year: Fill(table, Dato, next 1 January, months, postings, this 1 January, account).</summary>
    Public MustInherit Class TilskudPeriodeTableAdapter(Of TTable As {Global.System.Data.DataTable, New})
        Inherits TilskudTableAdapter

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.TilskudAdapter(New TTable(), True)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As TTable, ByVal Dato As Date, ByVal NaesteAar As Date, ByVal KrevetMaaneder As Integer,
                                                   ByVal KrevetPosteringer As String, ByVal AarStart As Date, ByVal PosteringerKonto As Integer) As Integer
            Return Me.FillBy(dataTable, Dato, NaesteAar, KrevetMaaneder, KrevetPosteringer, PosteringerKonto, AarStart)
        End Function
    End Class

    Public Class MedlemsTilskudDatoTableAdapter
        Inherits TilskudDatoTableAdapter(Of dsStatistik.MedlemsTilskudDatoDataTable)
    End Class

    Public Class MedlemsTilskudPeriodeTableAdapter
        Inherits TilskudPeriodeTableAdapter(Of dsStatistik.MedlemsTilskudPeriodeDataTable)
    End Class

    Public Class AktivitetsTilskudDatoTableAdapter
        Inherits TilskudDatoTableAdapter(Of dsStatistik.AktivitetsTilskudDatoDataTable)
    End Class

    Public Class AktivitetsTilskudPeriodeTableAdapter
        Inherits TilskudPeriodeTableAdapter(Of dsStatistik.AktivitetsTilskudPeriodeDataTable)
    End Class

    Public Class SpecialForbundDatoTableAdapter
        Inherits TilskudDatoTableAdapter(Of dsStatistik.SpecialForbundDatoDataTable)
    End Class

    Public Class SpecialForbundPeriodeTableAdapter
        Inherits TilskudPeriodeTableAdapter(Of dsStatistik.SpecialForbundPeriodeDataTable)
    End Class

    Public Class SF_MedlemmerDatoTableAdapter
        Inherits TilskudDatoTableAdapter(Of dsStatistik.SF_MedlemmerDatoDataTable)
    End Class

    Public Class SF_MedlemmerPeriodeTableAdapter
        Inherits TilskudPeriodeTableAdapter(Of dsStatistik.SF_MedlemmerPeriodeDataTable)
    End Class
End Namespace
