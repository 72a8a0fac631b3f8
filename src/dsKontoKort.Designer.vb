Option Strict Off
Option Explicit On

'''<summary>
'''The account card (KontoKort): an account's postings in a period with the balances before and after
'''it, and the lines of the voucher or invoice a posting belongs to. KontoKort and BilagView are built
'''by the window; the other tables are filled from the database.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsKontoKort
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsKontoKort")
        Me.KontoKort = New KontoKortDataTable()
        Me.BilagView = New BilagViewDataTable()
        Me.Posteringer = New PosteringerDataTable()
        Me.PosteringerFinans = New PosteringerFinansDataTable()
        Me.Bilag = New BilagDataTable()
        Me.Faktura = New FakturaDataTable()
        Me.StartSaldo = New Global.IxdeRix.SimpleDataTable("StartSaldo", "Saldo", GetType(Decimal))
        Me.SlutSaldo = New Global.IxdeRix.SimpleDataTable("SlutSaldo", "Saldo", GetType(Decimal))
        Me.StartSaldoFinans = New Global.IxdeRix.SimpleDataTable("StartSaldoFinans", "Saldo", GetType(Decimal))
        Me.SlutSaldoFinans = New Global.IxdeRix.SimpleDataTable("SlutSaldoFinans", "Saldo", GetType(Decimal))
        Me.PrimoSaldo = New Global.IxdeRix.SimpleDataTable("PrimoSaldo", "Primo", GetType(Decimal))
        MyBase.Tables.AddRange(New Global.System.Data.DataTable() {Me.KontoKort, Me.BilagView, Me.Posteringer, Me.PosteringerFinans, Me.Bilag, Me.Faktura,
            Me.StartSaldo, Me.SlutSaldo, Me.StartSaldoFinans, Me.SlutSaldoFinans, Me.PrimoSaldo})
    End Sub

    Public ReadOnly Property KontoKort() As KontoKortDataTable

    Public ReadOnly Property BilagView() As BilagViewDataTable

    Public ReadOnly Property Posteringer() As PosteringerDataTable

    Public ReadOnly Property PosteringerFinans() As PosteringerFinansDataTable

    Public ReadOnly Property Bilag() As BilagDataTable

    Public ReadOnly Property Faktura() As FakturaDataTable

    Public ReadOnly Property StartSaldo() As Global.IxdeRix.SimpleDataTable

    Public ReadOnly Property SlutSaldo() As Global.IxdeRix.SimpleDataTable

    Public ReadOnly Property StartSaldoFinans() As Global.IxdeRix.SimpleDataTable

    Public ReadOnly Property SlutSaldoFinans() As Global.IxdeRix.SimpleDataTable

    Public ReadOnly Property PrimoSaldo() As Global.IxdeRix.SimpleDataTable

    '''<summary>The card's lines: opening saldo, each posting with the running saldo, closing saldo.</summary>
    Public Class KontoKortDataTable
        Inherits Global.System.Data.TypedTableBase(Of KontoKortRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "KontoKort"
            RegnskabTables.AddColumns(Me, "Dato", GetType(Date), "BilagNummer", GetType(Integer), "Tekst", GetType(String),
                "Beloeb", GetType(Decimal), "Saldo", GetType(Decimal), "PosteringType", GetType(String))
        End Sub

        Public Function NewKontoKortRow() As KontoKortRow
            Return CType(Me.NewRow,KontoKortRow)
        End Function

        Public Sub AddKontoKortRow(ByVal row As KontoKortRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KontoKortRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KontoKortRow)
        End Function
    End Class

    Public Class KontoKortRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>The lines of one voucher or invoice (KontoNummer, KontoNavn, LangPosteringText, Debet,
    '''Kredit, in this order: the window copies Bilag's and Faktura's rows by position).</summary>
    Public Class BilagViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of BilagViewRow)

        Public Sub New()
            Me.New("BilagView")
        End Sub

        Protected Sub New(ByVal name As String)
            MyBase.New()
            Me.TableName = name
            RegnskabTables.AddColumns(Me, "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), "LangPosteringText", GetType(String),
                "Debet", GetType(Decimal), "Kredit", GetType(Decimal))
        End Sub

        Public Function NewBilagViewRow() As BilagViewRow
            Return CType(Me.NewRow,BilagViewRow)
        End Function

        Public Sub AddBilagViewRow(ByVal row As BilagViewRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BilagViewRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BilagViewRow)
        End Function
    End Class

    Public Class BilagViewRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>A voucher's lines (posting types P, I, U, G).</summary>
    Public Class BilagDataTable
        Inherits BilagViewDataTable

        Public Sub New()
            MyBase.New("Bilag")
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BilagRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BilagRow)
        End Function
    End Class

    Public Class BilagRow
        Inherits BilagViewRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>An invoice's lines (posting types F, L, K).</summary>
    Public Class FakturaDataTable
        Inherits BilagViewDataTable

        Public Sub New()
            MyBase.New("Faktura")
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaRow)
        End Function
    End Class

    Public Class FakturaRow
        Inherits BilagViewRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>An operating account's postings in the period; Beloeb is credit less debit.</summary>
    Public Class PosteringerDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosteringerRow)

        Public Sub New()
            Me.New("Posteringer")
        End Sub

        Protected Sub New(ByVal name As String)
            MyBase.New()
            Me.TableName = name
            RegnskabTables.AddColumns(Me, "BogførDato", GetType(Date), "BilagNummer", GetType(Integer), "LangPosteringText", GetType(String),
                "Beloeb", GetType(Decimal), "PosteringType", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosteringerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosteringerRow)
        End Function
    End Class

    Public Class PosteringerRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>A balance account's postings in the period; Beloeb is debit less credit.</summary>
    Public Class PosteringerFinansDataTable
        Inherits PosteringerDataTable

        Public Sub New()
            MyBase.New("PosteringerFinans")
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosteringerFinansRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosteringerFinansRow)
        End Function
    End Class

    Public Class PosteringerFinansRow
        Inherits PosteringerRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class

