Option Strict Off
Option Explicit On

Namespace dsviewMedlemTableAdapters

    Public Class viewMedlemTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT * FROM viewMedlem ORDER BY MedlemNummer", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.viewMedlemDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Public Class viewMedlemAftalerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT * FROM viewMedlemAftaler ORDER BY StartDato", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.viewMedlemAftalerDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Public Class viewMedlemAktiviteterTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT AktivitetNavn, MedlemID FROM viewMedlemAktiviteter ORDER BY AktivitetNavn", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.viewMedlemAktiviteterDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>The members' postings on the debtor account of their fiscal year, booked from Fra to Til; Beloeb is debit less credit.</summary>
    Public Class PosteringerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Posteringer.PosteringIdent, Posteringer.BilagNummer, Posteringer.BogførDato, " &
                "Posteringer.LangPosteringText, ISNULL(Posteringer.Debet, 0) - ISNULL(Posteringer.Kredit, 0) AS Beloeb, Posteringer.PosteringType, Posteringer.MedlemIdent, " &
                "Posteringer.swSpecial FROM Posteringer INNER JOIN KontoPlanFastKontoOpsatning ON KontoPlanFastKontoOpsatning.ArsRegnskab = Posteringer.ArsRegnskab " &
                "AND KontoPlanFastKontoOpsatning.KontoIdent = Posteringer.Konto AND KontoPlanFastKontoOpsatning.FastKonto = 1 " &
                "WHERE (Posteringer.BogførDato >= @Fra) AND (Posteringer.BogførDato <= @Til) ORDER BY Posteringer.BogførDato, Posteringer.BilagNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Fra", Global.System.Data.SqlDbType.SmallDateTime, 4)
            adapter.SelectCommand.Parameters.Add("@Til", Global.System.Data.SqlDbType.SmallDateTime, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.PosteringerDataTable, ByVal Fra As Date, ByVal Til As Date) As Integer
            Return Me.FillBy(dataTable, Fra.Date, Til.Date)
        End Function
    End Class

    '''<summary>Each member's balance on the department's debtor accounts, booked up to and including Dato (0 without postings).</summary>
    Public Class SaldiTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemIdent, ISNULL(Saldi.Saldo, 0) AS Saldo FROM Medlemmer LEFT JOIN (SELECT Posteringer.MedlemIdent, SUM(ISNULL(Posteringer.Debet, 0) - ISNULL(Posteringer.Kredit, 0)) AS Saldo " &
                "FROM Posteringer INNER JOIN KontoPlanFastKontoOpsatning ON KontoPlanFastKontoOpsatning.ArsRegnskab = Posteringer.ArsRegnskab " &
                "AND KontoPlanFastKontoOpsatning.KontoIdent = Posteringer.Konto AND KontoPlanFastKontoOpsatning.FastKonto = 1 " &
                "INNER JOIN ArsRegnskab ON ArsRegnskab.ArsRegnskabIdent = Posteringer.ArsRegnskab " &
                "WHERE (Posteringer.BogførDato <= @Dato) AND (ArsRegnskab.AfdelingID = @AfdelingID) GROUP BY Posteringer.MedlemIdent) AS Saldi ON Saldi.MedlemIdent = Medlemmer.MedlemIdent", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 4)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal Dato As Date, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, Dato.Date, AfdelingID)
        End Function
    End Class

    Public Class MedlCheckTableAdapter
        Inherits dsMedlemTableAdapters.MedlCheckTableAdapter
    End Class

    '''<summary>The window's designer sets these; the window saves nothing through dsviewMedlem.</summary>
    Public Class TableAdapterManager
        Inherits dsKatalogTableAdapters.TableAdapterManager
    End Class
End Namespace
