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
        Inherits Global.System.ComponentModel.Component

        '''<summary>The columns of dsAfdeling_Edit.Afdeling but the identity.</summary>
        Friend Const Felter As String = "AfdelingNavn, AktivtRegnskabID, visBetalerIdent, visBetalerIdentTekst, visBankInfo, visBankInfoTekst, BankNavn, RegNr, KontoNr, " & _
            "KreditorNummer, KortNummer, BetIdMedlemNr, PBS_Nummer, PBS_DelSystem, PBS_DebitorGruppe, eMail_smtpServer, eMail_smtpPort, eMailCCAdresse, eMail_ReplyTo, " & _
            "eMail_ReplyToName, eMail_From, eMail_FromName, AnvendtPapirFaktura, FakturaFastTekst, RykkerGebyrBeløb, RykkerGebyrKonto, RykkerGebyrText, AutoPortoBeloeb, " & _
            "PortoBeloeb, PortoKonto, PortoText, MomsProcent, FakturaNummer, KontoUdtogSkyldigText, KontoUdtogTilgodeText, KontoUdtogFastTekst, KontoUdtogManederBagud, " & _
            "KontoUdtogKunAfdeling, RykkerText1, RykkerTekst2, eMailBccAdresse, eMailOpkrTxt, VisCpr, KontoudtogMailFolgeText, eMailCCNavn"

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Public Property ClearBeforeFill() As Boolean = true

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property

        '''<summary>"[a] = @a, [b] = @b ..." for the columns given as "a, b ...".</summary>
        Friend Shared Function SetList(ByVal felter As String) As String
            Return String.Join(", ", felter.Split(","c).Select(Function(c) "[" & c.Trim() & "] = @" & c.Trim()))
        End Function

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Dim t As New dsAfdeling_Edit.AfdelingDataTable()
                    Dim sel As String = "SELECT AfdelingID, " & Felter & " FROM Afdeling WHERE (AfdelingID = "
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter(sel & "@AfdelingID)", Me.Connection)
                    Me._adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
                    Me._adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [Afdeling] (" & Felter & ") VALUES (@" & Felter.Replace(", ", ", @") & ");" & vbCrLf & sel & "SCOPE_IDENTITY())", t)
                    Me._adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [Afdeling] SET " & SetList(Felter) & " WHERE ([AfdelingID] = @Original_AfdelingID);" & vbCrLf & sel & "@Original_AfdelingID)", t)
                    Me._adapter.DeleteCommand = RowCommand(Me.Connection, "DELETE FROM [Afdeling] WHERE ([AfdelingID] = @Original_AfdelingID)", t)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dsAfdeling_Edit.AfdelingDataTable, ByVal AfdelingID As Integer) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = AfdelingID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsAfdeling_Edit.AfdelingDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
