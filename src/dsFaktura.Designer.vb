'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsFaktura"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsFaktura
    Inherits Global.System.Data.DataSet
    
    Private tableFaktura As FakturaDataTable
    
    Private tableFakturaBetaler As FakturaBetalerDataTable
    
    Private tableFakturaTekster As FakturaTeksterDataTable
    
    Private tableFakturaMange As FakturaMangeDataTable
    
    Private tableFakturaHeader As FakturaHeaderDataTable
    
    Private tableFakturaForsendelse_xxx As FakturaForsendelse_xxxDataTable
    
    Private tableFakturaForsendelse As FakturaForsendelseDataTable
    
    Private tableFakt As FaktDataTable
    
    Private tableFaktList As FaktListDataTable
    
    Private tableFakt_OLD As Fakt_OLDDataTable
    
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
            If (Not (ds.Tables("Faktura")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaDataTable(ds.Tables("Faktura")))
            End If
            If (Not (ds.Tables("FakturaBetaler")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaBetalerDataTable(ds.Tables("FakturaBetaler")))
            End If
            If (Not (ds.Tables("FakturaTekster")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaTeksterDataTable(ds.Tables("FakturaTekster")))
            End If
            If (Not (ds.Tables("FakturaMange")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaMangeDataTable(ds.Tables("FakturaMange")))
            End If
            If (Not (ds.Tables("FakturaHeader")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaHeaderDataTable(ds.Tables("FakturaHeader")))
            End If
            If (Not (ds.Tables("FakturaForsendelse_xxx")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaForsendelse_xxxDataTable(ds.Tables("FakturaForsendelse_xxx")))
            End If
            If (Not (ds.Tables("FakturaForsendelse")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaForsendelseDataTable(ds.Tables("FakturaForsendelse")))
            End If
            If (Not (ds.Tables("Fakt")) Is Nothing) Then
                MyBase.Tables.Add(New FaktDataTable(ds.Tables("Fakt")))
            End If
            If (Not (ds.Tables("FaktList")) Is Nothing) Then
                MyBase.Tables.Add(New FaktListDataTable(ds.Tables("FaktList")))
            End If
            If (Not (ds.Tables("Fakt_OLD")) Is Nothing) Then
                MyBase.Tables.Add(New Fakt_OLDDataTable(ds.Tables("Fakt_OLD")))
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
    Public ReadOnly Property Faktura() As FakturaDataTable
        Get
            Return Me.tableFaktura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaBetaler() As FakturaBetalerDataTable
        Get
            Return Me.tableFakturaBetaler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaTekster() As FakturaTeksterDataTable
        Get
            Return Me.tableFakturaTekster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaMange() As FakturaMangeDataTable
        Get
            Return Me.tableFakturaMange
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaHeader() As FakturaHeaderDataTable
        Get
            Return Me.tableFakturaHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaForsendelse_xxx() As FakturaForsendelse_xxxDataTable
        Get
            Return Me.tableFakturaForsendelse_xxx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaForsendelse() As FakturaForsendelseDataTable
        Get
            Return Me.tableFakturaForsendelse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fakt() As FaktDataTable
        Get
            Return Me.tableFakt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FaktList() As FaktListDataTable
        Get
            Return Me.tableFaktList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fakt_OLD() As Fakt_OLDDataTable
        Get
            Return Me.tableFakt_OLD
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
        Dim cln As dsFaktura = CType(MyBase.Clone,dsFaktura)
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
            If (Not (ds.Tables("Faktura")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaDataTable(ds.Tables("Faktura")))
            End If
            If (Not (ds.Tables("FakturaBetaler")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaBetalerDataTable(ds.Tables("FakturaBetaler")))
            End If
            If (Not (ds.Tables("FakturaTekster")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaTeksterDataTable(ds.Tables("FakturaTekster")))
            End If
            If (Not (ds.Tables("FakturaMange")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaMangeDataTable(ds.Tables("FakturaMange")))
            End If
            If (Not (ds.Tables("FakturaHeader")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaHeaderDataTable(ds.Tables("FakturaHeader")))
            End If
            If (Not (ds.Tables("FakturaForsendelse_xxx")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaForsendelse_xxxDataTable(ds.Tables("FakturaForsendelse_xxx")))
            End If
            If (Not (ds.Tables("FakturaForsendelse")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaForsendelseDataTable(ds.Tables("FakturaForsendelse")))
            End If
            If (Not (ds.Tables("Fakt")) Is Nothing) Then
                MyBase.Tables.Add(New FaktDataTable(ds.Tables("Fakt")))
            End If
            If (Not (ds.Tables("FaktList")) Is Nothing) Then
                MyBase.Tables.Add(New FaktListDataTable(ds.Tables("FaktList")))
            End If
            If (Not (ds.Tables("Fakt_OLD")) Is Nothing) Then
                MyBase.Tables.Add(New Fakt_OLDDataTable(ds.Tables("Fakt_OLD")))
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
        Me.tableFaktura = CType(MyBase.Tables("Faktura"),FakturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFaktura) Is Nothing) Then
                Me.tableFaktura.InitVars
            End If
        End If
        Me.tableFakturaBetaler = CType(MyBase.Tables("FakturaBetaler"),FakturaBetalerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaBetaler) Is Nothing) Then
                Me.tableFakturaBetaler.InitVars
            End If
        End If
        Me.tableFakturaTekster = CType(MyBase.Tables("FakturaTekster"),FakturaTeksterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaTekster) Is Nothing) Then
                Me.tableFakturaTekster.InitVars
            End If
        End If
        Me.tableFakturaMange = CType(MyBase.Tables("FakturaMange"),FakturaMangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaMange) Is Nothing) Then
                Me.tableFakturaMange.InitVars
            End If
        End If
        Me.tableFakturaHeader = CType(MyBase.Tables("FakturaHeader"),FakturaHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaHeader) Is Nothing) Then
                Me.tableFakturaHeader.InitVars
            End If
        End If
        Me.tableFakturaForsendelse_xxx = CType(MyBase.Tables("FakturaForsendelse_xxx"),FakturaForsendelse_xxxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaForsendelse_xxx) Is Nothing) Then
                Me.tableFakturaForsendelse_xxx.InitVars
            End If
        End If
        Me.tableFakturaForsendelse = CType(MyBase.Tables("FakturaForsendelse"),FakturaForsendelseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaForsendelse) Is Nothing) Then
                Me.tableFakturaForsendelse.InitVars
            End If
        End If
        Me.tableFakt = CType(MyBase.Tables("Fakt"),FaktDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakt) Is Nothing) Then
                Me.tableFakt.InitVars
            End If
        End If
        Me.tableFaktList = CType(MyBase.Tables("FaktList"),FaktListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFaktList) Is Nothing) Then
                Me.tableFaktList.InitVars
            End If
        End If
        Me.tableFakt_OLD = CType(MyBase.Tables("Fakt_OLD"),Fakt_OLDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakt_OLD) Is Nothing) Then
                Me.tableFakt_OLD.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsFaktura"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsFaktura.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFaktura = New FakturaDataTable
        MyBase.Tables.Add(Me.tableFaktura)
        Me.tableFakturaBetaler = New FakturaBetalerDataTable
        MyBase.Tables.Add(Me.tableFakturaBetaler)
        Me.tableFakturaTekster = New FakturaTeksterDataTable
        MyBase.Tables.Add(Me.tableFakturaTekster)
        Me.tableFakturaMange = New FakturaMangeDataTable
        MyBase.Tables.Add(Me.tableFakturaMange)
        Me.tableFakturaHeader = New FakturaHeaderDataTable
        MyBase.Tables.Add(Me.tableFakturaHeader)
        Me.tableFakturaForsendelse_xxx = New FakturaForsendelse_xxxDataTable
        MyBase.Tables.Add(Me.tableFakturaForsendelse_xxx)
        Me.tableFakturaForsendelse = New FakturaForsendelseDataTable
        MyBase.Tables.Add(Me.tableFakturaForsendelse)
        Me.tableFakt = New FaktDataTable
        MyBase.Tables.Add(Me.tableFakt)
        Me.tableFaktList = New FaktListDataTable
        MyBase.Tables.Add(Me.tableFaktList)
        Me.tableFakt_OLD = New Fakt_OLDDataTable
        MyBase.Tables.Add(Me.tableFakt_OLD)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFaktura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaBetaler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaTekster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaMange() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaForsendelse_xxx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaForsendelse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFaktList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakt_OLD() As Boolean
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
        Dim ds As dsFaktura = New dsFaktura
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
    Partial Public Class FakturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaRow)
        
        Private columnPeriodeFra As Global.System.Data.DataColumn
        
        Private columnBogførDato As Global.System.Data.DataColumn
        
        Private columnBelob As Global.System.Data.DataColumn
        
        Private columnMoms As Global.System.Data.DataColumn
        
        Private columnNyder As Global.System.Data.DataColumn
        
        Private columnBilagNummer As Global.System.Data.DataColumn
        
        Private columnBetalerNr As Global.System.Data.DataColumn
        
        Private columnBetalerNavn As Global.System.Data.DataColumn
        
        Private columnTekst As Global.System.Data.DataColumn
        
        Private columnOpkrevningsMetode As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnPosteringType As Global.System.Data.DataColumn
        
        Private columnLicensNavn As Global.System.Data.DataColumn
        
        Private columnLicensAdresse1 As Global.System.Data.DataColumn
        
        Private columnLicensAdresse2 As Global.System.Data.DataColumn
        
        Private columnLicensPostNummer As Global.System.Data.DataColumn
        
        Private columnLicensBy As Global.System.Data.DataColumn
        
        Private columnSE_Nummer As Global.System.Data.DataColumn
        
        Private columnFakturaFastTekst As Global.System.Data.DataColumn
        
        Private columnBankNavn As Global.System.Data.DataColumn
        
        Private columnRegNr As Global.System.Data.DataColumn
        
        Private columnKontoNr As Global.System.Data.DataColumn
        
        Private columnPeriodeTil As Global.System.Data.DataColumn
        
        Private columnForfaldsdato As Global.System.Data.DataColumn
        
        Private columnBetalerAdresse As Global.System.Data.DataColumn
        
        Private columnBetalerAdresse2 As Global.System.Data.DataColumn
        
        Private columnBetalerPostNr As Global.System.Data.DataColumn
        
        Private columnBetalerBy As Global.System.Data.DataColumn
        
        Private columnvisBetalerIdent As Global.System.Data.DataColumn
        
        Private columnvisBetalerIdentTekst As Global.System.Data.DataColumn
        
        Private columnvisBankInfo As Global.System.Data.DataColumn
        
        Private columnvisBankInfoTekst As Global.System.Data.DataColumn
        
        Private columnKreditorNummer As Global.System.Data.DataColumn
        
        Private columnKortNummer As Global.System.Data.DataColumn
        
        Private columnBetIdMedlemNr As Global.System.Data.DataColumn
        
        Private columnPBS_Nummer As Global.System.Data.DataColumn
        
        Private columnPBS_DelSystem As Global.System.Data.DataColumn
        
        Private columnPBS_DebitorGruppe As Global.System.Data.DataColumn
        
        Private columnBankInfo As Global.System.Data.DataColumn
        
        Private columnBetalerIdent As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaRowChanging As FakturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaRowChanged As FakturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaRowDeleting As FakturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaRowDeleted As FakturaRowChangeEventHandler
        
    End Class
    
End Class
