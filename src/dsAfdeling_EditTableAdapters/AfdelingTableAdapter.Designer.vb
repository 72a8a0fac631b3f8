Option Strict Off
Option Explicit On

Namespace dsAfdeling_EditTableAdapters

    '''<summary>
    '''One department by AfdelingID; Update inserts a new one (refreshed with its identity), saves
    '''changes and deletes.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class AfdelingTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        '''<summary>The columns of dsAfdeling_Edit.Afdeling but the identity.</summary>
        Friend Const Felter As String = "AfdelingNavn, AktivtRegnskabID, visBetalerIdent, visBetalerIdentTekst, visBankInfo, visBankInfoTekst, BankNavn, RegNr, KontoNr, " & _
            "KreditorNummer, KortNummer, BetIdMedlemNr, PBS_Nummer, PBS_DelSystem, PBS_DebitorGruppe, eMail_smtpServer, eMail_smtpPort, eMailCCAdresse, eMail_ReplyTo, " & _
            "eMail_ReplyToName, eMail_From, eMail_FromName, AnvendtPapirFaktura, FakturaFastTekst, RykkerGebyrBeløb, RykkerGebyrKonto, RykkerGebyrText, AutoPortoBeloeb, " & _
            "PortoBeloeb, PortoKonto, PortoText, MomsProcent, FakturaNummer, KontoUdtogSkyldigText, KontoUdtogTilgodeText, KontoUdtogFastTekst, KontoUdtogManederBagud, " & _
            "KontoUdtogKunAfdeling, RykkerText1, RykkerTekst2, eMailBccAdresse, eMailOpkrTxt, VisCpr, KontoudtogMailFolgeText, eMailCCNavn"

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dsAfdeling_Edit.AfdelingDataTable()
            Dim sel As String = "SELECT AfdelingID, " & Felter & " FROM Afdeling WHERE (AfdelingID = "
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter(sel & "@AfdelingID)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [Afdeling] (" & Felter & ") VALUES (@" & Felter.Replace(", ", ", @") & ");" & vbCrLf & sel & "SCOPE_IDENTITY())", t)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [Afdeling] SET " & SetList(Felter) & " WHERE ([AfdelingID] = @Original_AfdelingID);" & vbCrLf & sel & "@Original_AfdelingID)", t)
            adapter.DeleteCommand = RowCommand(Me.Connection, "DELETE FROM [Afdeling] WHERE ([AfdelingID] = @Original_AfdelingID)", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsAfdeling_Edit.AfdelingDataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsAfdeling_Edit.AfdelingDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
