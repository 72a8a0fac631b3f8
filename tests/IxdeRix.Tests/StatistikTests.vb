Imports Microsoft.Reporting.WinForms

''' <summary>The municipal grant count, the head federation count and the age groups.</summary>
Partial Public Class StatistikTests

    ' Members of 2023: Anna (13 on 15-06, two activities, billed on 300), Bo (33 on 15-06, enrolled
    ' 10-05, billed), Carl (24, resigned 01-03, billed), Finn (43, billed on 400 only); not counted:
    ' Dora (passive) and Eva (no birth date).
    Private Sub Klub()
        ' Only a customer catalog is made; these reports read no login catalog.
        TestDb.NewCustomerDb()
        TestDb.BehindLogin(1, 1)
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        ' In a fresh catalog Roning gets ident 1 and Svømning 2, the numbers the members' activity
        ' lists use.
        TestDb.Exec("INSERT INTO Aktiviteter (AktivitetNavn) VALUES ('Roning'), ('Svømning')")
        Medlem(1, "Anna", #3/1/2010#, "K", #1/1/2020#, Nothing, 300, 1, 1, 2)
        Medlem(2, "Bo", #6/15/1990#, "M", #5/10/2023#, Nothing, 300, 1, 1)
        Medlem(3, "Carl", #6/16/1998#, "M", #1/1/2021#, #3/1/2023#, 300, 1)
        Medlem(4, "Finn", #1/1/1980#, "M", #1/1/2019#, Nothing, 400, 1)
        Medlem(5, "Dora", #1/1/2000#, "K", #1/1/2019#, Nothing, 300, 2)
        Medlem(6, "Eva", Nothing, "K", #1/1/2019#, Nothing, 300, 1)
    End Sub

    ''' <summary>
    ''' Adds one member with a 100 'F' posting on 1 Feb 2023 to account konto in year 1, plus one
    ''' link for each activity ident given.
    ''' </summary>
    Private Sub Medlem(ByVal nr As Integer, ByVal navn As String, ByVal fodt As Date?, ByVal koen As String, ByVal indmeldt As Date, ByVal udmeldt As Date?,
                       ByVal konto As Integer, ByVal status As Integer, ByVal ParamArray aktiviteter() As Integer)
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, MedlemFodselsDato, MedlemKoen, MedlemIndmeldDato, MedlemUdmeldDato, Status) " &
                    "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", nr, navn, fodt, koen, indmeldt, udmeldt, status)
        ' The ident is looked up by member number, so each number may be used once only.
        Dim id As Integer = CInt(TestDb.Scalar("SELECT MedlemIdent FROM Medlemmer WHERE MedlemNummer = @p0", nr))
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, PosteringType, [BogførDato], Kredit) VALUES (1, @p0, @p1, 'F', @p2, 100)", konto, id, #2/1/2023#)
        For Each a As Integer In aktiviteter
            TestDb.Exec("INSERT INTO MedlemAktiviteter (MedlemID, AktivitetID) VALUES (@p0, @p1)", id, a)
        Next
    End Sub

    ' What a report viewer shows: each row of a DataSet's grid as the named columns' values, and the parameters.
    Private Function Vist(ByVal rv As ReportViewer, ByVal dataSet As String, ByVal ParamArray kolonner() As String) As String()
        ' Find searches the viewer's control tree by name. Single throws unless exactly one
        ' control has the data set's name.
        Dim grid = CType(rv.Controls.Find(dataSet, True).Single(), DataGridView)
        ' Each row's named cells are joined with spaces. With no columns named, every row is an
        ' empty string, which lets callers count rows.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" ", kolonner.Select(Function(k) CStr(r.Cells(k).Value)))).ToArray()
    End Function

    Private Function Parametre(ByVal rv As ReportViewer) As String
        ' The text of the one control named "Parameters", searched recursively like the grids.
        Return rv.Controls.Find("Parameters", True).Single().Text
    End Function

    <Fact>
    Public Sub Grant_count_for_the_year_takes_the_required_months_and_collections()
        Klub()
        ' Metode 2 counts the year 2023 and requires 3 months and a posting on account 300, with
        ' the age split at 25.
        Dim f As New formKommuneTilskud With {.Dato = #6/15/2023#, .Metode = 2, .KrevetMaaneder = 3, .KrevetPosteringer = 1, .PosteringerKonto = 300, .AldersGrense = 25}
        f.Show()
        ' Anna is 13 and Bo 33. Finn is left out, as his only posting is on account 400.
        Assert.Equal({"1 Under 25", "2 Over 25"}, Vist(f.ReportViewer3, "MedlemsTilskud", "MedlemNummer", "AldersGruppe"))
        ' Bo enrolled on 10 May, so he counts 8 months, May to December. Anna, a member all year,
        ' counts 12 for each of her two activities.
        Assert.Equal({"1 Roning 12", "1 Svømning 12", "2 Roning 8"}, Vist(f.ReportViewer2, "AktivitetsTilskudPeriode", "MedlemNummer", "AktivitetNavn", "IndmeldteMaaneder"))
        ' The summary viewer shows the same 2 members and 3 activity rows as the detail viewers.
        Assert.Equal(2, Vist(f.ReportViewer1, "MedlemsTilskud").Length)
        Assert.Equal(3, Vist(f.ReportViewer1, "AktivitetsTilskud").Length)
        Assert.Contains("Dato = År: 2023", Parametre(f.ReportViewer1))
        Assert.Contains("AntMdrShow = True", Parametre(f.ReportViewer3))
        Assert.Contains("LicensNavn = Roklubben", Parametre(f.ReportViewer2))
        f.Close()
    End Sub

    <Fact>
    Public Sub Grant_count_on_a_date_takes_those_enrolled_that_day_with_their_age_that_day()
        Klub()
        ' Gitte is born the day after the count date, so on 15-06-2023 she is 32 and under 33. Bo,
        ' born 15-06-1990, turns 33 that day and is over.
        Medlem(7, "Gitte", #6/16/1990#, "K", #1/1/2019#, Nothing, 400, 1)
        ' Metode 1 counts those enrolled on the date, with no months or postings required, so Finn
        ' and Gitte appear though billed only on 400.
        Dim f As New formKommuneTilskud With {.Dato = #6/15/2023#, .Metode = 1, .PosteringerKonto = 300, .AldersGrense = 33}
        f.Show()
        Assert.Equal({"1 Under 33", "2 Over 33", "4 Over 33", "7 Under 33"}, Vist(f.ReportViewer3, "MedlemsTilskud", "MedlemNummer", "AldersGruppe"))
        Assert.Contains("Dato = Dato: 15-06-2023", Parametre(f.ReportViewer3))
        ' With no postings required, the posting count column is hidden.
        Assert.Contains("AntOpkrShow = False", Parametre(f.ReportViewer2))
        f.Close()
        ' Requiring 6 months and a posting on 300 leaves only Anna. Bo, enrolled 10 May, has about
        ' a month by 15 June.
        f = New formKommuneTilskud With {.Dato = #6/15/2023#, .Metode = 1, .KrevetMaaneder = 6, .KrevetPosteringer = 1, .PosteringerKonto = 300, .AldersGrense = 33}
        f.Show()
        Assert.Equal({"1"}, Vist(f.ReportViewer3, "MedlemsTilskud", "MedlemNummer"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Federation_count_gives_members_by_age_group_and_sex()
        Klub()
        Dim f As New formSpecialforbundStatistik With {.Dato = #6/15/2023#, .Metode = 1}
        f.Show()
        ' Anna falls in 13 to 17, Bo (33) and Finn (43) in 25 to 59. Carl, who resigned before the
        ' date, is absent.
        Assert.Equal({"1 13 - 17 Kvinde", "2 25 - 59 Mand", "4 25 - 59 Mand"}, Vist(f.ReportViewer1, "SF_Medlemmer", "MedlemNummer", "AldersGruppe", "Køn"))
        Assert.Equal({"1 Roning 13 - 17", "1 Svømning 13 - 17", "2 Roning 25 - 59"}, Vist(f.ReportViewer1, "StatistikSpecialForbund", "MedlemNummer", "AktivitetNavn", "AldersGruppe"))
        Assert.Contains("Dato = Dato: 15-06-2023", Parametre(f.ReportViewer1))
        f.Close()
        f = New formSpecialforbundStatistik With {.Dato = #6/15/2023#, .Metode = 2}
        f.Show()
        ' Counting the whole year brings Carl back, as he was a member part of 2023.
        Assert.Equal({"1", "2", "3", "4"}, Vist(f.ReportViewer1, "SF_Medlemmer", "MedlemNummer"))
        Assert.Contains("Dato = År: 2023", Parametre(f.ReportViewer1))
        f.Close()
    End Sub

    <Fact>
    Public Sub Age_groups_are_saved_with_lower_ages_texts_and_an_open_last_band()
        TestDb.NewCustomerDb()
        Dim f As New FormEditAldersGruppering
        ' Mono's DataGridView, bound to a list that is still empty and allowed new rows, starts a new
        ' row at once and then shows none of the rows filled in later; the test adds its band through
        ' the binding source, as the grid's new row does.
        f.EditStatistikAldersGrupperDataGridView.AllowUserToAddRows = False
        f.Show()
        Dim grid = f.EditStatistikAldersGrupperDataGridView
        ' A fresh catalog starts with the upper ages 12, 17, 24 and 59.
        Assert.Equal({12, 17, 24, 59}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)).ToArray())
        ' Raising the second band's upper age from 17 to 19 moves the next band's start to 20.
        CType(f.EditStatistikAldersGrupperBindingSource(1), DataRowView)("TilAlder") = 19
        ' AddNew on the binding source adds the row as the grid's new row would. EndEdit commits
        ' it to the table.
        Dim ny = CType(f.EditStatistikAldersGrupperBindingSource.AddNew(), DataRowView)
        ny("TilAlder") = 69
        ny.EndEdit()
        ' A band added below the last one takes its place in the chain by its upper age.
        ny = CType(f.EditStatistikAldersGrupperBindingSource.AddNew(), DataRowView)
        ny("TilAlder") = 30
        ny.EndEdit()
        ' The test expects the save to close the window with OK.
        f.ButtonGem.PerformClick()
        Assert.Equal(DialogResult.OK, f.DialogResult)
        ' The bands are read back through the program's own dataset and adapter, pointed at this
        ' test's catalog.
        Dim medlemVindue As New dsStatistik
        Dim adapter As New dsStatistikTableAdapters.viewStatistikAldersGrupperTableAdapter
        adapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        adapter.Fill(medlemVindue.viewStatistikAldersGrupper)
        ' Each band starts one above the previous upper age: 12, 19, 24, 30, 59 and 69 give 13-19,
        ' 20-24, 25-30, 31-59 and 60-69, and the open band starts at 70.
        Assert.Equal({"  - 12", "13 - 19", "20 - 24", "25 - 30", "31 - 59", "60 - 69", "70 -   "}, medlemVindue.viewStatistikAldersGrupper.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Tekst"))).ToArray())
        ' The open last band is stored with upper age 999.
        Assert.Equal(999, CInt(TestDb.Scalar("SELECT TilAlder FROM StatistikAldersGrupper WHERE FraAlder = 70")))
    End Sub

End Class
