Option Strict Off
Option Explicit On

'''<summary>
'''The Regnskab window's overviews: debtors, creditors, invoices, the balance (FinansRapport) and the
'''operating accounts (DriftRapport). The rest of the dataset stands in the three pieces beside this one.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsRegnskabView
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsRegnskabView")
        Me.Debitorer = New DebitorerDataTable()
        Me.Kreditorer = New KreditorerDataTable()
        Me.Fakturaer = New FakturaerDataTable()
        Me.FinansRapport = New FinansRapportDataTable()
        Me.DriftRapport = New DriftRapportDataTable()
        MyBase.Tables.AddRange(New Global.System.Data.DataTable() {Me.Debitorer, Me.Kreditorer, Me.Fakturaer, Me.FinansRapport, Me.DriftRapport})
    End Sub

    Public ReadOnly Property Debitorer() As DebitorerDataTable

    Public ReadOnly Property Kreditorer() As KreditorerDataTable

    Public ReadOnly Property Fakturaer() As FakturaerDataTable

    Public ReadOnly Property FinansRapport() As FinansRapportDataTable

    Public ReadOnly Property DriftRapport() As DriftRapportDataTable

    Partial Public Class NU___FinansRegnskabDataTable

        Public Event NU___FinansRegnskabRowChanging As NU___FinansRegnskabRowChangeEventHandler

        Public Event NU___FinansRegnskabRowChanged As NU___FinansRegnskabRowChangeEventHandler

        Public Event NU___FinansRegnskabRowDeleting As NU___FinansRegnskabRowChangeEventHandler

        Public Event NU___FinansRegnskabRowDeleted As NU___FinansRegnskabRowChangeEventHandler

        Public ReadOnly Property ArsRegnskabIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArsRegnskabIdent
            End Get
        End Property
    End Class

    Public Class NU___FinansRegnskabRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Delegate Sub NU___FinansRegnskabRowChangeEventHandler(ByVal sender As Object, ByVal e As NU___FinansRegnskabRowChangeEvent)

    Public Class NU___FinansRegnskabRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of NU___FinansRegnskabRow)

        Public Sub New(ByVal row As NU___FinansRegnskabRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Delegate Sub DebitorerRowChangeEventHandler(ByVal sender As Object, ByVal e As DebitorerRowChangeEvent)

    Public Class DebitorerRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of DebitorerRow)

        Public Sub New(ByVal row As DebitorerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Delegate Sub KreditorerRowChangeEventHandler(ByVal sender As Object, ByVal e As KreditorerRowChangeEvent)

    Public Class KreditorerRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of KreditorerRow)

        Public Sub New(ByVal row As KreditorerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    '''<summary>One member's balance on the debtor account; the window adds a total row (MedlemNummer null).</summary>
    Public Class DebitorerRow
        Inherits Global.System.Data.DataRow

        Private tableDebitorer As DebitorerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDebitorer = CType(Me.Table,DebitorerDataTable)
        End Sub

        Public Property MedlemNavn() As String
            Get
                Return CType(Me(Me.tableDebitorer.MedlemNavnColumn),String)
            End Get
            Set
                Me(Me.tableDebitorer.MedlemNavnColumn) = value
            End Set
        End Property

        Public Property OpkrevningsMetode() As Short
            Get
                Return CType(Me(Me.tableDebitorer.OpkrevningsMetodeColumn),Short)
            End Get
            Set
                Me(Me.tableDebitorer.OpkrevningsMetodeColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class KreditorerRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKreditorer = CType(Me.Table,KreditorerDataTable)
        End Sub

        Public Property KreditorNavn() As String
            Get
                Return CType(Me(Me.tableKreditorer.KreditorNavnColumn),String)
            End Get
            Set
                Me(Me.tableKreditorer.KreditorNavnColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class FakturaerDataTable

        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property

        Public ReadOnly Property OpkrevningsMetodeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpkrevningsMetodeText
            End Get
        End Property

        Public ReadOnly Property OpkrevMedieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpkrevMedie
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnPosteringIdent = MyBase.Columns("PosteringIdent")
            Me.columnMedlemNummer = MyBase.Columns("MedlemNummer")
            Me.columnPosteringType = MyBase.Columns("PosteringType")
            Me.columnMedlemNavn = MyBase.Columns("MedlemNavn")
            Me.columnBogførDato = MyBase.Columns("BogførDato")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnFakturaBelob = MyBase.Columns("FakturaBelob")
            Me.columnOpkrevetDato = MyBase.Columns("OpkrevetDato")
            Me.columnForfaldsDato = MyBase.Columns("ForfaldsDato")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columnOpkrevningsMetodeText = MyBase.Columns("OpkrevningsMetodeText")
            Me.columnOpkrevMedie = MyBase.Columns("OpkrevMedie")
        End Sub

        Private Sub InitClass()
            RegnskabTables.AddColumns(Me, "PosteringIdent", GetType(Integer), "MedlemNummer", GetType(String), "PosteringType", GetType(String),
                "MedlemNavn", GetType(String), "BogførDato", GetType(Date), "LangPosteringText", GetType(String), "FakturaBelob", GetType(Decimal),
                "OpkrevetDato", GetType(Date), "ForfaldsDato", GetType(Date), "BilagNummer", GetType(String),
                "OpkrevningsMetodeText", GetType(String), "OpkrevMedie", GetType(Short))
            Me.InitVars()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaerRow)
        End Function
    End Class

    '''<summary>The balance accounts (DriftFinans 2) of a fiscal year: primo, the period's debits (Aktiver) and
    '''credits (Passiver) and ultimo. The window adds a Balance row (KontoNummer null).</summary>
    Public Class FinansRapportDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinansRapportRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "FinansRapport"
            Dim c = RegnskabTables.AddColumns(Me, "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), "KontoIdent", GetType(Integer),
                "ArsRegnskabIdent", GetType(Integer), "Parent", GetType(Integer), "Primosaldo", GetType(Decimal), "Aktiver", GetType(Decimal),
                "Passiver", GetType(Decimal), "UltimoSaldo", GetType(Decimal), "GruppeKontoNummer", GetType(Integer), "GruppeKontoNavn", GetType(String),
                "SamleKontoNummer", GetType(Integer), "SamleKontoNavn", GetType(String))
            Me.KontoNummerColumn = c(0) : Me.KontoNavnColumn = c(1) : Me.KontoIdentColumn = c(2) : Me.ArsRegnskabIdentColumn = c(3)
            Me.ParentColumn = c(4) : Me.PrimosaldoColumn = c(5) : Me.AktiverColumn = c(6) : Me.PassiverColumn = c(7)
            Me.UltimoSaldoColumn = c(8) : Me.GruppeKontoNummerColumn = c(9) : Me.GruppeKontoNavnColumn = c(10)
            Me.SamleKontoNummerColumn = c(11) : Me.SamleKontoNavnColumn = c(12)
        End Sub

        Public ReadOnly Property KontoNummerColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property KontoNavnColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property KontoIdentColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property ArsRegnskabIdentColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property ParentColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property PrimosaldoColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property AktiverColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property PassiverColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property UltimoSaldoColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property GruppeKontoNummerColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property GruppeKontoNavnColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property SamleKontoNummerColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property SamleKontoNavnColumn() As Global.System.Data.DataColumn

        Public Function NewFinansRapportRow() As FinansRapportRow
            Return CType(Me.NewRow,FinansRapportRow)
        End Function

        Public Sub AddFinansRapportRow(ByVal row As FinansRapportRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinansRapportRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinansRapportRow)
        End Function
    End Class

    '''<summary>The operating accounts (DriftFinans 1) of a fiscal year: last year's budget and result, this
    '''period's income, expenses and result, this and next year's budget. The window adds a Totaler row.</summary>
    Public Class DriftRapportDataTable
        Inherits Global.System.Data.TypedTableBase(Of DriftRapportRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "DriftRapport"
            Dim c = RegnskabTables.AddColumns(Me, "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), "LastBudget", GetType(Decimal),
                "LastResultat", GetType(Decimal), "DetteBudget", GetType(Decimal), "Indtægt", GetType(Decimal), "Udgift", GetType(Decimal),
                "DetteResultat", GetType(Decimal), "NextBudget", GetType(Decimal), "ArsRegnskabIdent", GetType(Integer),
                "KontoIdent", GetType(Integer), "Parent", GetType(Integer))
            Me.KontoNummerColumn = c(0) : Me.KontoNavnColumn = c(1) : Me.LastBudgetColumn = c(2) : Me.LastResultatColumn = c(3)
            Me.DetteBudgetColumn = c(4) : Me.IndtægtColumn = c(5) : Me.UdgiftColumn = c(6) : Me.DetteResultatColumn = c(7)
            Me.NextBudgetColumn = c(8)
        End Sub

        Public ReadOnly Property KontoNummerColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property KontoNavnColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property LastBudgetColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property LastResultatColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property DetteBudgetColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property IndtægtColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property UdgiftColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property DetteResultatColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property NextBudgetColumn() As Global.System.Data.DataColumn

        Public Function NewDriftRapportRow() As DriftRapportRow
            Return CType(Me.NewRow,DriftRapportRow)
        End Function

        Public Sub AddDriftRapportRow(ByVal row As DriftRapportRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DriftRapportRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DriftRapportRow)
        End Function
    End Class

    Public Class DriftRapportRow
        Inherits Global.System.Data.DataRow

        Private tableDriftRapport As DriftRapportDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDriftRapport = CType(Me.Table,DriftRapportDataTable)
        End Sub

        Public Property KontoNavn() As String
            Get
                Return CType(Me(Me.tableDriftRapport.KontoNavnColumn),String)
            End Get
            Set
                Me(Me.tableDriftRapport.KontoNavnColumn) = value
            End Set
        End Property

        Public Sub SetKontoNummerNull()
            Me(Me.tableDriftRapport.KontoNummerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class

'''<summary>What the accounts datasets (dsRegnskabView, dsRegnskab, dsKontoKort) share besides TypedDataSetParts.</summary>
Friend Module RegnskabTables
    '''<summary>Adds the columns (name, type pairs) to a typed table and returns them in order.</summary>
    Friend Function AddColumns(ByVal table As Global.System.Data.DataTable, ByVal ParamArray nameTypes() As Object) As Global.System.Data.DataColumn()
        Dim columns As New List(Of Global.System.Data.DataColumn)
        For i As Integer = 0 To nameTypes.Length - 2 Step 2
            columns.Add(table.Columns.Add(CStr(nameTypes(i)), CType(nameTypes(i + 1), Global.System.Type)))
        Next
        Return columns.ToArray()
    End Function

    '''<summary>Runs a statement on the adapter's connection, its parameters given as name, value pairs.</summary>
    Friend Function Execute(ByVal connection As Global.System.Data.SqlClient.SqlConnection, ByVal sql As String, ByVal ParamArray nameValues() As Object) As Integer
        Dim cmd As New Global.System.Data.SqlClient.SqlCommand(sql, connection)
        For i As Integer = 0 To nameValues.Length - 2 Step 2
            cmd.Parameters.AddWithValue(CStr(nameValues(i)), nameValues(i + 1))
        Next
        Dim wasClosed As Boolean = (connection.State = Global.System.Data.ConnectionState.Closed)
        If wasClosed Then connection.Open()
        Try
            Return cmd.ExecuteNonQuery()
        Finally
            If wasClosed Then connection.Close()
        End Try
    End Function
End Module

Namespace dsRegnskabViewTableAdapters

    '''<summary>Each member's balance on the debtor account at a date, over every fiscal year of the department.</summary>
    Public Class DebitorerTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, SUM(Posteringer.Debet - Posteringer.Kredit) AS Saldo, " &
                "Medlemmer.MedlemUdmeldDato, Medlemmer.Email, Medlemmer.OpkrevningsMetode " &
                "FROM Posteringer INNER JOIN Medlemmer ON Posteringer.BetalerMedlemIdent = Medlemmer.MedlemIdent " &
                "INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent " &
                "WHERE (Posteringer.BogførDato <= @Dato) AND (Posteringer.Konto = @DebitorKonto) AND (ArsRegnskab.AfdelingID = @AfdelingID) " &
                "GROUP BY Medlemmer.MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Medlemmer.MedlemUdmeldDato, Medlemmer.Email, Medlemmer.OpkrevningsMetode " &
                "HAVING (SUM(Posteringer.Debet - Posteringer.Kredit) <> 0) ORDER BY Medlemmer.MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@DebitorKonto", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRegnskabView.DebitorerDataTable, ByVal Dato As Date, ByVal DebitorKonto As Integer, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, Dato, DebitorKonto, AfdelingID)
        End Function
    End Class

    '''<summary>Each creditor's balance (credit less debit) over every fiscal year of the department.</summary>
    Public Class KreditorerTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Kreditorer.KreditorNummer, Kreditorer.KreditorNavn, SUM(Posteringer.Kredit - Posteringer.Debet) AS Saldo " &
                "FROM Kreditorer INNER JOIN Posteringer ON Kreditorer.KreditorIdent = Posteringer.KreditorIdent " &
                "INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent " &
                "WHERE (ArsRegnskab.AfdelingID = @AfdelingID) GROUP BY Kreditorer.KreditorNummer, Kreditorer.KreditorNavn " &
                "HAVING (SUM(Posteringer.Kredit - Posteringer.Debet) <> 0) ORDER BY Kreditorer.KreditorNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRegnskabView.KreditorerDataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function
    End Class

    '''<summary>The invoices (F) and credit notes (K) booked in the period, with the payer; PeriodeFra holds the
    '''date an invoice was collected and PeriodeTil its due date.</summary>
    Public Class FakturaerTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Posteringer.PosteringIdent, CONVERT(nvarchar(10), Medlemmer.MedlemNummer) AS MedlemNummer, Posteringer.PosteringType, " &
                "Medlemmer.MedlemNavn, Posteringer.BogførDato, Posteringer.LangPosteringText, Posteringer.Debet - Posteringer.Kredit AS FakturaBelob, " &
                "Posteringer.PeriodeFra AS OpkrevetDato, Posteringer.PeriodeTil AS ForfaldsDato, CONVERT(nvarchar(10), Posteringer.BilagNummer) AS BilagNummer, " &
                "SystemOpkrevningsMetode.OpkrevningsMetodeText, Posteringer.OpkrevMedie " &
                "FROM Posteringer LEFT OUTER JOIN Medlemmer ON Posteringer.BetalerMedlemIdent = Medlemmer.MedlemIdent " &
                "LEFT OUTER JOIN SystemOpkrevningsMetode ON Posteringer.OpkrevMedie = SystemOpkrevningsMetode.Opkrevningsmetode " &
                "WHERE (Posteringer.ArsRegnskab = @ArsRegnskab) AND (Posteringer.PosteringType IN ('F', 'K')) AND (Posteringer.BogførDato BETWEEN @Fra AND @Til) " &
                "ORDER BY Posteringer.BilagNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@Fra", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@Til", Global.System.Data.SqlDbType.DateTime)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRegnskabView.FakturaerDataTable, ByVal ArsRegnskab As Integer, ByVal Fra As Date, ByVal Til As Date) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab, Fra, Til)
        End Function
    End Class

    '''<summary>The balance accounts: primo = the account's opening balance plus the postings from PrimoFra to
    '''PrimoTil (debit less credit), the debits and credits from Fra to Til, and ultimo.</summary>
    Public Class FinansRapportTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlan.KontoNummer, KontoPlan.KontoNavn, KontoPlan.KontoIdent, KontoPlan.ArsRegnskab AS ArsRegnskabIdent, KontoPlan.Parent, " &
                "ISNULL(KontoPlan.PrimoSaldo, 0) + ISNULL(Primo.Saldo, 0) AS Primosaldo, ISNULL(Periode.Debet, 0) AS Aktiver, ISNULL(Periode.Kredit, 0) AS Passiver, " &
                "ISNULL(KontoPlan.PrimoSaldo, 0) + ISNULL(Primo.Saldo, 0) + ISNULL(Periode.Debet, 0) - ISNULL(Periode.Kredit, 0) AS UltimoSaldo, " &
                "KontoPlanGruppeKonto.GruppeKontoNummer, KontoPlanGruppeKonto.GruppeKontoNavn, KontoPlanSamleKonto.SamleKontoNummer, KontoPlanSamleKonto.SamleKontoNavn " &
                "FROM KontoPlan LEFT OUTER JOIN (SELECT Konto, SUM(Debet - Kredit) AS Saldo FROM Posteringer " &
                "WHERE (ArsRegnskab = @ArsRegnskab) AND (BogførDato BETWEEN @PrimoFra AND @PrimoTil) GROUP BY Konto) AS Primo ON KontoPlan.KontoIdent = Primo.Konto " &
                "LEFT OUTER JOIN (SELECT Konto, SUM(Debet) AS Debet, SUM(Kredit) AS Kredit FROM Posteringer " &
                "WHERE (ArsRegnskab = @ArsRegnskab) AND (BogførDato BETWEEN @Fra AND @Til) GROUP BY Konto) AS Periode ON KontoPlan.KontoIdent = Periode.Konto " &
                "LEFT OUTER JOIN KontoPlanGruppeKonto ON KontoPlan.GruppeKonto = KontoPlanGruppeKonto.GruppeKontoIdent " &
                "LEFT OUTER JOIN KontoPlanSamleKonto ON KontoPlan.SamleKonto = KontoPlanSamleKonto.SamleKontoIdent " &
                "WHERE (KontoPlan.ArsRegnskab = @ArsRegnskab) AND (KontoPlan.DriftFinans = 2) ORDER BY KontoPlan.KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@PrimoFra", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@PrimoTil", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@Fra", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@Til", Global.System.Data.SqlDbType.DateTime)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRegnskabView.FinansRapportDataTable, ByVal ArsRegnskab As Integer, ByVal PrimoFra As Date, ByVal PrimoTil As Date, ByVal Fra As Date, ByVal Til As Date) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab, PrimoFra, PrimoTil, Fra, Til)
        End Function

        '''<summary>Stamps a posting as collected on Dato without collecting it.</summary>
        Public Overloads Overridable Function FupOpkrev(ByVal Dato As Date, ByVal PosteringIdent As Integer) As Integer
            Return RegnskabTables.Execute(Me.Connection, "UPDATE Posteringer SET PeriodeFra = @Dato WHERE (PosteringIdent = @PosteringIdent)", "@Dato", Dato, "@PosteringIdent", PosteringIdent)
        End Function
    End Class

    '''<summary>The operating accounts: this period's credits (Indtægt), debits (Udgift) and result, the budgets
    '''of the fiscal year, its parent and its child, and the parent year's result.</summary>
    Public Class DriftRapportTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlan.KontoNummer, KontoPlan.KontoNavn, Sidste.BudgetKredit AS LastBudget, ISNULL(SidsteRes.Resultat, 0) AS LastResultat, " &
                "KontoPlan.BudgetKredit AS DetteBudget, ISNULL(Periode.Kredit, 0) AS Indtægt, ISNULL(Periode.Debet, 0) AS Udgift, " &
                "ISNULL(Periode.Kredit, 0) - ISNULL(Periode.Debet, 0) AS DetteResultat, Naeste.BudgetKredit AS NextBudget, " &
                "KontoPlan.ArsRegnskab AS ArsRegnskabIdent, KontoPlan.KontoIdent, KontoPlan.Parent " &
                "FROM KontoPlan INNER JOIN ArsRegnskab ON KontoPlan.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent " &
                "LEFT OUTER JOIN (SELECT Konto, SUM(Debet) AS Debet, SUM(Kredit) AS Kredit FROM Posteringer " &
                "WHERE (ArsRegnskab = @ArsRegnskab) AND (BogførDato BETWEEN @Fra AND @Til) GROUP BY Konto) AS Periode ON KontoPlan.KontoIdent = Periode.Konto " &
                "LEFT OUTER JOIN KontoPlan AS Sidste ON Sidste.ArsRegnskab = ArsRegnskab.Parent AND Sidste.KontoIdent = KontoPlan.KontoIdent " &
                "LEFT OUTER JOIN (SELECT ArsRegnskab, Konto, SUM(Kredit - Debet) AS Resultat FROM Posteringer GROUP BY ArsRegnskab, Konto) AS SidsteRes " &
                "ON SidsteRes.ArsRegnskab = ArsRegnskab.Parent AND SidsteRes.Konto = KontoPlan.KontoIdent " &
                "LEFT OUTER JOIN ArsRegnskab AS NaesteAar ON NaesteAar.Parent = KontoPlan.ArsRegnskab " &
                "LEFT OUTER JOIN KontoPlan AS Naeste ON Naeste.ArsRegnskab = NaesteAar.ArsRegnskabIdent AND Naeste.KontoIdent = KontoPlan.KontoIdent " &
                "WHERE (KontoPlan.ArsRegnskab = @ArsRegnskab) AND (KontoPlan.DriftFinans = 1) ORDER BY KontoPlan.KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@Fra", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@Til", Global.System.Data.SqlDbType.DateTime)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRegnskabView.DriftRapportDataTable, ByVal ArsRegnskab As Integer, ByVal Fra As Date, ByVal Til As Date) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab, Fra, Til)
        End Function
    End Class
End Namespace
