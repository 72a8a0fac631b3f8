'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsKasseKladdePosteringEdit"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsKasseKladdePosteringEdit
    Inherits Global.System.Data.DataSet
    
    Private tablePosteringer As PosteringerDataTable
    
    Private tableNU___KontoPlanNummer As NU___KontoPlanNummerDataTable
    
    Private tablelookupKreditDebet As lookupKreditDebetDataTable
    
    Private tableDebitorer As DebitorerDataTable
    
    Private tableKreditorer As KreditorerDataTable
    
    Private tableNU____KontoPlan As NU____KontoPlanDataTable
    
    Private tableBilagExists As BilagExistsDataTable
    
    Private tableinsPosteringer As insPosteringerDataTable
    
    Private tablePBS_Advis As PBS_AdvisDataTable
    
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
            If (Not (ds.Tables("Posteringer")) Is Nothing) Then
                MyBase.Tables.Add(New PosteringerDataTable(ds.Tables("Posteringer")))
            End If
            If (Not (ds.Tables("NU___KontoPlanNummer")) Is Nothing) Then
                MyBase.Tables.Add(New NU___KontoPlanNummerDataTable(ds.Tables("NU___KontoPlanNummer")))
            End If
            If (Not (ds.Tables("lookupKreditDebet")) Is Nothing) Then
                MyBase.Tables.Add(New lookupKreditDebetDataTable(ds.Tables("lookupKreditDebet")))
            End If
            If (Not (ds.Tables("Debitorer")) Is Nothing) Then
                MyBase.Tables.Add(New DebitorerDataTable(ds.Tables("Debitorer")))
            End If
            If (Not (ds.Tables("Kreditorer")) Is Nothing) Then
                MyBase.Tables.Add(New KreditorerDataTable(ds.Tables("Kreditorer")))
            End If
            If (Not (ds.Tables("NU____KontoPlan")) Is Nothing) Then
                MyBase.Tables.Add(New NU____KontoPlanDataTable(ds.Tables("NU____KontoPlan")))
            End If
            If (Not (ds.Tables("BilagExists")) Is Nothing) Then
                MyBase.Tables.Add(New BilagExistsDataTable(ds.Tables("BilagExists")))
            End If
            If (Not (ds.Tables("insPosteringer")) Is Nothing) Then
                MyBase.Tables.Add(New insPosteringerDataTable(ds.Tables("insPosteringer")))
            End If
            If (Not (ds.Tables("PBS_Advis")) Is Nothing) Then
                MyBase.Tables.Add(New PBS_AdvisDataTable(ds.Tables("PBS_Advis")))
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
    Public ReadOnly Property Posteringer() As PosteringerDataTable
        Get
            Return Me.tablePosteringer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NU___KontoPlanNummer() As NU___KontoPlanNummerDataTable
        Get
            Return Me.tableNU___KontoPlanNummer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lookupKreditDebet() As lookupKreditDebetDataTable
        Get
            Return Me.tablelookupKreditDebet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Debitorer() As DebitorerDataTable
        Get
            Return Me.tableDebitorer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kreditorer() As KreditorerDataTable
        Get
            Return Me.tableKreditorer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NU____KontoPlan() As NU____KontoPlanDataTable
        Get
            Return Me.tableNU____KontoPlan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BilagExists() As BilagExistsDataTable
        Get
            Return Me.tableBilagExists
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property insPosteringer() As insPosteringerDataTable
        Get
            Return Me.tableinsPosteringer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PBS_Advis() As PBS_AdvisDataTable
        Get
            Return Me.tablePBS_Advis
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
        Dim cln As dsKasseKladdePosteringEdit = CType(MyBase.Clone,dsKasseKladdePosteringEdit)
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
            If (Not (ds.Tables("Posteringer")) Is Nothing) Then
                MyBase.Tables.Add(New PosteringerDataTable(ds.Tables("Posteringer")))
            End If
            If (Not (ds.Tables("NU___KontoPlanNummer")) Is Nothing) Then
                MyBase.Tables.Add(New NU___KontoPlanNummerDataTable(ds.Tables("NU___KontoPlanNummer")))
            End If
            If (Not (ds.Tables("lookupKreditDebet")) Is Nothing) Then
                MyBase.Tables.Add(New lookupKreditDebetDataTable(ds.Tables("lookupKreditDebet")))
            End If
            If (Not (ds.Tables("Debitorer")) Is Nothing) Then
                MyBase.Tables.Add(New DebitorerDataTable(ds.Tables("Debitorer")))
            End If
            If (Not (ds.Tables("Kreditorer")) Is Nothing) Then
                MyBase.Tables.Add(New KreditorerDataTable(ds.Tables("Kreditorer")))
            End If
            If (Not (ds.Tables("NU____KontoPlan")) Is Nothing) Then
                MyBase.Tables.Add(New NU____KontoPlanDataTable(ds.Tables("NU____KontoPlan")))
            End If
            If (Not (ds.Tables("BilagExists")) Is Nothing) Then
                MyBase.Tables.Add(New BilagExistsDataTable(ds.Tables("BilagExists")))
            End If
            If (Not (ds.Tables("insPosteringer")) Is Nothing) Then
                MyBase.Tables.Add(New insPosteringerDataTable(ds.Tables("insPosteringer")))
            End If
            If (Not (ds.Tables("PBS_Advis")) Is Nothing) Then
                MyBase.Tables.Add(New PBS_AdvisDataTable(ds.Tables("PBS_Advis")))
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
        Me.tablePosteringer = CType(MyBase.Tables("Posteringer"),PosteringerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosteringer) Is Nothing) Then
                Me.tablePosteringer.InitVars
            End If
        End If
        Me.tableNU___KontoPlanNummer = CType(MyBase.Tables("NU___KontoPlanNummer"),NU___KontoPlanNummerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNU___KontoPlanNummer) Is Nothing) Then
                Me.tableNU___KontoPlanNummer.InitVars
            End If
        End If
        Me.tablelookupKreditDebet = CType(MyBase.Tables("lookupKreditDebet"),lookupKreditDebetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelookupKreditDebet) Is Nothing) Then
                Me.tablelookupKreditDebet.InitVars
            End If
        End If
        Me.tableDebitorer = CType(MyBase.Tables("Debitorer"),DebitorerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDebitorer) Is Nothing) Then
                Me.tableDebitorer.InitVars
            End If
        End If
        Me.tableKreditorer = CType(MyBase.Tables("Kreditorer"),KreditorerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKreditorer) Is Nothing) Then
                Me.tableKreditorer.InitVars
            End If
        End If
        Me.tableNU____KontoPlan = CType(MyBase.Tables("NU____KontoPlan"),NU____KontoPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNU____KontoPlan) Is Nothing) Then
                Me.tableNU____KontoPlan.InitVars
            End If
        End If
        Me.tableBilagExists = CType(MyBase.Tables("BilagExists"),BilagExistsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilagExists) Is Nothing) Then
                Me.tableBilagExists.InitVars
            End If
        End If
        Me.tableinsPosteringer = CType(MyBase.Tables("insPosteringer"),insPosteringerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinsPosteringer) Is Nothing) Then
                Me.tableinsPosteringer.InitVars
            End If
        End If
        Me.tablePBS_Advis = CType(MyBase.Tables("PBS_Advis"),PBS_AdvisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePBS_Advis) Is Nothing) Then
                Me.tablePBS_Advis.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsKasseKladdePosteringEdit"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKasseKladdePosteringEdit.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePosteringer = New PosteringerDataTable()
        MyBase.Tables.Add(Me.tablePosteringer)
        Me.tableNU___KontoPlanNummer = New NU___KontoPlanNummerDataTable()
        MyBase.Tables.Add(Me.tableNU___KontoPlanNummer)
        Me.tablelookupKreditDebet = New lookupKreditDebetDataTable()
        MyBase.Tables.Add(Me.tablelookupKreditDebet)
        Me.tableDebitorer = New DebitorerDataTable()
        MyBase.Tables.Add(Me.tableDebitorer)
        Me.tableKreditorer = New KreditorerDataTable()
        MyBase.Tables.Add(Me.tableKreditorer)
        Me.tableNU____KontoPlan = New NU____KontoPlanDataTable()
        MyBase.Tables.Add(Me.tableNU____KontoPlan)
        Me.tableBilagExists = New BilagExistsDataTable()
        MyBase.Tables.Add(Me.tableBilagExists)
        Me.tableinsPosteringer = New insPosteringerDataTable()
        MyBase.Tables.Add(Me.tableinsPosteringer)
        Me.tablePBS_Advis = New PBS_AdvisDataTable()
        MyBase.Tables.Add(Me.tablePBS_Advis)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePosteringer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNU___KontoPlanNummer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelookupKreditDebet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDebitorer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKreditorer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNU____KontoPlan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBilagExists() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeinsPosteringer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePBS_Advis() As Boolean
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
        Dim ds As dsKasseKladdePosteringEdit = New dsKasseKladdePosteringEdit()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PosteringerDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosteringerRow)
        
        Private columnPosteringIdent As Global.System.Data.DataColumn
        
        Private columnArsRegnskab As Global.System.Data.DataColumn
        
        Private columnKonto As Global.System.Data.DataColumn
        
        Private columnBilagNummer As Global.System.Data.DataColumn
        
        Private columnTmpBilagNummer As Global.System.Data.DataColumn
        
        Private columnBogførDato As Global.System.Data.DataColumn
        
        Private columnKortPosteringText As Global.System.Data.DataColumn
        
        Private columnKredit As Global.System.Data.DataColumn
        
        Private columnDebet As Global.System.Data.DataColumn
        
        Private columnMomsKonto As Global.System.Data.DataColumn
        
        Private columnKreditMoms As Global.System.Data.DataColumn
        
        Private columnDebetMoms As Global.System.Data.DataColumn
        
        Private columnPeriodeFra As Global.System.Data.DataColumn
        
        Private columnMedlemIdent As Global.System.Data.DataColumn
        
        Private columnBetalerMedlemIdent As Global.System.Data.DataColumn
        
        Private columnKreditorIdent As Global.System.Data.DataColumn
        
        Private columnAftaleIdent As Global.System.Data.DataColumn
        
        Private columnHestIdent As Global.System.Data.DataColumn
        
        Private columnPosteringType As Global.System.Data.DataColumn
        
        Private columnPeriodeTil As Global.System.Data.DataColumn
        
        Private columnLangPosteringText As Global.System.Data.DataColumn
        
        Private columnMomsAfregningsDato As Global.System.Data.DataColumn
        
        Private columnFlag As Global.System.Data.DataColumn
        
        Private columnOpkrevMedie As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PosteringerRowChanging As PosteringerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PosteringerRowChanged As PosteringerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PosteringerRowDeleting As PosteringerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PosteringerRowDeleted As PosteringerRowChangeEventHandler
        
    End Class
    
End Class
