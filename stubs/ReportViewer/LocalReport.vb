' Stand-in for Microsoft.Reporting.WinForms: LocalReport. It reads the report definition (.rdlc)
' from the calling program's embedded resources, checks parameter and data source names against
' it, and renders a plain document: a title, the parameters (name = value) and, for each
' DataSet of the report, the rows of its data source (the columns are the DataSet's fields that
' the source has). It does not lay out the report's own body.
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public NotInheritable Class LocalReport
        Private _resource As String
        Private _definition As ReportDefinition
        Private ReadOnly _dataSources As New ReportDataSourceCollection()
        ' Values set through SetParameters, by parameter name (the names are checked against the
        ' report definition, which is case-sensitive like the report's own expressions).
        Private ReadOnly _parameterValues As New Dictionary(Of String, String())(StringComparer.Ordinal)

        Public Sub New()
        End Sub

        ''' <summary>The manifest resource name of the .rdlc, e.g. "IxdeRix.KontoUdtog.rdlc". It is
        ''' looked up in the entry assembly and then in every loaded assembly. Choosing another
        ''' report forgets the parameter values set for the previous one.</summary>
        Public Property ReportEmbeddedResource As String
            Get
                Return _resource
            End Get
            Set(value As String)
                If Not String.Equals(_resource, value, StringComparison.Ordinal) Then
                    _resource = value
                    _definition = Nothing
                    _parameterValues.Clear()
                End If
            End Set
        End Property

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ''' <summary>Sets the values of the named parameters. Throws an ArgumentException naming the
        ''' parameter when the report defines no parameter of that name (nothing is set then).</summary>
        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            If parameters Is Nothing Then Throw New ArgumentNullException(NameOf(parameters))
            Dim def = Definition()
            Dim list = parameters.ToList()
            For Each p In list
                If p Is Nothing Then Throw New ArgumentNullException(NameOf(parameters), "A parameter in the list is Nothing.")
                If p.Name Is Nothing OrElse Not def.Parameters.ContainsKey(p.Name) Then
                    Throw New ArgumentException(String.Format(CultureInfo.InvariantCulture,
                        "The report '{0}' defines no parameter named '{1}'. Its parameters: {2}.",
                        _resource, p.Name, NamesOrNone(def.Parameters.Keys)))
                End If
            Next
            For Each p In list
                Dim values(p.Values.Count - 1) As String
                p.Values.CopyTo(values, 0)
                _parameterValues(p.Name) = values
            Next
        End Sub

        ''' <summary>Renders the report in the given format: "PDF" (a PDF document), "Image" or
        ''' "EMF" (a PNG picture), "Excel" (SpreadsheetML XML), anything else plain UTF-8 text.</summary>
        Public Function Render(format As String) As Byte()
            Dim mimeType As String = Nothing, encoding As String = Nothing, extension As String = Nothing
            Dim streams As String() = Nothing, warnings As Warning() = Nothing
            Return Render(format, Nothing, mimeType, encoding, extension, streams, warnings)
        End Function

        ''' <summary>As Render(format); deviceInfo is ignored, streams and warnings come back empty.</summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            Dim content = BuildContent()
            streams = New String() {}
            warnings = New Warning() {}
            encoding = Nothing
            Select Case If(format, "").Trim().ToUpperInvariant()
                Case "PDF"
                    mimeType = "application/pdf"
                    fileNameExtension = "pdf"
                    Return PlainRenderer.ToPdf(content)
                Case "IMAGE", "EMF"
                    mimeType = "image/png"
                    fileNameExtension = "png"
                    Return PlainRenderer.ToPng(content)
                Case "EXCEL", "EXCELOPENXML"
                    mimeType = "application/vnd.ms-excel"
                    fileNameExtension = "xls"
                    encoding = "utf-8"
                    Return PlainRenderer.ToSpreadsheetXml(content)
                Case Else
                    mimeType = "text/plain"
                    fileNameExtension = "txt"
                    encoding = "utf-8"
                    Return PlainRenderer.ToText(content)
            End Select
        End Function

        ' ---------------------------------------------------------------------------------------
        ' Content

        ''' <summary>Collects what a rendering shows. Throws when the report cannot be found or a
        ''' data source names no DataSet of the report.</summary>
        Friend Function BuildContent() As ReportContent
            Dim def = Definition()
            For Each source In _dataSources
                If source Is Nothing OrElse source.Name Is Nothing OrElse Not def.DataSets.ContainsKey(source.Name) Then
                    Throw New InvalidOperationException(String.Format(CultureInfo.InvariantCulture,
                        "The report '{0}' defines no DataSet named '{1}'. Its DataSets: {2}.",
                        _resource, If(source Is Nothing, Nothing, source.Name), NamesOrNone(def.DataSets.Keys)))
                End If
            Next

            Dim content As New ReportContent With {.Title = ShortName(_resource)}
            For Each name In def.Parameters.Keys
                Dim values As String() = Nothing
                If Not _parameterValues.TryGetValue(name, values) Then values = def.Parameters(name)
                content.Parameters.Add(New KeyValuePair(Of String, String)(name, String.Join(", ", values)))
            Next
            For Each ds In def.DataSets.Values
                Dim source = _dataSources.FirstOrDefault(Function(s) s.Name = ds.Name)
                content.Tables.Add(ReadTable(ds, source))
            Next
            Return content
        End Function

        Private Shared Function ReadTable(ds As DataSetDefinition, source As ReportDataSource) As ReportTable
            Dim table As New ReportTable With {.Name = ds.Name, .Supplied = source IsNot Nothing}
            If source Is Nothing OrElse source.Value Is Nothing OrElse TypeOf source.Value Is String Then Return table

            Dim props = ListBindingHelper.GetListItemProperties(source.Value)
            Dim items = TryCast(ListBindingHelper.GetList(source.Value), IEnumerable)
            Dim getters As New List(Of PropertyDescriptor)
            If ds.Fields.Count = 0 Then
                ' A DataSet declared without fields: show every column of the source.
                For Each pd As PropertyDescriptor In props
                    table.Columns.Add(pd.Name)
                    getters.Add(pd)
                Next
            Else
                For Each f In ds.Fields
                    Dim pd = props.Find(f.DataField, True)
                    If pd Is Nothing AndAlso f.DataField <> f.Name Then pd = props.Find(f.Name, True)
                    If pd IsNot Nothing Then
                        table.Columns.Add(f.Name)
                        getters.Add(pd)
                    End If
                Next
            End If
            If items Is Nothing Then Return table
            For Each item In items
                Dim row(getters.Count - 1) As Object
                For i = 0 To getters.Count - 1
                    Try
                        row(i) = getters(i).GetValue(item)
                    Catch ex As Exception When TypeOf ex Is StrongTypingException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is TargetInvocationException
                        row(i) = Nothing   ' a typed DataRow throws for DBNull in a non-nullable column
                    End Try
                Next
                table.Rows.Add(row)
            Next
            Return table
        End Function

        Private Shared Function ShortName(resource As String) As String
            If String.IsNullOrEmpty(resource) Then Return "(no report)"
            Dim s = resource
            If s.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then s = s.Substring(0, s.Length - 5)
            Dim dot = s.LastIndexOf("."c)
            Return If(dot >= 0, s.Substring(dot + 1), s)
        End Function

        Private Shared Function NamesOrNone(names As IEnumerable(Of String)) As String
            Dim all = String.Join(", ", names)
            Return If(all.Length = 0, "(none)", all)
        End Function

        ' ---------------------------------------------------------------------------------------
        ' Report definition

        Friend Function Definition() As ReportDefinition
            If _definition Is Nothing Then
                If String.IsNullOrEmpty(_resource) Then
                    Throw New InvalidOperationException("The report definition has not been specified (ReportEmbeddedResource is empty).")
                End If
                Using stream = OpenResource(_resource)
                    If stream Is Nothing Then
                        Throw New InvalidOperationException(String.Format(CultureInfo.InvariantCulture,
                            "The report definition '{0}' is not an embedded resource of the program or of any loaded assembly.", _resource))
                    End If
                    _definition = ReportDefinition.Load(stream, _resource)
                End Using
            End If
            Return _definition
        End Function

        Private Shared Function OpenResource(name As String) As Stream
            Dim seen As New HashSet(Of Assembly)
            Dim candidates = New Assembly() {Assembly.GetEntryAssembly()}.Concat(AppDomain.CurrentDomain.GetAssemblies())
            For Each asm In candidates
                If asm Is Nothing OrElse asm.IsDynamic OrElse Not seen.Add(asm) Then Continue For
                Try
                    Dim s = asm.GetManifestResourceStream(name)
                    If s IsNot Nothing Then Return s
                Catch ex As NotSupportedException
                Catch ex As FileNotFoundException
                End Try
            Next
            Return Nothing
        End Function

    End Class

    ''' <summary>What this stand-in reads from an .rdlc: the DataSets with their fields and the
    ''' report parameters with their literal default values. Element names are matched by local
    ''' name, so any RDL namespace version is accepted.</summary>
    Friend NotInheritable Class ReportDefinition
        Public ReadOnly DataSets As New Dictionary(Of String, DataSetDefinition)(StringComparer.Ordinal)
        ' Parameter name -> literal default values (empty when there is none).
        Public ReadOnly Parameters As New Dictionary(Of String, String())(StringComparer.Ordinal)

        Public Shared Function Load(stream As Stream, resourceName As String) As ReportDefinition
            Dim doc As XDocument
            Try
                doc = XDocument.Load(stream)
            Catch ex As Xml.XmlException
                Throw New InvalidOperationException("The report definition '" & resourceName & "' is not valid XML: " & ex.Message, ex)
            End Try
            Dim def As New ReportDefinition()
            For Each dsElement In Children(Children(doc.Root, "DataSets"), "DataSet")
                Dim ds As New DataSetDefinition With {.Name = CStr(dsElement.Attribute("Name"))}
                If ds.Name Is Nothing OrElse def.DataSets.ContainsKey(ds.Name) Then Continue For
                For Each fieldElement In Children(Children(dsElement, "Fields"), "Field")
                    Dim fieldName = CStr(fieldElement.Attribute("Name"))
                    If fieldName Is Nothing Then Continue For
                    Dim dataField = Children(fieldElement, "DataField").Select(Function(e) e.Value.Trim()).FirstOrDefault()
                    ds.Fields.Add(New FieldDefinition With {.Name = fieldName, .DataField = If(String.IsNullOrEmpty(dataField), fieldName, dataField)})
                Next
                def.DataSets.Add(ds.Name, ds)
            Next
            For Each pElement In Children(Children(doc.Root, "ReportParameters"), "ReportParameter")
                Dim name = CStr(pElement.Attribute("Name"))
                If name Is Nothing OrElse def.Parameters.ContainsKey(name) Then Continue For
                Dim defaults = Children(Children(Children(pElement, "DefaultValue"), "Values"), "Value") _
                    .Select(Function(e) e.Value).Where(Function(v) Not v.StartsWith("=", StringComparison.Ordinal)).ToArray()
                def.Parameters.Add(name, defaults)
            Next
            Return def
        End Function

        Private Shared Function Children(parent As XElement, localName As String) As IEnumerable(Of XElement)
            If parent Is Nothing Then Return Enumerable.Empty(Of XElement)()
            Return parent.Elements().Where(Function(e) e.Name.LocalName = localName)
        End Function

        Private Shared Function Children(parents As IEnumerable(Of XElement), localName As String) As IEnumerable(Of XElement)
            Return parents.SelectMany(Function(p) Children(p, localName))
        End Function
    End Class

    Friend NotInheritable Class DataSetDefinition
        Public Name As String
        Public ReadOnly Fields As New List(Of FieldDefinition)
    End Class

    Friend NotInheritable Class FieldDefinition
        Public Name As String
        Public DataField As String
    End Class

    ''' <summary>The plain content of one rendering.</summary>
    Friend NotInheritable Class ReportContent
        Public Title As String
        Public ReadOnly Parameters As New List(Of KeyValuePair(Of String, String))
        Public ReadOnly Tables As New List(Of ReportTable)
    End Class

    Friend NotInheritable Class ReportTable
        Public Name As String
        Public Supplied As Boolean
        Public ReadOnly Columns As New List(Of String)
        Public ReadOnly Rows As New List(Of Object())

        Public ReadOnly Property Caption As String
            Get
                If Not Supplied Then Return Name & ": no data source supplied"
                Return String.Format(CultureInfo.CurrentCulture, "{0}: {1} {2}", Name, Rows.Count, If(Rows.Count = 1, "row", "rows"))
            End Get
        End Property
    End Class

End Namespace
