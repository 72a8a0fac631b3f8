'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMedlem"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsMedlem
    Inherits Global.System.Data.DataSet
    
    Private tableMedlemmer As MedlemmerDataTable
    
    Private tablePostby As PostbyDataTable
    
    Private tableKommuner As KommunerDataTable
    
    Private tablelookupKoen As lookupKoenDataTable
    
    Private tablelookupStatus As lookupStatusDataTable
    
    Private tableSystemOpkrevningsMetode As SystemOpkrevningsMetodeDataTable
    
    Private tableFakturaMedlemmer As FakturaMedlemmerDataTable
    
    Private tableMedlemListe As MedlemListeDataTable
    
    Private tableMedlemListePeriode As MedlemListePeriodeDataTable
    
    Private tableMailList As MailListDataTable
    
    Private tableMedlCheck As MedlCheckDataTable
    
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
            If (Not (ds.Tables("Medlemmer")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemmerDataTable(ds.Tables("Medlemmer")))
            End If
            If (Not (ds.Tables("Postby")) Is Nothing) Then
                MyBase.Tables.Add(New PostbyDataTable(ds.Tables("Postby")))
            End If
            If (Not (ds.Tables("Kommuner")) Is Nothing) Then
                MyBase.Tables.Add(New KommunerDataTable(ds.Tables("Kommuner")))
            End If
            If (Not (ds.Tables("lookupKoen")) Is Nothing) Then
                MyBase.Tables.Add(New lookupKoenDataTable(ds.Tables("lookupKoen")))
            End If
            If (Not (ds.Tables("lookupStatus")) Is Nothing) Then
                MyBase.Tables.Add(New lookupStatusDataTable(ds.Tables("lookupStatus")))
            End If
            If (Not (ds.Tables("SystemOpkrevningsMetode")) Is Nothing) Then
                MyBase.Tables.Add(New SystemOpkrevningsMetodeDataTable(ds.Tables("SystemOpkrevningsMetode")))
            End If
            If (Not (ds.Tables("FakturaMedlemmer")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaMedlemmerDataTable(ds.Tables("FakturaMedlemmer")))
            End If
            If (Not (ds.Tables("MedlemListe")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemListeDataTable(ds.Tables("MedlemListe")))
            End If
            If (Not (ds.Tables("MedlemListePeriode")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemListePeriodeDataTable(ds.Tables("MedlemListePeriode")))
            End If
            If (Not (ds.Tables("MailList")) Is Nothing) Then
                MyBase.Tables.Add(New MailListDataTable(ds.Tables("MailList")))
            End If
            If (Not (ds.Tables("MedlCheck")) Is Nothing) Then
                MyBase.Tables.Add(New MedlCheckDataTable(ds.Tables("MedlCheck")))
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
    Public ReadOnly Property Medlemmer() As MedlemmerDataTable
        Get
            Return Me.tableMedlemmer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Postby() As PostbyDataTable
        Get
            Return Me.tablePostby
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kommuner() As KommunerDataTable
        Get
            Return Me.tableKommuner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lookupKoen() As lookupKoenDataTable
        Get
            Return Me.tablelookupKoen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lookupStatus() As lookupStatusDataTable
        Get
            Return Me.tablelookupStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemOpkrevningsMetode() As SystemOpkrevningsMetodeDataTable
        Get
            Return Me.tableSystemOpkrevningsMetode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaMedlemmer() As FakturaMedlemmerDataTable
        Get
            Return Me.tableFakturaMedlemmer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedlemListe() As MedlemListeDataTable
        Get
            Return Me.tableMedlemListe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedlemListePeriode() As MedlemListePeriodeDataTable
        Get
            Return Me.tableMedlemListePeriode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MailList() As MailListDataTable
        Get
            Return Me.tableMailList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedlCheck() As MedlCheckDataTable
        Get
            Return Me.tableMedlCheck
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
        Dim cln As dsMedlem = CType(MyBase.Clone,dsMedlem)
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
            If (Not (ds.Tables("Medlemmer")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemmerDataTable(ds.Tables("Medlemmer")))
            End If
            If (Not (ds.Tables("Postby")) Is Nothing) Then
                MyBase.Tables.Add(New PostbyDataTable(ds.Tables("Postby")))
            End If
            If (Not (ds.Tables("Kommuner")) Is Nothing) Then
                MyBase.Tables.Add(New KommunerDataTable(ds.Tables("Kommuner")))
            End If
            If (Not (ds.Tables("lookupKoen")) Is Nothing) Then
                MyBase.Tables.Add(New lookupKoenDataTable(ds.Tables("lookupKoen")))
            End If
            If (Not (ds.Tables("lookupStatus")) Is Nothing) Then
                MyBase.Tables.Add(New lookupStatusDataTable(ds.Tables("lookupStatus")))
            End If
            If (Not (ds.Tables("SystemOpkrevningsMetode")) Is Nothing) Then
                MyBase.Tables.Add(New SystemOpkrevningsMetodeDataTable(ds.Tables("SystemOpkrevningsMetode")))
            End If
            If (Not (ds.Tables("FakturaMedlemmer")) Is Nothing) Then
                MyBase.Tables.Add(New FakturaMedlemmerDataTable(ds.Tables("FakturaMedlemmer")))
            End If
            If (Not (ds.Tables("MedlemListe")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemListeDataTable(ds.Tables("MedlemListe")))
            End If
            If (Not (ds.Tables("MedlemListePeriode")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemListePeriodeDataTable(ds.Tables("MedlemListePeriode")))
            End If
            If (Not (ds.Tables("MailList")) Is Nothing) Then
                MyBase.Tables.Add(New MailListDataTable(ds.Tables("MailList")))
            End If
            If (Not (ds.Tables("MedlCheck")) Is Nothing) Then
                MyBase.Tables.Add(New MedlCheckDataTable(ds.Tables("MedlCheck")))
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
        Me.tableMedlemmer = CType(MyBase.Tables("Medlemmer"),MedlemmerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlemmer) Is Nothing) Then
                Me.tableMedlemmer.InitVars
            End If
        End If
        Me.tablePostby = CType(MyBase.Tables("Postby"),PostbyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostby) Is Nothing) Then
                Me.tablePostby.InitVars
            End If
        End If
        Me.tableKommuner = CType(MyBase.Tables("Kommuner"),KommunerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKommuner) Is Nothing) Then
                Me.tableKommuner.InitVars
            End If
        End If
        Me.tablelookupKoen = CType(MyBase.Tables("lookupKoen"),lookupKoenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelookupKoen) Is Nothing) Then
                Me.tablelookupKoen.InitVars
            End If
        End If
        Me.tablelookupStatus = CType(MyBase.Tables("lookupStatus"),lookupStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelookupStatus) Is Nothing) Then
                Me.tablelookupStatus.InitVars
            End If
        End If
        Me.tableSystemOpkrevningsMetode = CType(MyBase.Tables("SystemOpkrevningsMetode"),SystemOpkrevningsMetodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemOpkrevningsMetode) Is Nothing) Then
                Me.tableSystemOpkrevningsMetode.InitVars
            End If
        End If
        Me.tableFakturaMedlemmer = CType(MyBase.Tables("FakturaMedlemmer"),FakturaMedlemmerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaMedlemmer) Is Nothing) Then
                Me.tableFakturaMedlemmer.InitVars
            End If
        End If
        Me.tableMedlemListe = CType(MyBase.Tables("MedlemListe"),MedlemListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlemListe) Is Nothing) Then
                Me.tableMedlemListe.InitVars
            End If
        End If
        Me.tableMedlemListePeriode = CType(MyBase.Tables("MedlemListePeriode"),MedlemListePeriodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlemListePeriode) Is Nothing) Then
                Me.tableMedlemListePeriode.InitVars
            End If
        End If
        Me.tableMailList = CType(MyBase.Tables("MailList"),MailListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMailList) Is Nothing) Then
                Me.tableMailList.InitVars
            End If
        End If
        Me.tableMedlCheck = CType(MyBase.Tables("MedlCheck"),MedlCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlCheck) Is Nothing) Then
                Me.tableMedlCheck.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMedlem"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMedlem.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMedlemmer = New MedlemmerDataTable()
        MyBase.Tables.Add(Me.tableMedlemmer)
        Me.tablePostby = New PostbyDataTable()
        MyBase.Tables.Add(Me.tablePostby)
        Me.tableKommuner = New KommunerDataTable()
        MyBase.Tables.Add(Me.tableKommuner)
        Me.tablelookupKoen = New lookupKoenDataTable()
        MyBase.Tables.Add(Me.tablelookupKoen)
        Me.tablelookupStatus = New lookupStatusDataTable()
        MyBase.Tables.Add(Me.tablelookupStatus)
        Me.tableSystemOpkrevningsMetode = New SystemOpkrevningsMetodeDataTable()
        MyBase.Tables.Add(Me.tableSystemOpkrevningsMetode)
        Me.tableFakturaMedlemmer = New FakturaMedlemmerDataTable()
        MyBase.Tables.Add(Me.tableFakturaMedlemmer)
        Me.tableMedlemListe = New MedlemListeDataTable()
        MyBase.Tables.Add(Me.tableMedlemListe)
        Me.tableMedlemListePeriode = New MedlemListePeriodeDataTable()
        MyBase.Tables.Add(Me.tableMedlemListePeriode)
        Me.tableMailList = New MailListDataTable()
        MyBase.Tables.Add(Me.tableMailList)
        Me.tableMedlCheck = New MedlCheckDataTable()
        MyBase.Tables.Add(Me.tableMedlCheck)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedlemmer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePostby() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKommuner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelookupKoen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelookupStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystemOpkrevningsMetode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakturaMedlemmer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedlemListe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedlemListePeriode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMailList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedlCheck() As Boolean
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
        Dim ds As dsMedlem = New dsMedlem()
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
End Class
