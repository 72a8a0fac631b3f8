Option Strict Off
Option Explicit On

Partial Public Class dsSetup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StamDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of StamDataRow)
        
        Private columnLicensNavn As Global.System.Data.DataColumn
        
        Private columnLicensAdresse1 As Global.System.Data.DataColumn
        
        Private columnLicensAdresse2 As Global.System.Data.DataColumn
        
        Private columnLicensPostNummer As Global.System.Data.DataColumn
        
        Private columnTelefon1Sted As Global.System.Data.DataColumn
        
        Private columnTelefon1 As Global.System.Data.DataColumn
        
        Private columnTelefon2Sted As Global.System.Data.DataColumn
        
        Private columnTelefon2 As Global.System.Data.DataColumn
        
        Private columnLicensFax As Global.System.Data.DataColumn
        
        Private columnLicensMail As Global.System.Data.DataColumn
        
        Private columnLicensWWW As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnSE_Nummer As Global.System.Data.DataColumn
        
        Private columnBy As Global.System.Data.DataColumn
        
        Private columnLicensIdent As Global.System.Data.DataColumn
        
        Private columnLogoBillede As Global.System.Data.DataColumn
        
        Private columnMedlCheck1 As Global.System.Data.DataColumn
        
        Private columnMedlCheck1Tekst As Global.System.Data.DataColumn
        
        Private columnMedlCheck2 As Global.System.Data.DataColumn
        
        Private columnMedlCheck2Tekst As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensPostNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensPostNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telefon1StedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon1Sted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telefon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telefon2StedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon2Sted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telefon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensWWW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE_NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE_Nummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogoBilledeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoBillede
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
        Public ReadOnly Property MedlCheck1TekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlCheck1Tekst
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedlCheck2TekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlCheck2Tekst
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StamDataRow
            Get
                Return CType(Me.Rows(index),StamDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StamDataRowChanging As StamDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StamDataRowChanged As StamDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StamDataRowDeleting As StamDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StamDataRowDeleted As StamDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddStamDataRow(ByVal row As StamDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddStamDataRow(ByVal LicensNavn As String, ByVal LicensAdresse1 As String, ByVal LicensAdresse2 As String, ByVal LicensPostNummer As String, ByVal Telefon1Sted As String, ByVal Telefon1 As String, ByVal Telefon2Sted As String, ByVal Telefon2 As String, ByVal LicensFax As String, ByVal LicensMail As String, ByVal LicensWWW As String, ByVal Logo As String, ByVal SE_Nummer As String, ByVal By As String, ByVal LicensIdent As String, ByVal LogoBillede() As Byte, ByVal MedlCheck1 As Boolean, ByVal MedlCheck1Tekst As String, ByVal MedlCheck2 As Boolean, ByVal MedlCheck2Tekst As String) As StamDataRow
            Dim rowStamDataRow As StamDataRow = CType(Me.NewRow,StamDataRow)
            Dim columnValuesArray() As Object = New Object() {LicensNavn, LicensAdresse1, LicensAdresse2, LicensPostNummer, Telefon1Sted, Telefon1, Telefon2Sted, Telefon2, LicensFax, LicensMail, LicensWWW, Logo, SE_Nummer, By, LicensIdent, LogoBillede, MedlCheck1, MedlCheck1Tekst, MedlCheck2, MedlCheck2Tekst}
            rowStamDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStamDataRow)
            Return rowStamDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLicensIdent(ByVal LicensIdent As String) As StamDataRow
            Return CType(Me.Rows.Find(New Object() {LicensIdent}),StamDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StamDataDataTable = CType(MyBase.Clone,StamDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StamDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicensNavn = MyBase.Columns("LicensNavn")
            Me.columnLicensAdresse1 = MyBase.Columns("LicensAdresse1")
            Me.columnLicensAdresse2 = MyBase.Columns("LicensAdresse2")
            Me.columnLicensPostNummer = MyBase.Columns("LicensPostNummer")
            Me.columnTelefon1Sted = MyBase.Columns("Telefon1Sted")
            Me.columnTelefon1 = MyBase.Columns("Telefon1")
            Me.columnTelefon2Sted = MyBase.Columns("Telefon2Sted")
            Me.columnTelefon2 = MyBase.Columns("Telefon2")
            Me.columnLicensFax = MyBase.Columns("LicensFax")
            Me.columnLicensMail = MyBase.Columns("LicensMail")
            Me.columnLicensWWW = MyBase.Columns("LicensWWW")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnSE_Nummer = MyBase.Columns("SE_Nummer")
            Me.columnBy = MyBase.Columns("By")
            Me.columnLicensIdent = MyBase.Columns("LicensIdent")
            Me.columnLogoBillede = MyBase.Columns("LogoBillede")
            Me.columnMedlCheck1 = MyBase.Columns("MedlCheck1")
            Me.columnMedlCheck1Tekst = MyBase.Columns("MedlCheck1Tekst")
            Me.columnMedlCheck2 = MyBase.Columns("MedlCheck2")
            Me.columnMedlCheck2Tekst = MyBase.Columns("MedlCheck2Tekst")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLicensNavn = New Global.System.Data.DataColumn("LicensNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensNavn)
            Me.columnLicensAdresse1 = New Global.System.Data.DataColumn("LicensAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensAdresse1)
            Me.columnLicensAdresse2 = New Global.System.Data.DataColumn("LicensAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensAdresse2)
            Me.columnLicensPostNummer = New Global.System.Data.DataColumn("LicensPostNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensPostNummer)
            Me.columnTelefon1Sted = New Global.System.Data.DataColumn("Telefon1Sted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1Sted)
            Me.columnTelefon1 = New Global.System.Data.DataColumn("Telefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1)
            Me.columnTelefon2Sted = New Global.System.Data.DataColumn("Telefon2Sted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2Sted)
            Me.columnTelefon2 = New Global.System.Data.DataColumn("Telefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2)
            Me.columnLicensFax = New Global.System.Data.DataColumn("LicensFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensFax)
            Me.columnLicensMail = New Global.System.Data.DataColumn("LicensMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensMail)
            Me.columnLicensWWW = New Global.System.Data.DataColumn("LicensWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensWWW)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnSE_Nummer = New Global.System.Data.DataColumn("SE_Nummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE_Nummer)
            Me.columnBy = New Global.System.Data.DataColumn("By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBy)
            Me.columnLicensIdent = New Global.System.Data.DataColumn("LicensIdent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensIdent)
            Me.columnLogoBillede = New Global.System.Data.DataColumn("LogoBillede", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoBillede)
            Me.columnMedlCheck1 = New Global.System.Data.DataColumn("MedlCheck1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck1)
            Me.columnMedlCheck1Tekst = New Global.System.Data.DataColumn("MedlCheck1Tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck1Tekst)
            Me.columnMedlCheck2 = New Global.System.Data.DataColumn("MedlCheck2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck2)
            Me.columnMedlCheck2Tekst = New Global.System.Data.DataColumn("MedlCheck2Tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck2Tekst)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnLicensIdent}, true))
            Me.columnLicensNavn.MaxLength = 50
            Me.columnLicensAdresse1.MaxLength = 50
            Me.columnLicensAdresse2.MaxLength = 50
            Me.columnLicensPostNummer.MaxLength = 4
            Me.columnTelefon1Sted.MaxLength = 50
            Me.columnTelefon1.MaxLength = 9
            Me.columnTelefon2Sted.MaxLength = 50
            Me.columnTelefon2.MaxLength = 9
            Me.columnLicensFax.MaxLength = 9
            Me.columnLicensMail.MaxLength = 50
            Me.columnLicensWWW.MaxLength = 200
            Me.columnLogo.MaxLength = 256
            Me.columnSE_Nummer.MaxLength = 8
            Me.columnBy.MaxLength = 255
            Me.columnLicensIdent.AllowDBNull = false
            Me.columnLicensIdent.Unique = true
            Me.columnLicensIdent.MaxLength = 16
            Me.columnMedlCheck1Tekst.MaxLength = 32
            Me.columnMedlCheck2Tekst.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewStamDataRow() As StamDataRow
            Return CType(Me.NewRow,StamDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StamDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StamDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StamDataRowChanged(Me, New StamDataRowChangeEvent(CType(e.Row,StamDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StamDataRowChanging(Me, New StamDataRowChangeEvent(CType(e.Row,StamDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StamDataRowDeleted(Me, New StamDataRowChangeEvent(CType(e.Row,StamDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StamDataRowDeleting(Me, New StamDataRowChangeEvent(CType(e.Row,StamDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveStamDataRow(ByVal row As StamDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSetup = New dsSetup()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StamDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AfdelingListeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AfdelingListeRow)
        
        Private columnAfdelingID As Global.System.Data.DataColumn
        
        Private columnAfdelingNavn As Global.System.Data.DataColumn
        
        Private columnvisBetalerIdentTekst As Global.System.Data.DataColumn
        
        Private columnvisBankInfo As Global.System.Data.DataColumn
        
        Private columnvisBankInfoTekst As Global.System.Data.DataColumn
        
        Private columnBankNavn As Global.System.Data.DataColumn
        
        Private columnRegNr As Global.System.Data.DataColumn
        
        Private columnKontoNr As Global.System.Data.DataColumn
        
        Private columnKreditorNummer As Global.System.Data.DataColumn
        
        Private columnKortNummer As Global.System.Data.DataColumn
        
        Private columnPBS_Nummer As Global.System.Data.DataColumn
        
        Private columnPBS_DelSystem As Global.System.Data.DataColumn
        
        Private columnPBS_DebitorGruppe As Global.System.Data.DataColumn
        
        Private columneMail_smtpServer As Global.System.Data.DataColumn
        
        Private columneMail_smtpPort As Global.System.Data.DataColumn
        
        Private columneMailOpkrTxt As Global.System.Data.DataColumn
        
        Private columneMailBccAdresse As Global.System.Data.DataColumn
        
        Private columneMailCCAdresse As Global.System.Data.DataColumn
        
        Private columneMailCCNavn As Global.System.Data.DataColumn
        
        Private columneMail_ReplyTo As Global.System.Data.DataColumn
        
        Private columneMail_ReplyToName As Global.System.Data.DataColumn
        
        Private columneMail_From As Global.System.Data.DataColumn
        
        Private columneMail_FromName As Global.System.Data.DataColumn
        
        Private columnFakturaFastTekst As Global.System.Data.DataColumn
        
        Private columnKontoudtogMailFolgeText As Global.System.Data.DataColumn
        
        Private columnRykkerTekst2 As Global.System.Data.DataColumn
        
        Private columnRykkerText1 As Global.System.Data.DataColumn
        
        Private columnKontoUdtogKunAfdeling As Global.System.Data.DataColumn
        
        Private columnKontoUdtogManederBagud As Global.System.Data.DataColumn
        
        Private columnKontoUdtogFastTekst As Global.System.Data.DataColumn
        
        Private columnKontoUdtogTilgodeText As Global.System.Data.DataColumn
        
        Private columnKontoUdtogSkyldigText As Global.System.Data.DataColumn
        
        Private columnFakturaNummer As Global.System.Data.DataColumn
        
        Private columnMomsProcent As Global.System.Data.DataColumn
        
        Private columnPortoText As Global.System.Data.DataColumn
        
        Private columnPortoKonto As Global.System.Data.DataColumn
        
        Private columnPortoBeloeb As Global.System.Data.DataColumn
        
        Private columnAutoPortoBeloeb As Global.System.Data.DataColumn
        
        Private columnRykkerGebyrText As Global.System.Data.DataColumn
        
        Private columnRykkerGebyrKonto As Global.System.Data.DataColumn
        
        Private columnRykkerGebyrBeløb As Global.System.Data.DataColumn
        
        Private columnAktivtRegnskabID As Global.System.Data.DataColumn
        
        Private columnvisBetalerIdent As Global.System.Data.DataColumn
        
        Private columnBetalerIdent As Global.System.Data.DataColumn
        
        Private columnVisCpr As Global.System.Data.DataColumn
        
        Private columnPapirFaktura As Global.System.Data.DataColumn
        
        Private columnBrevHoved1 As Global.System.Data.DataColumn
        
        Private columnBrevHoved2 As Global.System.Data.DataColumn
        
        Private columnBrevHoved3 As Global.System.Data.DataColumn
        
        Private columnBrevHoved4 As Global.System.Data.DataColumn
        
        Private columnTlfSted1 As Global.System.Data.DataColumn
        
        Private columnTlf1 As Global.System.Data.DataColumn
        
        Private columnTlfSted2 As Global.System.Data.DataColumn
        
        Private columnTlf2 As Global.System.Data.DataColumn
        
        Private columnGebyr1 As Global.System.Data.DataColumn
        
        Private columnGebyr2 As Global.System.Data.DataColumn
        
        Private columnGebyr3 As Global.System.Data.DataColumn
        
        Private columnGebyr4 As Global.System.Data.DataColumn
        
        Private columnRykkerMailFolgeText As Global.System.Data.DataColumn
        
    End Class
    
End Class
