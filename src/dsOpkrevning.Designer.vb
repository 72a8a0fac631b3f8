'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsOpkrevning"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsOpkrevning
    Inherits Global.System.Data.DataSet
    
    Private tableFakturaer As FakturaerDataTable
    
    Private tableSystem_PBS As System_PBSDataTable
    
    Private tableBetaler As BetalerDataTable
    
    Private tableFakturaLinier As FakturaLinierDataTable
    
    Private tableSystem_eMail As System_eMailDataTable
    
    Private tableBank As BankDataTable
    
    Private tableGebyr As GebyrDataTable
    
    Private tableGebyrKonto As GebyrKontoDataTable
    
    Private tableGebyrTekst As GebyrTekstDataTable
    
    Private tableMedie As MedieDataTable
    
    Private tableSkiftMedie As SkiftMedieDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Fakturaer")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaerDataTable(ds.Tables("Fakturaer")))
            End If
            If (Not (ds.Tables("System_PBS")) Is Nothing) Then
                MyBase.Tables.Add(New System_PBSDataTable(ds.Tables("System_PBS")))
            End If
            If (Not (ds.Tables("Betaler")) Is Nothing) Then
                MyBase.Tables.Add(New BetalerDataTable(ds.Tables("Betaler")))
            End If
            If (Not (ds.Tables("FakturaLinier")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaLinierDataTable(ds.Tables("FakturaLinier")))
            End If
            If (Not (ds.Tables("System_eMail")) Is Nothing) Then
                MyBase.Tables.Add(New System_eMailDataTable(ds.Tables("System_eMail")))
            End If
            If (Not (ds.Tables("Bank")) Is Nothing) Then
                MyBase.Tables.Add(New BankDataTable(ds.Tables("Bank")))
            End If
            If (Not (ds.Tables("Gebyr")) Is Nothing) Then
                MyBase.Tables.Add(New GebyrDataTable(ds.Tables("Gebyr")))
            End If
            If (Not (ds.Tables("GebyrKonto")) Is Nothing) Then
                MyBase.Tables.Add(New GebyrKontoDataTable(ds.Tables("GebyrKonto")))
            End If
            If (Not (ds.Tables("GebyrTekst")) Is Nothing) Then
                MyBase.Tables.Add(New GebyrTekstDataTable(ds.Tables("GebyrTekst")))
            End If
            If (Not (ds.Tables("Medie")) Is Nothing) Then
                MyBase.Tables.Add(New MedieDataTable(ds.Tables("Medie")))
            End If
            If (Not (ds.Tables("SkiftMedie")) Is Nothing) Then
                MyBase.Tables.Add(New SkiftMedieDataTable(ds.Tables("SkiftMedie")))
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
    Public ReadOnly Property Fakturaer() As FakturaerDataTable
        Get
            Return Me.tableFakturaer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property System_PBS() As System_PBSDataTable
        Get
            Return Me.tableSystem_PBS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Betaler() As BetalerDataTable
        Get
            Return Me.tableBetaler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaLinier() As FakturaLinierDataTable
        Get
            Return Me.tableFakturaLinier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property System_eMail() As System_eMailDataTable
        Get
            Return Me.tableSystem_eMail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bank() As BankDataTable
        Get
            Return Me.tableBank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gebyr() As GebyrDataTable
        Get
            Return Me.tableGebyr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GebyrKonto() As GebyrKontoDataTable
        Get
            Return Me.tableGebyrKonto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GebyrTekst() As GebyrTekstDataTable
        Get
            Return Me.tableGebyrTekst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Medie() As MedieDataTable
        Get
            Return Me.tableMedie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkiftMedie() As SkiftMedieDataTable
        Get
            Return Me.tableSkiftMedie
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
        Dim cln As dsOpkrevning = CType(MyBase.Clone,dsOpkrevning)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Fakturaer")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaerDataTable(ds.Tables("Fakturaer")))
            End If
            If (Not (ds.Tables("System_PBS")) Is Nothing) Then
                MyBase.Tables.Add(New System_PBSDataTable(ds.Tables("System_PBS")))
            End If
            If (Not (ds.Tables("Betaler")) Is Nothing) Then
                MyBase.Tables.Add(New BetalerDataTable(ds.Tables("Betaler")))
            End If
            If (Not (ds.Tables("FakturaLinier")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaLinierDataTable(ds.Tables("FakturaLinier")))
            End If
            If (Not (ds.Tables("System_eMail")) Is Nothing) Then
                MyBase.Tables.Add(New System_eMailDataTable(ds.Tables("System_eMail")))
            End If
            If (Not (ds.Tables("Bank")) Is Nothing) Then
                MyBase.Tables.Add(New BankDataTable(ds.Tables("Bank")))
            End If
            If (Not (ds.Tables("Gebyr")) Is Nothing) Then
                MyBase.Tables.Add(New GebyrDataTable(ds.Tables("Gebyr")))
            End If
            If (Not (ds.Tables("GebyrKonto")) Is Nothing) Then
                MyBase.Tables.Add(New GebyrKontoDataTable(ds.Tables("GebyrKonto")))
            End If
            If (Not (ds.Tables("GebyrTekst")) Is Nothing) Then
                MyBase.Tables.Add(New GebyrTekstDataTable(ds.Tables("GebyrTekst")))
            End If
            If (Not (ds.Tables("Medie")) Is Nothing) Then
                MyBase.Tables.Add(New MedieDataTable(ds.Tables("Medie")))
            End If
            If (Not (ds.Tables("SkiftMedie")) Is Nothing) Then
                MyBase.Tables.Add(New SkiftMedieDataTable(ds.Tables("SkiftMedie")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableFakturaer = CType(MyBase.Tables("Fakturaer"),FakturaerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaer) Is Nothing) Then
                Me.tableFakturaer.InitVars
            End If
        End If
        Me.tableSystem_PBS = CType(MyBase.Tables("System_PBS"),System_PBSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystem_PBS) Is Nothing) Then
                Me.tableSystem_PBS.InitVars
            End If
        End If
        Me.tableBetaler = CType(MyBase.Tables("Betaler"),BetalerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBetaler) Is Nothing) Then
                Me.tableBetaler.InitVars
            End If
        End If
        Me.tableFakturaLinier = CType(MyBase.Tables("FakturaLinier"),FakturaLinierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaLinier) Is Nothing) Then
                Me.tableFakturaLinier.InitVars
            End If
        End If
        Me.tableSystem_eMail = CType(MyBase.Tables("System_eMail"),System_eMailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystem_eMail) Is Nothing) Then
                Me.tableSystem_eMail.InitVars
            End If
        End If
        Me.tableBank = CType(MyBase.Tables("Bank"),BankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank) Is Nothing) Then
                Me.tableBank.InitVars
            End If
        End If
        Me.tableGebyr = CType(MyBase.Tables("Gebyr"),GebyrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGebyr) Is Nothing) Then
                Me.tableGebyr.InitVars
            End If
        End If
        Me.tableGebyrKonto = CType(MyBase.Tables("GebyrKonto"),GebyrKontoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGebyrKonto) Is Nothing) Then
                Me.tableGebyrKonto.InitVars
            End If
        End If
        Me.tableGebyrTekst = CType(MyBase.Tables("GebyrTekst"),GebyrTekstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGebyrTekst) Is Nothing) Then
                Me.tableGebyrTekst.InitVars
            End If
        End If
        Me.tableMedie = CType(MyBase.Tables("Medie"),MedieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedie) Is Nothing) Then
                Me.tableMedie.InitVars
            End If
        End If
        Me.tableSkiftMedie = CType(MyBase.Tables("SkiftMedie"),SkiftMedieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkiftMedie) Is Nothing) Then
                Me.tableSkiftMedie.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsOpkrevning"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsOpkrevning.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFakturaer = New FakturaerDataTable
        MyBase.Tables.Add(Me.tableFakturaer)
        Me.tableSystem_PBS = New System_PBSDataTable
        MyBase.Tables.Add(Me.tableSystem_PBS)
        Me.tableBetaler = New BetalerDataTable
        MyBase.Tables.Add(Me.tableBetaler)
        Me.tableFakturaLinier = New FakturaLinierDataTable
        MyBase.Tables.Add(Me.tableFakturaLinier)
        Me.tableSystem_eMail = New System_eMailDataTable
        MyBase.Tables.Add(Me.tableSystem_eMail)
        Me.tableBank = New BankDataTable
        MyBase.Tables.Add(Me.tableBank)
        Me.tableGebyr = New GebyrDataTable
        MyBase.Tables.Add(Me.tableGebyr)
        Me.tableGebyrKonto = New GebyrKontoDataTable
        MyBase.Tables.Add(Me.tableGebyrKonto)
        Me.tableGebyrTekst = New GebyrTekstDataTable
        MyBase.Tables.Add(Me.tableGebyrTekst)
        Me.tableMedie = New MedieDataTable
        MyBase.Tables.Add(Me.tableMedie)
        Me.tableSkiftMedie = New SkiftMedieDataTable
        MyBase.Tables.Add(Me.tableSkiftMedie)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystem_PBS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBetaler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaLinier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystem_eMail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBank() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGebyr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGebyrKonto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGebyrTekst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSkiftMedie() As Boolean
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
        Dim ds As dsOpkrevning = New dsOpkrevning
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FakturaerDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaerRow)
        
        Private columnPosteringIdent As Global.System.Data.DataColumn
        
        Private columnBetalerMedlemIdent As Global.System.Data.DataColumn
        
        Private columnPosteringType As Global.System.Data.DataColumn
        
        Private columnBilagNummer As Global.System.Data.DataColumn
        
        Private columnPeriodeFra As Global.System.Data.DataColumn
        
        Private columnPeriodeTil As Global.System.Data.DataColumn
        
        Private columnKortPosteringText As Global.System.Data.DataColumn
        
        Private columnLangPosteringText As Global.System.Data.DataColumn
        
        Private columnKredit As Global.System.Data.DataColumn
        
        Private columnDebet As Global.System.Data.DataColumn
        
        Private columnBogførDato As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaerRowChanging As FakturaerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaerRowChanged As FakturaerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaerRowDeleting As FakturaerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaerRowDeleted As FakturaerRowChangeEventHandler
        
    End Class
    
End Class
