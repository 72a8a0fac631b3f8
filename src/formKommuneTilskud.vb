' Loads subsidy statistics for members and activities into four dataset tables and shows them in
' three local reports. The caller sets Dato, Metode and the threshold fields before the form
' loads, because Load reads them directly. Metode 1 fills the Dato tables; any other value fills
' the Periode tables. After filling, each row is labelled by age against AldersGrense. Each viewer
' gets its embedded report definition first, then its data sources, then its parameters, and is
' refreshed last.
Imports Microsoft.Reporting.WinForms
Public Class formKommuneTilskud

    Public Dato As Date
    Public Metode As Int16

    Public KrevetMaaneder As Int32
    Public KrevetAktiviteter As Int32
    Public KrevetPosteringer As Int32
    Public PosteringerKonto As Int32
    ''' <summary>
    ''' AldersGrense splits rows into two labelled age groups. A row whose Alder equals the limit
    ''' falls in the "Over" group.
    ''' </summary>
    Public StatusGrense, AldersGrense As Int32

    Private AntOpkrShow As Boolean
    Private AntMdrShow As Boolean

    Private Sub formKommuneTilskud_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The wait cursor covers the fills and report rendering. It is set back to the default at
        ' the end of Load.
        Me.Cursor = Cursors.WaitCursor

        ' Every adapter gets the settings connection string before any Fill call uses it.
        Me.AktivitetsTilskudDatoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.AktivitetsTilskudPeriodeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlemsTilskudDatoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlemsTilskudPeriodeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Dim DatoParam As New ReportParameter("Dato")
        Dim AktivitetsParam As New ReportParameter("AntOpkrShow")
        Dim MedlemsParam As New ReportParameter("AntMdrShow")

        ' Reset runs before the embedded report definition is assigned, so each viewer starts
        ' without an earlier report.
        Me.ReportViewer1.Reset()
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.KommunalAnsogning.rdlc"
        Me.ReportViewer2.Reset()
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "IxdeRix.repAktivitetsTilskudPeriode.rdlc"
        Me.ReportViewer3.Reset()
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "IxdeRix.repMedlemsTilskud.rdlc"
        Dim rp As List(Of ReportParameter)


        If Me.Metode = 1 Then
            ' The second date is 1 January of the year after Dato and the last is 1 January of
            ' Dato's year. For example, Dato 15-06-2023 gives 01-01-2024 and 01-01-2023.
            ' KrevetPosteringer is passed as text.
            Me.MedlemsTilskudDatoTableAdapter.Fill(Me.DsStatistik.MedlemsTilskudDato, Me.Dato, CDate("01-01-" & Year(DateAdd(DateInterval.Year, 1, Me.Dato))), KrevetMaaneder, KrevetPosteringer.ToString, PosteringerKonto, CDate("01-01-" & Year(Me.Dato)))
            For Each row As dsStatistik.MedlemsTilskudDatoRow In Me.DsStatistik.MedlemsTilskudDato
                ' With AldersGrense 25, Alder 24 becomes "Under 25" and Alder 25 becomes "Over
                ' 25".
                If row.Alder < AldersGrense Then
                    row.AldersGruppe = "Under " & AldersGrense.ToString
                Else
                    row.AldersGruppe = "Over " & AldersGrense.ToString
                End If
            Next
            Me.AktivitetsTilskudDatoTableAdapter.Fill(Me.DsStatistik.AktivitetsTilskudDato, Me.Dato, CDate("01-01-" & Year(DateAdd(DateInterval.Year, 1, Me.Dato))), KrevetMaaneder, KrevetPosteringer.ToString, PosteringerKonto, CDate("01-01-" & Year(Me.Dato)))
            For Each row As dsStatistik.AktivitetsTilskudDatoRow In Me.DsStatistik.AktivitetsTilskudDato
                If row.Alder < AldersGrense Then
                    row.AldersGruppe = "Under " & AldersGrense.ToString
                Else
                    row.AldersGruppe = "Over " & AldersGrense.ToString
                End If
            Next
            ' Viewers 2 and 3 each show one table. Viewer 1 receives both tables, registered under
            ' the names MedlemsTilskud and AktivitetsTilskud.
            Me.ReportViewer2.LocalReport.DataSources.Add(New ReportDataSource("AktivitetsTilskudPeriode", Me.AktivitetsTilskudDatoBindingSource))
            Me.ReportViewer3.LocalReport.DataSources.Add(New ReportDataSource("MedlemsTilskud", Me.MedlemsTilskudDatoBindingSource))
            ' The show flags are passed as the text "False" here and "True" in the Periode branch.
            AktivitetsParam.Values.Add("False")
            MedlemsParam.Values.Add("False")
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("MedlemsTilskud", Me.MedlemsTilskudDatoBindingSource))
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("AktivitetsTilskud", Me.AktivitetsTilskudDatoBindingSource))
            ' The Dato branch labels the report with the full date, while the Periode branch uses
            ' only the year.
            DatoParam.Values.Add("Dato: " & Me.Dato.ToString("dd-MM-yyyy"))
        Else
            ' In the Periode adapters, the start-of-year date comes before PosteringerKonto, the
            ' reverse of the Dato adapters' argument order.
            Me.MedlemsTilskudPeriodeTableAdapter.Fill(Me.DsStatistik.MedlemsTilskudPeriode, Me.Dato, CDate("01-01-" & Year(DateAdd(DateInterval.Year, 1, Me.Dato))), KrevetMaaneder, KrevetPosteringer.ToString, CDate("01-01-" & Year(Me.Dato)), PosteringerKonto)
            For Each row As dsStatistik.MedlemsTilskudPeriodeRow In Me.DsStatistik.MedlemsTilskudPeriode
                If row.Alder < AldersGrense Then
                    row.AldersGruppe = "Under " & AldersGrense.ToString
                Else
                    row.AldersGruppe = "Over " & AldersGrense.ToString
                End If
            Next

            Me.AktivitetsTilskudPeriodeTableAdapter.Fill(Me.DsStatistik.AktivitetsTilskudPeriode, Me.Dato, CDate("01-01-" & Year(DateAdd(DateInterval.Year, 1, Me.Dato))), KrevetMaaneder, KrevetPosteringer.ToString, CDate("01-01-" & Year(Me.Dato)), PosteringerKonto)
            For Each row As dsStatistik.AktivitetsTilskudPeriodeRow In Me.DsStatistik.AktivitetsTilskudPeriode
                If row.Alder < AldersGrense Then
                    row.AldersGruppe = "Under " & AldersGrense.ToString
                Else
                    row.AldersGruppe = "Over " & AldersGrense.ToString
                End If
            Next


            Me.ReportViewer2.LocalReport.DataSources.Add(New ReportDataSource("AktivitetsTilskudPeriode", Me.AktivitetsTilskudPeriodeBindingSource))
            Me.ReportViewer3.LocalReport.DataSources.Add(New ReportDataSource("MedlemsTilskud", Me.MedlemsTilskudPeriodeBindingSource))

            AktivitetsParam.Values.Add("True")
            MedlemsParam.Values.Add("True")
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("MedlemsTilskud", Me.MedlemsTilskudPeriodeBindingSource))
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("AktivitetsTilskud", Me.AktivitetsTilskudPeriodeBindingSource))
            DatoParam.Values.Add("År: " & Me.Dato.ToString("yyyy"))
        End If

        ' One list is shared by all three viewers and grows as it goes. Viewer 1 receives it
        ' holding the header parameters and Dato only. The two show flags are appended afterwards,
        ' so only viewers 2 and 3 get them.
        rp = New List(Of ReportParameter)

        Report.getReportHeader(rp)
        rp.Add(DatoParam)
        Me.ReportViewer1.LocalReport.SetParameters(rp)
        rp.Add(AktivitetsParam)
        rp.Add(MedlemsParam)
        Me.ReportViewer2.LocalReport.SetParameters(rp)
        Me.ReportViewer3.LocalReport.SetParameters(rp)

        ' Viewer 1 is fitted to page width, while viewers 2 and 3 use percent zoom.
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = ZoomMode.PageWidth
        Me.ReportViewer1.RefreshReport()

        Me.ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer2.ZoomMode = ZoomMode.Percent
        Me.ReportViewer2.RefreshReport()

        Me.ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer3.ZoomMode = ZoomMode.Percent
        Me.ReportViewer3.RefreshReport()

        Me.Cursor = Cursors.Default

    End Sub

End Class
