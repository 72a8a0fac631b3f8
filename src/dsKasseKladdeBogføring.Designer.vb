Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsKasseKladdeBogføring
    Inherits Global.System.Data.DataSet

    Private tableFakturaTotal As FakturaTotalDataTable

    Private tableFakturaLinier As FakturaLinierDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaTotal() As FakturaTotalDataTable
        Get
            Return Me.tableFakturaTotal
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaLinier() As FakturaLinierDataTable
        Get
            Return Me.tableFakturaLinier
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsKasseKladdeBogføring = CType(MyBase.Clone,dsKasseKladdeBogføring)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFakturaTotal = CType(MyBase.Tables("FakturaTotal"),FakturaTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaTotal) Is Nothing) Then
                Me.tableFakturaTotal.InitVars
            End If
        End If
        Me.tableFakturaLinier = CType(MyBase.Tables("FakturaLinier"),FakturaLinierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaLinier) Is Nothing) Then
                Me.tableFakturaLinier.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsKasseKladdeBogføring"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKasseKladdeBogføring.xsd"
        Me.EnforceConstraints = true
        Me.tableFakturaTotal = New FakturaTotalDataTable()
        MyBase.Tables.Add(Me.tableFakturaTotal)
        Me.tableFakturaLinier = New FakturaLinierDataTable()
        MyBase.Tables.Add(Me.tableFakturaLinier)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class FakturaLinierDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaLinierRow)
        Private columnPosteringIdent As Global.System.Data.DataColumn
        Private columnArsRegnskab As Global.System.Data.DataColumn
        Private columnKonto As Global.System.Data.DataColumn
        Private columnMedlemIdent As Global.System.Data.DataColumn
        Private columnBetalerMedlemIdent As Global.System.Data.DataColumn
        Private columnKreditorIdent As Global.System.Data.DataColumn
        Private columnAftaleIdent As Global.System.Data.DataColumn
        Private columnHestIdent As Global.System.Data.DataColumn
        Private columnPosteringType As Global.System.Data.DataColumn
        Private columnBilagNummer As Global.System.Data.DataColumn
        Private columnBogførDato As Global.System.Data.DataColumn
        Private columnPeriodeFra As Global.System.Data.DataColumn
        Private columnPeriodeTil As Global.System.Data.DataColumn
        Private columnKortPosteringText As Global.System.Data.DataColumn
        Private columnLangPosteringText As Global.System.Data.DataColumn
        Private columnKredit As Global.System.Data.DataColumn
        Private columnDebet As Global.System.Data.DataColumn
        Private columnMomsKonto As Global.System.Data.DataColumn
        Private columnKreditMoms As Global.System.Data.DataColumn
        Private columnDebetMoms As Global.System.Data.DataColumn
        Private columnMomsAfregningsDato As Global.System.Data.DataColumn
        Private columnFlag As Global.System.Data.DataColumn
        Private columnOpkrevMedie As Global.System.Data.DataColumn
        Private columnswSpecial As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaLinier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PosteringIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosteringIdent
            End Get
        End Property

        Public ReadOnly Property ArsRegnskabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArsRegnskab
            End Get
        End Property

        Public ReadOnly Property KontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonto
            End Get
        End Property

        Public ReadOnly Property MedlemIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemIdent
            End Get
        End Property

        Public ReadOnly Property BetalerMedlemIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerMedlemIdent
            End Get
        End Property

        Public ReadOnly Property KreditorIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditorIdent
            End Get
        End Property

        Public ReadOnly Property AftaleIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAftaleIdent
            End Get
        End Property

        Public ReadOnly Property HestIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHestIdent
            End Get
        End Property

        Public ReadOnly Property PosteringTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosteringType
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

        Public ReadOnly Property PeriodeFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeFra
            End Get
        End Property

        Public ReadOnly Property PeriodeTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeTil
            End Get
        End Property

        Public ReadOnly Property KortPosteringTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKortPosteringText
            End Get
        End Property

        Public ReadOnly Property LangPosteringTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLangPosteringText
            End Get
        End Property

        Public ReadOnly Property KreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKredit
            End Get
        End Property

        Public ReadOnly Property DebetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebet
            End Get
        End Property

        Public ReadOnly Property MomsKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomsKonto
            End Get
        End Property

        Public ReadOnly Property KreditMomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditMoms
            End Get
        End Property

        Public ReadOnly Property DebetMomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebetMoms
            End Get
        End Property

        Public ReadOnly Property MomsAfregningsDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomsAfregningsDato
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property OpkrevMedieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpkrevMedie
            End Get
        End Property

        Public ReadOnly Property swSpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnswSpecial
            End Get
        End Property

        Public Overloads Sub AddFakturaLinierRow(ByVal row As FakturaLinierRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FakturaLinierDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPosteringIdent = MyBase.Columns("PosteringIdent")
            Me.columnArsRegnskab = MyBase.Columns("ArsRegnskab")
            Me.columnKonto = MyBase.Columns("Konto")
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
            Me.columnBetalerMedlemIdent = MyBase.Columns("BetalerMedlemIdent")
            Me.columnKreditorIdent = MyBase.Columns("KreditorIdent")
            Me.columnAftaleIdent = MyBase.Columns("AftaleIdent")
            Me.columnHestIdent = MyBase.Columns("HestIdent")
            Me.columnPosteringType = MyBase.Columns("PosteringType")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columnBogførDato = MyBase.Columns("BogførDato")
            Me.columnPeriodeFra = MyBase.Columns("PeriodeFra")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnKortPosteringText = MyBase.Columns("KortPosteringText")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnKredit = MyBase.Columns("Kredit")
            Me.columnDebet = MyBase.Columns("Debet")
            Me.columnMomsKonto = MyBase.Columns("MomsKonto")
            Me.columnKreditMoms = MyBase.Columns("KreditMoms")
            Me.columnDebetMoms = MyBase.Columns("DebetMoms")
            Me.columnMomsAfregningsDato = MyBase.Columns("MomsAfregningsDato")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnOpkrevMedie = MyBase.Columns("OpkrevMedie")
            Me.columnswSpecial = MyBase.Columns("swSpecial")
        End Sub

        Private Sub InitClass()
            Me.columnPosteringIdent = New Global.System.Data.DataColumn("PosteringIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringIdent)
            Me.columnArsRegnskab = New Global.System.Data.DataColumn("ArsRegnskab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArsRegnskab)
            Me.columnKonto = New Global.System.Data.DataColumn("Konto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonto)
            Me.columnMedlemIdent = New Global.System.Data.DataColumn("MedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIdent)
            Me.columnBetalerMedlemIdent = New Global.System.Data.DataColumn("BetalerMedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerMedlemIdent)
            Me.columnKreditorIdent = New Global.System.Data.DataColumn("KreditorIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKreditorIdent)
            Me.columnAftaleIdent = New Global.System.Data.DataColumn("AftaleIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAftaleIdent)
            Me.columnHestIdent = New Global.System.Data.DataColumn("HestIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHestIdent)
            Me.columnPosteringType = New Global.System.Data.DataColumn("PosteringType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringType)
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
            Me.columnBogførDato = New Global.System.Data.DataColumn("BogførDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBogførDato)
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
            Me.columnMomsKonto = New Global.System.Data.DataColumn("MomsKonto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomsKonto)
            Me.columnKreditMoms = New Global.System.Data.DataColumn("KreditMoms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKreditMoms)
            Me.columnDebetMoms = New Global.System.Data.DataColumn("DebetMoms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebetMoms)
            Me.columnMomsAfregningsDato = New Global.System.Data.DataColumn("MomsAfregningsDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomsAfregningsDato)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnOpkrevMedie = New Global.System.Data.DataColumn("OpkrevMedie", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevMedie)
            Me.columnswSpecial = New Global.System.Data.DataColumn("swSpecial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnswSpecial)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPosteringIdent}, true))
            Me.columnPosteringIdent.AutoIncrement = true
            Me.columnPosteringIdent.AutoIncrementSeed = -1
            Me.columnPosteringIdent.AutoIncrementStep = -1
            Me.columnPosteringIdent.AllowDBNull = false
            Me.columnPosteringIdent.ReadOnly = true
            Me.columnPosteringIdent.Unique = true
            Me.columnArsRegnskab.AllowDBNull = false
            Me.columnKonto.AllowDBNull = false
            Me.columnMedlemIdent.AllowDBNull = false
            Me.columnKreditorIdent.AllowDBNull = false
            Me.columnAftaleIdent.AllowDBNull = false
            Me.columnPosteringType.AllowDBNull = false
            Me.columnPosteringType.MaxLength = 1
            Me.columnKortPosteringText.MaxLength = 25
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnKredit.AllowDBNull = false
            Me.columnDebet.AllowDBNull = false
            Me.columnFlag.AllowDBNull = false
            Me.columnOpkrevMedie.AllowDBNull = false
            Me.columnswSpecial.MaxLength = 1
        End Sub

        Public Function NewFakturaLinierRow() As FakturaLinierRow
            Return CType(Me.NewRow,FakturaLinierRow)
        End Function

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

        Public Property PosteringIdent() As Integer
            Get
                Return CType(Me(Me.tableFakturaLinier.PosteringIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableFakturaLinier.PosteringIdentColumn) = value
            End Set
        End Property

        Public Property ArsRegnskab() As Integer
            Get
                Return CType(Me(Me.tableFakturaLinier.ArsRegnskabColumn),Integer)
            End Get
            Set
                Me(Me.tableFakturaLinier.ArsRegnskabColumn) = value
            End Set
        End Property

        Public Property Konto() As Integer
            Get
                Return CType(Me(Me.tableFakturaLinier.KontoColumn),Integer)
            End Get
            Set
                Me(Me.tableFakturaLinier.KontoColumn) = value
            End Set
        End Property

        Public Property MedlemIdent() As Integer
            Get
                Return CType(Me(Me.tableFakturaLinier.MedlemIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableFakturaLinier.MedlemIdentColumn) = value
            End Set
        End Property

        Public Property BetalerMedlemIdent() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.BetalerMedlemIdentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerMedlemIdent' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.BetalerMedlemIdentColumn) = value
            End Set
        End Property

        Public Property KreditorIdent() As Integer
            Get
                Return CType(Me(Me.tableFakturaLinier.KreditorIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableFakturaLinier.KreditorIdentColumn) = value
            End Set
        End Property

        Public Property AftaleIdent() As Integer
            Get
                Return CType(Me(Me.tableFakturaLinier.AftaleIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableFakturaLinier.AftaleIdentColumn) = value
            End Set
        End Property

        Public Property HestIdent() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.HestIdentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HestIdent' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.HestIdentColumn) = value
            End Set
        End Property

        Public Property PosteringType() As String
            Get
                Return CType(Me(Me.tableFakturaLinier.PosteringTypeColumn),String)
            End Get
            Set
                Me(Me.tableFakturaLinier.PosteringTypeColumn) = value
            End Set
        End Property

        Public Property BilagNummer() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.BilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilagNummer' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.BilagNummerColumn) = value
            End Set
        End Property

        Public Property BogførDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.BogførDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BogførDato' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.BogførDatoColumn) = value
            End Set
        End Property

        Public Property PeriodeFra() As Date
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.PeriodeFraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeFra' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.PeriodeFraColumn) = value
            End Set
        End Property

        Public Property PeriodeTil() As Date
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.PeriodeTilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeTil' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.PeriodeTilColumn) = value
            End Set
        End Property

        Public Property KortPosteringText() As String
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.KortPosteringTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KortPosteringText' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.KortPosteringTextColumn) = value
            End Set
        End Property

        Public Property LangPosteringText() As String
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.LangPosteringTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LangPosteringText' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.LangPosteringTextColumn) = value
            End Set
        End Property

        Public Property Kredit() As Decimal
            Get
                Return CType(Me(Me.tableFakturaLinier.KreditColumn),Decimal)
            End Get
            Set
                Me(Me.tableFakturaLinier.KreditColumn) = value
            End Set
        End Property

        Public Property Debet() As Decimal
            Get
                Return CType(Me(Me.tableFakturaLinier.DebetColumn),Decimal)
            End Get
            Set
                Me(Me.tableFakturaLinier.DebetColumn) = value
            End Set
        End Property

        Public Property MomsKonto() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.MomsKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomsKonto' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.MomsKontoColumn) = value
            End Set
        End Property

        Public Property KreditMoms() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.KreditMomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KreditMoms' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.KreditMomsColumn) = value
            End Set
        End Property

        Public Property DebetMoms() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.DebetMomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebetMoms' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.DebetMomsColumn) = value
            End Set
        End Property

        Public Property MomsAfregningsDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.MomsAfregningsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomsAfregningsDato' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.MomsAfregningsDatoColumn) = value
            End Set
        End Property

        Public Property Flag() As Short
            Get
                Return CType(Me(Me.tableFakturaLinier.FlagColumn),Short)
            End Get
            Set
                Me(Me.tableFakturaLinier.FlagColumn) = value
            End Set
        End Property

        Public Property OpkrevMedie() As Short
            Get
                Return CType(Me(Me.tableFakturaLinier.OpkrevMedieColumn),Short)
            End Get
            Set
                Me(Me.tableFakturaLinier.OpkrevMedieColumn) = value
            End Set
        End Property

        Public Property swSpecial() As String
            Get
                Try
                    Return CType(Me(Me.tableFakturaLinier.swSpecialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'swSpecial' in table 'FakturaLinier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaLinier.swSpecialColumn) = value
            End Set
        End Property

        Public Function IsPeriodeFraNull() As Boolean
            Return Me.IsNull(Me.tableFakturaLinier.PeriodeFraColumn)
        End Function

        Public Sub SetPeriodeFraNull()
            Me(Me.tableFakturaLinier.PeriodeFraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMomsAfregningsDatoNull() As Boolean
            Return Me.IsNull(Me.tableFakturaLinier.MomsAfregningsDatoColumn)
        End Function

        Public Sub SetMomsAfregningsDatoNull()
            Me(Me.tableFakturaLinier.MomsAfregningsDatoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class
    Public Class FakturaTotalDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("FakturaTotal", "Fakturabelob", GetType(Decimal), "Momsbelob", GetType(Decimal))
        End Sub
    End Class
End Class

Namespace dsKasseKladdeBogføringTableAdapters

    Partial Public Class FakturaTotalTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT SUM(Kredit) AS Fakturabelob, SUM(ISNULL(KreditMoms, 0)) AS Momsbelob FROM Posteringer WHERE (PosteringType = 'L') AND ([BogførDato] IS NULL) AND (BetalerMedlemIdent = @Betaler)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Betaler", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdeBogføring.FakturaTotalDataTable, ByVal Betaler As Integer) As Integer
            Return Me.FillBy(dataTable, Betaler)
        End Function
    End Class

    Partial Public Class FakturaLinierTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PosteringIdent, ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, BilagNummer, [BogførDato], PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, MomsAfregningsDato, Flag, OpkrevMedie, swSpecial FROM Posteringer WHERE (PosteringType = 'L') AND ([BogførDato] IS NULL) AND (BetalerMedlemIdent = @Betaler)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Betaler", Global.System.Data.SqlDbType.Int, 4)
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [Posteringer] ([ArsRegnskab], [Konto], [MedlemIdent], [BetalerMedlemIdent], [KreditorIdent], [AftaleIdent], [HestIdent], [PosteringType], [BilagNummer], [BogførDato], [PeriodeFra], [PeriodeTil], [KortPosteringText], [LangPosteringText], [Kredit], [Debet], [MomsKonto], [KreditMoms], [DebetMoms], [MomsAfregningsDato], [Flag], [OpkrevMedie], [swSpecial]) VALUES (@ArsRegnskab, @Konto, @MedlemIdent, @BetalerMedlemIdent, @KreditorIdent, @AftaleIdent, @HestIdent, @PosteringType, @BilagNummer, @BogførDato, @PeriodeFra, @PeriodeTil, @KortPosteringText, @LangPosteringText, @Kredit, @Debet, @MomsKonto, @KreditMoms, @DebetMoms, @MomsAfregningsDato, @Flag, @OpkrevMedie, @swSpecial); SELECT PosteringIdent, ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, BilagNummer, [BogførDato], PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, MomsAfregningsDato, Flag, OpkrevMedie, swSpecial FROM Posteringer WHERE (PosteringIdent = SCOPE_IDENTITY())", Me.Connection)
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [Posteringer] SET [ArsRegnskab] = @ArsRegnskab, [Konto] = @Konto, [MedlemIdent] = @MedlemIdent, [BetalerMedlemIdent] = @BetalerMedlemIdent, [KreditorIdent] = @KreditorIdent, [AftaleIdent] = @AftaleIdent, [HestIdent] = @HestIdent, [PosteringType] = @PosteringType, [BilagNummer] = @BilagNummer, [BogførDato] = @BogførDato, [PeriodeFra] = @PeriodeFra, [PeriodeTil] = @PeriodeTil, [KortPosteringText] = @KortPosteringText, [LangPosteringText] = @LangPosteringText, [Kredit] = @Kredit, [Debet] = @Debet, [MomsKonto] = @MomsKonto, [KreditMoms] = @KreditMoms, [DebetMoms] = @DebetMoms, [MomsAfregningsDato] = @MomsAfregningsDato, [Flag] = @Flag, [OpkrevMedie] = @OpkrevMedie, [swSpecial] = @swSpecial WHERE ([PosteringIdent] = @Original_PosteringIdent); SELECT PosteringIdent, ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, BilagNummer, [BogførDato], PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, MomsAfregningsDato, Flag, OpkrevMedie, swSpecial FROM Posteringer WHERE (PosteringIdent = @Original_PosteringIdent)", Me.Connection)
            For Each command As Global.System.Data.SqlClient.SqlCommand In New Global.System.Data.SqlClient.SqlCommand() {adapter.InsertCommand, adapter.UpdateCommand}
                With command.Parameters
                    .Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, "ArsRegnskab")
                    .Add("@Konto", Global.System.Data.SqlDbType.Int, 0, "Konto")
                    .Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent")
                    .Add("@BetalerMedlemIdent", Global.System.Data.SqlDbType.Int, 0, "BetalerMedlemIdent")
                    .Add("@KreditorIdent", Global.System.Data.SqlDbType.Int, 0, "KreditorIdent")
                    .Add("@AftaleIdent", Global.System.Data.SqlDbType.Int, 0, "AftaleIdent")
                    .Add("@HestIdent", Global.System.Data.SqlDbType.Int, 0, "HestIdent")
                    .Add("@PosteringType", Global.System.Data.SqlDbType.NVarChar, 0, "PosteringType")
                    .Add("@BilagNummer", Global.System.Data.SqlDbType.Int, 0, "BilagNummer")
                    .Add("@BogførDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "BogførDato")
                    .Add("@PeriodeFra", Global.System.Data.SqlDbType.SmallDateTime, 0, "PeriodeFra")
                    .Add("@PeriodeTil", Global.System.Data.SqlDbType.SmallDateTime, 0, "PeriodeTil")
                    .Add("@KortPosteringText", Global.System.Data.SqlDbType.NVarChar, 0, "KortPosteringText")
                    .Add("@LangPosteringText", Global.System.Data.SqlDbType.NVarChar, 0, "LangPosteringText")
                    .Add("@Kredit", Global.System.Data.SqlDbType.Money, 0, "Kredit")
                    .Add("@Debet", Global.System.Data.SqlDbType.Money, 0, "Debet")
                    .Add("@MomsKonto", Global.System.Data.SqlDbType.Int, 0, "MomsKonto")
                    .Add("@KreditMoms", Global.System.Data.SqlDbType.Money, 0, "KreditMoms")
                    .Add("@DebetMoms", Global.System.Data.SqlDbType.Money, 0, "DebetMoms")
                    .Add("@MomsAfregningsDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "MomsAfregningsDato")
                    .Add("@Flag", Global.System.Data.SqlDbType.SmallInt, 0, "Flag")
                    .Add("@OpkrevMedie", Global.System.Data.SqlDbType.SmallInt, 0, "OpkrevMedie")
                    .Add("@swSpecial", Global.System.Data.SqlDbType.NVarChar, 0, "swSpecial")
                End With
            Next
            adapter.UpdateCommand.Parameters.Add("@Original_PosteringIdent", Global.System.Data.SqlDbType.Int, 0, "PosteringIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdeBogføring.FakturaLinierDataTable, ByVal Betaler As Integer) As Integer
            Return Me.FillBy(dataTable, Betaler)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsKasseKladdeBogføring.FakturaLinierDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
