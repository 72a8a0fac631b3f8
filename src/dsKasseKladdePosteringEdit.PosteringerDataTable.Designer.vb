Option Strict Off
Option Explicit On

Partial Public Class dsKasseKladdePosteringEdit
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PosteringerDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosteringerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Posteringer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosteringIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosteringIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArsRegnskabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArsRegnskab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TmpBilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmpBilagNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BogførDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBogførDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KortPosteringTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKortPosteringText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DebetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MomsKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomsKonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KreditMomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditMoms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DebetMomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebetMoms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodeFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeFra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BetalerMedlemIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerMedlemIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KreditorIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditorIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AftaleIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAftaleIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HestIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHestIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosteringTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosteringType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodeTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeTil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LangPosteringTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLangPosteringText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MomsAfregningsDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomsAfregningsDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpkrevMedieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpkrevMedie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PosteringerRow
            Get
                Return CType(Me.Rows(index),PosteringerRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPosteringerRow(ByVal row As PosteringerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPosteringerRow(ByVal ArsRegnskab As Integer, ByVal Konto As Integer, ByVal BilagNummer As Integer, ByVal TmpBilagNummer As Integer, ByVal BogførDato As Date, ByVal KortPosteringText As String, ByVal Kredit As Decimal, ByVal Debet As Decimal, ByVal MomsKonto As Integer, ByVal KreditMoms As Decimal, ByVal DebetMoms As Decimal, ByVal PeriodeFra As Date, ByVal MedlemIdent As Integer, ByVal BetalerMedlemIdent As Integer, ByVal KreditorIdent As Integer, ByVal AftaleIdent As Integer, ByVal HestIdent As Integer, ByVal PosteringType As String, ByVal PeriodeTil As Date, ByVal LangPosteringText As String, ByVal MomsAfregningsDato As Date, ByVal Flag As Short, ByVal OpkrevMedie As Short) As PosteringerRow
            Dim rowPosteringerRow As PosteringerRow = CType(Me.NewRow,PosteringerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ArsRegnskab, Konto, BilagNummer, TmpBilagNummer, BogførDato, KortPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, PeriodeFra, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, PeriodeTil, LangPosteringText, MomsAfregningsDato, Flag, OpkrevMedie}
            rowPosteringerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPosteringerRow)
            Return rowPosteringerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPosteringIdent(ByVal PosteringIdent As Integer) As PosteringerRow
            Return CType(Me.Rows.Find(New Object() {PosteringIdent}),PosteringerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PosteringerDataTable = CType(MyBase.Clone,PosteringerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosteringerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPosteringIdent = MyBase.Columns("PosteringIdent")
            Me.columnArsRegnskab = MyBase.Columns("ArsRegnskab")
            Me.columnKonto = MyBase.Columns("Konto")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columnTmpBilagNummer = MyBase.Columns("TmpBilagNummer")
            Me.columnBogførDato = MyBase.Columns("BogførDato")
            Me.columnKortPosteringText = MyBase.Columns("KortPosteringText")
            Me.columnKredit = MyBase.Columns("Kredit")
            Me.columnDebet = MyBase.Columns("Debet")
            Me.columnMomsKonto = MyBase.Columns("MomsKonto")
            Me.columnKreditMoms = MyBase.Columns("KreditMoms")
            Me.columnDebetMoms = MyBase.Columns("DebetMoms")
            Me.columnPeriodeFra = MyBase.Columns("PeriodeFra")
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
            Me.columnBetalerMedlemIdent = MyBase.Columns("BetalerMedlemIdent")
            Me.columnKreditorIdent = MyBase.Columns("KreditorIdent")
            Me.columnAftaleIdent = MyBase.Columns("AftaleIdent")
            Me.columnHestIdent = MyBase.Columns("HestIdent")
            Me.columnPosteringType = MyBase.Columns("PosteringType")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnMomsAfregningsDato = MyBase.Columns("MomsAfregningsDato")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnOpkrevMedie = MyBase.Columns("OpkrevMedie")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPosteringIdent = New Global.System.Data.DataColumn("PosteringIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringIdent)
            Me.columnArsRegnskab = New Global.System.Data.DataColumn("ArsRegnskab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArsRegnskab)
            Me.columnKonto = New Global.System.Data.DataColumn("Konto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonto)
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
            Me.columnTmpBilagNummer = New Global.System.Data.DataColumn("TmpBilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmpBilagNummer)
            Me.columnBogførDato = New Global.System.Data.DataColumn("BogførDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBogførDato)
            Me.columnKortPosteringText = New Global.System.Data.DataColumn("KortPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKortPosteringText)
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
            Me.columnPeriodeFra = New Global.System.Data.DataColumn("PeriodeFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeFra)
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
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnMomsAfregningsDato = New Global.System.Data.DataColumn("MomsAfregningsDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomsAfregningsDato)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnOpkrevMedie = New Global.System.Data.DataColumn("OpkrevMedie", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevMedie)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPosteringIdent}, true))
            Me.columnPosteringIdent.AutoIncrement = true
            Me.columnPosteringIdent.AutoIncrementSeed = -1
            Me.columnPosteringIdent.AutoIncrementStep = -1
            Me.columnPosteringIdent.AllowDBNull = false
            Me.columnPosteringIdent.ReadOnly = true
            Me.columnPosteringIdent.Unique = true
            Me.columnArsRegnskab.AllowDBNull = false
            Me.columnKonto.AllowDBNull = false
            Me.columnKortPosteringText.MaxLength = 25
            Me.columnKredit.AllowDBNull = false
            Me.columnDebet.AllowDBNull = false
            Me.columnMedlemIdent.AllowDBNull = false
            Me.columnBetalerMedlemIdent.AllowDBNull = false
            Me.columnKreditorIdent.AllowDBNull = false
            Me.columnAftaleIdent.AllowDBNull = false
            Me.columnPosteringType.AllowDBNull = false
            Me.columnPosteringType.MaxLength = 1
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnFlag.AllowDBNull = false
            Me.columnOpkrevMedie.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPosteringerRow() As PosteringerRow
            Return CType(Me.NewRow,PosteringerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosteringerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosteringerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PosteringerRowChangedEvent) Is Nothing) Then
                RaiseEvent PosteringerRowChanged(Me, New PosteringerRowChangeEvent(CType(e.Row,PosteringerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PosteringerRowChangingEvent) Is Nothing) Then
                RaiseEvent PosteringerRowChanging(Me, New PosteringerRowChangeEvent(CType(e.Row,PosteringerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PosteringerRowDeletedEvent) Is Nothing) Then
                RaiseEvent PosteringerRowDeleted(Me, New PosteringerRowChangeEvent(CType(e.Row,PosteringerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PosteringerRowDeletingEvent) Is Nothing) Then
                RaiseEvent PosteringerRowDeleting(Me, New PosteringerRowChangeEvent(CType(e.Row,PosteringerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePosteringerRow(ByVal row As PosteringerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
