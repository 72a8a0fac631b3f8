Option Strict Off
Option Explicit On

Partial Public Class dsMedlem
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MedlemmerDataTable
        Inherits Global.System.Data.TypedTableBase(Of MedlemmerRow)
        
        Private columnMedlemIdent As Global.System.Data.DataColumn
        
        Private columnMedlemNummer As Global.System.Data.DataColumn
        
        Private columnMedlemFodselsDato As Global.System.Data.DataColumn
        
        Private columnMedlemCPR As Global.System.Data.DataColumn
        
        Private columnMedlemKoen As Global.System.Data.DataColumn
        
        Private columnMedlemIndmeldDato As Global.System.Data.DataColumn
        
        Private columnMedlemUdmeldDato As Global.System.Data.DataColumn
        
        Private columnMedlemNavn As Global.System.Data.DataColumn
        
        Private columnMedlemAdresse As Global.System.Data.DataColumn
        
        Private columnMedlemStednavn As Global.System.Data.DataColumn
        
        Private columnMedlemPostnr As Global.System.Data.DataColumn
        
        Private columnMedlemTelefon As Global.System.Data.DataColumn
        
        Private columnMedlemMobil As Global.System.Data.DataColumn
        
        Private columnMedlemFunktionInstruktør As Global.System.Data.DataColumn
        
        Private columnMedlemFunktionHjælper As Global.System.Data.DataColumn
        
        Private columnHandicap As Global.System.Data.DataColumn
        
        Private columnBemærkning As Global.System.Data.DataColumn
        
        Private columnFakturaMedlemIdent As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnOpkrevningsMetode As Global.System.Data.DataColumn
        
        Private columnMedlemKommune As Global.System.Data.DataColumn
        
        Private columnEmail2 As Global.System.Data.DataColumn
        
        Private columnMedlCheck1 As Global.System.Data.DataColumn
        
        Private columnMedlCheck2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Medlemmer"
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
        Public ReadOnly Property MedlemIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemFodselsDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemFodselsDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemCPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemCPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemKoenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemKoen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemIndmeldDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemIndmeldDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemUdmeldDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemUdmeldDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemStednavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemStednavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemPostnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemPostnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemTelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemMobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemMobil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemFunktionInstruktørColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemFunktionInstruktør
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemFunktionHjælperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemFunktionHjælper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HandicapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandicap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FakturaMedlemIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaMedlemIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpkrevningsMetodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpkrevningsMetode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlemKommuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemKommune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Email2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlCheck1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlCheck1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlCheck2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlCheck2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MedlemmerRow
            Get
                Return CType(Me.Rows(index),MedlemmerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MedlemmerRowChanging As MedlemmerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MedlemmerRowChanged As MedlemmerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MedlemmerRowDeleting As MedlemmerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MedlemmerRowDeleted As MedlemmerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMedlemmerRow(ByVal row As MedlemmerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMedlemmerRow( _
                    ByVal MedlemNummer As Integer,  _
                    ByVal MedlemFodselsDato As Date,  _
                    ByVal MedlemCPR As String,  _
                    ByVal MedlemKoen As String,  _
                    ByVal MedlemIndmeldDato As Date,  _
                    ByVal MedlemUdmeldDato As Date,  _
                    ByVal MedlemNavn As String,  _
                    ByVal MedlemAdresse As String,  _
                    ByVal MedlemStednavn As String,  _
                    ByVal MedlemPostnr As String,  _
                    ByVal MedlemTelefon As String,  _
                    ByVal MedlemMobil As String,  _
                    ByVal MedlemFunktionInstruktør As Boolean,  _
                    ByVal MedlemFunktionHjælper As Boolean,  _
                    ByVal Handicap As Boolean,  _
                    ByVal Bemærkning As String,  _
                    ByVal FakturaMedlemIdent As Integer,  _
                    ByVal Status As Integer,  _
                    ByVal Email As String,  _
                    ByVal OpkrevningsMetode As Short,  _
                    ByVal MedlemKommune As String,  _
                    ByVal Email2 As String,  _
                    ByVal MedlCheck1 As Boolean,  _
                    ByVal MedlCheck2 As Boolean) As MedlemmerRow
            Dim rowMedlemmerRow As MedlemmerRow = CType(Me.NewRow,MedlemmerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MedlemNummer, MedlemFodselsDato, MedlemCPR, MedlemKoen, MedlemIndmeldDato, MedlemUdmeldDato, MedlemNavn, MedlemAdresse, MedlemStednavn, MedlemPostnr, MedlemTelefon, MedlemMobil, MedlemFunktionInstruktør, MedlemFunktionHjælper, Handicap, Bemærkning, FakturaMedlemIdent, Status, Email, OpkrevningsMetode, MedlemKommune, Email2, MedlCheck1, MedlCheck2}
            rowMedlemmerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMedlemmerRow)
            Return rowMedlemmerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMedlemIdent(ByVal MedlemIdent As Integer) As MedlemmerRow
            Return CType(Me.Rows.Find(New Object() {MedlemIdent}),MedlemmerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MedlemmerDataTable = CType(MyBase.Clone,MedlemmerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MedlemmerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
            Me.columnMedlemNummer = MyBase.Columns("MedlemNummer")
            Me.columnMedlemFodselsDato = MyBase.Columns("MedlemFodselsDato")
            Me.columnMedlemCPR = MyBase.Columns("MedlemCPR")
            Me.columnMedlemKoen = MyBase.Columns("MedlemKoen")
            Me.columnMedlemIndmeldDato = MyBase.Columns("MedlemIndmeldDato")
            Me.columnMedlemUdmeldDato = MyBase.Columns("MedlemUdmeldDato")
            Me.columnMedlemNavn = MyBase.Columns("MedlemNavn")
            Me.columnMedlemAdresse = MyBase.Columns("MedlemAdresse")
            Me.columnMedlemStednavn = MyBase.Columns("MedlemStednavn")
            Me.columnMedlemPostnr = MyBase.Columns("MedlemPostnr")
            Me.columnMedlemTelefon = MyBase.Columns("MedlemTelefon")
            Me.columnMedlemMobil = MyBase.Columns("MedlemMobil")
            Me.columnMedlemFunktionInstruktør = MyBase.Columns("MedlemFunktionInstruktør")
            Me.columnMedlemFunktionHjælper = MyBase.Columns("MedlemFunktionHjælper")
            Me.columnHandicap = MyBase.Columns("Handicap")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnFakturaMedlemIdent = MyBase.Columns("FakturaMedlemIdent")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnOpkrevningsMetode = MyBase.Columns("OpkrevningsMetode")
            Me.columnMedlemKommune = MyBase.Columns("MedlemKommune")
            Me.columnEmail2 = MyBase.Columns("Email2")
            Me.columnMedlCheck1 = MyBase.Columns("MedlCheck1")
            Me.columnMedlCheck2 = MyBase.Columns("MedlCheck2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMedlemIdent = New Global.System.Data.DataColumn("MedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIdent)
            Me.columnMedlemNummer = New Global.System.Data.DataColumn("MedlemNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNummer)
            Me.columnMedlemFodselsDato = New Global.System.Data.DataColumn("MedlemFodselsDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemFodselsDato)
            Me.columnMedlemCPR = New Global.System.Data.DataColumn("MedlemCPR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemCPR)
            Me.columnMedlemKoen = New Global.System.Data.DataColumn("MedlemKoen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemKoen)
            Me.columnMedlemIndmeldDato = New Global.System.Data.DataColumn("MedlemIndmeldDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIndmeldDato)
            Me.columnMedlemUdmeldDato = New Global.System.Data.DataColumn("MedlemUdmeldDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemUdmeldDato)
            Me.columnMedlemNavn = New Global.System.Data.DataColumn("MedlemNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNavn)
            Me.columnMedlemAdresse = New Global.System.Data.DataColumn("MedlemAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemAdresse)
            Me.columnMedlemStednavn = New Global.System.Data.DataColumn("MedlemStednavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemStednavn)
            Me.columnMedlemPostnr = New Global.System.Data.DataColumn("MedlemPostnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemPostnr)
            Me.columnMedlemTelefon = New Global.System.Data.DataColumn("MedlemTelefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemTelefon)
            Me.columnMedlemMobil = New Global.System.Data.DataColumn("MedlemMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemMobil)
            Me.columnMedlemFunktionInstruktør = New Global.System.Data.DataColumn("MedlemFunktionInstruktør", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemFunktionInstruktør)
            Me.columnMedlemFunktionHjælper = New Global.System.Data.DataColumn("MedlemFunktionHjælper", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemFunktionHjælper)
            Me.columnHandicap = New Global.System.Data.DataColumn("Handicap", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandicap)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnFakturaMedlemIdent = New Global.System.Data.DataColumn("FakturaMedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaMedlemIdent)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnOpkrevningsMetode = New Global.System.Data.DataColumn("OpkrevningsMetode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevningsMetode)
            Me.columnMedlemKommune = New Global.System.Data.DataColumn("MedlemKommune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemKommune)
            Me.columnEmail2 = New Global.System.Data.DataColumn("Email2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail2)
            Me.columnMedlCheck1 = New Global.System.Data.DataColumn("MedlCheck1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck1)
            Me.columnMedlCheck2 = New Global.System.Data.DataColumn("MedlCheck2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMedlemIdent}, true))
            Me.columnMedlemIdent.AutoIncrement = true
            Me.columnMedlemIdent.AutoIncrementSeed = -1
            Me.columnMedlemIdent.AutoIncrementStep = -1
            Me.columnMedlemIdent.AllowDBNull = false
            Me.columnMedlemIdent.ReadOnly = true
            Me.columnMedlemIdent.Unique = true
            Me.columnMedlemCPR.MaxLength = 4
            Me.columnMedlemKoen.MaxLength = 1
            Me.columnMedlemNavn.MaxLength = 40
            Me.columnMedlemAdresse.MaxLength = 40
            Me.columnMedlemStednavn.MaxLength = 40
            Me.columnMedlemPostnr.MaxLength = 4
            Me.columnMedlemTelefon.MaxLength = 9
            Me.columnMedlemMobil.MaxLength = 9
            Me.columnBemærkning.MaxLength = 1073741823
            Me.columnFakturaMedlemIdent.DefaultValue = CType(0,Integer)
            Me.columnEmail.MaxLength = 100
            Me.columnOpkrevningsMetode.AllowDBNull = false
            Me.columnOpkrevningsMetode.DefaultValue = CType(0,Short)
            Me.columnMedlemKommune.MaxLength = 3
            Me.columnEmail2.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMedlemmerRow() As MedlemmerRow
            Return CType(Me.NewRow,MedlemmerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MedlemmerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MedlemmerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MedlemmerRowChanged(Me, New MedlemmerRowChangeEvent(CType(e.Row,MedlemmerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MedlemmerRowChanging(Me, New MedlemmerRowChangeEvent(CType(e.Row,MedlemmerRow), e.Action))
        End Sub
        
    End Class
    
End Class
