'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsStatistik"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsStatistik
    Inherits Global.System.Data.DataSet
    
    Private tableviewStatistikAldersGrupper As viewStatistikAldersGrupperDataTable
    
    Private tableEditStatistikAldersGrupper As EditStatistikAldersGrupperDataTable
    
    Private tableTilskudKrevetKonto As TilskudKrevetKontoDataTable
    
    Private tableMedlemsTilskudPeriode As MedlemsTilskudPeriodeDataTable
    
    Private tableMedlemsTilskudDato As MedlemsTilskudDatoDataTable
    
    Private tableAktivitetsTilskudPeriode As AktivitetsTilskudPeriodeDataTable
    
    Private tableAktivitetsTilskudDato As AktivitetsTilskudDatoDataTable
    
    Private tableSpecialForbundPeriode As SpecialForbundPeriodeDataTable
    
    Private tableSpecialForbundDato As SpecialForbundDatoDataTable
    
    Private tablegetAldersGruppe As getAldersGruppeDataTable
    
    Private tableSF_MedlemmerDato As SF_MedlemmerDatoDataTable
    
    Private tableSF_MedlemmerPeriode As SF_MedlemmerPeriodeDataTable
    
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
            If (Not (ds.Tables("viewStatistikAldersGrupper")) Is Nothing) Then
                MyBase.Tables.Add(New viewStatistikAldersGrupperDataTable(ds.Tables("viewStatistikAldersGrupper")))
            End If
            If (Not (ds.Tables("EditStatistikAldersGrupper")) Is Nothing) Then
                MyBase.Tables.Add(New EditStatistikAldersGrupperDataTable(ds.Tables("EditStatistikAldersGrupper")))
            End If
            If (Not (ds.Tables("TilskudKrevetKonto")) Is Nothing) Then
                MyBase.Tables.Add(New TilskudKrevetKontoDataTable(ds.Tables("TilskudKrevetKonto")))
            End If
            If (Not (ds.Tables("MedlemsTilskudPeriode")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemsTilskudPeriodeDataTable(ds.Tables("MedlemsTilskudPeriode")))
            End If
            If (Not (ds.Tables("MedlemsTilskudDato")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemsTilskudDatoDataTable(ds.Tables("MedlemsTilskudDato")))
            End If
            If (Not (ds.Tables("AktivitetsTilskudPeriode")) Is Nothing) Then
                MyBase.Tables.Add(New AktivitetsTilskudPeriodeDataTable(ds.Tables("AktivitetsTilskudPeriode")))
            End If
            If (Not (ds.Tables("AktivitetsTilskudDato")) Is Nothing) Then
                MyBase.Tables.Add(New AktivitetsTilskudDatoDataTable(ds.Tables("AktivitetsTilskudDato")))
            End If
            If (Not (ds.Tables("SpecialForbundPeriode")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialForbundPeriodeDataTable(ds.Tables("SpecialForbundPeriode")))
            End If
            If (Not (ds.Tables("SpecialForbundDato")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialForbundDatoDataTable(ds.Tables("SpecialForbundDato")))
            End If
            If (Not (ds.Tables("getAldersGruppe")) Is Nothing) Then
                MyBase.Tables.Add(New getAldersGruppeDataTable(ds.Tables("getAldersGruppe")))
            End If
            If (Not (ds.Tables("SF_MedlemmerDato")) Is Nothing) Then
                MyBase.Tables.Add(New SF_MedlemmerDatoDataTable(ds.Tables("SF_MedlemmerDato")))
            End If
            If (Not (ds.Tables("SF_MedlemmerPeriode")) Is Nothing) Then
                MyBase.Tables.Add(New SF_MedlemmerPeriodeDataTable(ds.Tables("SF_MedlemmerPeriode")))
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
    Public ReadOnly Property viewStatistikAldersGrupper() As viewStatistikAldersGrupperDataTable
        Get
            Return Me.tableviewStatistikAldersGrupper
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EditStatistikAldersGrupper() As EditStatistikAldersGrupperDataTable
        Get
            Return Me.tableEditStatistikAldersGrupper
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TilskudKrevetKonto() As TilskudKrevetKontoDataTable
        Get
            Return Me.tableTilskudKrevetKonto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedlemsTilskudPeriode() As MedlemsTilskudPeriodeDataTable
        Get
            Return Me.tableMedlemsTilskudPeriode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedlemsTilskudDato() As MedlemsTilskudDatoDataTable
        Get
            Return Me.tableMedlemsTilskudDato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AktivitetsTilskudPeriode() As AktivitetsTilskudPeriodeDataTable
        Get
            Return Me.tableAktivitetsTilskudPeriode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AktivitetsTilskudDato() As AktivitetsTilskudDatoDataTable
        Get
            Return Me.tableAktivitetsTilskudDato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SpecialForbundPeriode() As SpecialForbundPeriodeDataTable
        Get
            Return Me.tableSpecialForbundPeriode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SpecialForbundDato() As SpecialForbundDatoDataTable
        Get
            Return Me.tableSpecialForbundDato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property getAldersGruppe() As getAldersGruppeDataTable
        Get
            Return Me.tablegetAldersGruppe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SF_MedlemmerDato() As SF_MedlemmerDatoDataTable
        Get
            Return Me.tableSF_MedlemmerDato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SF_MedlemmerPeriode() As SF_MedlemmerPeriodeDataTable
        Get
            Return Me.tableSF_MedlemmerPeriode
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
        Dim cln As dsStatistik = CType(MyBase.Clone,dsStatistik)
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
            If (Not (ds.Tables("viewStatistikAldersGrupper")) Is Nothing) Then
                MyBase.Tables.Add(New viewStatistikAldersGrupperDataTable(ds.Tables("viewStatistikAldersGrupper")))
            End If
            If (Not (ds.Tables("EditStatistikAldersGrupper")) Is Nothing) Then
                MyBase.Tables.Add(New EditStatistikAldersGrupperDataTable(ds.Tables("EditStatistikAldersGrupper")))
            End If
            If (Not (ds.Tables("TilskudKrevetKonto")) Is Nothing) Then
                MyBase.Tables.Add(New TilskudKrevetKontoDataTable(ds.Tables("TilskudKrevetKonto")))
            End If
            If (Not (ds.Tables("MedlemsTilskudPeriode")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemsTilskudPeriodeDataTable(ds.Tables("MedlemsTilskudPeriode")))
            End If
            If (Not (ds.Tables("MedlemsTilskudDato")) Is Nothing) Then
                MyBase.Tables.Add(New MedlemsTilskudDatoDataTable(ds.Tables("MedlemsTilskudDato")))
            End If
            If (Not (ds.Tables("AktivitetsTilskudPeriode")) Is Nothing) Then
                MyBase.Tables.Add(New AktivitetsTilskudPeriodeDataTable(ds.Tables("AktivitetsTilskudPeriode")))
            End If
            If (Not (ds.Tables("AktivitetsTilskudDato")) Is Nothing) Then
                MyBase.Tables.Add(New AktivitetsTilskudDatoDataTable(ds.Tables("AktivitetsTilskudDato")))
            End If
            If (Not (ds.Tables("SpecialForbundPeriode")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialForbundPeriodeDataTable(ds.Tables("SpecialForbundPeriode")))
            End If
            If (Not (ds.Tables("SpecialForbundDato")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialForbundDatoDataTable(ds.Tables("SpecialForbundDato")))
            End If
            If (Not (ds.Tables("getAldersGruppe")) Is Nothing) Then
                MyBase.Tables.Add(New getAldersGruppeDataTable(ds.Tables("getAldersGruppe")))
            End If
            If (Not (ds.Tables("SF_MedlemmerDato")) Is Nothing) Then
                MyBase.Tables.Add(New SF_MedlemmerDatoDataTable(ds.Tables("SF_MedlemmerDato")))
            End If
            If (Not (ds.Tables("SF_MedlemmerPeriode")) Is Nothing) Then
                MyBase.Tables.Add(New SF_MedlemmerPeriodeDataTable(ds.Tables("SF_MedlemmerPeriode")))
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
        Me.tableviewStatistikAldersGrupper = CType(MyBase.Tables("viewStatistikAldersGrupper"),viewStatistikAldersGrupperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewStatistikAldersGrupper) Is Nothing) Then
                Me.tableviewStatistikAldersGrupper.InitVars
            End If
        End If
        Me.tableEditStatistikAldersGrupper = CType(MyBase.Tables("EditStatistikAldersGrupper"),EditStatistikAldersGrupperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEditStatistikAldersGrupper) Is Nothing) Then
                Me.tableEditStatistikAldersGrupper.InitVars
            End If
        End If
        Me.tableTilskudKrevetKonto = CType(MyBase.Tables("TilskudKrevetKonto"),TilskudKrevetKontoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTilskudKrevetKonto) Is Nothing) Then
                Me.tableTilskudKrevetKonto.InitVars
            End If
        End If
        Me.tableMedlemsTilskudPeriode = CType(MyBase.Tables("MedlemsTilskudPeriode"),MedlemsTilskudPeriodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlemsTilskudPeriode) Is Nothing) Then
                Me.tableMedlemsTilskudPeriode.InitVars
            End If
        End If
        Me.tableMedlemsTilskudDato = CType(MyBase.Tables("MedlemsTilskudDato"),MedlemsTilskudDatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedlemsTilskudDato) Is Nothing) Then
                Me.tableMedlemsTilskudDato.InitVars
            End If
        End If
        Me.tableAktivitetsTilskudPeriode = CType(MyBase.Tables("AktivitetsTilskudPeriode"),AktivitetsTilskudPeriodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAktivitetsTilskudPeriode) Is Nothing) Then
                Me.tableAktivitetsTilskudPeriode.InitVars
            End If
        End If
        Me.tableAktivitetsTilskudDato = CType(MyBase.Tables("AktivitetsTilskudDato"),AktivitetsTilskudDatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAktivitetsTilskudDato) Is Nothing) Then
                Me.tableAktivitetsTilskudDato.InitVars
            End If
        End If
        Me.tableSpecialForbundPeriode = CType(MyBase.Tables("SpecialForbundPeriode"),SpecialForbundPeriodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpecialForbundPeriode) Is Nothing) Then
                Me.tableSpecialForbundPeriode.InitVars
            End If
        End If
        Me.tableSpecialForbundDato = CType(MyBase.Tables("SpecialForbundDato"),SpecialForbundDatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpecialForbundDato) Is Nothing) Then
                Me.tableSpecialForbundDato.InitVars
            End If
        End If
        Me.tablegetAldersGruppe = CType(MyBase.Tables("getAldersGruppe"),getAldersGruppeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegetAldersGruppe) Is Nothing) Then
                Me.tablegetAldersGruppe.InitVars
            End If
        End If
        Me.tableSF_MedlemmerDato = CType(MyBase.Tables("SF_MedlemmerDato"),SF_MedlemmerDatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSF_MedlemmerDato) Is Nothing) Then
                Me.tableSF_MedlemmerDato.InitVars
            End If
        End If
        Me.tableSF_MedlemmerPeriode = CType(MyBase.Tables("SF_MedlemmerPeriode"),SF_MedlemmerPeriodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSF_MedlemmerPeriode) Is Nothing) Then
                Me.tableSF_MedlemmerPeriode.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsStatistik"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsStatistik.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableviewStatistikAldersGrupper = New viewStatistikAldersGrupperDataTable()
        MyBase.Tables.Add(Me.tableviewStatistikAldersGrupper)
        Me.tableEditStatistikAldersGrupper = New EditStatistikAldersGrupperDataTable()
        MyBase.Tables.Add(Me.tableEditStatistikAldersGrupper)
        Me.tableTilskudKrevetKonto = New TilskudKrevetKontoDataTable()
        MyBase.Tables.Add(Me.tableTilskudKrevetKonto)
        Me.tableMedlemsTilskudPeriode = New MedlemsTilskudPeriodeDataTable()
        MyBase.Tables.Add(Me.tableMedlemsTilskudPeriode)
        Me.tableMedlemsTilskudDato = New MedlemsTilskudDatoDataTable()
        MyBase.Tables.Add(Me.tableMedlemsTilskudDato)
        Me.tableAktivitetsTilskudPeriode = New AktivitetsTilskudPeriodeDataTable()
        MyBase.Tables.Add(Me.tableAktivitetsTilskudPeriode)
        Me.tableAktivitetsTilskudDato = New AktivitetsTilskudDatoDataTable()
        MyBase.Tables.Add(Me.tableAktivitetsTilskudDato)
        Me.tableSpecialForbundPeriode = New SpecialForbundPeriodeDataTable()
        MyBase.Tables.Add(Me.tableSpecialForbundPeriode)
        Me.tableSpecialForbundDato = New SpecialForbundDatoDataTable()
        MyBase.Tables.Add(Me.tableSpecialForbundDato)
        Me.tablegetAldersGruppe = New getAldersGruppeDataTable()
        MyBase.Tables.Add(Me.tablegetAldersGruppe)
        Me.tableSF_MedlemmerDato = New SF_MedlemmerDatoDataTable()
        MyBase.Tables.Add(Me.tableSF_MedlemmerDato)
        Me.tableSF_MedlemmerPeriode = New SF_MedlemmerPeriodeDataTable()
        MyBase.Tables.Add(Me.tableSF_MedlemmerPeriode)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeviewStatistikAldersGrupper() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEditStatistikAldersGrupper() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTilskudKrevetKonto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedlemsTilskudPeriode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedlemsTilskudDato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAktivitetsTilskudPeriode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAktivitetsTilskudDato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSpecialForbundPeriode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSpecialForbundDato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegetAldersGruppe() As Boolean
        Return false
    End Function
    
End Class
