Imports System.IO
Imports Microsoft.Reporting.WinForms

''' <summary>The letterhead of every report and printing a report.</summary>
Public Class ReportTests

    <Fact>
    Public Sub Report_header_carries_the_association_letterhead()
        ' The postal-code row lets the header resolve code 8000 to the town name returned under
        ' "By".
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO Postby (Postnummer, [By]) VALUES ('8000', 'Aarhus C')")
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn, LicensPostNummer, SE_Nummer) VALUES ('T1', 'Roklubben', '8000', '12345678')")
        Dim parameters As New List(Of ReportParameter)
        ' The header parameters are added to the list passed in. An address that was never stored
        ' comes back as an empty string rather than as Nothing.
        Report.getReportHeader(parameters)
        Dim values = parameters.ToDictionary(Function(p) p.Name, Function(p) p.Values(0))
        Assert.Equal("Roklubben", values("LicensNavn"))
        Assert.Equal("Aarhus C", values("By"))
        Assert.Equal("12345678", values("SE_Nummer"))
        Assert.Equal(String.Empty, values("LicensAdresse1"))
    End Sub

    <Fact>
    Public Sub Report_is_printed_on_the_default_printer()
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' As in the account-card print test, printing is detected by a new file appearing in the
        ' PDF folder under the user profile.
        Dim before As Integer = If(Directory.Exists(folder), Directory.GetFiles(folder).Length, 0)
        Dim lines As New DataTable
        lines.Columns.Add("Tekst")
        lines.Rows.Add("Første linie")
        ' A one-column, one-row table and a single Titel parameter are enough data to render the
        ' embedded test report.
        Dim lr As New LocalReport With {.ReportEmbeddedResource = "IxdeRix.TestReport.rdlc"}
        lr.DataSources.Add(New ReportDataSource("Linier", lines))
        lr.SetParameters(New List(Of ReportParameter) From {New ReportParameter("Titel", "Prøve")})
        Report.UdskrivRapport(lr)
        ' Waits up to about ten seconds, in 100 ms steps, for the printed file.
        For i As Integer = 1 To 100
            If Directory.Exists(folder) AndAlso Directory.GetFiles(folder).Length > before Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(Directory.GetFiles(folder).Length > before)
    End Sub

End Class
