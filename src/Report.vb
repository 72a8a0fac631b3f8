Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

''' <summary>
''' What every report shares: the association's letterhead and printing without a preview.
''' </summary>
Module Report

    ''' <summary>
    ''' Adds the letterhead parameters, one for each column of the ReportHeader table and named like it
    ''' (LicensNavn, LicensAdresse1, LicensAdresse2, LicensPostNummer, By, Telefon1Sted, Telefon1,
    ''' Telefon2Sted, Telefon2, LicensMail, LicensWWW, SE_Nummer). A report that takes the header
    ''' defines all of them.
    ''' </summary>
    Public Sub getReportHeader(ByVal parameters As List(Of ReportParameter))
        Dim header As New dsForeningStamData.ReportHeaderDataTable
        Dim headerAdapter As New dsForeningStamDataTableAdapters.ReportHeaderTableAdapter
        headerAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        headerAdapter.Fill(header)
        For Each column As DataColumn In header.Columns
            If header.Rows.Count > 0 Then
                parameters.Add(New ReportParameter(column.ColumnName, header.Rows(0)(column).ToString))
            Else
                parameters.Add(New ReportParameter(column.ColumnName, String.Empty))
            End If
        Next
        headerAdapter.Dispose()
    End Sub

    ''' <summary>
    ''' Gives the report the association's data as the data source "dsForeningStamData_System".
    ''' </summary>
    Public Sub setReportHeader(ByVal report As LocalReport)
        Dim forening As New dsForeningStamData.ForeningDataTable
        Dim foreningAdapter As New dsForeningStamDataTableAdapters.ForeningTableAdapter
        foreningAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        foreningAdapter.Fill(forening)
        report.DataSources.Add(New ReportDataSource("dsForeningStamData_System", forening))
        foreningAdapter.Dispose()
    End Sub

    ''' <summary>
    ''' Prints the report on the default printer without a preview: the rendered image is scaled to
    ''' the page's margins.
    ''' </summary>
    Public Sub UdskrivRapport(ByVal report As LocalReport)
        Dim page As Image = Image.FromStream(New IO.MemoryStream(report.Render("Image")))
        Using document As New PrintDocument
            AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                               Dim scale As Single = Math.Min(e.MarginBounds.Width / page.Width, e.MarginBounds.Height / page.Height)
                                               e.Graphics.DrawImage(page, e.MarginBounds.Left, e.MarginBounds.Top, page.Width * scale, page.Height * scale)
                                           End Sub
            document.Print()
        End Using
        page.Dispose()
    End Sub

End Module
