Partial Public Class dsFaktura
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FakturaForsendelse_xxxDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaForsendelse_xxxRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BetalerNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekst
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
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosteringTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosteringType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensAdresse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensAdresse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensPostNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensPostNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicensByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensBy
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
        Public ReadOnly Property FakturaFastTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaFastTekst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodeTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeTil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BetalerAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BetalerAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerAdresse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BetalerPostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerPostNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BetalerByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForfaldsdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForfaldsdato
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
        Public ReadOnly Property BankInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerIdent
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FakturaForsendelse_xxxRow
            Get
                Return CType(Me.Rows(index),FakturaForsendelse_xxxRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaForsendelse_xxxRowChanging As FakturaForsendelse_xxxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaForsendelse_xxxRowChanged As FakturaForsendelse_xxxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaForsendelse_xxxRowDeleting As FakturaForsendelse_xxxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FakturaForsendelse_xxxRowDeleted As FakturaForsendelse_xxxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFakturaForsendelse_xxxRow(ByVal row As FakturaForsendelse_xxxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFakturaForsendelse_xxxRow( _
                    ByVal PeriodeFra As Date,  _
                    ByVal BogførDato As Date,  _
                    ByVal Belob As Decimal,  _
                    ByVal Moms As Decimal,  _
                    ByVal Nyder As String,  _
                    ByVal BilagNummer As Integer,  _
                    ByVal BetalerNr As Integer,  _
                    ByVal BetalerNavn As String,  _
                    ByVal Tekst As String,  _
                    ByVal OpkrevningsMetode As Short,  _
                    ByVal Email As String,  _
                    ByVal PosteringType As String,  _
                    ByVal LicensNavn As String,  _
                    ByVal LicensAdresse1 As String,  _
                    ByVal LicensAdresse2 As String,  _
                    ByVal LicensPostNummer As String,  _
                    ByVal LicensBy As String,  _
                    ByVal SE_Nummer As String,  _
                    ByVal BankNavn As String,  _
                    ByVal RegNr As String,  _
                    ByVal KontoNr As String,  _
                    ByVal FakturaFastTekst As String,  _
                    ByVal PeriodeTil As Date,  _
                    ByVal BetalerAdresse As String,  _
                    ByVal BetalerAdresse2 As String,  _
                    ByVal BetalerPostNr As String,  _
                    ByVal BetalerBy As String,  _
                    ByVal Forfaldsdato As Date,  _
                    ByVal visBetalerIdent As Boolean,  _
                    ByVal visBetalerIdentTekst As String,  _
                    ByVal visBankInfo As Boolean,  _
                    ByVal visBankInfoTekst As String,  _
                    ByVal KreditorNummer As String,  _
                    ByVal KortNummer As String,  _
                    ByVal BetIdMedlemNr As Boolean,  _
                    ByVal PBS_Nummer As String,  _
                    ByVal PBS_DelSystem As String,  _
                    ByVal PBS_DebitorGruppe As String,  _
                    ByVal BankInfo As String,  _
                    ByVal BetalerIdent As String) As FakturaForsendelse_xxxRow
            Dim rowFakturaForsendelse_xxxRow As FakturaForsendelse_xxxRow = CType(Me.NewRow,FakturaForsendelse_xxxRow)
            Dim columnValuesArray() As Object = New Object() {PeriodeFra, BogførDato, Belob, Moms, Nyder, BilagNummer, BetalerNr, BetalerNavn, Tekst, OpkrevningsMetode, Email, PosteringType, LicensNavn, LicensAdresse1, LicensAdresse2, LicensPostNummer, LicensBy, SE_Nummer, BankNavn, RegNr, KontoNr, FakturaFastTekst, PeriodeTil, BetalerAdresse, BetalerAdresse2, BetalerPostNr, BetalerBy, Forfaldsdato, visBetalerIdent, visBetalerIdentTekst, visBankInfo, visBankInfoTekst, KreditorNummer, KortNummer, BetIdMedlemNr, PBS_Nummer, PBS_DelSystem, PBS_DebitorGruppe, BankInfo, BetalerIdent}
            rowFakturaForsendelse_xxxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFakturaForsendelse_xxxRow)
            Return rowFakturaForsendelse_xxxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FakturaForsendelse_xxxDataTable = CType(MyBase.Clone,FakturaForsendelse_xxxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FakturaForsendelse_xxxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPeriodeFra = MyBase.Columns("PeriodeFra")
            Me.columnBogførDato = MyBase.Columns("BogførDato")
            Me.columnBelob = MyBase.Columns("Belob")
            Me.columnMoms = MyBase.Columns("Moms")
            Me.columnNyder = MyBase.Columns("Nyder")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columnBetalerNr = MyBase.Columns("BetalerNr")
            Me.columnBetalerNavn = MyBase.Columns("BetalerNavn")
            Me.columnTekst = MyBase.Columns("Tekst")
            Me.columnOpkrevningsMetode = MyBase.Columns("OpkrevningsMetode")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPosteringType = MyBase.Columns("PosteringType")
            Me.columnLicensNavn = MyBase.Columns("LicensNavn")
            Me.columnLicensAdresse1 = MyBase.Columns("LicensAdresse1")
            Me.columnLicensAdresse2 = MyBase.Columns("LicensAdresse2")
            Me.columnLicensPostNummer = MyBase.Columns("LicensPostNummer")
            Me.columnLicensBy = MyBase.Columns("LicensBy")
            Me.columnSE_Nummer = MyBase.Columns("SE_Nummer")
            Me.columnBankNavn = MyBase.Columns("BankNavn")
            Me.columnRegNr = MyBase.Columns("RegNr")
            Me.columnKontoNr = MyBase.Columns("KontoNr")
            Me.columnFakturaFastTekst = MyBase.Columns("FakturaFastTekst")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnBetalerAdresse = MyBase.Columns("BetalerAdresse")
            Me.columnBetalerAdresse2 = MyBase.Columns("BetalerAdresse2")
            Me.columnBetalerPostNr = MyBase.Columns("BetalerPostNr")
            Me.columnBetalerBy = MyBase.Columns("BetalerBy")
            Me.columnForfaldsdato = MyBase.Columns("Forfaldsdato")
            Me.columnvisBetalerIdent = MyBase.Columns("visBetalerIdent")
            Me.columnvisBetalerIdentTekst = MyBase.Columns("visBetalerIdentTekst")
            Me.columnvisBankInfo = MyBase.Columns("visBankInfo")
            Me.columnvisBankInfoTekst = MyBase.Columns("visBankInfoTekst")
            Me.columnKreditorNummer = MyBase.Columns("KreditorNummer")
            Me.columnKortNummer = MyBase.Columns("KortNummer")
            Me.columnBetIdMedlemNr = MyBase.Columns("BetIdMedlemNr")
            Me.columnPBS_Nummer = MyBase.Columns("PBS_Nummer")
            Me.columnPBS_DelSystem = MyBase.Columns("PBS_DelSystem")
            Me.columnPBS_DebitorGruppe = MyBase.Columns("PBS_DebitorGruppe")
            Me.columnBankInfo = MyBase.Columns("BankInfo")
            Me.columnBetalerIdent = MyBase.Columns("BetalerIdent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPeriodeFra = New Global.System.Data.DataColumn("PeriodeFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeFra)
            Me.columnBogførDato = New Global.System.Data.DataColumn("BogførDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBogførDato)
            Me.columnBelob = New Global.System.Data.DataColumn("Belob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelob)
            Me.columnMoms = New Global.System.Data.DataColumn("Moms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoms)
            Me.columnNyder = New Global.System.Data.DataColumn("Nyder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyder)
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
            Me.columnBetalerNr = New Global.System.Data.DataColumn("BetalerNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerNr)
            Me.columnBetalerNavn = New Global.System.Data.DataColumn("BetalerNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerNavn)
            Me.columnTekst = New Global.System.Data.DataColumn("Tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekst)
            Me.columnOpkrevningsMetode = New Global.System.Data.DataColumn("OpkrevningsMetode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevningsMetode)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPosteringType = New Global.System.Data.DataColumn("PosteringType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringType)
            Me.columnLicensNavn = New Global.System.Data.DataColumn("LicensNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensNavn)
            Me.columnLicensAdresse1 = New Global.System.Data.DataColumn("LicensAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensAdresse1)
            Me.columnLicensAdresse2 = New Global.System.Data.DataColumn("LicensAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensAdresse2)
            Me.columnLicensPostNummer = New Global.System.Data.DataColumn("LicensPostNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensPostNummer)
            Me.columnLicensBy = New Global.System.Data.DataColumn("LicensBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensBy)
            Me.columnSE_Nummer = New Global.System.Data.DataColumn("SE_Nummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE_Nummer)
            Me.columnBankNavn = New Global.System.Data.DataColumn("BankNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankNavn)
            Me.columnRegNr = New Global.System.Data.DataColumn("RegNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegNr)
            Me.columnKontoNr = New Global.System.Data.DataColumn("KontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNr)
            Me.columnFakturaFastTekst = New Global.System.Data.DataColumn("FakturaFastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaFastTekst)
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnBetalerAdresse = New Global.System.Data.DataColumn("BetalerAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerAdresse)
            Me.columnBetalerAdresse2 = New Global.System.Data.DataColumn("BetalerAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerAdresse2)
            Me.columnBetalerPostNr = New Global.System.Data.DataColumn("BetalerPostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerPostNr)
            Me.columnBetalerBy = New Global.System.Data.DataColumn("BetalerBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerBy)
            Me.columnForfaldsdato = New Global.System.Data.DataColumn("Forfaldsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForfaldsdato)
            Me.columnvisBetalerIdent = New Global.System.Data.DataColumn("visBetalerIdent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBetalerIdent)
            Me.columnvisBetalerIdentTekst = New Global.System.Data.DataColumn("visBetalerIdentTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBetalerIdentTekst)
            Me.columnvisBankInfo = New Global.System.Data.DataColumn("visBankInfo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBankInfo)
            Me.columnvisBankInfoTekst = New Global.System.Data.DataColumn("visBankInfoTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBankInfoTekst)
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
            Me.columnBankInfo = New Global.System.Data.DataColumn("BankInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankInfo)
            Me.columnBetalerIdent = New Global.System.Data.DataColumn("BetalerIdent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerIdent)
            Me.columnBelob.ReadOnly = true
            Me.columnMoms.ReadOnly = true
            Me.columnNyder.MaxLength = 40
            Me.columnBetalerNavn.MaxLength = 40
            Me.columnTekst.MaxLength = 43
            Me.columnEmail.MaxLength = 100
            Me.columnPosteringType.MaxLength = 1
            Me.columnLicensNavn.MaxLength = 50
            Me.columnLicensAdresse1.MaxLength = 50
            Me.columnLicensAdresse2.MaxLength = 50
            Me.columnLicensPostNummer.MaxLength = 4
            Me.columnLicensBy.MaxLength = 255
            Me.columnSE_Nummer.MaxLength = 8
            Me.columnBankNavn.MaxLength = 50
            Me.columnRegNr.MaxLength = 4
            Me.columnKontoNr.MaxLength = 10
            Me.columnFakturaFastTekst.MaxLength = 2147483647
            Me.columnBetalerAdresse.MaxLength = 40
            Me.columnBetalerAdresse2.MaxLength = 40
            Me.columnBetalerPostNr.MaxLength = 4
            Me.columnBetalerBy.MaxLength = 255
            Me.columnvisBetalerIdentTekst.MaxLength = 256
            Me.columnvisBankInfoTekst.MaxLength = 256
            Me.columnKreditorNummer.MaxLength = 8
            Me.columnKortNummer.MaxLength = 2
            Me.columnPBS_Nummer.MaxLength = 8
            Me.columnPBS_DelSystem.MaxLength = 3
            Me.columnPBS_DebitorGruppe.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFakturaForsendelse_xxxRow() As FakturaForsendelse_xxxRow
            Return CType(Me.NewRow,FakturaForsendelse_xxxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaForsendelse_xxxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaForsendelse_xxxRow)
        End Function
        
    End Class
    
End Class
