''' <summary>
''' A form that, when it loads, fills the special-association statistics tables, labels each row
''' with an age group, and shows the result in an embedded local report. The caller must set the
''' public fields before the form loads, because the Load handler reads them only at that point.
''' Metode chooses between two sets of table adapters, the date-based set and the period-based set.
''' Each adapter's rows are filled first and then enriched through the age-group adapter. After
''' that, the binding sources are attached as report data sources and the header parameters are set
''' along with a date or year label.
''' </summary>
Public Class formSpecialforbundStatistik
    Public Dato As DateTime
    ''' <summary>
    ''' Only 1 and 2 are handled. Any other value adds no data source, and the "Dato" parameter gets
    ''' no value.
    ''' </summary>
    Public Metode As Int16
    Public KrevetMaaneder As Integer
    Public KrevetAktiviteter As Integer
    Public KrevetPosteringer As Integer
    Public PosteringerKonto As Integer
    Public StatusGrense As Integer

    Private Sub formSpecialforbundStatistik_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        ' Every adapter is pointed at the same connection string before any Fill runs.
        Me.SpecialForbundDatoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        SpecialForbundPeriodeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        SF_MedlemmerDatoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        SF_MedlemmerPeriodeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        ' ADT and AA are reused for every row of all the filled tables.
        Dim ADT As New dsStatistik.getAldersGruppeDataTable
        Dim AA As New dsStatistikTableAdapters.getAldersGruppeTableAdapter
        AA.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Reset is called before the embedded report is set, so the viewer starts without an
        ' earlier definition.
        ReportViewer1.Reset()
        ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.SpecialForbund.rdlc"
        Dim rp As New Microsoft.Reporting.WinForms.ReportParameter("Dato")
        Select Case Metode
            Case 1
                '**************************************************************************************************Opgørelse Dato
                SpecialForbundDatoTableAdapter.Fill(Me.dsStatistik.SpecialForbundDato, Dato, CDate("01-01-" & DateAndTime.Year(DateAdd(DateInterval.Year, 1, Dato))), KrevetMaaneder, KrevetPosteringer.ToString, PosteringerKonto, CDate("01-01-" & DateAndTime.Year(Dato)))
                For Each sfrow In Me.dsStatistik.SpecialForbundDato
                    ' Each row's Alder must match at least one age-group row, because the text is
                    ' read from Rows(0).
                    AA.Fill(ADT, sfrow.Alder)
                    sfrow.AldersGruppe = ADT.Rows(0)("Tekst").ToString
                Next
                SF_MedlemmerDatoTableAdapter.Fill(Me.dsStatistik.SF_MedlemmerDato, Dato, CDate("01-01-" & DateAndTime.Year(DateAdd(DateInterval.Year, 1, Dato))), KrevetMaaneder, KrevetPosteringer.ToString, PosteringerKonto, CDate("01-01-" & DateAndTime.Year(Dato)))
                For Each sfrow In Me.dsStatistik.SF_MedlemmerDato
                    AA.Fill(ADT, sfrow.Alder)
                    sfrow.AldersGruppe = ADT.Rows(0)("Tekst").ToString
                Next
                ' The names given here must match the dataset names inside the rdlc.
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("StatistikSpecialForbund", SpecialForbundDatoBindingSource))
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("SF_Medlemmer", SFMedlemmerDatoBindingSource))
                rp.Values.Add("Dato: " & Dato.ToString("dd-MM-yyyy"))
            Case 2
                '***************************************************************************************************Opgørelse År
                SpecialForbundPeriodeTableAdapter.Fill(Me.dsStatistik.SpecialForbundPeriode, Dato, CDate("01-01-" & DateAndTime.Year(DateAdd(DateInterval.Year, 1, Dato))), KrevetMaaneder, KrevetPosteringer.ToString, CDate("01-01-" & DateAndTime.Year(Dato)), PosteringerKonto)
                For Each sfrow In Me.dsStatistik.SpecialForbundPeriode
                    AA.Fill(ADT, sfrow.Alder)
                    sfrow.AldersGruppe = ADT.Rows(0)("Tekst").ToString
                Next
                SF_MedlemmerPeriodeTableAdapter.Fill(Me.dsStatistik.SF_MedlemmerPeriode, Dato, CDate("01-01-" & DateAndTime.Year(DateAdd(DateInterval.Year, 1, Dato))), KrevetMaaneder, KrevetPosteringer.ToString, CDate("01-01-" & DateAndTime.Year(Dato)), PosteringerKonto)
                For Each sfrow In Me.dsStatistik.SF_MedlemmerPeriode
                    AA.Fill(ADT, sfrow.Alder)
                    sfrow.AldersGruppe = ADT.Rows(0)("Tekst").ToString
                Next
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("StatistikSpecialForbund", SpecialForbundPeriodeBindingSource))
                ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("SF_Medlemmer", SFMedlemmerPeriodeBindingSource))
                rp.Values.Add("År: " & Dato.ToString("yyyy"))
        End Select
        Dim rph As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        ' The header parameters are collected first and the "Dato" label is appended after them,
        ' so everything is passed in a single SetParameters call.
        Call getReportHeader(rph)
        rph.Add(rp)
        ReportViewer1.LocalReport.SetParameters(rph)
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        ReportViewer1.RefreshReport()
        Me.Cursor = Cursors.Default
    End Sub

End Class
