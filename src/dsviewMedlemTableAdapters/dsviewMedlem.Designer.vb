Option Strict Off
Option Explicit On

Namespace dsviewMedlemTableAdapters

    Public Class viewMedlemTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.viewMedlemDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT * FROM viewMedlem ORDER BY MedlemNummer")
        End Function
    End Class

    Public Class viewMedlemAftalerTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.viewMedlemAftalerDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT * FROM viewMedlemAftaler ORDER BY StartDato")
        End Function
    End Class

    Public Class viewMedlemAktiviteterTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.viewMedlemAktiviteterDataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT AktivitetNavn, MedlemID FROM viewMedlemAktiviteter ORDER BY AktivitetNavn")
        End Function
    End Class

    '''<summary>The members' postings on the debtor account of their fiscal year, booked from Fra to Til; Beloeb is debit less credit.</summary>
    Public Class PosteringerTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.PosteringerDataTable, ByVal Fra As Date, ByVal Til As Date) As Integer
            Return Me.FillBy(dataTable, "SELECT Posteringer.PosteringIdent, Posteringer.BilagNummer, Posteringer.BogførDato, Posteringer.LangPosteringText, " &
                "ISNULL(Posteringer.Debet, 0) - ISNULL(Posteringer.Kredit, 0) AS Beloeb, Posteringer.PosteringType, Posteringer.MedlemIdent, Posteringer.swSpecial " &
                "FROM Posteringer INNER JOIN KontoPlanFastKontoOpsatning ON KontoPlanFastKontoOpsatning.ArsRegnskab = Posteringer.ArsRegnskab " &
                "AND KontoPlanFastKontoOpsatning.KontoIdent = Posteringer.Konto AND KontoPlanFastKontoOpsatning.FastKonto = 1 " &
                "WHERE (Posteringer.BogførDato >= @Fra) AND (Posteringer.BogførDato <= @Til) ORDER BY Posteringer.BogførDato, Posteringer.BilagNummer",
                "@Fra", Fra.Date, "@Til", Til.Date)
        End Function
    End Class

    '''<summary>Each member's balance on the department's debtor accounts, booked up to and including Dato.</summary>
    Public Class SaldiTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal Dato As Date, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT Posteringer.MedlemIdent, SUM(ISNULL(Posteringer.Debet, 0) - ISNULL(Posteringer.Kredit, 0)) AS Saldo " &
                "FROM Posteringer INNER JOIN KontoPlanFastKontoOpsatning ON KontoPlanFastKontoOpsatning.ArsRegnskab = Posteringer.ArsRegnskab " &
                "AND KontoPlanFastKontoOpsatning.KontoIdent = Posteringer.Konto AND KontoPlanFastKontoOpsatning.FastKonto = 1 " &
                "INNER JOIN ArsRegnskab ON ArsRegnskab.ArsRegnskabIdent = Posteringer.ArsRegnskab " &
                "WHERE (Posteringer.BogførDato <= @Dato) AND (ArsRegnskab.AfdelingID = @AfdelingID) GROUP BY Posteringer.MedlemIdent",
                "@Dato", Dato.Date, "@AfdelingID", AfdelingID)
        End Function
    End Class

    Public Class MedlCheckTableAdapter
        Inherits Global.IxdeRix.TableAdapterBase

        Public Overloads Overridable Function Fill(ByVal dataTable As dsviewMedlem.MedlCheckDataTable) As Integer
            Return Me.FillBy(dataTable, dsMedlemTableAdapters.MedlCheckTableAdapter.MedlCheckSelect)
        End Function
    End Class

    '''<summary>The window's designer sets these three; the window saves nothing through dsviewMedlem.</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
    End Class
End Namespace
