Option Strict Off
Option Explicit On

Namespace dsMedlemTableAdapters

    '''<summary>One member for MedlemEdit; a new row is inserted and refreshed with its identity.</summary>
    Public Class MedlemmerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Const columns As String = "MedlemIdent, MedlemNummer, MedlemFodselsDato, MedlemCPR, MedlemKoen, MedlemIndmeldDato, MedlemUdmeldDato, MedlemNavn, MedlemAdresse, " &
                "MedlemStednavn, MedlemPostnr, MedlemTelefon, MedlemMobil, MedlemFunktionInstruktør, MedlemFunktionHjælper, Handicap, Bemærkning, FakturaMedlemIdent, " &
                "Status, Email, OpkrevningsMetode, MedlemKommune, Email2, MedlCheck1, MedlCheck2"
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT " & columns & " FROM Medlemmer WHERE (MedlemIdent = @MedlemIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 4)
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [Medlemmer] ([MedlemNummer], [MedlemFodselsDato], [MedlemCPR], [MedlemKoen], " &
                "[MedlemIndmeldDato], [MedlemUdmeldDato], [MedlemNavn], [MedlemAdresse], [MedlemStednavn], [MedlemPostnr], [MedlemTelefon], [MedlemMobil], [MedlemFunktionInstruktør], " &
                "[MedlemFunktionHjælper], [Handicap], [Bemærkning], [FakturaMedlemIdent], [Status], [Email], [OpkrevningsMetode], [MedlemKommune], [Email2], [MedlCheck1], [MedlCheck2]) " &
                "VALUES (@MedlemNummer, @MedlemFodselsDato, @MedlemCPR, @MedlemKoen, @MedlemIndmeldDato, @MedlemUdmeldDato, @MedlemNavn, @MedlemAdresse, @MedlemStednavn, " &
                "@MedlemPostnr, @MedlemTelefon, @MedlemMobil, @MedlemFunktionInstruktør, @MedlemFunktionHjælper, @Handicap, @Bemærkning, @FakturaMedlemIdent, @Status, @Email, " &
                "@OpkrevningsMetode, @MedlemKommune, @Email2, @MedlCheck1, @MedlCheck2);" & vbCrLf &
                "SELECT " & columns & " FROM Medlemmer WHERE (MedlemIdent = SCOPE_IDENTITY())", Me.Connection)
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [Medlemmer] SET [MedlemNummer] = @MedlemNummer, [MedlemFodselsDato] = @MedlemFodselsDato, " &
                "[MedlemCPR] = @MedlemCPR, [MedlemKoen] = @MedlemKoen, [MedlemIndmeldDato] = @MedlemIndmeldDato, [MedlemUdmeldDato] = @MedlemUdmeldDato, [MedlemNavn] = @MedlemNavn, " &
                "[MedlemAdresse] = @MedlemAdresse, [MedlemStednavn] = @MedlemStednavn, [MedlemPostnr] = @MedlemPostnr, [MedlemTelefon] = @MedlemTelefon, [MedlemMobil] = @MedlemMobil, " &
                "[MedlemFunktionInstruktør] = @MedlemFunktionInstruktør, [MedlemFunktionHjælper] = @MedlemFunktionHjælper, [Handicap] = @Handicap, [Bemærkning] = @Bemærkning, " &
                "[FakturaMedlemIdent] = @FakturaMedlemIdent, [Status] = @Status, [Email] = @Email, [OpkrevningsMetode] = @OpkrevningsMetode, [MedlemKommune] = @MedlemKommune, " &
                "[Email2] = @Email2, [MedlCheck1] = @MedlCheck1, [MedlCheck2] = @MedlCheck2 WHERE ([MedlemIdent] = @Original_MedlemIdent)", Me.Connection)
            For Each command As Global.System.Data.SqlClient.SqlCommand In New Global.System.Data.SqlClient.SqlCommand() {adapter.InsertCommand, adapter.UpdateCommand}
                With command.Parameters
                    .Add("@MedlemNummer", Global.System.Data.SqlDbType.Int, 0, "MedlemNummer")
                    .Add("@MedlemFodselsDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "MedlemFodselsDato")
                    .Add("@MedlemCPR", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemCPR")
                    .Add("@MedlemKoen", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemKoen")
                    .Add("@MedlemIndmeldDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "MedlemIndmeldDato")
                    .Add("@MedlemUdmeldDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "MedlemUdmeldDato")
                    .Add("@MedlemNavn", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemNavn")
                    .Add("@MedlemAdresse", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemAdresse")
                    .Add("@MedlemStednavn", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemStednavn")
                    .Add("@MedlemPostnr", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemPostnr")
                    .Add("@MedlemTelefon", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemTelefon")
                    .Add("@MedlemMobil", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemMobil")
                    .Add("@MedlemFunktionInstruktør", Global.System.Data.SqlDbType.Bit, 0, "MedlemFunktionInstruktør")
                    .Add("@MedlemFunktionHjælper", Global.System.Data.SqlDbType.Bit, 0, "MedlemFunktionHjælper")
                    .Add("@Handicap", Global.System.Data.SqlDbType.Bit, 0, "Handicap")
                    .Add("@Bemærkning", Global.System.Data.SqlDbType.NVarChar, 0, "Bemærkning")
                    .Add("@FakturaMedlemIdent", Global.System.Data.SqlDbType.Int, 0, "FakturaMedlemIdent")
                    .Add("@Status", Global.System.Data.SqlDbType.Int, 0, "Status")
                    .Add("@Email", Global.System.Data.SqlDbType.NVarChar, 0, "Email")
                    .Add("@OpkrevningsMetode", Global.System.Data.SqlDbType.SmallInt, 0, "OpkrevningsMetode")
                    .Add("@MedlemKommune", Global.System.Data.SqlDbType.NVarChar, 0, "MedlemKommune")
                    .Add("@Email2", Global.System.Data.SqlDbType.NVarChar, 0, "Email2")
                    .Add("@MedlCheck1", Global.System.Data.SqlDbType.Bit, 0, "MedlCheck1")
                    .Add("@MedlCheck2", Global.System.Data.SqlDbType.Bit, 0, "MedlCheck2")
                End With
            Next
            adapter.UpdateCommand.Parameters.Add("@Original_MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM [Medlemmer] WHERE ([MedlemIdent] = @Original_MedlemIdent)", Me.Connection)
            adapter.DeleteCommand.Parameters.Add("@Original_MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MedlemmerDataTable, ByVal MedlemIdent As Integer) As Integer
            Return Me.FillBy(dataTable, MedlemIdent)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsMedlem.MedlemmerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Public Class lookupKoenTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KoenID, KoenTekst FROM lookupKoen ORDER BY KoenTekst", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.lookupKoenDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Public Class lookupStatusTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT StatusID, StatusTekst FROM lookupStatus ORDER BY StatusID", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.lookupStatusDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>Every member, by name, as a possible payer for another.</summary>
    Public Class FakturaMedlemmerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemIdent, MedlemNavn FROM Medlemmer ORDER BY MedlemNavn", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Public Class SystemOpkrevningsMetodeTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Opkrevningsmetode, OpkrevningsMetodeText FROM SystemOpkrevningsMetode ORDER BY Opkrevningsmetode", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Public Class KommunerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KommuneNavn, KommuneNummer FROM Kommuner ORDER BY KommuneNavn", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.KommunerDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Public Class PostbyTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Postnummer, [By] FROM Postby ORDER BY Postnummer", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.PostbyDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>The association's two optional member check boxes (also dsviewMedlem's MedlCheck).</summary>
    Public Class MedlCheckTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlCheck1, MedlCheck1Tekst, MedlCheck2, MedlCheck2Tekst FROM System", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>Members enrolled on the day (enrolled on or before it, not resigned by it).</summary>
    Public Class MedlemListeTableAdapter
        Inherits InitAdapterBase

        Friend Const Liste As String = "SELECT Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Medlemmer.MedlemAdresse, Medlemmer.MedlemPostnr, Postby.[By], " &
            "Medlemmer.MedlemTelefon, Medlemmer.Email, Medlemmer.MedlemIndmeldDato, Medlemmer.MedlemUdmeldDato FROM Medlemmer " &
            "LEFT OUTER JOIN Postby ON Postby.Postnummer = Medlemmer.MedlemPostnr WHERE "

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter(Liste & "(Medlemmer.MedlemIndmeldDato <= @Dato) AND " &
                "(Medlemmer.MedlemUdmeldDato IS NULL OR Medlemmer.MedlemUdmeldDato > @Dato) ORDER BY Medlemmer.MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MedlemListeDataTable, ByVal Dato As Date) As Integer
            Return Me.FillBy(dataTable, Dato)
        End Function
    End Class

    '''<summary>Members enrolled at some day from Fra to Til.</summary>
    Public Class MedlemListePeriodeTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter(MedlemListeTableAdapter.Liste & "(Medlemmer.MedlemIndmeldDato <= @Til) AND " &
                "(Medlemmer.MedlemUdmeldDato IS NULL OR Medlemmer.MedlemUdmeldDato >= @Fra) ORDER BY Medlemmer.MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Fra", Global.System.Data.SqlDbType.SmallDateTime, 4)
            adapter.SelectCommand.Parameters.Add("@Til", Global.System.Data.SqlDbType.SmallDateTime, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MedlemListePeriodeDataTable, ByVal Fra As Date, ByVal Til As Date) As Integer
            Return Me.FillBy(dataTable, Fra, Til)
        End Function
    End Class

    '''<summary>Members enrolled on the day who have an e-mail address.</summary>
    Public Class MailListTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemNummer, MedlemNavn, Email FROM Medlemmer WHERE (MedlemIndmeldDato <= @Dato) AND " &
                "(MedlemUdmeldDato IS NULL OR MedlemUdmeldDato > @Dato) AND (Email <> '') ORDER BY MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MailListDataTable, ByVal Dato As Date) As Integer
            Return Me.FillBy(dataTable, Dato)
        End Function
    End Class
End Namespace
