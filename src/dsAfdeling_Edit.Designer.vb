'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsAfdeling_Edit"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsAfdeling_Edit
    Inherits Global.System.Data.DataSet
    
    Private tableAfdeling As AfdelingDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Afdeling")) Is Nothing) Then
                MyBase.Tables.Add(New AfdelingDataTable(ds.Tables("Afdeling")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Afdeling() As AfdelingDataTable
        Get
            Return Me.tableAfdeling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAfdeling_Edit = CType(MyBase.Clone,dsAfdeling_Edit)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Afdeling")) Is Nothing) Then
                MyBase.Tables.Add(New AfdelingDataTable(ds.Tables("Afdeling")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAfdeling = CType(MyBase.Tables("Afdeling"),AfdelingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAfdeling) Is Nothing) Then
                Me.tableAfdeling.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAfdeling_Edit"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAfdeling_Edit.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAfdeling = New AfdelingDataTable()
        MyBase.Tables.Add(Me.tableAfdeling)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAfdeling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsAfdeling_Edit = New dsAfdeling_Edit()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AfdelingRowChangeEventHandler(ByVal sender As Object, ByVal e As AfdelingRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AfdelingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AfdelingRow)
        
        Private columnAfdelingID As Global.System.Data.DataColumn
        
        Private columnAfdelingNavn As Global.System.Data.DataColumn
        
        Private columnAktivtRegnskabID As Global.System.Data.DataColumn
        
        Private columnvisBetalerIdent As Global.System.Data.DataColumn
        
        Private columnvisBetalerIdentTekst As Global.System.Data.DataColumn
        
        Private columnvisBankInfo As Global.System.Data.DataColumn
        
        Private columnvisBankInfoTekst As Global.System.Data.DataColumn
        
        Private columnBankNavn As Global.System.Data.DataColumn
        
        Private columnRegNr As Global.System.Data.DataColumn
        
        Private columnKontoNr As Global.System.Data.DataColumn
        
        Private columnKreditorNummer As Global.System.Data.DataColumn
        
        Private columnKortNummer As Global.System.Data.DataColumn
        
        Private columnBetIdMedlemNr As Global.System.Data.DataColumn
        
        Private columnPBS_Nummer As Global.System.Data.DataColumn
        
        Private columnPBS_DelSystem As Global.System.Data.DataColumn
        
        Private columnPBS_DebitorGruppe As Global.System.Data.DataColumn
        
        Private columneMail_smtpServer As Global.System.Data.DataColumn
        
        Private columneMail_smtpPort As Global.System.Data.DataColumn
        
        Private columneMailCCAdresse As Global.System.Data.DataColumn
        
        Private columneMail_ReplyTo As Global.System.Data.DataColumn
        
        Private columneMail_ReplyToName As Global.System.Data.DataColumn
        
        Private columneMail_From As Global.System.Data.DataColumn
        
        Private columneMail_FromName As Global.System.Data.DataColumn
        
        Private columnAnvendtPapirFaktura As Global.System.Data.DataColumn
        
        Private columnFakturaFastTekst As Global.System.Data.DataColumn
        
        Private columnRykkerGebyrBeløb As Global.System.Data.DataColumn
        
        Private columnRykkerGebyrKonto As Global.System.Data.DataColumn
        
        Private columnRykkerGebyrText As Global.System.Data.DataColumn
        
        Private columnAutoPortoBeloeb As Global.System.Data.DataColumn
        
        Private columnPortoBeloeb As Global.System.Data.DataColumn
        
        Private columnPortoKonto As Global.System.Data.DataColumn
        
        Private columnPortoText As Global.System.Data.DataColumn
        
        Private columnMomsProcent As Global.System.Data.DataColumn
        
        Private columnFakturaNummer As Global.System.Data.DataColumn
        
        Private columnKontoUdtogSkyldigText As Global.System.Data.DataColumn
        
        Private columnKontoUdtogTilgodeText As Global.System.Data.DataColumn
        
        Private columnKontoUdtogFastTekst As Global.System.Data.DataColumn
        
        Private columnKontoUdtogManederBagud As Global.System.Data.DataColumn
        
        Private columnKontoUdtogKunAfdeling As Global.System.Data.DataColumn
        
        Private columnRykkerText1 As Global.System.Data.DataColumn
        
        Private columnRykkerTekst2 As Global.System.Data.DataColumn
        
        Private columneMailBccAdresse As Global.System.Data.DataColumn
        
        Private columneMailOpkrTxt As Global.System.Data.DataColumn
        
        Private columnVisCpr As Global.System.Data.DataColumn
        
        Private columnKontoudtogMailFolgeText As Global.System.Data.DataColumn
        
        Private columneMailCCNavn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Afdeling"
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
        Public ReadOnly Property AfdelingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfdelingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AfdelingNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfdelingNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AktivtRegnskabIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktivtRegnskabID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property visBetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property visBetalerIdentTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdentTekst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property visBankInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBankInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property visBankInfoTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBankInfoTekst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KreditorNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditorNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KortNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKortNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BetIdMedlemNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetIdMedlemNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PBS_NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_Nummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PBS_DelSystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_DelSystem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PBS_DebitorGruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_DebitorGruppe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMail_smtpServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_smtpServer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMail_smtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_smtpPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailCCAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailCCAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMail_ReplyToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_ReplyTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMail_ReplyToNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_ReplyToName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMail_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMail_FromNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_FromName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnvendtPapirFakturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnvendtPapirFaktura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FakturaFastTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaFastTekst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RykkerGebyrBeløbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerGebyrBeløb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RykkerGebyrKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerGebyrKonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RykkerGebyrTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerGebyrText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoPortoBeloebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoPortoBeloeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PortoBeloebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortoBeloeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PortoKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortoKonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PortoTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortoText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MomsProcentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomsProcent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FakturaNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoUdtogSkyldigTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogSkyldigText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoUdtogTilgodeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogTilgodeText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoUdtogFastTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogFastTekst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoUdtogManederBagudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogManederBagud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoUdtogKunAfdelingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogKunAfdeling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RykkerText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerText1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RykkerTekst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerTekst2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailBccAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailBccAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailOpkrTxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailOpkrTxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VisCprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisCpr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoudtogMailFolgeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoudtogMailFolgeText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailCCNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailCCNavn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AfdelingRow
            Get
                Return CType(Me.Rows(index),AfdelingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AfdelingRowChanging As AfdelingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AfdelingRowChanged As AfdelingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AfdelingRowDeleting As AfdelingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AfdelingRowDeleted As AfdelingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAfdelingRow(ByVal row As AfdelingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAfdelingRow(ByVal AfdelingNavn As String, ByVal AktivtRegnskabID As Integer, ByVal visBetalerIdent As Boolean, ByVal visBetalerIdentTekst As String, ByVal visBankInfo As Boolean, ByVal visBankInfoTekst As String, ByVal BankNavn As String, ByVal RegNr As String, ByVal KontoNr As String, ByVal KreditorNummer As String, ByVal KortNummer As String, ByVal BetIdMedlemNr As Boolean, ByVal PBS_Nummer As String, ByVal PBS_DelSystem As String, ByVal PBS_DebitorGruppe As String, ByVal eMail_smtpServer As String, ByVal eMail_smtpPort As String, ByVal eMailCCAdresse As String, ByVal eMail_ReplyTo As String, ByVal eMail_ReplyToName As String, ByVal eMail_From As String, ByVal eMail_FromName As String, ByVal AnvendtPapirFaktura As Integer, ByVal FakturaFastTekst As String, ByVal RykkerGebyrBeløb As Decimal, ByVal RykkerGebyrKonto As Integer, ByVal RykkerGebyrText As String, ByVal AutoPortoBeloeb As Boolean, ByVal PortoBeloeb As Decimal, ByVal PortoKonto As Integer, ByVal PortoText As String, ByVal MomsProcent As Decimal, ByVal FakturaNummer As Integer, ByVal KontoUdtogSkyldigText As String, ByVal KontoUdtogTilgodeText As String, ByVal KontoUdtogFastTekst As String, ByVal KontoUdtogManederBagud As Short, ByVal KontoUdtogKunAfdeling As Boolean, ByVal RykkerText1 As String, ByVal RykkerTekst2 As String, ByVal eMailBccAdresse As String, ByVal eMailOpkrTxt As String, ByVal VisCpr As Boolean, ByVal KontoudtogMailFolgeText As String, ByVal eMailCCNavn As String) As AfdelingRow
            Dim rowAfdelingRow As AfdelingRow = CType(Me.NewRow,AfdelingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AfdelingNavn, AktivtRegnskabID, visBetalerIdent, visBetalerIdentTekst, visBankInfo, visBankInfoTekst, BankNavn, RegNr, KontoNr, KreditorNummer, KortNummer, BetIdMedlemNr, PBS_Nummer, PBS_DelSystem, PBS_DebitorGruppe, eMail_smtpServer, eMail_smtpPort, eMailCCAdresse, eMail_ReplyTo, eMail_ReplyToName, eMail_From, eMail_FromName, AnvendtPapirFaktura, FakturaFastTekst, RykkerGebyrBeløb, RykkerGebyrKonto, RykkerGebyrText, AutoPortoBeloeb, PortoBeloeb, PortoKonto, PortoText, MomsProcent, FakturaNummer, KontoUdtogSkyldigText, KontoUdtogTilgodeText, KontoUdtogFastTekst, KontoUdtogManederBagud, KontoUdtogKunAfdeling, RykkerText1, RykkerTekst2, eMailBccAdresse, eMailOpkrTxt, VisCpr, KontoudtogMailFolgeText, eMailCCNavn}
            rowAfdelingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAfdelingRow)
            Return rowAfdelingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAfdelingID(ByVal AfdelingID As Integer) As AfdelingRow
            Return CType(Me.Rows.Find(New Object() {AfdelingID}),AfdelingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AfdelingDataTable = CType(MyBase.Clone,AfdelingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AfdelingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAfdelingID = MyBase.Columns("AfdelingID")
            Me.columnAfdelingNavn = MyBase.Columns("AfdelingNavn")
            Me.columnAktivtRegnskabID = MyBase.Columns("AktivtRegnskabID")
            Me.columnvisBetalerIdent = MyBase.Columns("visBetalerIdent")
            Me.columnvisBetalerIdentTekst = MyBase.Columns("visBetalerIdentTekst")
            Me.columnvisBankInfo = MyBase.Columns("visBankInfo")
            Me.columnvisBankInfoTekst = MyBase.Columns("visBankInfoTekst")
            Me.columnBankNavn = MyBase.Columns("BankNavn")
            Me.columnRegNr = MyBase.Columns("RegNr")
            Me.columnKontoNr = MyBase.Columns("KontoNr")
            Me.columnKreditorNummer = MyBase.Columns("KreditorNummer")
            Me.columnKortNummer = MyBase.Columns("KortNummer")
            Me.columnBetIdMedlemNr = MyBase.Columns("BetIdMedlemNr")
            Me.columnPBS_Nummer = MyBase.Columns("PBS_Nummer")
            Me.columnPBS_DelSystem = MyBase.Columns("PBS_DelSystem")
            Me.columnPBS_DebitorGruppe = MyBase.Columns("PBS_DebitorGruppe")
            Me.columneMail_smtpServer = MyBase.Columns("eMail_smtpServer")
            Me.columneMail_smtpPort = MyBase.Columns("eMail_smtpPort")
            Me.columneMailCCAdresse = MyBase.Columns("eMailCCAdresse")
            Me.columneMail_ReplyTo = MyBase.Columns("eMail_ReplyTo")
            Me.columneMail_ReplyToName = MyBase.Columns("eMail_ReplyToName")
            Me.columneMail_From = MyBase.Columns("eMail_From")
            Me.columneMail_FromName = MyBase.Columns("eMail_FromName")
            Me.columnAnvendtPapirFaktura = MyBase.Columns("AnvendtPapirFaktura")
            Me.columnFakturaFastTekst = MyBase.Columns("FakturaFastTekst")
            Me.columnRykkerGebyrBeløb = MyBase.Columns("RykkerGebyrBeløb")
            Me.columnRykkerGebyrKonto = MyBase.Columns("RykkerGebyrKonto")
            Me.columnRykkerGebyrText = MyBase.Columns("RykkerGebyrText")
            Me.columnAutoPortoBeloeb = MyBase.Columns("AutoPortoBeloeb")
            Me.columnPortoBeloeb = MyBase.Columns("PortoBeloeb")
            Me.columnPortoKonto = MyBase.Columns("PortoKonto")
            Me.columnPortoText = MyBase.Columns("PortoText")
            Me.columnMomsProcent = MyBase.Columns("MomsProcent")
            Me.columnFakturaNummer = MyBase.Columns("FakturaNummer")
            Me.columnKontoUdtogSkyldigText = MyBase.Columns("KontoUdtogSkyldigText")
            Me.columnKontoUdtogTilgodeText = MyBase.Columns("KontoUdtogTilgodeText")
            Me.columnKontoUdtogFastTekst = MyBase.Columns("KontoUdtogFastTekst")
            Me.columnKontoUdtogManederBagud = MyBase.Columns("KontoUdtogManederBagud")
            Me.columnKontoUdtogKunAfdeling = MyBase.Columns("KontoUdtogKunAfdeling")
            Me.columnRykkerText1 = MyBase.Columns("RykkerText1")
            Me.columnRykkerTekst2 = MyBase.Columns("RykkerTekst2")
            Me.columneMailBccAdresse = MyBase.Columns("eMailBccAdresse")
            Me.columneMailOpkrTxt = MyBase.Columns("eMailOpkrTxt")
            Me.columnVisCpr = MyBase.Columns("VisCpr")
            Me.columnKontoudtogMailFolgeText = MyBase.Columns("KontoudtogMailFolgeText")
            Me.columneMailCCNavn = MyBase.Columns("eMailCCNavn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAfdelingID = New Global.System.Data.DataColumn("AfdelingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfdelingID)
            Me.columnAfdelingNavn = New Global.System.Data.DataColumn("AfdelingNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfdelingNavn)
            Me.columnAktivtRegnskabID = New Global.System.Data.DataColumn("AktivtRegnskabID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktivtRegnskabID)
            Me.columnvisBetalerIdent = New Global.System.Data.DataColumn("visBetalerIdent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBetalerIdent)
            Me.columnvisBetalerIdentTekst = New Global.System.Data.DataColumn("visBetalerIdentTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBetalerIdentTekst)
            Me.columnvisBankInfo = New Global.System.Data.DataColumn("visBankInfo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBankInfo)
            Me.columnvisBankInfoTekst = New Global.System.Data.DataColumn("visBankInfoTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBankInfoTekst)
            Me.columnBankNavn = New Global.System.Data.DataColumn("BankNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankNavn)
            Me.columnRegNr = New Global.System.Data.DataColumn("RegNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegNr)
            Me.columnKontoNr = New Global.System.Data.DataColumn("KontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNr)
            Me.columnKreditorNummer = New Global.System.Data.DataColumn("KreditorNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKreditorNummer)
            Me.columnKortNummer = New Global.System.Data.DataColumn("KortNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKortNummer)
            Me.columnBetIdMedlemNr = New Global.System.Data.DataColumn("BetIdMedlemNr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetIdMedlemNr)
            Me.columnPBS_Nummer = New Global.System.Data.DataColumn("PBS_Nummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBS_Nummer)
            Me.columnPBS_DelSystem = New Global.System.Data.DataColumn("PBS_DelSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBS_DelSystem)
            Me.columnPBS_DebitorGruppe = New Global.System.Data.DataColumn("PBS_DebitorGruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBS_DebitorGruppe)
            Me.columneMail_smtpServer = New Global.System.Data.DataColumn("eMail_smtpServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_smtpServer)
            Me.columneMail_smtpPort = New Global.System.Data.DataColumn("eMail_smtpPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_smtpPort)
            Me.columneMailCCAdresse = New Global.System.Data.DataColumn("eMailCCAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailCCAdresse)
            Me.columneMail_ReplyTo = New Global.System.Data.DataColumn("eMail_ReplyTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_ReplyTo)
            Me.columneMail_ReplyToName = New Global.System.Data.DataColumn("eMail_ReplyToName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_ReplyToName)
            Me.columneMail_From = New Global.System.Data.DataColumn("eMail_From", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_From)
            Me.columneMail_FromName = New Global.System.Data.DataColumn("eMail_FromName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_FromName)
            Me.columnAnvendtPapirFaktura = New Global.System.Data.DataColumn("AnvendtPapirFaktura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnvendtPapirFaktura)
            Me.columnFakturaFastTekst = New Global.System.Data.DataColumn("FakturaFastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaFastTekst)
            Me.columnRykkerGebyrBeløb = New Global.System.Data.DataColumn("RykkerGebyrBeløb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerGebyrBeløb)
            Me.columnRykkerGebyrKonto = New Global.System.Data.DataColumn("RykkerGebyrKonto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerGebyrKonto)
            Me.columnRykkerGebyrText = New Global.System.Data.DataColumn("RykkerGebyrText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerGebyrText)
            Me.columnAutoPortoBeloeb = New Global.System.Data.DataColumn("AutoPortoBeloeb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoPortoBeloeb)
            Me.columnPortoBeloeb = New Global.System.Data.DataColumn("PortoBeloeb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoBeloeb)
            Me.columnPortoKonto = New Global.System.Data.DataColumn("PortoKonto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoKonto)
            Me.columnPortoText = New Global.System.Data.DataColumn("PortoText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoText)
            Me.columnMomsProcent = New Global.System.Data.DataColumn("MomsProcent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomsProcent)
            Me.columnFakturaNummer = New Global.System.Data.DataColumn("FakturaNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaNummer)
            Me.columnKontoUdtogSkyldigText = New Global.System.Data.DataColumn("KontoUdtogSkyldigText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogSkyldigText)
            Me.columnKontoUdtogTilgodeText = New Global.System.Data.DataColumn("KontoUdtogTilgodeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogTilgodeText)
            Me.columnKontoUdtogFastTekst = New Global.System.Data.DataColumn("KontoUdtogFastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogFastTekst)
            Me.columnKontoUdtogManederBagud = New Global.System.Data.DataColumn("KontoUdtogManederBagud", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogManederBagud)
            Me.columnKontoUdtogKunAfdeling = New Global.System.Data.DataColumn("KontoUdtogKunAfdeling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogKunAfdeling)
            Me.columnRykkerText1 = New Global.System.Data.DataColumn("RykkerText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerText1)
            Me.columnRykkerTekst2 = New Global.System.Data.DataColumn("RykkerTekst2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerTekst2)
            Me.columneMailBccAdresse = New Global.System.Data.DataColumn("eMailBccAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailBccAdresse)
            Me.columneMailOpkrTxt = New Global.System.Data.DataColumn("eMailOpkrTxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailOpkrTxt)
            Me.columnVisCpr = New Global.System.Data.DataColumn("VisCpr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisCpr)
            Me.columnKontoudtogMailFolgeText = New Global.System.Data.DataColumn("KontoudtogMailFolgeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoudtogMailFolgeText)
            Me.columneMailCCNavn = New Global.System.Data.DataColumn("eMailCCNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailCCNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAfdelingID}, true))
            Me.columnAfdelingID.AutoIncrement = true
            Me.columnAfdelingID.AutoIncrementSeed = -1
            Me.columnAfdelingID.AutoIncrementStep = -1
            Me.columnAfdelingID.AllowDBNull = false
            Me.columnAfdelingID.ReadOnly = true
            Me.columnAfdelingID.Unique = true
            Me.columnAfdelingNavn.MaxLength = 50
            Me.columnAktivtRegnskabID.AllowDBNull = false
            Me.columnAktivtRegnskabID.DefaultValue = CType(0,Integer)
            Me.columnvisBetalerIdent.AllowDBNull = false
            Me.columnvisBetalerIdent.DefaultValue = CType(false,Boolean)
            Me.columnvisBetalerIdentTekst.MaxLength = 256
            Me.columnvisBankInfo.AllowDBNull = false
            Me.columnvisBankInfo.DefaultValue = CType(false,Boolean)
            Me.columnvisBankInfoTekst.MaxLength = 256
            Me.columnBankNavn.MaxLength = 50
            Me.columnRegNr.MaxLength = 4
            Me.columnKontoNr.MaxLength = 10
            Me.columnKreditorNummer.MaxLength = 8
            Me.columnKortNummer.MaxLength = 2
            Me.columnBetIdMedlemNr.AllowDBNull = false
            Me.columnBetIdMedlemNr.DefaultValue = CType(true,Boolean)
            Me.columnPBS_Nummer.MaxLength = 8
            Me.columnPBS_DelSystem.MaxLength = 3
            Me.columnPBS_DebitorGruppe.MaxLength = 5
            Me.columneMail_smtpServer.MaxLength = 50
            Me.columneMail_smtpPort.MaxLength = 4
            Me.columneMailCCAdresse.MaxLength = 50
            Me.columneMail_ReplyTo.MaxLength = 50
            Me.columneMail_ReplyToName.MaxLength = 50
            Me.columneMail_From.MaxLength = 50
            Me.columneMail_FromName.MaxLength = 50
            Me.columnAnvendtPapirFaktura.AllowDBNull = false
            Me.columnAnvendtPapirFaktura.DefaultValue = CType(1,Integer)
            Me.columnFakturaFastTekst.MaxLength = 4000
            Me.columnRykkerGebyrBeløb.AllowDBNull = false
            Me.columnRykkerGebyrBeløb.DefaultValue = CType(0,Decimal)
            Me.columnRykkerGebyrText.MaxLength = 25
            Me.columnAutoPortoBeloeb.AllowDBNull = false
            Me.columnAutoPortoBeloeb.DefaultValue = CType(false,Boolean)
            Me.columnPortoText.MaxLength = 25
            Me.columnMomsProcent.AllowDBNull = false
            Me.columnMomsProcent.DefaultValue = CType(0,Decimal)
            Me.columnFakturaNummer.AllowDBNull = false
            Me.columnFakturaNummer.DefaultValue = CType(1,Integer)
            Me.columnKontoUdtogSkyldigText.DefaultValue = "Os Tilgode"
            Me.columnKontoUdtogSkyldigText.MaxLength = 50
            Me.columnKontoUdtogTilgodeText.DefaultValue = "Dem tilgode"
            Me.columnKontoUdtogTilgodeText.MaxLength = 50
            Me.columnKontoUdtogFastTekst.MaxLength = 4000
            Me.columnKontoUdtogManederBagud.AllowDBNull = false
            Me.columnKontoUdtogManederBagud.DefaultValue = CType(3,Short)
            Me.columnKontoUdtogKunAfdeling.AllowDBNull = false
            Me.columnKontoUdtogKunAfdeling.DefaultValue = CType(true,Boolean)
            Me.columnRykkerText1.MaxLength = 4000
            Me.columnRykkerTekst2.MaxLength = 4000
            Me.columneMailBccAdresse.MaxLength = 50
            Me.columneMailOpkrTxt.MaxLength = 400
            Me.columnVisCpr.AllowDBNull = false
            Me.columnVisCpr.DefaultValue = CType(false,Boolean)
            Me.columnKontoudtogMailFolgeText.MaxLength = 2147483647
            Me.columneMailCCNavn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAfdelingRow() As AfdelingRow
            Return CType(Me.NewRow,AfdelingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AfdelingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AfdelingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AfdelingRowChanged(Me, New AfdelingRowChangeEvent(CType(e.Row,AfdelingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AfdelingRowChanging(Me, New AfdelingRowChangeEvent(CType(e.Row,AfdelingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AfdelingRowDeleted(Me, New AfdelingRowChangeEvent(CType(e.Row,AfdelingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AfdelingRowDeleting(Me, New AfdelingRowChangeEvent(CType(e.Row,AfdelingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAfdelingRow(ByVal row As AfdelingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAfdeling_Edit = New dsAfdeling_Edit()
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
            attribute2.FixedValue = "AfdelingDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AfdelingRow
        Inherits Global.System.Data.DataRow
        
        Private tableAfdeling As AfdelingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAfdeling = CType(Me.Table,AfdelingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AfdelingID() As Integer
            Get
                Return CType(Me(Me.tableAfdeling.AfdelingIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAfdeling.AfdelingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AfdelingNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.AfdelingNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfdelingNavn' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.AfdelingNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AktivtRegnskabID() As Integer
            Get
                Return CType(Me(Me.tableAfdeling.AktivtRegnskabIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAfdeling.AktivtRegnskabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBetalerIdent() As Boolean
            Get
                Return CType(Me(Me.tableAfdeling.visBetalerIdentColumn),Boolean)
            End Get
            Set
                Me(Me.tableAfdeling.visBetalerIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBetalerIdentTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.visBetalerIdentTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBetalerIdentTekst' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.visBetalerIdentTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBankInfo() As Boolean
            Get
                Return CType(Me(Me.tableAfdeling.visBankInfoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAfdeling.visBankInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBankInfoTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.visBankInfoTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBankInfoTekst' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.visBankInfoTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.BankNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankNavn' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.BankNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.RegNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegNr' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.RegNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.KontoNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoNr' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.KontoNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KreditorNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.KreditorNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KreditorNummer' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.KreditorNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KortNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.KortNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KortNummer' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.KortNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetIdMedlemNr() As Boolean
            Get
                Return CType(Me(Me.tableAfdeling.BetIdMedlemNrColumn),Boolean)
            End Get
            Set
                Me(Me.tableAfdeling.BetIdMedlemNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_Nummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.PBS_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_Nummer' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.PBS_NummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_DelSystem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.PBS_DelSystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_DelSystem' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.PBS_DelSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_DebitorGruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.PBS_DebitorGruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_DebitorGruppe' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.PBS_DebitorGruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMail_smtpServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMail_smtpServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMail_smtpServer' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMail_smtpServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMail_smtpPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMail_smtpPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMail_smtpPort' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMail_smtpPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMailCCAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMailCCAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailCCAdresse' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMailCCAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMail_ReplyTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMail_ReplyToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMail_ReplyTo' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMail_ReplyToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMail_ReplyToName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMail_ReplyToNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMail_ReplyToName' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMail_ReplyToNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMail_From() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMail_FromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMail_From' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMail_FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMail_FromName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMail_FromNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMail_FromName' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMail_FromNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnvendtPapirFaktura() As Integer
            Get
                Return CType(Me(Me.tableAfdeling.AnvendtPapirFakturaColumn),Integer)
            End Get
            Set
                Me(Me.tableAfdeling.AnvendtPapirFakturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FakturaFastTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.FakturaFastTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaFastTekst' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.FakturaFastTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerGebyrBeløb() As Decimal
            Get
                Return CType(Me(Me.tableAfdeling.RykkerGebyrBeløbColumn),Decimal)
            End Get
            Set
                Me(Me.tableAfdeling.RykkerGebyrBeløbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerGebyrKonto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.RykkerGebyrKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerGebyrKonto' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.RykkerGebyrKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerGebyrText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.RykkerGebyrTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerGebyrText' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.RykkerGebyrTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoPortoBeloeb() As Boolean
            Get
                Return CType(Me(Me.tableAfdeling.AutoPortoBeloebColumn),Boolean)
            End Get
            Set
                Me(Me.tableAfdeling.AutoPortoBeloebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortoBeloeb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.PortoBeloebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortoBeloeb' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.PortoBeloebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortoKonto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.PortoKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortoKonto' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.PortoKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortoText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.PortoTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortoText' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.PortoTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MomsProcent() As Decimal
            Get
                Return CType(Me(Me.tableAfdeling.MomsProcentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAfdeling.MomsProcentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FakturaNummer() As Integer
            Get
                Return CType(Me(Me.tableAfdeling.FakturaNummerColumn),Integer)
            End Get
            Set
                Me(Me.tableAfdeling.FakturaNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogSkyldigText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.KontoUdtogSkyldigTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoUdtogSkyldigText' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.KontoUdtogSkyldigTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogTilgodeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.KontoUdtogTilgodeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoUdtogTilgodeText' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.KontoUdtogTilgodeTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogFastTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.KontoUdtogFastTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoUdtogFastTekst' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.KontoUdtogFastTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogManederBagud() As Short
            Get
                Return CType(Me(Me.tableAfdeling.KontoUdtogManederBagudColumn),Short)
            End Get
            Set
                Me(Me.tableAfdeling.KontoUdtogManederBagudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogKunAfdeling() As Boolean
            Get
                Return CType(Me(Me.tableAfdeling.KontoUdtogKunAfdelingColumn),Boolean)
            End Get
            Set
                Me(Me.tableAfdeling.KontoUdtogKunAfdelingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerText1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.RykkerText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerText1' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.RykkerText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerTekst2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.RykkerTekst2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerTekst2' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.RykkerTekst2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMailBccAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMailBccAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailBccAdresse' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMailBccAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMailOpkrTxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMailOpkrTxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailOpkrTxt' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMailOpkrTxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VisCpr() As Boolean
            Get
                Return CType(Me(Me.tableAfdeling.VisCprColumn),Boolean)
            End Get
            Set
                Me(Me.tableAfdeling.VisCprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoudtogMailFolgeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.KontoudtogMailFolgeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoudtogMailFolgeText' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.KontoudtogMailFolgeTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMailCCNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdeling.eMailCCNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailCCNavn' in table 'Afdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdeling.eMailCCNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAfdelingNavnNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.AfdelingNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAfdelingNavnNull()
            Me(Me.tableAfdeling.AfdelingNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvisBetalerIdentTekstNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.visBetalerIdentTekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvisBetalerIdentTekstNull()
            Me(Me.tableAfdeling.visBetalerIdentTekstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvisBankInfoTekstNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.visBankInfoTekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvisBankInfoTekstNull()
            Me(Me.tableAfdeling.visBankInfoTekstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBankNavnNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.BankNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBankNavnNull()
            Me(Me.tableAfdeling.BankNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRegNrNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.RegNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRegNrNull()
            Me(Me.tableAfdeling.RegNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKontoNrNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.KontoNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKontoNrNull()
            Me(Me.tableAfdeling.KontoNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKreditorNummerNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.KreditorNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKreditorNummerNull()
            Me(Me.tableAfdeling.KreditorNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKortNummerNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.KortNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKortNummerNull()
            Me(Me.tableAfdeling.KortNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPBS_NummerNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.PBS_NummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPBS_NummerNull()
            Me(Me.tableAfdeling.PBS_NummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPBS_DelSystemNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.PBS_DelSystemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPBS_DelSystemNull()
            Me(Me.tableAfdeling.PBS_DelSystemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPBS_DebitorGruppeNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.PBS_DebitorGruppeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPBS_DebitorGruppeNull()
            Me(Me.tableAfdeling.PBS_DebitorGruppeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMail_smtpServerNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMail_smtpServerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMail_smtpServerNull()
            Me(Me.tableAfdeling.eMail_smtpServerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMail_smtpPortNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMail_smtpPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMail_smtpPortNull()
            Me(Me.tableAfdeling.eMail_smtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMailCCAdresseNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMailCCAdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMailCCAdresseNull()
            Me(Me.tableAfdeling.eMailCCAdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMail_ReplyToNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMail_ReplyToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMail_ReplyToNull()
            Me(Me.tableAfdeling.eMail_ReplyToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMail_ReplyToNameNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMail_ReplyToNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMail_ReplyToNameNull()
            Me(Me.tableAfdeling.eMail_ReplyToNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMail_FromNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMail_FromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMail_FromNull()
            Me(Me.tableAfdeling.eMail_FromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMail_FromNameNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMail_FromNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMail_FromNameNull()
            Me(Me.tableAfdeling.eMail_FromNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFakturaFastTekstNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.FakturaFastTekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFakturaFastTekstNull()
            Me(Me.tableAfdeling.FakturaFastTekstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRykkerGebyrKontoNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.RykkerGebyrKontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRykkerGebyrKontoNull()
            Me(Me.tableAfdeling.RykkerGebyrKontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRykkerGebyrTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.RykkerGebyrTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRykkerGebyrTextNull()
            Me(Me.tableAfdeling.RykkerGebyrTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPortoBeloebNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.PortoBeloebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPortoBeloebNull()
            Me(Me.tableAfdeling.PortoBeloebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPortoKontoNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.PortoKontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPortoKontoNull()
            Me(Me.tableAfdeling.PortoKontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPortoTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.PortoTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPortoTextNull()
            Me(Me.tableAfdeling.PortoTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKontoUdtogSkyldigTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.KontoUdtogSkyldigTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKontoUdtogSkyldigTextNull()
            Me(Me.tableAfdeling.KontoUdtogSkyldigTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKontoUdtogTilgodeTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.KontoUdtogTilgodeTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKontoUdtogTilgodeTextNull()
            Me(Me.tableAfdeling.KontoUdtogTilgodeTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKontoUdtogFastTekstNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.KontoUdtogFastTekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKontoUdtogFastTekstNull()
            Me(Me.tableAfdeling.KontoUdtogFastTekstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRykkerText1Null() As Boolean
            Return Me.IsNull(Me.tableAfdeling.RykkerText1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRykkerText1Null()
            Me(Me.tableAfdeling.RykkerText1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRykkerTekst2Null() As Boolean
            Return Me.IsNull(Me.tableAfdeling.RykkerTekst2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRykkerTekst2Null()
            Me(Me.tableAfdeling.RykkerTekst2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMailBccAdresseNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMailBccAdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMailBccAdresseNull()
            Me(Me.tableAfdeling.eMailBccAdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMailOpkrTxtNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMailOpkrTxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMailOpkrTxtNull()
            Me(Me.tableAfdeling.eMailOpkrTxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKontoudtogMailFolgeTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.KontoudtogMailFolgeTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKontoudtogMailFolgeTextNull()
            Me(Me.tableAfdeling.KontoudtogMailFolgeTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IseMailCCNavnNull() As Boolean
            Return Me.IsNull(Me.tableAfdeling.eMailCCNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeteMailCCNavnNull()
            Me(Me.tableAfdeling.eMailCCNavnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AfdelingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AfdelingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AfdelingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AfdelingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
