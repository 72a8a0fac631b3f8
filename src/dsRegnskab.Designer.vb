Option Strict Off
Option Explicit On

'''<summary>
'''The annual accounts: the chart of accounts with the year's totals (AarsRegnskabViewer), the debtor
'''list (DebitorListeRapport), and the operating result with its posting (funcArsRegnskab.afslutDrift).
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsRegnskab
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsRegnskab")
        Me.KontoplanHierakisk = New KontoplanHierakiskDataTable()
        Me.ArsRegnskabHovedtal = New ArsRegnskabHovedtalDataTable()
        Me.Debitorer = New dsRegnskabView.DebitorerDataTable()
        Me.DriftResultat = New DriftResultatDataTable()
        Me.PosteringEdit = New PosteringEditDataTable()
        MyBase.Tables.AddRange(New Global.System.Data.DataTable() {Me.KontoplanHierakisk, Me.ArsRegnskabHovedtal, Me.Debitorer, Me.DriftResultat, Me.PosteringEdit})
        ' Bound by name in DriftRegnskabRapport's designer; its report reads dsRegnskabView.DriftRapport.
        MyBase.Tables.Add(New Global.IxdeRix.SimpleDataTable("AarsRegnskabDrift", "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), "Resultat", GetType(Decimal), "Budget", GetType(Decimal)))
        MyBase.Tables.Add(New Global.IxdeRix.SimpleDataTable("Periode", "FraDato", GetType(Date), "TilDato", GetType(Date)))
    End Sub

    Public ReadOnly Property KontoplanHierakisk() As KontoplanHierakiskDataTable

    Public ReadOnly Property ArsRegnskabHovedtal() As ArsRegnskabHovedtalDataTable

    '''<summary>The debtor balances: dsRegnskabView's table, filled by the same query.</summary>
    Public ReadOnly Property Debitorer() As dsRegnskabView.DebitorerDataTable

    Public ReadOnly Property DriftResultat() As DriftResultatDataTable

    Public ReadOnly Property PosteringEdit() As PosteringEditDataTable

    '''<summary>The accounts (not the headings) of a fiscal year with their heading (Overskrift), and the
    '''year's debits and credits, which AarsRegnskabViewer sets from ArsRegnskabHovedtal.</summary>
    Public Class KontoplanHierakiskDataTable
        Inherits Global.System.Data.TypedTableBase(Of KontoplanHierakiskRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "KontoplanHierakisk"
            RegnskabTables.AddColumns(Me, "KontoPlanIdent", GetType(Integer), "Parent", GetType(Integer), "KontoIdent", GetType(Integer),
                "KontoNummer", GetType(Integer), "KontoNavn", GetType(String), "DriftFinans", GetType(Short), "Overskrift", GetType(String),
                "Debet", GetType(Decimal), "Kredit", GetType(Decimal))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KontoplanHierakiskRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KontoplanHierakiskRow)
        End Function
    End Class

    Public Class KontoplanHierakiskRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public ReadOnly Property KontoIdent() As Integer
            Get
                Return CType(Me("KontoIdent"),Integer)
            End Get
        End Property

        Public Property Debet() As Decimal
            Get
                Return CType(Me("Debet"),Decimal)
            End Get
            Set
                Me("Debet") = value
            End Set
        End Property

        Public Property Kredit() As Decimal
            Get
                Return CType(Me("Kredit"),Decimal)
            End Get
            Set
                Me("Kredit") = value
            End Set
        End Property
    End Class

    '''<summary>The year's debits and credits per account (Konto = KontoIdent).</summary>
    Public Class ArsRegnskabHovedtalDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArsRegnskabHovedtalRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "ArsRegnskabHovedtal"
            Dim c = RegnskabTables.AddColumns(Me, "Konto", GetType(Integer), "Debet", GetType(Decimal), "Kredit", GetType(Decimal))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {c(0)}
        End Sub

        Public Function FindByKonto(ByVal Konto As Integer) As ArsRegnskabHovedtalRow
            Return CType(Me.Rows.Find(Konto),ArsRegnskabHovedtalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArsRegnskabHovedtalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArsRegnskabHovedtalRow)
        End Function
    End Class

    Public Class ArsRegnskabHovedtalRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public ReadOnly Property Debet() As Decimal
            Get
                Return CType(Me("Debet"),Decimal)
            End Get
        End Property

        Public ReadOnly Property Kredit() As Decimal
            Get
                Return CType(Me("Kredit"),Decimal)
            End Get
        End Property
    End Class

    '''<summary>The year's operating result (credit less debit on the operating accounts): always one row.</summary>
    Public Class DriftResultatDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("DriftResultat", "Resultat", GetType(Decimal))
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As Global.System.Data.DataRow
            Get
                Return Me.Rows(index)
            End Get
        End Property
    End Class

    '''<summary>A posting to insert (the closing of the operating year posts the result with swSpecial "R").</summary>
    Public Class PosteringEditDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosteringEditRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "PosteringEdit"
            Dim c = RegnskabTables.AddColumns(Me, "PosteringIdent", GetType(Integer), "ArsRegnskab", GetType(Integer), "Konto", GetType(Integer),
                "MedlemIdent", GetType(Integer), "BetalerMedlemIdent", GetType(Integer), "KreditorIdent", GetType(Integer), "AftaleIdent", GetType(Integer),
                "HestIdent", GetType(Integer), "PosteringType", GetType(String), "BilagNummer", GetType(Integer), "BogførDato", GetType(Date),
                "PeriodeFra", GetType(Date), "PeriodeTil", GetType(Date), "KortPosteringText", GetType(String), "LangPosteringText", GetType(String),
                "Kredit", GetType(Decimal), "Debet", GetType(Decimal), "MomsKonto", GetType(Integer), "KreditMoms", GetType(Decimal),
                "DebetMoms", GetType(Decimal), "Flag", GetType(Short), "swSpecial", GetType(String))
            c(0).AutoIncrement = true
            c(0).AutoIncrementSeed = -1
            c(0).AutoIncrementStep = -1
            Me.PrimaryKey = New Global.System.Data.DataColumn() {c(0)}
        End Sub

        Public Function NewPosteringEditRow() As PosteringEditRow
            Return CType(Me.NewRow,PosteringEditRow)
        End Function

        Public Sub AddPosteringEditRow(ByVal row As PosteringEditRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosteringEditRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosteringEditRow)
        End Function
    End Class

    Public Class PosteringEditRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property PosteringIdent() As Integer
            Get
                Return CType(Me("PosteringIdent"),Integer)
            End Get
            Set
                Me("PosteringIdent") = value
            End Set
        End Property

        Public Property ArsRegnskab() As Integer
            Get
                Return CType(Me("ArsRegnskab"),Integer)
            End Get
            Set
                Me("ArsRegnskab") = value
            End Set
        End Property

        Public Property Konto() As Integer
            Get
                Return CType(Me("Konto"),Integer)
            End Get
            Set
                Me("Konto") = value
            End Set
        End Property

        Public Property MedlemIdent() As Integer
            Get
                Return CType(Me("MedlemIdent"),Integer)
            End Get
            Set
                Me("MedlemIdent") = value
            End Set
        End Property

        Public Property BetalerMedlemIdent() As Integer
            Get
                Return CType(Me("BetalerMedlemIdent"),Integer)
            End Get
            Set
                Me("BetalerMedlemIdent") = value
            End Set
        End Property

        Public Property KreditorIdent() As Integer
            Get
                Return CType(Me("KreditorIdent"),Integer)
            End Get
            Set
                Me("KreditorIdent") = value
            End Set
        End Property

        Public Property AftaleIdent() As Integer
            Get
                Return CType(Me("AftaleIdent"),Integer)
            End Get
            Set
                Me("AftaleIdent") = value
            End Set
        End Property

        Public Property HestIdent() As Integer
            Get
                Return CType(Me("HestIdent"),Integer)
            End Get
            Set
                Me("HestIdent") = value
            End Set
        End Property

        Public Property PosteringType() As String
            Get
                Return CType(Me("PosteringType"),String)
            End Get
            Set
                Me("PosteringType") = value
            End Set
        End Property

        Public Property BilagNummer() As Integer
            Get
                Return CType(Me("BilagNummer"),Integer)
            End Get
            Set
                Me("BilagNummer") = value
            End Set
        End Property

        Public Property BogførDato() As Date
            Get
                Return CType(Me("BogførDato"),Date)
            End Get
            Set
                Me("BogførDato") = value
            End Set
        End Property

        Public Property PeriodeFra() As Date
            Get
                Return CType(Me("PeriodeFra"),Date)
            End Get
            Set
                Me("PeriodeFra") = value
            End Set
        End Property

        Public Property PeriodeTil() As Date
            Get
                Return CType(Me("PeriodeTil"),Date)
            End Get
            Set
                Me("PeriodeTil") = value
            End Set
        End Property

        Public Property KortPosteringText() As String
            Get
                Return CType(Me("KortPosteringText"),String)
            End Get
            Set
                Me("KortPosteringText") = value
            End Set
        End Property

        Public Property LangPosteringText() As String
            Get
                Return CType(Me("LangPosteringText"),String)
            End Get
            Set
                Me("LangPosteringText") = value
            End Set
        End Property

        Public Property Kredit() As Decimal
            Get
                Return CType(Me("Kredit"),Decimal)
            End Get
            Set
                Me("Kredit") = value
            End Set
        End Property

        Public Property Debet() As Decimal
            Get
                Return CType(Me("Debet"),Decimal)
            End Get
            Set
                Me("Debet") = value
            End Set
        End Property

        Public Property MomsKonto() As Integer
            Get
                Return CType(Me("MomsKonto"),Integer)
            End Get
            Set
                Me("MomsKonto") = value
            End Set
        End Property

        Public Property KreditMoms() As Decimal
            Get
                Return CType(Me("KreditMoms"),Decimal)
            End Get
            Set
                Me("KreditMoms") = value
            End Set
        End Property

        Public Property DebetMoms() As Decimal
            Get
                Return CType(Me("DebetMoms"),Decimal)
            End Get
            Set
                Me("DebetMoms") = value
            End Set
        End Property

        Public Property Flag() As Short
            Get
                Return CType(Me("Flag"),Short)
            End Get
            Set
                Me("Flag") = value
            End Set
        End Property

        Public Property swSpecial() As String
            Get
                Return CType(Me("swSpecial"),String)
            End Get
            Set
                Me("swSpecial") = value
            End Set
        End Property
    End Class
End Class

Namespace dsRegnskabTableAdapters

    '''<summary>The accounts of a fiscal year, by type (operating, balance) and number, each with its heading.</summary>
    Public Class KontoplanHierakiskTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlan.KontoPlanIdent, KontoPlan.Parent, KontoPlan.KontoIdent, KontoPlan.KontoNummer, KontoPlan.KontoNavn, " &
                "KontoPlan.DriftFinans, Overskrift.KontoNavn AS Overskrift, 0 AS Debet, 0 AS Kredit " &
                "FROM KontoPlan LEFT OUTER JOIN KontoPlan AS Overskrift ON KontoPlan.Parent = Overskrift.KontoPlanIdent " &
                "WHERE (KontoPlan.ArsRegnskab = @ArsRegnskab) AND (KontoPlan.DriftFinans <> 0) ORDER BY KontoPlan.DriftFinans, KontoPlan.KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRegnskab.KontoplanHierakiskDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class

    Public Class ArsRegnskabHovedtalTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Konto, SUM(Debet) AS Debet, SUM(Kredit) AS Kredit FROM Posteringer WHERE (ArsRegnskab = @ArsRegnskab) GROUP BY Konto", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRegnskab.ArsRegnskabHovedtalDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class

    '''<summary>dsRegnskabView's adapter, for the table dsRegnskab shares with it.</summary>
    Public Class DebitorerTableAdapter
        Inherits dsRegnskabViewTableAdapters.DebitorerTableAdapter
    End Class

    '''<summary>Declared by DriftRegnskabRapport's designer only: no query of its own.</summary>
    Public Class AarsRegnskabDriftTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter()
        End Function
    End Class

    Public Class DriftResultatTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ISNULL(SUM(Posteringer.Kredit - Posteringer.Debet), 0) AS Resultat " &
                "FROM Posteringer INNER JOIN KontoPlan ON Posteringer.Konto = KontoPlan.KontoIdent AND Posteringer.ArsRegnskab = KontoPlan.ArsRegnskab " &
                "WHERE (Posteringer.ArsRegnskab = @ArsRegnskab) AND (KontoPlan.DriftFinans = 1)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsRegnskab.DriftResultatDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class

    '''<summary>Inserts postings (the row is refreshed with its new PosteringIdent) and deletes a year's special
    '''postings on an account.</summary>
    Public Class PosteringEditTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dsRegnskab.PosteringEditDataTable()
            Dim names = (From c As Global.System.Data.DataColumn In t.Columns Where c.ColumnName <> "PosteringIdent" Select c.ColumnName).ToArray()
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter()
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO Posteringer ([" & String.Join("], [", names) & "]) VALUES (@" & String.Join(", @", names) & ");" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT PosteringIdent, [" & String.Join("], [", names) & "] FROM Posteringer WHERE (PosteringIdent = SCOPE_IDENTITY())", t)
            Return adapter
        End Function

        Public Overloads Overridable Function qDeleteResultat(ByVal Regnskab As Integer, ByVal Konto As Integer, ByVal swSpecial As String) As Integer
            Return RegnskabTables.Execute(Me.Connection, "DELETE FROM Posteringer WHERE (ArsRegnskab = @Regnskab) AND (Konto = @Konto) AND (swSpecial = @swSpecial)",
                "@Regnskab", Regnskab, "@Konto", Konto, "@swSpecial", swSpecial)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsRegnskab.PosteringEditDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
