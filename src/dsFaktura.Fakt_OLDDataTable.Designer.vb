Partial Public Class dsFaktura
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Fakt_OLDDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fakt_OLDRow)
        
        Private columnBilagNummer As Global.System.Data.DataColumn
        
        Private columnBetaler As Global.System.Data.DataColumn
        
        Private columnBetalerAdr1 As Global.System.Data.DataColumn
        
        Private columnBetalerAdr2 As Global.System.Data.DataColumn
        
        Private columnBetalerPostNr As Global.System.Data.DataColumn
        
        Private columnBetalerBy As Global.System.Data.DataColumn
        
        Private columnForfaldsdato As Global.System.Data.DataColumn
        
        Private columnNyder As Global.System.Data.DataColumn
        
        Private columnLangPosteringText As Global.System.Data.DataColumn
        
        Private columnBogførDato As Global.System.Data.DataColumn
        
        Private columnPosteringType As Global.System.Data.DataColumn
        
        Private columnPeriodeFra As Global.System.Data.DataColumn
        
        Private columnPeriodeTil As Global.System.Data.DataColumn
        
        Private columnBeloeb As Global.System.Data.DataColumn
        
        Private columnBetalerNr As Global.System.Data.DataColumn
        
        Private columnBetalerIdentTekst As Global.System.Data.DataColumn
        
        Private columnFastTekst As Global.System.Data.DataColumn
        
        Private columnBankTekst As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fakt_OLDRowChanged As Fakt_OLDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fakt_OLDRowDeleting As Fakt_OLDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fakt_OLDRowDeleted As Fakt_OLDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFakt_OLDRow(ByVal row As Fakt_OLDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFakt_OLDRow( _
                    ByVal BilagNummer As Integer,  _
                    ByVal Betaler As String,  _
                    ByVal BetalerAdr1 As String,  _
                    ByVal BetalerAdr2 As String,  _
                    ByVal BetalerPostNr As String,  _
                    ByVal BetalerBy As String,  _
                    ByVal Forfaldsdato As Date,  _
                    ByVal Nyder As String,  _
                    ByVal LangPosteringText As String,  _
                    ByVal BogførDato As Date,  _
                    ByVal PosteringType As String,  _
                    ByVal PeriodeFra As Date,  _
                    ByVal PeriodeTil As Date,  _
                    ByVal Beloeb As Decimal,  _
                    ByVal BetalerNr As Integer,  _
                    ByVal BetalerIdentTekst As String,  _
                    ByVal FastTekst As String,  _
                    ByVal BankTekst As String) As Fakt_OLDRow
            Dim rowFakt_OLDRow As Fakt_OLDRow = CType(Me.NewRow,Fakt_OLDRow)
            Dim columnValuesArray() As Object = New Object() {BilagNummer, Betaler, BetalerAdr1, BetalerAdr2, BetalerPostNr, BetalerBy, Forfaldsdato, Nyder, LangPosteringText, BogførDato, PosteringType, PeriodeFra, PeriodeTil, Beloeb, BetalerNr, BetalerIdentTekst, FastTekst, BankTekst}
            rowFakt_OLDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFakt_OLDRow)
            Return rowFakt_OLDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fakt_OLDDataTable = CType(MyBase.Clone,Fakt_OLDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fakt_OLDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columnBetaler = MyBase.Columns("Betaler")
            Me.columnBetalerAdr1 = MyBase.Columns("BetalerAdr1")
            Me.columnBetalerAdr2 = MyBase.Columns("BetalerAdr2")
            Me.columnBetalerPostNr = MyBase.Columns("BetalerPostNr")
            Me.columnBetalerBy = MyBase.Columns("BetalerBy")
            Me.columnForfaldsdato = MyBase.Columns("Forfaldsdato")
            Me.columnNyder = MyBase.Columns("Nyder")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnBogførDato = MyBase.Columns("BogførDato")
            Me.columnPosteringType = MyBase.Columns("PosteringType")
            Me.columnPeriodeFra = MyBase.Columns("PeriodeFra")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnBeloeb = MyBase.Columns("Beloeb")
            Me.columnBetalerNr = MyBase.Columns("BetalerNr")
            Me.columnBetalerIdentTekst = MyBase.Columns("BetalerIdentTekst")
            Me.columnFastTekst = MyBase.Columns("FastTekst")
            Me.columnBankTekst = MyBase.Columns("BankTekst")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
            Me.columnBetaler = New Global.System.Data.DataColumn("Betaler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetaler)
            Me.columnBetalerAdr1 = New Global.System.Data.DataColumn("BetalerAdr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerAdr1)
            Me.columnBetalerAdr2 = New Global.System.Data.DataColumn("BetalerAdr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerAdr2)
            Me.columnBetalerPostNr = New Global.System.Data.DataColumn("BetalerPostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerPostNr)
            Me.columnBetalerBy = New Global.System.Data.DataColumn("BetalerBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerBy)
            Me.columnForfaldsdato = New Global.System.Data.DataColumn("Forfaldsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForfaldsdato)
            Me.columnNyder = New Global.System.Data.DataColumn("Nyder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyder)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnBogførDato = New Global.System.Data.DataColumn("BogførDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBogførDato)
            Me.columnPosteringType = New Global.System.Data.DataColumn("PosteringType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringType)
            Me.columnPeriodeFra = New Global.System.Data.DataColumn("PeriodeFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeFra)
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnBeloeb = New Global.System.Data.DataColumn("Beloeb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeloeb)
            Me.columnBetalerNr = New Global.System.Data.DataColumn("BetalerNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerNr)
            Me.columnBetalerIdentTekst = New Global.System.Data.DataColumn("BetalerIdentTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerIdentTekst)
            Me.columnFastTekst = New Global.System.Data.DataColumn("FastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastTekst)
            Me.columnBankTekst = New Global.System.Data.DataColumn("BankTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankTekst)
            Me.columnBetaler.MaxLength = 40
            Me.columnBetalerAdr1.MaxLength = 40
            Me.columnBetalerAdr2.MaxLength = 40
            Me.columnBetalerPostNr.MaxLength = 4
            Me.columnBetalerBy.MaxLength = 255
            Me.columnNyder.MaxLength = 40
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnPosteringType.AllowDBNull = false
            Me.columnPosteringType.MaxLength = 1
            Me.columnBeloeb.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFakt_OLDRow() As Fakt_OLDRow
            Return CType(Me.NewRow,Fakt_OLDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fakt_OLDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fakt_OLDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Fakt_OLDRowChanged(Me, New Fakt_OLDRowChangeEvent(CType(e.Row,Fakt_OLDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Fakt_OLDRowChanging(Me, New Fakt_OLDRowChangeEvent(CType(e.Row,Fakt_OLDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Fakt_OLDRowDeleted(Me, New Fakt_OLDRowChangeEvent(CType(e.Row,Fakt_OLDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Fakt_OLDRowDeleting(Me, New Fakt_OLDRowChangeEvent(CType(e.Row,Fakt_OLDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFakt_OLDRow(ByVal row As Fakt_OLDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsFaktura = New dsFaktura()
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
            attribute2.FixedValue = "Fakt_OLDDataTable"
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
    Partial Public Class FakturaRow
        Inherits Global.System.Data.DataRow
        
        Private tableFaktura As FakturaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFaktura = CType(Me.Table,FakturaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeriodeFra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.PeriodeFraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeFra' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.PeriodeFraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BogførDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.BogførDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BogførDato' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.BogførDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Belob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.BelobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Belob' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.BelobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Moms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.MomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moms' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.MomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nyder() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.NyderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nyder' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.NyderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BilagNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.BilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilagNummer' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.BilagNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.BetalerNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerNr' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.BetalerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.BetalerNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerNavn' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.BetalerNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.TekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tekst' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.TekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpkrevningsMetode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.OpkrevningsMetodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpkrevningsMetode' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.OpkrevningsMetodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosteringType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.PosteringTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosteringType' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.PosteringTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.LicensNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensNavn' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.LicensNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensAdresse1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.LicensAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensAdresse1' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.LicensAdresse1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensAdresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktura.LicensAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensAdresse2' in table 'Faktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktura.LicensAdresse2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
