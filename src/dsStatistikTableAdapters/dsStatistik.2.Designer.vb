Option Strict Off
Option Explicit On

Namespace dsStatistikTableAdapters

    Partial Public Class viewStatistikAldersGrupperTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsStatistik.viewStatistikAldersGrupperDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT Tekst FROM viewStatistikAldersGrupper ORDER BY FraAlder")
        End Function
    End Class

    '''<summary>The age band that an age falls in.</summary>
    Public Class getAldersGruppeTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsStatistik.getAldersGruppeDataTable, ByVal Alder As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT Tekst FROM StatistikAldersGrupper WHERE (FraAlder <= @Alder) AND (TilAlder >= @Alder) ORDER BY FraAlder", "@Alder", Alder)
        End Function
    End Class

    '''<summary>The age bands, lowest first; Update writes back the edited, added and deleted bands.</summary>
    Public Class EditStatistikAldersGrupperTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Private Const Felter As String = "SELECT AldersGruppeID, FraAlder, TilAlder, Tekst FROM StatistikAldersGrupper "

        Public Overloads Overridable Function Fill(ByVal dataTable As dsStatistik.EditStatistikAldersGrupperDataTable) As Integer
            Return Me.FillBy(dataTable, Felter & "ORDER BY FraAlder")
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsStatistik.EditStatistikAldersGrupperDataTable) As Integer
            Return Me.UpdateBy(dataTable,
                "INSERT INTO [StatistikAldersGrupper] ([FraAlder], [TilAlder], [Tekst]) VALUES (@FraAlder, @TilAlder, @Tekst); " &
                Felter & "WHERE (AldersGruppeID = SCOPE_IDENTITY())",
                "UPDATE [StatistikAldersGrupper] SET [FraAlder] = @FraAlder, [TilAlder] = @TilAlder, [Tekst] = @Tekst WHERE ([AldersGruppeID] = @Original_AldersGruppeID)",
                "DELETE FROM [StatistikAldersGrupper] WHERE ([AldersGruppeID] = @Original_AldersGruppeID)", "AldersGruppeID")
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
        Inherits Global.IxdeRix.TableAdapterBase

        Protected Function FillTilskud(ByVal dataTable As Global.System.Data.DataTable, ByVal periode As Boolean, ByVal Dato As Date, ByVal NaesteAar As Date, ByVal KrevetMaaneder As Integer,
                                       ByVal KrevetPosteringer As String, ByVal PosteringerKonto As Integer, ByVal AarStart As Date) As Integer
            Dim aktivitet As Boolean = dataTable.Columns.Contains("AktivitetNavn")
            Dim kolonner As String = String.Join(", ", From c As Global.System.Data.DataColumn In dataTable.Columns Where c.ColumnName <> "AldersGruppe" Select "[" & c.ColumnName & "]")
            Dim sidsteDag As String = If(periode, "DATEADD(day, -1, CASE WHEN M.MedlemUdmeldDato IS NULL OR M.MedlemUdmeldDato > @NaesteAar THEN @NaesteAar ELSE M.MedlemUdmeldDato END)", "@Dato")
            Return Me.FillBy(dataTable, "SELECT " & kolonner & " FROM (SELECT M.*, " &
                "DATEDIFF(year, M.MedlemFodselsDato, @Dato) - CASE WHEN DATEADD(year, DATEDIFF(year, M.MedlemFodselsDato, @Dato), M.MedlemFodselsDato) > @Dato THEN 1 ELSE 0 END AS Alder, " &
                "DATEDIFF(month, CASE WHEN M.MedlemIndmeldDato > @AarStart THEN M.MedlemIndmeldDato ELSE @AarStart END, " & sidsteDag & ") + 1 AS IndmeldteMaaneder, " &
                "(SELECT COUNT(*) FROM Posteringer WHERE (Posteringer.MedlemIdent = M.MedlemIdent) AND (Posteringer.Konto = @PosteringerKonto) " &
                "AND (Posteringer.[BogførDato] >= @AarStart) AND (Posteringer.[BogførDato] < @NaesteAar)) AS [AntalOpkrævninger]" &
                If(aktivitet, ", Aktiviteter.AktivitetNavn FROM viewStatistikMedlemmer AS M INNER JOIN MedlemAktiviteter ON MedlemAktiviteter.MedlemID = M.MedlemIdent " &
                    "INNER JOIN Aktiviteter ON Aktiviteter.AktivitetID = MedlemAktiviteter.AktivitetID", " FROM viewStatistikMedlemmer AS M") &
                If(periode, " WHERE (M.MedlemIndmeldDato < @NaesteAar) AND (M.MedlemUdmeldDato IS NULL OR M.MedlemUdmeldDato > @AarStart)",
                    " WHERE (M.MedlemIndmeldDato <= @Dato) AND (M.MedlemUdmeldDato IS NULL OR M.MedlemUdmeldDato > @Dato)") &
                ") AS T WHERE (IndmeldteMaaneder >= @KrevetMaaneder) AND ([AntalOpkrævninger] >= CONVERT(int, @KrevetPosteringer)) ORDER BY MedlemNummer" & If(aktivitet, ", AktivitetNavn", ""),
                "@Dato", Dato, "@NaesteAar", NaesteAar, "@KrevetMaaneder", KrevetMaaneder, "@KrevetPosteringer", KrevetPosteringer, "@PosteringerKonto", PosteringerKonto, "@AarStart", AarStart)
        End Function
    End Class

    '''<summary>Counts on a date: Fill(table, Dato, next 1 January, months, postings, account, this 1 January).</summary>
    Public MustInherit Class TilskudDatoTableAdapter(Of TTable As Global.System.Data.DataTable)
        Inherits TilskudTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As TTable, ByVal Dato As Date, ByVal NaesteAar As Date, ByVal KrevetMaaneder As Integer,
                                                   ByVal KrevetPosteringer As String, ByVal PosteringerKonto As Integer, ByVal AarStart As Date) As Integer
            Return Me.FillTilskud(dataTable, False, Dato, NaesteAar, KrevetMaaneder, KrevetPosteringer, PosteringerKonto, AarStart)
        End Function
    End Class

    '''<summary>Counts for the year: Fill(table, Dato, next 1 January, months, postings, this 1 January, account).</summary>
    Public MustInherit Class TilskudPeriodeTableAdapter(Of TTable As Global.System.Data.DataTable)
        Inherits TilskudTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As TTable, ByVal Dato As Date, ByVal NaesteAar As Date, ByVal KrevetMaaneder As Integer,
                                                   ByVal KrevetPosteringer As String, ByVal AarStart As Date, ByVal PosteringerKonto As Integer) As Integer
            Return Me.FillTilskud(dataTable, True, Dato, NaesteAar, KrevetMaaneder, KrevetPosteringer, PosteringerKonto, AarStart)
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