Namespace dsKontoKortTableAdapters

    '''<summary>The queries of the account card. Operating accounts count credit less debit, balance
    '''accounts debit less credit (Fortegn); every posting of the fiscal year counts, dated up to the end.</summary>
    Public MustInherit Class KontoKortAdapterBase
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overridable ReadOnly Property Fortegn() As String
            Get
                Return "Kredit - Debet"
            End Get
        End Property

        Protected Function PosteringerAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT BogførDato, BilagNummer, LangPosteringText, " & Me.Fortegn & " AS Beloeb, PosteringType FROM Posteringer " &
                "WHERE (Konto = @Konto) AND (ArsRegnskab = @Regnskab) AND (BogførDato BETWEEN @Start AND @Slut) ORDER BY BogførDato, PosteringIdent", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Konto", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@Regnskab", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@Start", Global.System.Data.SqlDbType.DateTime)
            adapter.SelectCommand.Parameters.Add("@Slut", Global.System.Data.SqlDbType.DateTime)
            Return adapter
        End Function

        '''<summary>The balance of the postings dated before @Dato (Til = False) or up to and including it: always one row.</summary>
        Protected Function SaldoAdapter(ByVal Til As Boolean) As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ISNULL(SUM(" & Me.Fortegn & "), 0) AS Saldo FROM Posteringer " &
                "WHERE (Konto = @Konto) AND (ArsRegnskab = @Regnskab) AND (BogførDato " & If(Til, "<=", "<") & " @Dato)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Konto", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@Regnskab", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.DateTime)
            Return adapter
        End Function

        '''<summary>The lines of voucher (or invoice) @BilagNummer of the given posting types.</summary>
        Protected Function BilagAdapter(ByVal Typer As String) As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlan.KontoNummer, KontoPlan.KontoNavn, Posteringer.LangPosteringText, Posteringer.Debet, Posteringer.Kredit " &
                "FROM Posteringer LEFT OUTER JOIN KontoPlan ON Posteringer.Konto = KontoPlan.KontoIdent AND Posteringer.ArsRegnskab = KontoPlan.ArsRegnskab " &
                "WHERE (Posteringer.BilagNummer = @BilagNummer) AND (Posteringer.ArsRegnskab = @Regnskab) AND (Posteringer.PosteringType IN (" & Typer & ")) " &
                "ORDER BY Posteringer.PosteringIdent", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@BilagNummer", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@Regnskab", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function
    End Class

    Public MustInherit Class KontoKortFinansAdapterBase
        Inherits KontoKortAdapterBase

        Protected Overrides ReadOnly Property Fortegn() As String
            Get
                Return "Debet - Kredit"
            End Get
        End Property
    End Class

    Public Class PosteringerTableAdapter
        Inherits KontoKortAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.PosteringerAdapter()
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKontoKort.PosteringerDataTable, ByVal Konto As Integer, ByVal Regnskab As Integer, ByVal Start As Date, ByVal Slut As Date) As Integer
            Return Me.FillBy(dataTable, Konto, Regnskab, Start, Slut)
        End Function
    End Class

    Public Class PosteringerFinansTableAdapter
        Inherits KontoKortFinansAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.PosteringerAdapter()
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKontoKort.PosteringerFinansDataTable, ByVal Konto As Integer, ByVal Regnskab As Integer, ByVal Start As Date, ByVal Slut As Date) As Integer
            Return Me.FillBy(dataTable, Konto, Regnskab, Start, Slut)
        End Function
    End Class

    Public Class StartSaldoTableAdapter
        Inherits KontoKortAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.SaldoAdapter(False)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.IxdeRix.SimpleDataTable, ByVal Konto As Integer, ByVal Regnskab As Integer, ByVal Start As Date) As Integer
            Return Me.FillBy(dataTable, Konto, Regnskab, Start)
        End Function
    End Class

    Public Class SlutSaldoTableAdapter
        Inherits KontoKortAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.SaldoAdapter(True)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.IxdeRix.SimpleDataTable, ByVal Konto As Integer, ByVal Regnskab As Integer, ByVal Slut As Date) As Integer
            Return Me.FillBy(dataTable, Konto, Regnskab, Slut)
        End Function
    End Class

    Public Class StartSaldoFinansTableAdapter
        Inherits KontoKortFinansAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.SaldoAdapter(False)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.IxdeRix.SimpleDataTable, ByVal Konto As Integer, ByVal Regnskab As Integer, ByVal Start As Date) As Integer
            Return Me.FillBy(dataTable, Konto, Regnskab, Start)
        End Function
    End Class

    Public Class SlutSaldoFinansTableAdapter
        Inherits KontoKortFinansAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.SaldoAdapter(True)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.IxdeRix.SimpleDataTable, ByVal Konto As Integer, ByVal Regnskab As Integer, ByVal Slut As Date) As Integer
            Return Me.FillBy(dataTable, Konto, Regnskab, Slut)
        End Function
    End Class

    '''<summary>The account's opening balance in the fiscal year (0 when it has none).</summary>
    Public Class PrimoSaldoTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ISNULL(SUM(PrimoSaldo), 0) AS Primo FROM KontoPlan WHERE (ArsRegnskab = @Regnskab) AND (KontoIdent = @Konto)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Regnskab", Global.System.Data.SqlDbType.Int)
            adapter.SelectCommand.Parameters.Add("@Konto", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.IxdeRix.SimpleDataTable, ByVal Regnskab As Integer, ByVal Konto As Integer) As Integer
            Return Me.FillBy(dataTable, Regnskab, Konto)
        End Function
    End Class

    Public Class BilagTableAdapter
        Inherits KontoKortAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.BilagAdapter("'P', 'I', 'U', 'G'")
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKontoKort.BilagDataTable, ByVal BilagNummer As Integer, ByVal Regnskab As Integer) As Integer
            Return Me.FillBy(dataTable, BilagNummer, Regnskab)
        End Function
    End Class

    Public Class FakturaTableAdapter
        Inherits KontoKortAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return Me.BilagAdapter("'F', 'L', 'K'")
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKontoKort.FakturaDataTable, ByVal BilagNummer As Integer, ByVal Regnskab As Integer) As Integer
            Return Me.FillBy(dataTable, BilagNummer, Regnskab)
        End Function
    End Class
End Namespace
