Option Strict Off
Option Explicit On

Namespace dsMedlemTableAdapters

    '''<summary>One member for MedlemEdit; a new row is inserted and refreshed with its identity.</summary>
    Public Class MedlemmerTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Private Const Felter As String = "MedlemNummer, MedlemFodselsDato, MedlemCPR, MedlemKoen, MedlemIndmeldDato, MedlemUdmeldDato, MedlemNavn, MedlemAdresse, " &
            "MedlemStednavn, MedlemPostnr, MedlemTelefon, MedlemMobil, MedlemFunktionInstruktør, MedlemFunktionHjælper, Handicap, Bemærkning, FakturaMedlemIdent, " &
            "Status, Email, OpkrevningsMetode, MedlemKommune, Email2, MedlCheck1, MedlCheck2"

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MedlemmerDataTable, ByVal MedlemIdent As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT MedlemIdent, " & Felter & " FROM Medlemmer WHERE (MedlemIdent = @MedlemIdent)", "@MedlemIdent", MedlemIdent)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsMedlem.MedlemmerDataTable) As Integer
            Return Me.UpdateBy(dataTable,
                "INSERT INTO [Medlemmer] (" & Felter & ") VALUES (@MedlemNummer, @MedlemFodselsDato, @MedlemCPR, @MedlemKoen, @MedlemIndmeldDato, @MedlemUdmeldDato, " &
                "@MedlemNavn, @MedlemAdresse, @MedlemStednavn, @MedlemPostnr, @MedlemTelefon, @MedlemMobil, @MedlemFunktionInstruktør, @MedlemFunktionHjælper, @Handicap, " &
                "@Bemærkning, @FakturaMedlemIdent, @Status, @Email, @OpkrevningsMetode, @MedlemKommune, @Email2, @MedlCheck1, @MedlCheck2);" & vbCrLf &
                "SELECT MedlemIdent, " & Felter & " FROM Medlemmer WHERE (MedlemIdent = SCOPE_IDENTITY())",
                "UPDATE [Medlemmer] SET [MedlemNummer] = @MedlemNummer, [MedlemFodselsDato] = @MedlemFodselsDato, [MedlemCPR] = @MedlemCPR, [MedlemKoen] = @MedlemKoen, " &
                "[MedlemIndmeldDato] = @MedlemIndmeldDato, [MedlemUdmeldDato] = @MedlemUdmeldDato, [MedlemNavn] = @MedlemNavn, [MedlemAdresse] = @MedlemAdresse, " &
                "[MedlemStednavn] = @MedlemStednavn, [MedlemPostnr] = @MedlemPostnr, [MedlemTelefon] = @MedlemTelefon, [MedlemMobil] = @MedlemMobil, " &
                "[MedlemFunktionInstruktør] = @MedlemFunktionInstruktør, [MedlemFunktionHjælper] = @MedlemFunktionHjælper, [Handicap] = @Handicap, [Bemærkning] = @Bemærkning, " &
                "[FakturaMedlemIdent] = @FakturaMedlemIdent, [Status] = @Status, [Email] = @Email, [OpkrevningsMetode] = @OpkrevningsMetode, [MedlemKommune] = @MedlemKommune, " &
                "[Email2] = @Email2, [MedlCheck1] = @MedlCheck1, [MedlCheck2] = @MedlCheck2 WHERE ([MedlemIdent] = @Original_MedlemIdent)",
                "DELETE FROM [Medlemmer] WHERE ([MedlemIdent] = @Original_MedlemIdent)", "MedlemIdent")
        End Function
    End Class

    Public Class lookupKoenTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.lookupKoenDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT KoenID, KoenTekst FROM lookupKoen ORDER BY KoenTekst")
        End Function
    End Class

    Public Class lookupStatusTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.lookupStatusDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT StatusID, StatusTekst FROM lookupStatus ORDER BY StatusID")
        End Function
    End Class

    '''<summary>Every member, by name, as a possible payer for another.</summary>
    Public Class FakturaMedlemmerTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.FakturaMedlemmerDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MedlemIdent, MedlemNavn FROM Medlemmer ORDER BY MedlemNavn")
        End Function
    End Class

    Public Class SystemOpkrevningsMetodeTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.SystemOpkrevningsMetodeDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT Opkrevningsmetode, OpkrevningsMetodeText FROM SystemOpkrevningsMetode ORDER BY Opkrevningsmetode")
        End Function
    End Class

    Public Class KommunerTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.KommunerDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT KommuneNavn, KommuneNummer FROM Kommuner ORDER BY KommuneNavn")
        End Function
    End Class

    Public Class PostbyTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.PostbyDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT Postnummer, [By] FROM Postby ORDER BY Postnummer")
        End Function
    End Class

    Public Class MedlCheckTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MedlCheckDataTable) As Integer
            Return Me.FillBy(dataTable, MedlCheckSelect)
        End Function

        Friend Const MedlCheckSelect As String = "SELECT MedlCheck1, MedlCheck1Tekst, MedlCheck2, MedlCheck2Tekst FROM System"
    End Class

    '''<summary>Members enrolled on the day (enrolled on or before it, not resigned before the day after).</summary>
    Public Class MedlemListeTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Friend Const Felter As String = "SELECT Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Medlemmer.MedlemAdresse, Medlemmer.MedlemPostnr, Postby.[By], " &
            "Medlemmer.MedlemTelefon, Medlemmer.Email, Medlemmer.MedlemIndmeldDato, Medlemmer.MedlemUdmeldDato FROM Medlemmer " &
            "LEFT OUTER JOIN Postby ON Postby.Postnummer = Medlemmer.MedlemPostnr "

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MedlemListeDataTable, ByVal Dato As Date) As Integer
            Return Me.FillBy(dataTable, Felter & "WHERE (Medlemmer.MedlemIndmeldDato <= @Dato) AND (Medlemmer.MedlemUdmeldDato IS NULL OR Medlemmer.MedlemUdmeldDato > @Dato) " &
                "ORDER BY Medlemmer.MedlemNummer", "@Dato", Dato)
        End Function
    End Class

    '''<summary>Members enrolled at some day between Fra and Til.</summary>
    Public Class MedlemListePeriodeTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MedlemListePeriodeDataTable, ByVal Fra As Date, ByVal Til As Date) As Integer
            Return Me.FillBy(dataTable, MedlemListeTableAdapter.Felter & "WHERE (Medlemmer.MedlemIndmeldDato <= @Til) AND " &
                "(Medlemmer.MedlemUdmeldDato IS NULL OR Medlemmer.MedlemUdmeldDato >= @Fra) ORDER BY Medlemmer.MedlemNummer", "@Fra", Fra, "@Til", Til)
        End Function
    End Class

    '''<summary>Today's members with an e-mail address.</summary>
    Public Class MailListTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsMedlem.MailListDataTable, ByVal Dato As Date) As Integer
            Return Me.FillBy(dataTable, "SELECT MedlemNummer, MedlemNavn, Email FROM Medlemmer WHERE (MedlemIndmeldDato <= @Dato) AND " &
                "(MedlemUdmeldDato IS NULL OR MedlemUdmeldDato > @Dato) AND (Email <> '') ORDER BY MedlemNummer", "@Dato", Dato)
        End Function
    End Class
End Namespace
