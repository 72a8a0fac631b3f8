Imports Microsoft.Reporting.WinForms

''' <summary>
''' Fills the invoice report (StdFaktura.rdlc) of the current department: the invoice lines, the
''' department's invoice texts, the association's header and logo, and one payer identification
''' line per invoice.
''' </summary>
Module funcFaktura

    ''' <summary>One invoice, by its number and booking date.</summary>
    Public Sub CreateFaktura(ByVal FakturaNr As Integer, ByVal Dato As Date, ByVal Rapport As LocalReport)
        Dim ds As New dsFaktura
        Dim ta As New dsFakturaTableAdapters.FaktTableAdapter
        ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ta.Fill(ds.Fakt, FakturaNr, Dato, My.Settings.currAfdeling)
        setFakturaData(ds, ds.Fakt, Rapport)
    End Sub

    ''' <summary>Every invoice whose head is flagged with Medie (1 paper, 2 mail, 3 PBS). Returns
    ''' the number of invoices.</summary>
    Public Function CreateFakturaList(ByVal Medie As Int16, ByVal Rapport As LocalReport) As Integer
        Dim ds As New dsFaktura
        Dim ta As New dsFakturaTableAdapters.FaktListTableAdapter
        ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ta.Fill(ds.FaktList, Medie, My.Settings.currAfdeling)
        Return setFakturaData(ds, ds.FaktList, Rapport)
    End Function

    ''' <summary>
    ''' Adds the report's data sources. The payer identification line of an invoice is built from
    ''' the payer's member number (NummerType 1) when the department identifies payers by member
    ''' number (BetIdMedlemNr), else from the invoice number (NummerType 2). Returns the number of
    ''' invoices among the lines.
    ''' </summary>
    Private Function setFakturaData(ByVal ds As dsFaktura, ByVal Linier As DataTable, ByVal Rapport As LocalReport) As Integer
        Dim taTekster As New dsFakturaTableAdapters.FakturaTeksterTableAdapter
        taTekster.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taTekster.Fill(ds.FakturaTekster, My.Settings.currAfdeling)
        Dim taHeader As New dsFakturaTableAdapters.FakturaHeaderTableAdapter
        taHeader.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taHeader.Fill(ds.FakturaHeader)
        Dim dsStamData As New dsForeningStamData
        Dim taLogo As New dsForeningStamDataTableAdapters.LogoTableAdapter
        taLogo.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taLogo.Fill(dsStamData.Logo)

        Dim Ident As New DataTable("BetalerIdent")
        Ident.PrimaryKey = New DataColumn() {Ident.Columns.Add("BilagNummer", GetType(Integer))}
        Ident.Columns.Add("BetalerIdent", GetType(String))
        For Each Linie As DataRow In Linier.Rows
            If Ident.Rows.Find(Linie("BilagNummer")) Is Nothing Then
                Dim Tekst As String = ""
                If ds.FakturaTekster.Rows.Count > 0 Then
                    Dim t As DataRow = ds.FakturaTekster.Rows(0)
                    If CBool(t("BetIdMedlemNr")) Then
                        Tekst = Opkrevning.BetalerIdentifikation(t("KortNummer").ToString, CInt(Linie("BetalerNr")), t("KreditorNummer").ToString, 1)
                    Else
                        Tekst = Opkrevning.BetalerIdentifikation(t("KortNummer").ToString, CInt(Linie("BilagNummer")), t("KreditorNummer").ToString, 2)
                    End If
                End If
                Ident.Rows.Add(Linie("BilagNummer"), Tekst)
            End If
        Next

        Rapport.DataSources.Clear()
        Rapport.DataSources.Add(New ReportDataSource("dsFaktura_Fakt", Linier))
        Rapport.DataSources.Add(New ReportDataSource("dsFaktura_FakturaTekster", ds.FakturaTekster))
        Rapport.DataSources.Add(New ReportDataSource("dsFaktura_FakturaHeader", ds.FakturaHeader))
        Rapport.DataSources.Add(New ReportDataSource("dsForeningStamData_Logo", dsStamData.Logo))
        Rapport.DataSources.Add(New ReportDataSource("BetalerIdent", Ident))
        Return Ident.Rows.Count
    End Function
End Module
