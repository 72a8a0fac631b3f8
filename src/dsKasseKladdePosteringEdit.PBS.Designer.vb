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

    Partial Public Class insPosteringerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter()
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [Posteringer] ([ArsRegnskab], [Konto], [MedlemIdent], [BetalerMedlemIdent], [KreditorIdent], [AftaleIdent], [HestIdent], [PosteringType], [BilagNummer], [TmpBilagNummer], [BogførDato], [PeriodeFra], [PeriodeTil], [KortPosteringText], [LangPosteringText], [Kredit], [Debet], [MomsKonto], [KreditMoms], [DebetMoms], [MomsAfregningsDato], [Flag], [OpkrevMedie], [swSpecial]) VALUES (@ArsRegnskab, @Konto, @MedlemIdent, @BetalerMedlemIdent, @KreditorIdent, @AftaleIdent, @HestIdent, @PosteringType, @BilagNummer, @TmpBilagNummer, @BogførDato, @PeriodeFra, @PeriodeTil, @KortPosteringText, @LangPosteringText, @Kredit, @Debet, @MomsKonto, @KreditMoms, @DebetMoms, @MomsAfregningsDato, @Flag, @OpkrevMedie, @swSpecial); SELECT PosteringIdent, ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, BilagNummer, TmpBilagNummer, BogførDato, PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, MomsAfregningsDato, Flag, OpkrevMedie, swSpecial FROM Posteringer WHERE (PosteringIdent = SCOPE_IDENTITY())", Me.Connection)
            adapter.InsertCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, "ArsRegnskab")
            adapter.InsertCommand.Parameters.Add("@Konto", Global.System.Data.SqlDbType.Int, 0, "Konto")
            adapter.InsertCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent")
            adapter.InsertCommand.Parameters.Add("@BetalerMedlemIdent", Global.System.Data.SqlDbType.Int, 0, "BetalerMedlemIdent")
            adapter.InsertCommand.Parameters.Add("@KreditorIdent", Global.System.Data.SqlDbType.Int, 0, "KreditorIdent")
            adapter.InsertCommand.Parameters.Add("@AftaleIdent", Global.System.Data.SqlDbType.Int, 0, "AftaleIdent")
            adapter.InsertCommand.Parameters.Add("@HestIdent", Global.System.Data.SqlDbType.Int, 0, "HestIdent")
            adapter.InsertCommand.Parameters.Add("@PosteringType", Global.System.Data.SqlDbType.NVarChar, 0, "PosteringType")
            adapter.InsertCommand.Parameters.Add("@BilagNummer", Global.System.Data.SqlDbType.Int, 0, "BilagNummer")
            adapter.InsertCommand.Parameters.Add("@TmpBilagNummer", Global.System.Data.SqlDbType.Int, 0, "TmpBilagNummer")
            adapter.InsertCommand.Parameters.Add("@BogførDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "BogførDato")
            adapter.InsertCommand.Parameters.Add("@PeriodeFra", Global.System.Data.SqlDbType.SmallDateTime, 0, "PeriodeFra")
            adapter.InsertCommand.Parameters.Add("@PeriodeTil", Global.System.Data.SqlDbType.SmallDateTime, 0, "PeriodeTil")
            adapter.InsertCommand.Parameters.Add("@KortPosteringText", Global.System.Data.SqlDbType.NVarChar, 0, "KortPosteringText")
            adapter.InsertCommand.Parameters.Add("@LangPosteringText", Global.System.Data.SqlDbType.NVarChar, 0, "LangPosteringText")
            adapter.InsertCommand.Parameters.Add("@Kredit", Global.System.Data.SqlDbType.Money, 0, "Kredit")
            adapter.InsertCommand.Parameters.Add("@Debet", Global.System.Data.SqlDbType.Money, 0, "Debet")
            adapter.InsertCommand.Parameters.Add("@MomsKonto", Global.System.Data.SqlDbType.Int, 0, "MomsKonto")
            adapter.InsertCommand.Parameters.Add("@KreditMoms", Global.System.Data.SqlDbType.Money, 0, "KreditMoms")
            adapter.InsertCommand.Parameters.Add("@DebetMoms", Global.System.Data.SqlDbType.Money, 0, "DebetMoms")
            adapter.InsertCommand.Parameters.Add("@MomsAfregningsDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "MomsAfregningsDato")
            adapter.InsertCommand.Parameters.Add("@Flag", Global.System.Data.SqlDbType.SmallInt, 0, "Flag")
            adapter.InsertCommand.Parameters.Add("@OpkrevMedie", Global.System.Data.SqlDbType.SmallInt, 0, "OpkrevMedie")
            adapter.InsertCommand.Parameters.Add("@swSpecial", Global.System.Data.SqlDbType.NVarChar, 0, "swSpecial")
            Return adapter
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsKasseKladdePosteringEdit.insPosteringerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class PBS_AdvisTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PBSAdvisIdent, AfdelingID, AdvisType, BilagNummer, HestIdent, PeriodeTil, AdvisText, Konto, MedlemIdent, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, Flag FROM PBS_Advis WHERE (AfdelingID = @AfdelingID)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, "AfdelingID")
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [PBS_Advis] ([AfdelingID], [AdvisType], [BilagNummer], [HestIdent], [PeriodeTil], [AdvisText], [Konto], [MedlemIdent], [Kredit], [Debet], [MomsKonto], [KreditMoms], [DebetMoms], [Flag]) VALUES (@AfdelingID, @AdvisType, @BilagNummer, @HestIdent, @PeriodeTil, @AdvisText, @Konto, @MedlemIdent, @Kredit, @Debet, @MomsKonto, @KreditMoms, @DebetMoms, @Flag); SELECT PBSAdvisIdent, AfdelingID, AdvisType, BilagNummer, HestIdent, PeriodeTil, AdvisText, Konto, MedlemIdent, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, Flag FROM PBS_Advis WHERE (PBSAdvisIdent = SCOPE_IDENTITY())", Me.Connection)
            adapter.InsertCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, "AfdelingID")
            adapter.InsertCommand.Parameters.Add("@AdvisType", Global.System.Data.SqlDbType.SmallInt, 0, "AdvisType")
            adapter.InsertCommand.Parameters.Add("@BilagNummer", Global.System.Data.SqlDbType.Int, 0, "BilagNummer")
            adapter.InsertCommand.Parameters.Add("@HestIdent", Global.System.Data.SqlDbType.Int, 0, "HestIdent")
            adapter.InsertCommand.Parameters.Add("@PeriodeTil", Global.System.Data.SqlDbType.SmallDateTime, 0, "PeriodeTil")
            adapter.InsertCommand.Parameters.Add("@AdvisText", Global.System.Data.SqlDbType.NVarChar, 0, "AdvisText")
            adapter.InsertCommand.Parameters.Add("@Konto", Global.System.Data.SqlDbType.Int, 0, "Konto")
            adapter.InsertCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent")
            adapter.InsertCommand.Parameters.Add("@Kredit", Global.System.Data.SqlDbType.Money, 0, "Kredit")
            adapter.InsertCommand.Parameters.Add("@Debet", Global.System.Data.SqlDbType.Money, 0, "Debet")
            adapter.InsertCommand.Parameters.Add("@MomsKonto", Global.System.Data.SqlDbType.Int, 0, "MomsKonto")
            adapter.InsertCommand.Parameters.Add("@KreditMoms", Global.System.Data.SqlDbType.Money, 0, "KreditMoms")
            adapter.InsertCommand.Parameters.Add("@DebetMoms", Global.System.Data.SqlDbType.Money, 0, "DebetMoms")
            adapter.InsertCommand.Parameters.Add("@Flag", Global.System.Data.SqlDbType.Bit, 0, "Flag")
            adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM [PBS_Advis] WHERE ([PBSAdvisIdent] = @Original_PBSAdvisIdent)", Me.Connection)
            adapter.DeleteCommand.Parameters.Add("@Original_PBSAdvisIdent", Global.System.Data.SqlDbType.Int, 0, "PBSAdvisIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdePosteringEdit.PBS_AdvisDataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsKasseKladdePosteringEdit.PBS_AdvisDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
