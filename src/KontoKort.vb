' Shows an account card, which lists one account's postings between two dates with a running
' balance, and the lines of the voucher or invoice picked in the grid. The caller sets the public
' fields before the form is shown. Load then points every table adapter at the configured
' connection and fills the KontoKort table with an opening balance row, one row per posting, and a
' closing balance row. Selecting a row in that grid fills BilagView from the Faktura or Bilag
' query. Both report buttons render the same KontoKort table through the embedded RDLC, either to
' print or to a PDF file.
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class KontoKort

    ''' <summary>
    ''' These fields are read only in the Load handler and the selection handler, so the caller must
    ''' assign them before the form loads. Changing them afterwards does not refill the grids.
    ''' </summary>
    Public Konto As Integer
    Public StartDato As DateTime
    Public SlutDato As DateTime
    Public Regnskab As Integer
    ''' <summary>
    ''' Only the exact value "F" selects the finance queries and the primo balance. Any other value,
    ''' including Nothing, takes the other branch.
    ''' </summary>
    Public DriftFinans As String

    Private Sub btnLuk_Click(sender As System.Object, e As System.EventArgs) Handles btnLuk.Click
        Me.Close()
    End Sub

    Private Sub KontoKort_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Every adapter gets the same connection string before any Fill below runs. An adapter
        ' left out here would query with whatever connection the designer gave it.
        PosteringerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        PosteringerFinansTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        StartSaldoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        SlutSaldoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        StartSaldoFinansTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        SlutSaldoFinansTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        PrimoSaldoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        BilagTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        FakturaTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Mono's BindingSource drops a DataMember given on another BindingSource while the form is being
        ' built: set it again and bind the grid anew (on .NET this changes nothing).
        BilagViewBindingSource.DataMember = "BilagView"
        BilagGridView.DataSource = Nothing
        BilagGridView.DataSource = BilagViewBindingSource
        ' These two label texts are also passed to the report as the Konto and Periode parameters
        ' and used in the PDF file name, so any change to their format shows up there too.
        lbKonto.Text = funcKontoPlan.getKontoNummer(Konto, Regnskab) & " " & funcKontoPlan.getKontoNavn(Konto, Regnskab)
        lbPeriode.Text = Format(StartDato, "dd-MM-yyyy") & " - " & Format(SlutDato, "dd-MM-yyyy")

        Dim drKontokort As dsKontoKort.KontoKortRow
        ' StartSaldo first holds the opening balance and then becomes the running balance in the
        ' posting loop.
        Dim StartSaldo As Double = 0.00
        Dim SlutSaldo As Double = 0.00

        If DriftFinans = "F" Then
            Me.PosteringerFinansTableAdapter.Fill(Me.DsKontoKort.PosteringerFinans, Konto, Regnskab, StartDato, SlutDato)
            Me.StartSaldoFinansTableAdapter.Fill(Me.DsKontoKort.StartSaldoFinans, Konto, Regnskab, StartDato)
            Me.SlutSaldoFinansTableAdapter.Fill(Me.DsKontoKort.SlutSaldoFinans, Konto, Regnskab, SlutDato)
            Me.PrimoSaldoTableAdapter.Fill(Me.DsKontoKort.PrimoSaldo, Regnskab, Konto)
            ' Each saldo query must return at least one row, because Rows(0) is read directly. The
            ' finance balance is the period saldo plus the primo amount, for example 300 + 700 =
            ' 1000.
            StartSaldo = CDbl(DsKontoKort.StartSaldoFinans.Rows(0).Item("Saldo")) + CDbl(DsKontoKort.PrimoSaldo.Rows(0).Item("Primo"))
            SlutSaldo = CDbl(DsKontoKort.SlutSaldoFinans.Rows(0).Item("Saldo")) + CDbl(DsKontoKort.PrimoSaldo.Rows(0).Item("Primo"))

            ' The opening row has no voucher number, amount or type. That null type is what makes
            ' the selection handler treat it as not clickable.
            drKontokort = DsKontoKort.KontoKort.NewKontoKortRow
            drKontokort.Item("Dato") = StartDato
            drKontokort.Item("Bilagnummer") = DBNull.Value
            drKontokort.Item("Tekst") = "Saldo"
            drKontokort.Item("Beloeb") = DBNull.Value
            drKontokort.Item("Saldo") = StartSaldo
            drKontokort.Item("PosteringType") = DBNull.Value
            DsKontoKort.KontoKort.AddKontoKortRow(drKontokort)

            ' Rows are added in the order the adapter returned them. Each amount is added before
            ' the row is written, so a start of 1000 followed by +200 and -50 shows 1200 and then
            ' 1150.
            For Each drv As dsKontoKort.PosteringerFinansRow In DsKontoKort.PosteringerFinans
                StartSaldo += CDbl(drv.Item("Beloeb"))
                drKontokort = DsKontoKort.KontoKort.NewKontoKortRow
                drKontokort.Item("Dato") = drv.Item("BogførDato")
                drKontokort.Item("Bilagnummer") = drv.Item("BilagNummer")
                drKontokort.Item("Tekst") = drv.Item("LangPosteringText")
                drKontokort.Item("Beloeb") = drv.Item("Beloeb")
                drKontokort.Item("Saldo") = StartSaldo
                drKontokort.Item("PosteringType") = drv.Item("PosteringType")
                DsKontoKort.KontoKort.AddKontoKortRow(drKontokort)
            Next

            ' The closing balance comes from its own query, not from the running total. If
            ' postings outside the filled set affect it, the last running value and this row can
            ' differ.
            drKontokort = DsKontoKort.KontoKort.NewKontoKortRow
            drKontokort.Item("Dato") = SlutDato
            drKontokort.Item("Bilagnummer") = DBNull.Value
            drKontokort.Item("Tekst") = "Saldo"
            drKontokort.Item("Beloeb") = DBNull.Value
            drKontokort.Item("Saldo") = SlutSaldo
            drKontokort.Item("PosteringType") = DBNull.Value
            DsKontoKort.KontoKort.AddKontoKortRow(drKontokort)
        Else
            Me.PosteringerTableAdapter.Fill(Me.DsKontoKort.Posteringer, Konto, Regnskab, StartDato, SlutDato)
            Me.StartSaldoTableAdapter.Fill(Me.DsKontoKort.StartSaldo, Konto, Regnskab, StartDato)
            Me.SlutSaldoTableAdapter.Fill(Me.DsKontoKort.SlutSaldo, Konto, Regnskab, SlutDato)

            ' No primo amount is added in this branch. The saldo values are converted to Double
            ' implicitly rather than through CDbl.
            StartSaldo = DsKontoKort.StartSaldo.Rows(0).Item("Saldo")
            SlutSaldo = DsKontoKort.SlutSaldo.Rows(0).Item("Saldo")

            drKontokort = DsKontoKort.KontoKort.NewKontoKortRow
            drKontokort.Item("Dato") = StartDato
            drKontokort.Item("Bilagnummer") = DBNull.Value
            drKontokort.Item("Tekst") = "Saldo"
            drKontokort.Item("Beloeb") = DBNull.Value
            drKontokort.Item("Saldo") = StartSaldo
            drKontokort.Item("PosteringType") = DBNull.Value
            DsKontoKort.KontoKort.AddKontoKortRow(drKontokort)

            For Each drv As dsKontoKort.PosteringerRow In DsKontoKort.Posteringer
                StartSaldo += CDbl(drv.Item("Beloeb"))
                drKontokort = DsKontoKort.KontoKort.NewKontoKortRow
                drKontokort.Item("Dato") = drv.Item("BogførDato")
                drKontokort.Item("Bilagnummer") = drv.Item("BilagNummer")
                drKontokort.Item("Tekst") = drv.Item("LangPosteringText")
                drKontokort.Item("Beloeb") = drv.Item("Beloeb")
                drKontokort.Item("Saldo") = StartSaldo
                drKontokort.Item("PosteringType") = drv.Item("PosteringType")
                DsKontoKort.KontoKort.AddKontoKortRow(drKontokort)
            Next

            drKontokort = DsKontoKort.KontoKort.NewKontoKortRow
            drKontokort.Item("Dato") = SlutDato
            drKontokort.Item("Bilagnummer") = DBNull.Value
            drKontokort.Item("Tekst") = "Saldo"
            drKontokort.Item("Beloeb") = DBNull.Value
            drKontokort.Item("Saldo") = SlutSaldo
            drKontokort.Item("PosteringType") = DBNull.Value
            DsKontoKort.KontoKort.AddKontoKortRow(drKontokort)
        End If

    End Sub

    Private Sub KontoKortDataGridView_SelectionChanged(sender As Object, e As System.EventArgs) Handles KontoKortDataGridView.SelectionChanged

        ' Clear BilagView
        Me.DsKontoKort.BilagView.Clear()

        ' Returning on an empty selection avoids indexing SelectedRows(0) below.
        If KontoKortDataGridView.SelectedRows.Count = 0 Then
            lbBilag.Text = ""
            Exit Sub
        End If

        Dim drBilag As dsKontoKort.BilagViewRow
        Dim drFaktura As dsKontoKort.FakturaRow
        Dim drBilagEl As dsKontoKort.BilagRow
        ' The opening and closing saldo rows carry a null PosteringType, so they match no case
        ' here and fall through to Case Else. The BilagNummer cell is converted with CInt only
        ' inside the two cases that use it.
        Select Case KontoKortDataGridView.SelectedRows(0).Cells("PosteringType").Value.ToString
            Case "F", "L", "K" ' Faktura eller finanspostering
                lbBilag.Text = "Faktura " & KontoKortDataGridView.SelectedRows(0).Cells("BilagNummer").Value.ToString
                ' The invoice is looked up by the selected row's voucher number together with the
                ' current Regnskab.
                Me.FakturaTableAdapter.Fill(Me.DsKontoKort.Faktura, CInt(KontoKortDataGridView.SelectedRows(0).Cells("BilagNummer").Value), Regnskab)
                For Each drFaktura In DsKontoKort.Faktura
                    drBilag = DsKontoKort.BilagView.NewBilagViewRow
                    ' Columns are copied by position, so the first five columns of Faktura must
                    ' stay in the same order as BilagView's columns.
                    drBilag.Item(0) = drFaktura.Item(0)
                    drBilag.Item(1) = drFaktura.Item(1)
                    drBilag.Item(2) = drFaktura.Item(2)
                    drBilag.Item(3) = drFaktura.Item(3)
                    drBilag.Item(4) = drFaktura.Item(4)
                    DsKontoKort.BilagView.AddBilagViewRow(drBilag)
                Next
            Case "P", "I", "U", "G" ' Posteringer / Checkposteringer
                lbBilag.Text = "Bilag " & KontoKortDataGridView.SelectedRows(0).Cells("BilagNummer").Value.ToString
                ' Same lookup as the invoice case, but against the Bilag query. Its first five
                ' columns are mapped positionally, as the inline notes show.
                Me.BilagTableAdapter.Fill(Me.DsKontoKort.Bilag, CInt(KontoKortDataGridView.SelectedRows(0).Cells("BilagNummer").Value), Regnskab)
                For Each drBilagEl In DsKontoKort.Bilag
                    drBilag = DsKontoKort.BilagView.NewBilagViewRow
                    drBilag.Item(0) = drBilagEl.Item(0)   ' KontoNummer
                    drBilag.Item(1) = drBilagEl.Item(1)   ' KontoNavn
                    drBilag.Item(2) = drBilagEl.Item(2)   ' LangPosteringText
                    drBilag.Item(3) = drBilagEl.Item(3)   ' Debet
                    drBilag.Item(4) = drBilagEl.Item(4)   ' Kredit
                    DsKontoKort.BilagView.AddBilagViewRow(drBilag)
                Next
            ' Any other type code leaves BilagView empty, since it was cleared above.
            Case Else
                lbBilag.Text = ""
        End Select

    End Sub

    Private Sub ButtonUdskriv_Click(sender As System.Object, e As System.EventArgs) Handles ButtonUdskriv.Click
        ' Udskriv Kontokort
        ' Opsætning af kontokort
        Dim reportDataKontokort As New LocalReport

        ' The report definition is loaded from an assembly resource by this full name, so renaming
        ' the namespace or the file breaks it.
        reportDataKontokort.ReportEmbeddedResource = "IxdeRix.KontoKort.rdlc"

        ' Opsætning af rapportens datakilder
        Dim dataSourceKontokort As New ReportDataSource("KontoKort", DsKontoKort.KontoKort)
        reportDataKontokort.DataSources.Add(dataSourceKontokort)

        ' Parametre
        Dim rpKonto As New ReportParameter("Konto", Me.lbKonto.Text)
        Dim rpPeriode As New ReportParameter("Periode", Me.lbPeriode.Text)

        Dim rpList As New List(Of ReportParameter)
        rpList.Add(rpKonto)
        rpList.Add(rpPeriode)
        reportDataKontokort.SetParameters(rpList)
        ' Udskriv
        Report.UdskrivRapport(reportDataKontokort)
    End Sub

    ''' <summary>
    ''' This builds the same report as the print button, but renders it to PDF and writes it to a
    ''' file the user picks.
    ''' </summary>
    Private Sub ButtonVisKort_Click(sender As System.Object, e As System.EventArgs) Handles ButtonVisKort.Click
        Dim reportDataKontokort As New LocalReport

        reportDataKontokort.ReportEmbeddedResource = "IxdeRix.KontoKort.rdlc"

        ' Opsætning af rapportens datakilder
        Dim dataSourceKontokort As New ReportDataSource("KontoKort", DsKontoKort.KontoKort)
        reportDataKontokort.DataSources.Add(dataSourceKontokort)

        ' Parametre
        Dim rpKonto As New ReportParameter("Konto", Me.lbKonto.Text)
        Dim rpPeriode As New ReportParameter("Periode", Me.lbPeriode.Text)

        Dim rpList As New List(Of ReportParameter)
        rpList.Add(rpKonto)
        rpList.Add(rpPeriode)
        reportDataKontokort.SetParameters(rpList)

        ' Udarbejd rapport
        Dim bytesPDF As Byte() = reportDataKontokort.Render("PDF")
        SaveKontoKort.Filter = "PDF |*.pdf"
        SaveKontoKort.Title = "Gem køreliste som"
        SaveKontoKort.FileName = "Kontokort " & lbKonto.Text & " " & lbPeriode.Text & ".pdf"
        If SaveKontoKort.ShowDialog = DialogResult.OK Then
            ' FileMode.Create overwrites an existing file with the chosen name.
            Dim outStream As Stream = New FileStream(SaveKontoKort.FileName, FileMode.Create)
            outStream.Write(bytesPDF, 0, bytesPDF.Length)
            outStream.Close()
            outStream.Dispose()
        End If

    End Sub

End Class
