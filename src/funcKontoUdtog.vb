Imports Microsoft.Reporting.WinForms

''' <summary>
''' The account statement (KontoUdtog.rdlc) of one member, and what it shares with the reminder
''' (funcRykker): the booked lines of the member's debtor account from the department's
''' KontoUdtogManederBagud months back up to today, the balance before them (primo) and today's
''' balance. With KontoUdtogKunAfdeling only the current department's fiscal years count.
''' </summary>
Module funcKontoUdtog

    Public Sub createKontoUdtog(ByVal MedlemIdent As Integer, ByVal Rapport As LocalReport)
        Dim Afdeling As dsSetup.AfdelingListeRow = getAfdeling()
        Dim Parametre As List(Of ReportParameter) = setKontoData(MedlemIdent, Afdeling, Rapport)
        Parametre.Add(New ReportParameter("FastTekst", Afdeling("KontoUdtogFastTekst").ToString))
        Rapport.SetParameters(Parametre)
    End Sub

    ''' <summary>The current department's setup, with the statement's and the reminder's texts.</summary>
    Friend Function getAfdeling() As dsSetup.AfdelingListeRow
        Dim Liste As New dsSetup.AfdelingListeDataTable
        Dim ta As New dsSetupTableAdapters.AfdelingListeTableAdapter
        ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ta.Fill(Liste)
        Return Liste.FindByAfdelingID(My.Settings.currAfdeling)
    End Function

    ''' <summary>
    ''' Gives the report the member (dsKontoUdtog_Medlem) and the period's lines
    ''' (dsKontoUdtog_KontoUdtog), and returns the parameters both reports take: the letterhead,
    ''' Dato, FraDato, PrimoSaldo, Saldo and SaldoTekst.
    ''' </summary>
    Friend Function setKontoData(ByVal MedlemIdent As Integer, ByVal Afdeling As dsSetup.AfdelingListeRow, ByVal Rapport As LocalReport) As List(Of ReportParameter)
        Dim ds As New dsKontoUdtog
        Dim taMedlem As New dsKontoUdtogTableAdapters.MedlemTableAdapter
        taMedlem.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taMedlem.Fill(ds.Medlem, MedlemIdent)
        Dim taLinier As New dsKontoUdtogTableAdapters.KontoUdtogTableAdapter
        taLinier.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taLinier.Fill(ds.KontoUdtog, MedlemIdent, If(Afdeling.KontoUdtogKunAfdeling, My.Settings.currAfdeling, 0), Today)

        ' The lines before the period make up the opening balance and are not listed.
        Dim FraDato As Date = Today.AddMonths(-Afdeling.KontoUdtogManederBagud)
        Dim Primo As Decimal = 0
        Dim Saldo As Decimal = 0
        For Each Linie As DataRow In ds.KontoUdtog.Select()
            Saldo += CDec(Linie("Beloeb"))
            If CDate(Linie("BogførDato")) < FraDato Then
                Primo += CDec(Linie("Beloeb"))
                ds.KontoUdtog.Rows.Remove(Linie)
            End If
        Next

        Dim Parametre As New List(Of ReportParameter)
        Report.getReportHeader(Parametre)
        Parametre.Add(New ReportParameter("Dato", Today.ToString("dd-MM-yyyy")))
        Parametre.Add(New ReportParameter("FraDato", FraDato.ToString("dd-MM-yyyy")))
        Parametre.Add(New ReportParameter("PrimoSaldo", Primo.ToString("N2")))
        ' A positive balance is owed by the member (KontoUdtogSkyldigText, "Os tilgode"), any other
        ' is owed to the member (KontoUdtogTilgodeText, "Dem tilgode"); the amount is shown without sign.
        Parametre.Add(New ReportParameter("Saldo", Math.Abs(Saldo).ToString("N2")))
        Parametre.Add(New ReportParameter("SaldoTekst", If(Saldo > 0, Afdeling("KontoUdtogSkyldigText"), Afdeling("KontoUdtogTilgodeText")).ToString))

        Rapport.DataSources.Clear()
        Rapport.DataSources.Add(New ReportDataSource("dsKontoUdtog_Medlem", ds.Medlem))
        Rapport.DataSources.Add(New ReportDataSource("dsKontoUdtog_KontoUdtog", ds.KontoUdtog))
        Return Parametre
    End Function

End Module
