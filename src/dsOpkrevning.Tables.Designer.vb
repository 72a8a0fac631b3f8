Option Strict Off
Option Explicit On

Partial Public Class dsOpkrevning

    Public Delegate Sub FakturaerRowChangeEventHandler(ByVal sender As Object, ByVal e As FakturaerRowChangeEvent)

    Public Class FakturaerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FakturaerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FakturaerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FakturaerRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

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

    <Global.System.Serializable()>  _
    Partial Public Class System_PBSDataTable
        Inherits Global.System.Data.TypedTableBase(Of System_PBSRow)
        Private columnSE_Nummer As Global.System.Data.DataColumn
        Private columnLicensNavn As Global.System.Data.DataColumn
        Private columnPBS_Nummer As Global.System.Data.DataColumn
        Private columnPBS_DelSystem As Global.System.Data.DataColumn
        Private columnPBS_DebitorGruppe As Global.System.Data.DataColumn
        Private columnRegNr As Global.System.Data.DataColumn
        Private columnKontoNr As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "System_PBS"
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
            Me.columnSE_Nummer = MyBase.Columns("SE_Nummer")
            Me.columnLicensNavn = MyBase.Columns("LicensNavn")
            Me.columnPBS_Nummer = MyBase.Columns("PBS_Nummer")
            Me.columnPBS_DelSystem = MyBase.Columns("PBS_DelSystem")
            Me.columnPBS_DebitorGruppe = MyBase.Columns("PBS_DebitorGruppe")
            Me.columnRegNr = MyBase.Columns("RegNr")
            Me.columnKontoNr = MyBase.Columns("KontoNr")
        End Sub

        Private Sub InitClass()
            Me.columnSE_Nummer = New Global.System.Data.DataColumn("SE_Nummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE_Nummer)
            Me.columnLicensNavn = New Global.System.Data.DataColumn("LicensNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensNavn)
            Me.columnPBS_Nummer = New Global.System.Data.DataColumn("PBS_Nummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBS_Nummer)
            Me.columnPBS_DelSystem = New Global.System.Data.DataColumn("PBS_DelSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBS_DelSystem)
            Me.columnPBS_DebitorGruppe = New Global.System.Data.DataColumn("PBS_DebitorGruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBS_DebitorGruppe)
            Me.columnRegNr = New Global.System.Data.DataColumn("RegNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegNr)
            Me.columnKontoNr = New Global.System.Data.DataColumn("KontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNr)
            Me.columnSE_Nummer.MaxLength = 8
            Me.columnLicensNavn.MaxLength = 50
            Me.columnPBS_Nummer.MaxLength = 8
            Me.columnPBS_DelSystem.MaxLength = 3
            Me.columnPBS_DebitorGruppe.MaxLength = 5
            Me.columnRegNr.MaxLength = 4
            Me.columnKontoNr.MaxLength = 10
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New System_PBSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(System_PBSRow)
        End Function

    End Class

    Partial Public Class System_PBSRow
        Inherits Global.System.Data.DataRow

        Private tableSystem_PBS As System_PBSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystem_PBS = CType(Me.Table,System_PBSDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class BetalerDataTable
        Inherits Global.System.Data.TypedTableBase(Of BetalerRow)
        Private columnMedlemIdent As Global.System.Data.DataColumn
        Private columnMedlemNummer As Global.System.Data.DataColumn
        Private columnMedlemNavn As Global.System.Data.DataColumn
        Private columnMedlemAdresse As Global.System.Data.DataColumn
        Private columnMedlemStednavn As Global.System.Data.DataColumn
        Private columnMedlemPostnr As Global.System.Data.DataColumn
        Private columnEmail As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Betaler"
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
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
            Me.columnMedlemNummer = MyBase.Columns("MedlemNummer")
            Me.columnMedlemNavn = MyBase.Columns("MedlemNavn")
            Me.columnMedlemAdresse = MyBase.Columns("MedlemAdresse")
            Me.columnMedlemStednavn = MyBase.Columns("MedlemStednavn")
            Me.columnMedlemPostnr = MyBase.Columns("MedlemPostnr")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub

        Private Sub InitClass()
            Me.columnMedlemIdent = New Global.System.Data.DataColumn("MedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIdent)
            Me.columnMedlemNummer = New Global.System.Data.DataColumn("MedlemNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNummer)
            Me.columnMedlemNavn = New Global.System.Data.DataColumn("MedlemNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNavn)
            Me.columnMedlemAdresse = New Global.System.Data.DataColumn("MedlemAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemAdresse)
            Me.columnMedlemStednavn = New Global.System.Data.DataColumn("MedlemStednavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemStednavn)
            Me.columnMedlemPostnr = New Global.System.Data.DataColumn("MedlemPostnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemPostnr)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMedlemIdent}, true))
            Me.columnMedlemIdent.AutoIncrement = true
            Me.columnMedlemIdent.AutoIncrementSeed = -1
            Me.columnMedlemIdent.AutoIncrementStep = -1
            Me.columnMedlemIdent.AllowDBNull = false
            Me.columnMedlemIdent.ReadOnly = true
            Me.columnMedlemIdent.Unique = true
            Me.columnMedlemNavn.MaxLength = 40
            Me.columnMedlemAdresse.MaxLength = 40
            Me.columnMedlemStednavn.MaxLength = 40
            Me.columnMedlemPostnr.MaxLength = 4
            Me.columnEmail.MaxLength = 100
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BetalerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BetalerRow)
        End Function

    End Class

    Partial Public Class BetalerRow
        Inherits Global.System.Data.DataRow

        Private tableBetaler As BetalerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBetaler = CType(Me.Table,BetalerDataTable)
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

    <Global.System.Serializable()>  _
    Partial Public Class System_eMailDataTable
        Inherits Global.System.Data.TypedTableBase(Of System_eMailRow)
        Private columneMail_From As Global.System.Data.DataColumn
        Private columneMail_FromName As Global.System.Data.DataColumn
        Private columneMailCCAdresse As Global.System.Data.DataColumn
        Private columneMailBccAdresse As Global.System.Data.DataColumn
        Private columneMail_ReplyTo As Global.System.Data.DataColumn
        Private columneMail_ReplyToName As Global.System.Data.DataColumn
        Private columneMailOpkrTxt As Global.System.Data.DataColumn
        Private columnRykkerMailFolgeText As Global.System.Data.DataColumn
        Private columnKontoudtogMailFolgeText As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "System_eMail"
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
            Me.columneMail_From = MyBase.Columns("eMail_From")
            Me.columneMail_FromName = MyBase.Columns("eMail_FromName")
            Me.columneMailCCAdresse = MyBase.Columns("eMailCCAdresse")
            Me.columneMailBccAdresse = MyBase.Columns("eMailBccAdresse")
            Me.columneMail_ReplyTo = MyBase.Columns("eMail_ReplyTo")
            Me.columneMail_ReplyToName = MyBase.Columns("eMail_ReplyToName")
            Me.columneMailOpkrTxt = MyBase.Columns("eMailOpkrTxt")
            Me.columnRykkerMailFolgeText = MyBase.Columns("RykkerMailFolgeText")
            Me.columnKontoudtogMailFolgeText = MyBase.Columns("KontoudtogMailFolgeText")
        End Sub

        Private Sub InitClass()
            Me.columneMail_From = New Global.System.Data.DataColumn("eMail_From", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_From)
            Me.columneMail_FromName = New Global.System.Data.DataColumn("eMail_FromName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_FromName)
            Me.columneMailCCAdresse = New Global.System.Data.DataColumn("eMailCCAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailCCAdresse)
            Me.columneMailBccAdresse = New Global.System.Data.DataColumn("eMailBccAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailBccAdresse)
            Me.columneMail_ReplyTo = New Global.System.Data.DataColumn("eMail_ReplyTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_ReplyTo)
            Me.columneMail_ReplyToName = New Global.System.Data.DataColumn("eMail_ReplyToName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_ReplyToName)
            Me.columneMailOpkrTxt = New Global.System.Data.DataColumn("eMailOpkrTxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailOpkrTxt)
            Me.columnRykkerMailFolgeText = New Global.System.Data.DataColumn("RykkerMailFolgeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerMailFolgeText)
            Me.columnKontoudtogMailFolgeText = New Global.System.Data.DataColumn("KontoudtogMailFolgeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoudtogMailFolgeText)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New System_eMailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(System_eMailRow)
        End Function

    End Class

    Partial Public Class System_eMailRow
        Inherits Global.System.Data.DataRow

        Private tableSystem_eMail As System_eMailDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystem_eMail = CType(Me.Table,System_eMailDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class BankDataTable
        Inherits Global.System.Data.TypedTableBase(Of BankRow)
        Private columnBankNavn As Global.System.Data.DataColumn
        Private columnRegNr As Global.System.Data.DataColumn
        Private columnKontoNr As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Bank"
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
            Me.columnBankNavn = MyBase.Columns("BankNavn")
            Me.columnRegNr = MyBase.Columns("RegNr")
            Me.columnKontoNr = MyBase.Columns("KontoNr")
        End Sub

        Private Sub InitClass()
            Me.columnBankNavn = New Global.System.Data.DataColumn("BankNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankNavn)
            Me.columnRegNr = New Global.System.Data.DataColumn("RegNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegNr)
            Me.columnKontoNr = New Global.System.Data.DataColumn("KontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNr)
            Me.columnBankNavn.MaxLength = 50
            Me.columnRegNr.MaxLength = 4
            Me.columnKontoNr.MaxLength = 10
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BankRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BankRow)
        End Function

    End Class

    Partial Public Class BankRow
        Inherits Global.System.Data.DataRow

        Private tableBank As BankDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBank = CType(Me.Table,BankDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class GebyrDataTable
        Inherits Global.System.Data.TypedTableBase(Of GebyrRow)
        Private columnGebyr As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Gebyr"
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
            Me.columnGebyr = MyBase.Columns("Gebyr")
        End Sub

        Private Sub InitClass()
            Me.columnGebyr = New Global.System.Data.DataColumn("Gebyr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGebyr)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GebyrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GebyrRow)
        End Function

    End Class

    Partial Public Class GebyrRow
        Inherits Global.System.Data.DataRow

        Private tableGebyr As GebyrDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGebyr = CType(Me.Table,GebyrDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class GebyrKontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of GebyrKontoRow)
        Private columnPortoKonto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "GebyrKonto"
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
            Me.columnPortoKonto = MyBase.Columns("PortoKonto")
        End Sub

        Private Sub InitClass()
            Me.columnPortoKonto = New Global.System.Data.DataColumn("PortoKonto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoKonto)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GebyrKontoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GebyrKontoRow)
        End Function

    End Class

    Partial Public Class GebyrKontoRow
        Inherits Global.System.Data.DataRow

        Private tableGebyrKonto As GebyrKontoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGebyrKonto = CType(Me.Table,GebyrKontoDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class GebyrTekstDataTable
        Inherits Global.System.Data.TypedTableBase(Of GebyrTekstRow)
        Private columnPortoText As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "GebyrTekst"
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
            Me.columnPortoText = MyBase.Columns("PortoText")
        End Sub

        Private Sub InitClass()
            Me.columnPortoText = New Global.System.Data.DataColumn("PortoText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoText)
            Me.columnPortoText.MaxLength = 25
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GebyrTekstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GebyrTekstRow)
        End Function

    End Class

    Partial Public Class GebyrTekstRow
        Inherits Global.System.Data.DataRow

        Private tableGebyrTekst As GebyrTekstDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGebyrTekst = CType(Me.Table,GebyrTekstDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class MedieDataTable
        Inherits Global.System.Data.TypedTableBase(Of MedieRow)
        Private columnOpkrevningsMetode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Medie"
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
            Me.columnOpkrevningsMetode = MyBase.Columns("OpkrevningsMetode")
        End Sub

        Private Sub InitClass()
            Me.columnOpkrevningsMetode = New Global.System.Data.DataColumn("OpkrevningsMetode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevningsMetode)
            Me.columnOpkrevningsMetode.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MedieRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MedieRow)
        End Function

    End Class

    Partial Public Class MedieRow
        Inherits Global.System.Data.DataRow

        Private tableMedie As MedieDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedie = CType(Me.Table,MedieDataTable)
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
