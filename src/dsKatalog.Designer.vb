'''<summary>
'''The catalogue window's subscriptions (Katalog) and the agreements on them (AftaleMedlemmer),
'''joined by the relation Katalog_AftaleMedlemmer. The relation has no constraint: the agreements are
'''filled once in Load, before the items (Activated), and the items are refilled on their own.
'''</summary>
Partial Public Class dsKatalog
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsKatalog")
        Me.Katalog = New KatalogDataTable()
        Me.AftaleMedlemmer = New AftaleMedlemmerDataTable()
        MyBase.Tables.Add(Me.Katalog)
        MyBase.Tables.Add(Me.AftaleMedlemmer)
        MyBase.Relations.Add("Katalog_AftaleMedlemmer", Me.Katalog.Columns("YdelseIdent"), Me.AftaleMedlemmer.Columns("YdelseIdent"), False)
    End Sub

    Public ReadOnly Property Katalog() As KatalogDataTable

    Public ReadOnly Property AftaleMedlemmer() As AftaleMedlemmerDataTable

    '''<summary>One catalogue item as the window shows it: period, payment-free month, prepaid and account as text. KatalogKassesalg holds the same table.</summary>
    Public Class KatalogDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Katalog")
            Me.Columns.Add("YdelseIdent", GetType(Integer))
            Me.Columns.Add("YdelseNavn", GetType(String))
            Me.Columns.Add("YdelseBemarkning", GetType(String))
            Me.Columns.Add("YdelsePris", GetType(Decimal))
            Me.Columns.Add("YdelseMoms", GetType(Decimal))
            Me.Columns.Add("FakturaTextKort", GetType(String))
            Me.Columns.Add("FakturaTextLang", GetType(String))
            Me.Columns.Add("KontoIdent", GetType(Integer))
            Me.Columns.Add("BogforKonto", GetType(String))
            Me.Columns.Add("Forudbetaling", GetType(String))
            Me.Columns.Add("PrisPeriode", GetType(String))
            Me.Columns.Add("Betalingsfri", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Public Class AftaleMedlemmerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("AftaleMedlemmer")
            Me.Columns.Add("MedlemNummer", GetType(Integer))
            Me.Columns.Add("MedlemNavn", GetType(String))
            Me.Columns.Add("StartDato", GetType(Date))
            Me.Columns.Add("YdelseIdent", GetType(Integer))
            Me.Columns.Add("OpkrævetTilDato", GetType(Date))
        End Sub
    End Class
End Class

Namespace dsKatalogTableAdapters

    '''<summary>The department's subscriptions (Abonnement set), with the account's name in the given fiscal year.</summary>
    Public Class KatalogTableAdapter
        Inherits InitAdapterBase

        Protected Overridable ReadOnly Property Abonnement() As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Katalog.YdelseIdent, Katalog.YdelseNavn, Katalog.YdelseBemarkning, Katalog.YdelsePris, Katalog.YdelseMoms, " &
                "Katalog.FakturaTextKort, Katalog.FakturaTextLang, Katalog.KontoIdent, KontoPlan.KontoNavn AS BogforKonto, " &
                "CASE WHEN Katalog.ForudBetaling = 1 THEN 'Ja' ELSE 'Nej' END AS Forudbetaling, " &
                "lookupPrisPeriode.PrisPeriodeTekst AS PrisPeriode, lookupBetalingsfri.BetalingsfriTekst AS Betalingsfri " &
                "FROM Katalog LEFT OUTER JOIN KontoPlan ON KontoPlan.KontoIdent = Katalog.KontoIdent AND KontoPlan.ArsRegnskab = @RegnskabID " &
                "LEFT OUTER JOIN lookupPrisPeriode ON lookupPrisPeriode.PrisPeriode = Katalog.PrisPeriode " &
                "LEFT OUTER JOIN lookupBetalingsfri ON lookupBetalingsfri.BetalingsFriID = Katalog.BetalingsFri " &
                "WHERE (Katalog.AfdelingID = @AfdelingID) AND (Katalog.Abonnement = @Abonnement) ORDER BY Katalog.YdelseNavn", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@RegnskabID", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@Abonnement", Global.System.Data.SqlDbType.Bit, 1)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKatalog.KatalogDataTable, ByVal AfdelingID As Integer, ByVal RegnskabID As Integer) As Integer
            Return Me.FillBy(dataTable, RegnskabID, AfdelingID, Me.Abonnement)
        End Function
    End Class

    '''<summary>Agreements not ended before today, with the member's number and name.</summary>
    Public Class AftaleMedlemmerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Aftaler.StartDato, Aftaler.YdelseIdent, Aftaler.OpkrævetTilDato " &
                "FROM Aftaler INNER JOIN Medlemmer ON Medlemmer.MedlemIdent = Aftaler.MedlemIdent " &
                "WHERE (Aftaler.SlutDato IS NULL OR Aftaler.SlutDato > DATEADD(day, -1, GETDATE())) ORDER BY Medlemmer.MedlemNummer", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKatalog.AftaleMedlemmerDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>The designers set these three; the catalogue saves through KatalogEditTableAdapters only.</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
    End Class
End Namespace
