Option Strict Off
Option Explicit On

Partial Public Class dsOpkrevning

    Public Delegate Sub FakturaerRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of FakturaerRow))

    Partial Public Class FakturaerDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaerRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Fakturaer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property PosteringIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosteringIdent
            End Get
        End Property

        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property

        Public ReadOnly Property BogførDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBogførDato
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnPosteringIdent = MyBase.Columns("PosteringIdent")
            Me.columnBetalerMedlemIdent = MyBase.Columns("BetalerMedlemIdent")
            Me.columnPosteringType = MyBase.Columns("PosteringType")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columnPeriodeFra = MyBase.Columns("PeriodeFra")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnKortPosteringText = MyBase.Columns("KortPosteringText")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnKredit = MyBase.Columns("Kredit")
            Me.columnDebet = MyBase.Columns("Debet")
            Me.columnBogførDato = MyBase.Columns("BogførDato")
        End Sub

        Private Sub InitClass()
            Me.columnPosteringIdent = New Global.System.Data.DataColumn("PosteringIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringIdent)
            Me.columnBetalerMedlemIdent = New Global.System.Data.DataColumn("BetalerMedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerMedlemIdent)
            Me.columnPosteringType = New Global.System.Data.DataColumn("PosteringType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringType)
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
            Me.columnPeriodeFra = New Global.System.Data.DataColumn("PeriodeFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeFra)
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnKortPosteringText = New Global.System.Data.DataColumn("KortPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKortPosteringText)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnKredit = New Global.System.Data.DataColumn("Kredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKredit)
            Me.columnDebet = New Global.System.Data.DataColumn("Debet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebet)
            Me.columnBogførDato = New Global.System.Data.DataColumn("BogførDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBogførDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPosteringIdent}, true))
            Me.columnPosteringIdent.AutoIncrement = true
            Me.columnPosteringIdent.AutoIncrementSeed = -1
            Me.columnPosteringIdent.AutoIncrementStep = -1
            Me.columnPosteringIdent.AllowDBNull = false
            Me.columnPosteringIdent.ReadOnly = true
            Me.columnPosteringIdent.Unique = true
            Me.columnPosteringType.AllowDBNull = false
            Me.columnPosteringType.MaxLength = 1
            Me.columnKortPosteringText.MaxLength = 25
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnKredit.AllowDBNull = false
            Me.columnDebet.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaerRow)
        End Function

    End Class

    Partial Public Class FakturaerRow
        Inherits Global.System.Data.DataRow

        Private tableFakturaer As FakturaerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFakturaer = CType(Me.Table,FakturaerDataTable)
        End Sub

        Public Property PosteringIdent() As Integer
            Get
                Return CType(Me(Me.tableFakturaer.PosteringIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableFakturaer.PosteringIdentColumn) = value
            End Set
        End Property

        Public Property BilagNummer() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFakturaer.BilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilagNummer' in table 'Fakturaer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaer.BilagNummerColumn) = value
            End Set
        End Property

        Public Property BogførDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableFakturaer.BogførDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BogførDato' in table 'Fakturaer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaer.BogførDatoColumn) = value
            End Set
        End Property

    End Class

    '''<summary>The association's SE number and name with the department's PBS agreement and bank account.</summary>
    Public Class System_PBSDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("System_PBS", "SE_Nummer", GetType(String), "LicensNavn", GetType(String), _
                       "PBS_Nummer", GetType(String), "PBS_DelSystem", GetType(String), _
                       "PBS_DebitorGruppe", GetType(String), "RegNr", GetType(String), _
                       "KontoNr", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>One payer (member).</summary>
    Public Class BetalerDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Betaler", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), _
                       "MedlemNavn", GetType(String), "MedlemAdresse", GetType(String), _
                       "MedlemStednavn", GetType(String), "MedlemPostnr", GetType(String), _
                       "Email", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class FakturaLinierDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaLinierRow)
        Private columnMedlemNummer As Global.System.Data.DataColumn
        Private columnMedlemNavn As Global.System.Data.DataColumn
        Private columnLangPosteringText As Global.System.Data.DataColumn
        Private columnKredit As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaLinier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnMedlemNummer = MyBase.Columns("MedlemNummer")
            Me.columnMedlemNavn = MyBase.Columns("MedlemNavn")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnKredit = MyBase.Columns("Kredit")
        End Sub

        Private Sub InitClass()
            Me.columnMedlemNummer = New Global.System.Data.DataColumn("MedlemNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNummer)
            Me.columnMedlemNavn = New Global.System.Data.DataColumn("MedlemNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNavn)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnKredit = New Global.System.Data.DataColumn("Kredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKredit)
            Me.columnMedlemNavn.MaxLength = 40
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnKredit.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaLinierRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaLinierRow)
        End Function

    End Class

    Partial Public Class FakturaLinierRow
        Inherits Global.System.Data.DataRow

        Private tableFakturaLinier As FakturaLinierDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFakturaLinier = CType(Me.Table,FakturaLinierDataTable)
        End Sub

    End Class

    '''<summary>The department's mail setup and follow-up texts.</summary>
    Public Class System_eMailDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("System_eMail", "eMail_From", GetType(String), "eMail_FromName", GetType(String), _
                       "eMailCCAdresse", GetType(String), "eMailBccAdresse", GetType(String), _
                       "eMail_ReplyTo", GetType(String), "eMail_ReplyToName", GetType(String), _
                       "eMailOpkrTxt", GetType(String), "RykkerMailFolgeText", GetType(String), _
                       "KontoudtogMailFolgeText", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The department's bank.</summary>
    Public Class BankDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Bank", "BankNavn", GetType(String), "RegNr", GetType(String), _
                       "KontoNr", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The fee for one collection medium.</summary>
    Public Class GebyrDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Gebyr", "Gebyr", GetType(Decimal))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The account fees are booked on.</summary>
    Public Class GebyrKontoDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("GebyrKonto", "PortoKonto", GetType(Integer))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The text of the fee line.</summary>
    Public Class GebyrTekstDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("GebyrTekst", "PortoText", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>A member's collection method.</summary>
    Public Class MedieDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Medie", "OpkrevningsMetode", GetType(Short))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class SkiftMedieDataTable
        Inherits Global.System.Data.TypedTableBase(Of SkiftMedieRow)
        Private columnPosteringIdent As Global.System.Data.DataColumn
        Private columnLangPosteringText As Global.System.Data.DataColumn
        Private columnOpkrevMedie As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SkiftMedie"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnPosteringIdent = MyBase.Columns("PosteringIdent")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnOpkrevMedie = MyBase.Columns("OpkrevMedie")
        End Sub

        Private Sub InitClass()
            Me.columnPosteringIdent = New Global.System.Data.DataColumn("PosteringIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringIdent)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnOpkrevMedie = New Global.System.Data.DataColumn("OpkrevMedie", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevMedie)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPosteringIdent}, true))
            Me.columnPosteringIdent.AutoIncrement = true
            Me.columnPosteringIdent.AutoIncrementSeed = -1
            Me.columnPosteringIdent.AutoIncrementStep = -1
            Me.columnPosteringIdent.AllowDBNull = false
            Me.columnPosteringIdent.ReadOnly = true
            Me.columnPosteringIdent.Unique = true
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnOpkrevMedie.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SkiftMedieRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SkiftMedieRow)
        End Function

    End Class

    Partial Public Class SkiftMedieRow
        Inherits Global.System.Data.DataRow

        Private tableSkiftMedie As SkiftMedieDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSkiftMedie = CType(Me.Table,SkiftMedieDataTable)
        End Sub

    End Class
End Class

Namespace dsOpkrevningTableAdapters

    Partial Public Class FakturaerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PosteringIdent, BetalerMedlemIdent, PosteringType, BilagNummer, PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, Kredit, Debet, BogførDato FROM Posteringer WHERE (Flag = @Flag) AND (PosteringType = N'F') ORDER BY BilagNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Flag", Global.System.Data.SqlDbType.SmallInt, 0, "Flag")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.FakturaerDataTable, ByVal Flag As Short) As Integer
            Return Me.FillBy(dataTable, Flag)
        End Function

        Public Overloads Overridable Function qOpkrevningGennemfoert(ByVal Dato As Date, ByVal PosteringIdent As Integer) As Integer
            Dim command As New Global.System.Data.SqlClient.SqlCommand("UPDATE Posteringer SET PeriodeFra = @Dato, Flag = 0 WHERE (PosteringIdent = @PosteringIdent)", Me.Connection)
            command.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime).Value = Dato
            command.Parameters.Add("@PosteringIdent", Global.System.Data.SqlDbType.Int).Value = PosteringIdent
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Open
            End If
            Try
                Return command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
    End Class

    Partial Public Class System_PBSTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT System.SE_Nummer, System.LicensNavn, Afdeling.PBS_Nummer, Afdeling.PBS_DelSystem, Afdeling.PBS_DebitorGruppe, Afdeling.RegNr, Afdeling.KontoNr FROM Afdeling CROSS JOIN System WHERE (Afdeling.AfdelingID = @Afdeling)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Afdeling", Global.System.Data.SqlDbType.Int, 0, "Afdeling")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.System_PBSDataTable, ByVal Afdeling As Integer) As Integer
            Return Me.FillBy(dataTable, Afdeling)
        End Function
    End Class

    Partial Public Class BetalerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemIdent, MedlemNummer, MedlemNavn, MedlemAdresse, MedlemStednavn, MedlemPostnr, Email FROM Medlemmer WHERE (MedlemIdent = @MedlemIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.BetalerDataTable, ByVal MedlemIdent As Integer) As Integer
            Return Me.FillBy(dataTable, MedlemIdent)
        End Function
    End Class

    Partial Public Class FakturaLinierTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Posteringer.LangPosteringText, Posteringer.Kredit FROM Posteringer INNER JOIN Medlemmer ON Posteringer.MedlemIdent = Medlemmer.MedlemIdent WHERE (Posteringer.PosteringType = N'L') AND (Posteringer.BilagNummer = @BilagNummer) ORDER BY Medlemmer.MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@BilagNummer", Global.System.Data.SqlDbType.Int, 0, "BilagNummer")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.FakturaLinierDataTable, ByVal BilagNummer As Integer) As Integer
            Return Me.FillBy(dataTable, BilagNummer)
        End Function
    End Class

    Partial Public Class System_eMailTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT eMail_From, eMail_FromName, eMailCCAdresse, eMailBccAdresse, eMail_ReplyTo, eMail_ReplyToName, eMailOpkrTxt, RykkerMailFolgeText, KontoudtogMailFolgeText FROM Afdeling WHERE (AfdelingID = @Afdeling)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Afdeling", Global.System.Data.SqlDbType.Int, 0, "Afdeling")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.System_eMailDataTable, ByVal Afdeling As Integer) As Integer
            Return Me.FillBy(dataTable, Afdeling)
        End Function
    End Class

    Partial Public Class BankTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT BankNavn, RegNr, KontoNr FROM Afdeling WHERE (AfdelingID = @Afdeling)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Afdeling", Global.System.Data.SqlDbType.Int, 0, "Afdeling")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.BankDataTable, ByVal Afdeling As Integer) As Integer
            Return Me.FillBy(dataTable, Afdeling)
        End Function
    End Class

    Partial Public Class GebyrTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT CASE @Medie WHEN 1 THEN ISNULL(Gebyr1, 0) WHEN 2 THEN ISNULL(Gebyr2, 0) WHEN 3 THEN ISNULL(Gebyr3, 0) ELSE 0 END AS Gebyr FROM Afdeling WHERE (AfdelingID = @Afdeling)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Afdeling", Global.System.Data.SqlDbType.Int, 0, "Afdeling")
            adapter.SelectCommand.Parameters.Add("@Medie", Global.System.Data.SqlDbType.SmallInt, 0, "Medie")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.GebyrDataTable, ByVal Afdeling As Integer, ByVal Medie As Short) As Integer
            Return Me.FillBy(dataTable, Afdeling, Medie)
        End Function
    End Class

    Partial Public Class GebyrKontoTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PortoKonto FROM Afdeling WHERE (AfdelingID = @Afdeling)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Afdeling", Global.System.Data.SqlDbType.Int, 0, "Afdeling")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.GebyrKontoDataTable, ByVal Afdeling As Integer) As Integer
            Return Me.FillBy(dataTable, Afdeling)
        End Function
    End Class

    Partial Public Class GebyrTekstTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PortoText FROM Afdeling WHERE (AfdelingID = @Afdeling)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Afdeling", Global.System.Data.SqlDbType.Int, 0, "Afdeling")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.GebyrTekstDataTable, ByVal Afdeling As Integer) As Integer
            Return Me.FillBy(dataTable, Afdeling)
        End Function
    End Class

    Partial Public Class MedieTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT OpkrevningsMetode FROM Medlemmer WHERE (MedlemIdent = @MedlemIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.MedieDataTable, ByVal MedlemIdent As Integer) As Integer
            Return Me.FillBy(dataTable, MedlemIdent)
        End Function
    End Class

    Partial Public Class SkiftMedieTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PosteringIdent, LangPosteringText, OpkrevMedie FROM Posteringer WHERE (PosteringIdent = @PosteringIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@PosteringIdent", Global.System.Data.SqlDbType.Int, 0, "PosteringIdent")
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [Posteringer] SET [OpkrevMedie] = @OpkrevMedie WHERE ([PosteringIdent] = @Original_PosteringIdent)", Me.Connection)
            adapter.UpdateCommand.Parameters.Add("@OpkrevMedie", Global.System.Data.SqlDbType.SmallInt, 0, "OpkrevMedie")
            adapter.UpdateCommand.Parameters.Add("@Original_PosteringIdent", Global.System.Data.SqlDbType.Int, 0, "PosteringIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpkrevning.SkiftMedieDataTable, ByVal PosteringIdent As Integer) As Integer
            Return Me.FillBy(dataTable, PosteringIdent)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsOpkrevning.SkiftMedieDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    '''<summary>
    '''Saves dsOpkrevning's one written table, SkiftMedie (an invoice's collection medium).
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property SkiftMedieTableAdapter() As SkiftMedieTableAdapter

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Overridable Function UpdateAll(ByVal dataSet As dsOpkrevning) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Return Me.SkiftMedieTableAdapter.Update(dataSet.SkiftMedie)
        End Function

        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class

End Namespace
