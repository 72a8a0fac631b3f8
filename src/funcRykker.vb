Imports Microsoft.Reporting.WinForms

''' <summary>
''' The reminder (Rykker.rdlc) of one member: the statement's lines and balance (funcKontoUdtog)
''' with the department's two reminder texts. A reminder fee booked just before
''' (funcKasseKladde.OpkrevRykkerGebyr, dated today) is among the lines.
''' </summary>
Module funcRykker

    Public Sub createRykker(ByVal MedlemIdent As Integer, ByVal Rapport As LocalReport)
        Dim Afdeling As dsSetup.AfdelingListeRow = funcKontoUdtog.getAfdeling()
        Dim Parametre As List(Of ReportParameter) = funcKontoUdtog.setKontoData(MedlemIdent, Afdeling, Rapport)
        Parametre.Add(New ReportParameter("RykkerTekst1", Afdeling("RykkerText1").ToString))
        Parametre.Add(New ReportParameter("RykkerTekst2", Afdeling("RykkerTekst2").ToString))
        Rapport.SetParameters(Parametre)
    End Sub

End Module
