Option Strict Off
Option Explicit On

Partial Public Class dsKasseKladdePosteringEdit

    <Global.System.Serializable()>  _
    Partial Public Class insPosteringerDataTable
        Inherits Global.System.Data.TypedTableBase(Of insPosteringerRow)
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
        Private columnTmpBilagNummer As Global.System.Data.DataColumn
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
            Me.TableName = "insPosteringer"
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

        Public ReadOnly Property TmpBilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmpBilagNummer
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

        Public Overloads Sub AddinsPosteringerRow(ByVal row As insPosteringerRow)
            Me.Rows.Add(row)
        End Sub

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
            Me.columnTmpBilagNummer = MyBase.Columns("TmpBilagNummer")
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
            Me.columnTmpBilagNummer = New Global.System.Data.DataColumn("TmpBilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmpBilagNummer)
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
            Me.columnBetalerMedlemIdent.AllowDBNull = false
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

        Public Function NewinsPosteringerRow() As insPosteringerRow
            Return CType(Me.NewRow,insPosteringerRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New insPosteringerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(insPosteringerRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class PBS_AdvisDataTable
        Inherits Global.System.Data.TypedTableBase(Of PBS_AdvisRow)
        Private columnPBSAdvisIdent As Global.System.Data.DataColumn
        Private columnAfdelingID As Global.System.Data.DataColumn
        Private columnAdvisType As Global.System.Data.DataColumn
        Private columnBilagNummer As Global.System.Data.DataColumn
        Private columnHestIdent As Global.System.Data.DataColumn
        Private columnPeriodeTil As Global.System.Data.DataColumn
        Private columnAdvisText As Global.System.Data.DataColumn
        Private columnKonto As Global.System.Data.DataColumn
        Private columnMedlemIdent As Global.System.Data.DataColumn
        Private columnKredit As Global.System.Data.DataColumn
        Private columnDebet As Global.System.Data.DataColumn
        Private columnMomsKonto As Global.System.Data.DataColumn
        Private columnKreditMoms As Global.System.Data.DataColumn
        Private columnDebetMoms As Global.System.Data.DataColumn
        Private columnFlag As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PBS_Advis"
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

        Public ReadOnly Property PBSAdvisIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBSAdvisIdent
            End Get
        End Property

        Public ReadOnly Property AfdelingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfdelingID
            End Get
        End Property

        Public ReadOnly Property AdvisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdvisType
            End Get
        End Property

        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property

        Public ReadOnly Property HestIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHestIdent
            End Get
        End Property

        Public ReadOnly Property PeriodeTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeTil
            End Get
        End Property

        Public ReadOnly Property AdvisTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdvisText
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

        Public ReadOnly Property FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public Overloads Sub AddPBS_AdvisRow(ByVal row As PBS_AdvisRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByPBSAdvisIdent(ByVal PBSAdvisIdent As Integer) As PBS_AdvisRow
            Return CType(Me.Rows.Find(New Object() {PBSAdvisIdent}),PBS_AdvisRow)
        End Function

        Friend Sub InitVars()
            Me.columnPBSAdvisIdent = MyBase.Columns("PBSAdvisIdent")
            Me.columnAfdelingID = MyBase.Columns("AfdelingID")
            Me.columnAdvisType = MyBase.Columns("AdvisType")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columnHestIdent = MyBase.Columns("HestIdent")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnAdvisText = MyBase.Columns("AdvisText")
            Me.columnKonto = MyBase.Columns("Konto")
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
            Me.columnKredit = MyBase.Columns("Kredit")
            Me.columnDebet = MyBase.Columns("Debet")
            Me.columnMomsKonto = MyBase.Columns("MomsKonto")
            Me.columnKreditMoms = MyBase.Columns("KreditMoms")
            Me.columnDebetMoms = MyBase.Columns("DebetMoms")
            Me.columnFlag = MyBase.Columns("Flag")
        End Sub

        Private Sub InitClass()
            Me.columnPBSAdvisIdent = New Global.System.Data.DataColumn("PBSAdvisIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBSAdvisIdent)
            Me.columnAfdelingID = New Global.System.Data.DataColumn("AfdelingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfdelingID)
            Me.columnAdvisType = New Global.System.Data.DataColumn("AdvisType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvisType)
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
            Me.columnHestIdent = New Global.System.Data.DataColumn("HestIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHestIdent)
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnAdvisText = New Global.System.Data.DataColumn("AdvisText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvisText)
            Me.columnKonto = New Global.System.Data.DataColumn("Konto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonto)
            Me.columnMedlemIdent = New Global.System.Data.DataColumn("MedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIdent)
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
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPBSAdvisIdent}, true))
            Me.columnPBSAdvisIdent.AutoIncrement = true
            Me.columnPBSAdvisIdent.AutoIncrementSeed = -1
            Me.columnPBSAdvisIdent.AutoIncrementStep = -1
            Me.columnPBSAdvisIdent.AllowDBNull = false
            Me.columnPBSAdvisIdent.ReadOnly = true
            Me.columnPBSAdvisIdent.Unique = true
            Me.columnAdvisText.MaxLength = 50
        End Sub

        Public Function NewPBS_AdvisRow() As PBS_AdvisRow
            Return CType(Me.NewRow,PBS_AdvisRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PBS_AdvisRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PBS_AdvisRow)
        End Function

    End Class

    Partial Public Class PBS_AdvisRow
        Inherits Global.System.Data.DataRow

        Public Property AfdelingID() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.AfdelingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfdelingID' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.AfdelingIDColumn) = value
            End Set
        End Property

        Public Property BilagNummer() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.BilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilagNummer' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.BilagNummerColumn) = value
            End Set
        End Property

        Public Property HestIdent() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.HestIdentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HestIdent' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.HestIdentColumn) = value
            End Set
        End Property

        Public Property MedlemIdent() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.MedlemIdentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemIdent' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.MedlemIdentColumn) = value
            End Set
        End Property

        Public Property Kredit() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.KreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kredit' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.KreditColumn) = value
            End Set
        End Property

        Public Property Debet() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.DebetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Debet' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.DebetColumn) = value
            End Set
        End Property

        Public Property MomsKonto() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.MomsKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomsKonto' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.MomsKontoColumn) = value
            End Set
        End Property

        Public Property KreditMoms() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.KreditMomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KreditMoms' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.KreditMomsColumn) = value
            End Set
        End Property

        Public Property DebetMoms() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.DebetMomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebetMoms' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.DebetMomsColumn) = value
            End Set
        End Property

        Public Property Flag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablePBS_Advis.FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flag' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.FlagColumn) = value
            End Set
        End Property

    End Class
End Class

Namespace dsKasseKladdePosteringEditTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class insPosteringerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "insPosteringer"
            tableMapping.ColumnMappings.Add("PosteringIdent", "PosteringIdent")
            tableMapping.ColumnMappings.Add("ArsRegnskab", "ArsRegnskab")
            tableMapping.ColumnMappings.Add("Konto", "Konto")
            tableMapping.ColumnMappings.Add("MedlemIdent", "MedlemIdent")
            tableMapping.ColumnMappings.Add("BetalerMedlemIdent", "BetalerMedlemIdent")
            tableMapping.ColumnMappings.Add("KreditorIdent", "KreditorIdent")
            tableMapping.ColumnMappings.Add("AftaleIdent", "AftaleIdent")
            tableMapping.ColumnMappings.Add("HestIdent", "HestIdent")
            tableMapping.ColumnMappings.Add("PosteringType", "PosteringType")
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("TmpBilagNummer", "TmpBilagNummer")
            tableMapping.ColumnMappings.Add("BogførDato", "BogførDato")
            tableMapping.ColumnMappings.Add("PeriodeFra", "PeriodeFra")
            tableMapping.ColumnMappings.Add("PeriodeTil", "PeriodeTil")
            tableMapping.ColumnMappings.Add("KortPosteringText", "KortPosteringText")
            tableMapping.ColumnMappings.Add("LangPosteringText", "LangPosteringText")
            tableMapping.ColumnMappings.Add("Kredit", "Kredit")
            tableMapping.ColumnMappings.Add("Debet", "Debet")
            tableMapping.ColumnMappings.Add("MomsKonto", "MomsKonto")
            tableMapping.ColumnMappings.Add("KreditMoms", "KreditMoms")
            tableMapping.ColumnMappings.Add("DebetMoms", "DebetMoms")
            tableMapping.ColumnMappings.Add("MomsAfregningsDato", "MomsAfregningsDato")
            tableMapping.ColumnMappings.Add("Flag", "Flag")
            tableMapping.ColumnMappings.Add("OpkrevMedie", "OpkrevMedie")
            tableMapping.ColumnMappings.Add("swSpecial", "swSpecial")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Posteringer] ([ArsRegnskab], [Konto], [MedlemIdent], [BetalerMedlemIdent], [KreditorIdent], [AftaleIdent], [HestIdent], [PosteringType], [BilagNummer], [TmpBilagNummer], [BogførDato], [PeriodeFra], [PeriodeTil], [KortPosteringText], [LangPosteringText], [Kredit], [Debet], [MomsKonto], [KreditMoms], [DebetMoms], [MomsAfregningsDato], [Flag], [OpkrevMedie], [swSpecial]) VALUES (@ArsRegnskab, @Konto, @MedlemIdent, @BetalerMedlemIdent, @KreditorIdent, @AftaleIdent, @HestIdent, @PosteringType, @BilagNummer, @TmpBilagNummer, @BogførDato, @PeriodeFra, @PeriodeTil, @KortPosteringText, @LangPosteringText, @Kredit, @Debet, @MomsKonto, @KreditMoms, @DebetMoms, @MomsAfregningsDato, @Flag, @OpkrevMedie, @swSpecial);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT PosteringIdent, ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, BilagNummer, TmpBilagNummer, BogførDato, PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, MomsAfregningsDato, Flag, OpkrevMedie, swSpecial FROM Posteringer WHERE (PosteringIdent = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArsRegnskab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Konto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Konto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedlemIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BetalerMedlemIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BetalerMedlemIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KreditorIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KreditorIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AftaleIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AftaleIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HestIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HestIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosteringType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PosteringType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BilagNummer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BilagNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TmpBilagNummer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TmpBilagNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BogførDato", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BogførDato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PeriodeFra", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PeriodeFra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PeriodeTil", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PeriodeTil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KortPosteringText", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KortPosteringText", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LangPosteringText", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LangPosteringText", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kredit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Kredit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Debet", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Debet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MomsKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MomsKonto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KreditMoms", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KreditMoms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DebetMoms", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DebetMoms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MomsAfregningsDato", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MomsAfregningsDato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Flag", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OpkrevMedie", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpkrevMedie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@swSpecial", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "swSpecial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(-1) {}
        End Sub

        Public Overloads Overridable Function Update(ByVal dataTable As dsKasseKladdePosteringEdit.insPosteringerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class PBS_AdvisTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PBS_Advis"
            tableMapping.ColumnMappings.Add("PBSAdvisIdent", "PBSAdvisIdent")
            tableMapping.ColumnMappings.Add("AfdelingID", "AfdelingID")
            tableMapping.ColumnMappings.Add("AdvisType", "AdvisType")
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("HestIdent", "HestIdent")
            tableMapping.ColumnMappings.Add("PeriodeTil", "PeriodeTil")
            tableMapping.ColumnMappings.Add("AdvisText", "AdvisText")
            tableMapping.ColumnMappings.Add("Konto", "Konto")
            tableMapping.ColumnMappings.Add("MedlemIdent", "MedlemIdent")
            tableMapping.ColumnMappings.Add("Kredit", "Kredit")
            tableMapping.ColumnMappings.Add("Debet", "Debet")
            tableMapping.ColumnMappings.Add("MomsKonto", "MomsKonto")
            tableMapping.ColumnMappings.Add("KreditMoms", "KreditMoms")
            tableMapping.ColumnMappings.Add("DebetMoms", "DebetMoms")
            tableMapping.ColumnMappings.Add("Flag", "Flag")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PBS_Advis] WHERE (([PBSAdvisIdent] = @Original_PBSAdvisIdent))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PBSAdvisIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PBSAdvisIdent", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PBS_Advis] ([AfdelingID], [AdvisType], [BilagNummer], [HestIdent], [PeriodeTil], [AdvisText], [Konto], [MedlemIdent], [Kredit], [Debet], [MomsKonto], [KreditMoms], [DebetMoms], [Flag]) VALUES (@AfdelingID, @AdvisType, @BilagNummer, @HestIdent, @PeriodeTil, @AdvisText, @Konto, @MedlemIdent, @Kredit, @Debet, @MomsKonto, @KreditMoms, @DebetMoms, @Flag);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT PBSAdvisIdent, AfdelingID, AdvisType, BilagNummer, HestIdent, PeriodeTil, AdvisText, Konto, MedlemIdent, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, Flag FROM PBS_Advis WHERE (PBSAdvisIdent = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfdelingID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AdvisType", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AdvisType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BilagNummer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BilagNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HestIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HestIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PeriodeTil", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PeriodeTil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AdvisText", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AdvisText", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Konto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Konto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedlemIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kredit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Kredit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Debet", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Debet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MomsKonto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MomsKonto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KreditMoms", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KreditMoms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DebetMoms", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DebetMoms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Flag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PBSAdvisIdent, AfdelingID, AdvisType, BilagNummer, HestIdent, PeriodeTil, AdvisText, Konto, MedlemIdent, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, Flag"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM PBS_Advis"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (AfdelingID = @AfdelingID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfdelingID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdePosteringEdit.PBS_AdvisDataTable, ByVal AfdelingID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AfdelingID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsKasseKladdePosteringEdit.PBS_AdvisDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class
End Namespace
