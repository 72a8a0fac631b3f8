Option Strict Off
Option Explicit On

Partial Public Class dsFaktura

    Public Delegate Sub FakturaRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of FakturaRow))

    Public Delegate Sub FakturaForsendelse_xxxRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of FakturaForsendelse_xxxRow))

    Public Delegate Sub Fakt_OLDRowChangeEventHandler(ByVal sender As Object, ByVal e As Fakt_OLDRowChangeEvent)

    Public Class Fakt_OLDRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of Fakt_OLDRow)

        Public Sub New(ByVal row As Fakt_OLDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Partial Public Class FakturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Faktura"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PeriodeFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeFra
            End Get
        End Property

        Public ReadOnly Property BogførDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBogførDato
            End Get
        End Property

        Public ReadOnly Property BelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelob
            End Get
        End Property

        Public ReadOnly Property MomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoms
            End Get
        End Property

        Public ReadOnly Property NyderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyder
            End Get
        End Property

        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property

        Public ReadOnly Property BetalerNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerNr
            End Get
        End Property

        Public ReadOnly Property BetalerNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerNavn
            End Get
        End Property

        Public ReadOnly Property TekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekst
            End Get
        End Property

        Public ReadOnly Property OpkrevningsMetodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpkrevningsMetode
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property PosteringTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosteringType
            End Get
        End Property

        Public ReadOnly Property LicensNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensNavn
            End Get
        End Property

        Public ReadOnly Property LicensAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensAdresse1
            End Get
        End Property

        Public ReadOnly Property LicensAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensAdresse2
            End Get
        End Property

        Public ReadOnly Property LicensPostNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensPostNummer
            End Get
        End Property

        Public ReadOnly Property LicensByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensBy
            End Get
        End Property

        Public ReadOnly Property SE_NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE_Nummer
            End Get
        End Property

        Public ReadOnly Property FakturaFastTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaFastTekst
            End Get
        End Property

        Public ReadOnly Property BankNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankNavn
            End Get
        End Property

        Public ReadOnly Property RegNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegNr
            End Get
        End Property

        Public ReadOnly Property KontoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoNr
            End Get
        End Property

        Public ReadOnly Property PeriodeTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeTil
            End Get
        End Property

        Public ReadOnly Property ForfaldsdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForfaldsdato
            End Get
        End Property

        Public ReadOnly Property BetalerAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerAdresse
            End Get
        End Property

        Public ReadOnly Property BetalerAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerAdresse2
            End Get
        End Property

        Public ReadOnly Property BetalerPostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerPostNr
            End Get
        End Property

        Public ReadOnly Property BetalerByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerBy
            End Get
        End Property

        Public ReadOnly Property visBetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdent
            End Get
        End Property

        Public ReadOnly Property visBetalerIdentTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdentTekst
            End Get
        End Property

        Public ReadOnly Property visBankInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBankInfo
            End Get
        End Property

        Public ReadOnly Property visBankInfoTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBankInfoTekst
            End Get
        End Property

        Public ReadOnly Property KreditorNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditorNummer
            End Get
        End Property

        Public ReadOnly Property KortNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKortNummer
            End Get
        End Property

        Public ReadOnly Property BetIdMedlemNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetIdMedlemNr
            End Get
        End Property

        Public ReadOnly Property PBS_NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_Nummer
            End Get
        End Property

        Public ReadOnly Property PBS_DelSystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_DelSystem
            End Get
        End Property

        Public ReadOnly Property PBS_DebitorGruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_DebitorGruppe
            End Get
        End Property

        Public ReadOnly Property BankInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankInfo
            End Get
        End Property

        Public ReadOnly Property BetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerIdent
            End Get
        End Property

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
            Me.columnFakturaFastTekst = MyBase.Columns("FakturaFastTekst")
            Me.columnBankNavn = MyBase.Columns("BankNavn")
            Me.columnRegNr = MyBase.Columns("RegNr")
            Me.columnKontoNr = MyBase.Columns("KontoNr")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnForfaldsdato = MyBase.Columns("Forfaldsdato")
            Me.columnBetalerAdresse = MyBase.Columns("BetalerAdresse")
            Me.columnBetalerAdresse2 = MyBase.Columns("BetalerAdresse2")
            Me.columnBetalerPostNr = MyBase.Columns("BetalerPostNr")
            Me.columnBetalerBy = MyBase.Columns("BetalerBy")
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
            Me.columnFakturaFastTekst = New Global.System.Data.DataColumn("FakturaFastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaFastTekst)
            Me.columnBankNavn = New Global.System.Data.DataColumn("BankNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankNavn)
            Me.columnRegNr = New Global.System.Data.DataColumn("RegNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegNr)
            Me.columnKontoNr = New Global.System.Data.DataColumn("KontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNr)
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnForfaldsdato = New Global.System.Data.DataColumn("Forfaldsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForfaldsdato)
            Me.columnBetalerAdresse = New Global.System.Data.DataColumn("BetalerAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerAdresse)
            Me.columnBetalerAdresse2 = New Global.System.Data.DataColumn("BetalerAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerAdresse2)
            Me.columnBetalerPostNr = New Global.System.Data.DataColumn("BetalerPostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerPostNr)
            Me.columnBetalerBy = New Global.System.Data.DataColumn("BetalerBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerBy)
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaRow)
        End Function

    End Class

    '''<summary>The payer of one invoice.</summary>
    Public Class FakturaBetalerDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("FakturaBetaler", "By", GetType(String), "MedlemPostnr", GetType(String), _
                       "MedlemStednavn", GetType(String), "MedlemAdresse", GetType(String), _
                       "MedlemNavn", GetType(String), "MedlemNummer", GetType(Integer), _
                       "PosteringType", GetType(String), "BilagNummer", GetType(Integer), _
                       "Forfaldsdato", GetType(Date))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class FakturaTeksterDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaTeksterRow)
        Private columnFakturaFastTekst As Global.System.Data.DataColumn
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

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaTekster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property FakturaFastTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaFastTekst
            End Get
        End Property

        Public ReadOnly Property visBetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdent
            End Get
        End Property

        Public ReadOnly Property visBetalerIdentTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdentTekst
            End Get
        End Property

        Public ReadOnly Property visBankInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBankInfo
            End Get
        End Property

        Public ReadOnly Property visBankInfoTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBankInfoTekst
            End Get
        End Property

        Public ReadOnly Property BankNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankNavn
            End Get
        End Property

        Public ReadOnly Property RegNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegNr
            End Get
        End Property

        Public ReadOnly Property KontoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoNr
            End Get
        End Property

        Public ReadOnly Property KreditorNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditorNummer
            End Get
        End Property

        Public ReadOnly Property KortNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKortNummer
            End Get
        End Property

        Public ReadOnly Property BetIdMedlemNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetIdMedlemNr
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnFakturaFastTekst = MyBase.Columns("FakturaFastTekst")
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
        End Sub

        Private Sub InitClass()
            Me.columnFakturaFastTekst = New Global.System.Data.DataColumn("FakturaFastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaFastTekst)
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
            Me.columnvisBetalerIdent.AllowDBNull = false
            Me.columnvisBankInfo.AllowDBNull = false
            Me.columnBetIdMedlemNr.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaTeksterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaTeksterRow)
        End Function

    End Class

    Partial Public Class FakturaTeksterRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFakturaTekster = CType(Me.Table,FakturaTeksterDataTable)
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class FakturaMangeDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaMangeRow)
        Private columnPeriodeFra As Global.System.Data.DataColumn
        Private columnPeriodeTil As Global.System.Data.DataColumn
        Private columnLangPosteringText As Global.System.Data.DataColumn
        Private columnBogførDato As Global.System.Data.DataColumn
        Private columnBelob As Global.System.Data.DataColumn
        Private columnMoms As Global.System.Data.DataColumn
        Private columnNyder As Global.System.Data.DataColumn
        Private columnBilagNummer As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaMange"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PeriodeFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeFra
            End Get
        End Property

        Public ReadOnly Property PeriodeTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeTil
            End Get
        End Property

        Public ReadOnly Property LangPosteringTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLangPosteringText
            End Get
        End Property

        Public ReadOnly Property BogførDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBogførDato
            End Get
        End Property

        Public ReadOnly Property BelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelob
            End Get
        End Property

        Public ReadOnly Property MomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoms
            End Get
        End Property

        Public ReadOnly Property NyderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyder
            End Get
        End Property

        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnPeriodeFra = MyBase.Columns("PeriodeFra")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnBogførDato = MyBase.Columns("BogførDato")
            Me.columnBelob = MyBase.Columns("Belob")
            Me.columnMoms = MyBase.Columns("Moms")
            Me.columnNyder = MyBase.Columns("Nyder")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
        End Sub

        Private Sub InitClass()
            Me.columnPeriodeFra = New Global.System.Data.DataColumn("PeriodeFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeFra)
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaMangeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaMangeRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class FakturaHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaHeaderRow)
        Private columnLicensNavn As Global.System.Data.DataColumn
        Private columnLicensAdresse1 As Global.System.Data.DataColumn
        Private columnLicensAdresse2 As Global.System.Data.DataColumn
        Private columnLicensPostNummer As Global.System.Data.DataColumn
        Private columnBy As Global.System.Data.DataColumn
        Private columnLicensMail As Global.System.Data.DataColumn
        Private columnLicensWWW As Global.System.Data.DataColumn
        Private columnSE_Nummer As Global.System.Data.DataColumn
        Private columnTelefon1Sted As Global.System.Data.DataColumn
        Private columnTelefon1 As Global.System.Data.DataColumn
        Private columnTelefon2Sted As Global.System.Data.DataColumn
        Private columnTelefon2 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property LicensNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensNavn
            End Get
        End Property

        Public ReadOnly Property LicensAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensAdresse1
            End Get
        End Property

        Public ReadOnly Property LicensAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensAdresse2
            End Get
        End Property

        Public ReadOnly Property LicensPostNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensPostNummer
            End Get
        End Property

        Public ReadOnly Property ByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBy
            End Get
        End Property

        Public ReadOnly Property LicensMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensMail
            End Get
        End Property

        Public ReadOnly Property LicensWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensWWW
            End Get
        End Property

        Public ReadOnly Property SE_NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE_Nummer
            End Get
        End Property

        Public ReadOnly Property Telefon1StedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon1Sted
            End Get
        End Property

        Public ReadOnly Property Telefon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon1
            End Get
        End Property

        Public ReadOnly Property Telefon2StedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon2Sted
            End Get
        End Property

        Public ReadOnly Property Telefon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon2
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnLicensNavn = MyBase.Columns("LicensNavn")
            Me.columnLicensAdresse1 = MyBase.Columns("LicensAdresse1")
            Me.columnLicensAdresse2 = MyBase.Columns("LicensAdresse2")
            Me.columnLicensPostNummer = MyBase.Columns("LicensPostNummer")
            Me.columnBy = MyBase.Columns("By")
            Me.columnLicensMail = MyBase.Columns("LicensMail")
            Me.columnLicensWWW = MyBase.Columns("LicensWWW")
            Me.columnSE_Nummer = MyBase.Columns("SE_Nummer")
            Me.columnTelefon1Sted = MyBase.Columns("Telefon1Sted")
            Me.columnTelefon1 = MyBase.Columns("Telefon1")
            Me.columnTelefon2Sted = MyBase.Columns("Telefon2Sted")
            Me.columnTelefon2 = MyBase.Columns("Telefon2")
        End Sub

        Private Sub InitClass()
            Me.columnLicensNavn = New Global.System.Data.DataColumn("LicensNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensNavn)
            Me.columnLicensAdresse1 = New Global.System.Data.DataColumn("LicensAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensAdresse1)
            Me.columnLicensAdresse2 = New Global.System.Data.DataColumn("LicensAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensAdresse2)
            Me.columnLicensPostNummer = New Global.System.Data.DataColumn("LicensPostNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensPostNummer)
            Me.columnBy = New Global.System.Data.DataColumn("By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBy)
            Me.columnLicensMail = New Global.System.Data.DataColumn("LicensMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensMail)
            Me.columnLicensWWW = New Global.System.Data.DataColumn("LicensWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensWWW)
            Me.columnSE_Nummer = New Global.System.Data.DataColumn("SE_Nummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE_Nummer)
            Me.columnTelefon1Sted = New Global.System.Data.DataColumn("Telefon1Sted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1Sted)
            Me.columnTelefon1 = New Global.System.Data.DataColumn("Telefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1)
            Me.columnTelefon2Sted = New Global.System.Data.DataColumn("Telefon2Sted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2Sted)
            Me.columnTelefon2 = New Global.System.Data.DataColumn("Telefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaHeaderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaHeaderRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class FakturaForsendelse_xxxDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaForsendelse_xxxRow)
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

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaForsendelse_xxx"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PeriodeFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeFra
            End Get
        End Property

        Public ReadOnly Property BogførDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBogførDato
            End Get
        End Property

        Public ReadOnly Property BelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelob
            End Get
        End Property

        Public ReadOnly Property MomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoms
            End Get
        End Property

        Public ReadOnly Property NyderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyder
            End Get
        End Property

        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property

        Public ReadOnly Property BetalerNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerNr
            End Get
        End Property

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class FakturaForsendelseDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaForsendelseRow)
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

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaForsendelse"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PeriodeFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeFra
            End Get
        End Property

        Public ReadOnly Property BogførDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBogførDato
            End Get
        End Property

        Public ReadOnly Property BelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelob
            End Get
        End Property

        Public ReadOnly Property MomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoms
            End Get
        End Property

        Public ReadOnly Property NyderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyder
            End Get
        End Property

        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property

        Public ReadOnly Property BetalerNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerNr
            End Get
        End Property

        Public ReadOnly Property BetalerNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerNavn
            End Get
        End Property

        Public ReadOnly Property TekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekst
            End Get
        End Property

        Public ReadOnly Property OpkrevningsMetodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpkrevningsMetode
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property PosteringTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosteringType
            End Get
        End Property

        Public ReadOnly Property LicensNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensNavn
            End Get
        End Property

        Public ReadOnly Property LicensAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensAdresse1
            End Get
        End Property

        Public ReadOnly Property LicensAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensAdresse2
            End Get
        End Property

        Public ReadOnly Property LicensPostNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensPostNummer
            End Get
        End Property

        Public ReadOnly Property LicensByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensBy
            End Get
        End Property

        Public ReadOnly Property SE_NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE_Nummer
            End Get
        End Property

        Public ReadOnly Property FakturaFastTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaFastTekst
            End Get
        End Property

        Public ReadOnly Property BankNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankNavn
            End Get
        End Property

        Public ReadOnly Property RegNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegNr
            End Get
        End Property

        Public ReadOnly Property KontoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoNr
            End Get
        End Property

        Public ReadOnly Property PeriodeTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodeTil
            End Get
        End Property

        Public ReadOnly Property ForfaldsdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForfaldsdato
            End Get
        End Property

        Public ReadOnly Property BetalerAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerAdresse
            End Get
        End Property

        Public ReadOnly Property BetalerAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerAdresse2
            End Get
        End Property

        Public ReadOnly Property BetalerPostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerPostNr
            End Get
        End Property

        Public ReadOnly Property BetalerByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerBy
            End Get
        End Property

        Public ReadOnly Property visBetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdent
            End Get
        End Property

        Public ReadOnly Property visBetalerIdentTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdentTekst
            End Get
        End Property

        Public ReadOnly Property visBankInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBankInfo
            End Get
        End Property

        Public ReadOnly Property visBankInfoTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBankInfoTekst
            End Get
        End Property

        Public ReadOnly Property KreditorNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditorNummer
            End Get
        End Property

        Public ReadOnly Property KortNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKortNummer
            End Get
        End Property

        Public ReadOnly Property BetIdMedlemNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetIdMedlemNr
            End Get
        End Property

        Public ReadOnly Property PBS_NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_Nummer
            End Get
        End Property

        Public ReadOnly Property PBS_DelSystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_DelSystem
            End Get
        End Property

        Public ReadOnly Property PBS_DebitorGruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBS_DebitorGruppe
            End Get
        End Property

        Public ReadOnly Property BankInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankInfo
            End Get
        End Property

        Public ReadOnly Property BetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerIdent
            End Get
        End Property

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
            Me.columnFakturaFastTekst = MyBase.Columns("FakturaFastTekst")
            Me.columnBankNavn = MyBase.Columns("BankNavn")
            Me.columnRegNr = MyBase.Columns("RegNr")
            Me.columnKontoNr = MyBase.Columns("KontoNr")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnForfaldsdato = MyBase.Columns("Forfaldsdato")
            Me.columnBetalerAdresse = MyBase.Columns("BetalerAdresse")
            Me.columnBetalerAdresse2 = MyBase.Columns("BetalerAdresse2")
            Me.columnBetalerPostNr = MyBase.Columns("BetalerPostNr")
            Me.columnBetalerBy = MyBase.Columns("BetalerBy")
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
            Me.columnFakturaFastTekst = New Global.System.Data.DataColumn("FakturaFastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaFastTekst)
            Me.columnBankNavn = New Global.System.Data.DataColumn("BankNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankNavn)
            Me.columnRegNr = New Global.System.Data.DataColumn("RegNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegNr)
            Me.columnKontoNr = New Global.System.Data.DataColumn("KontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNr)
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnForfaldsdato = New Global.System.Data.DataColumn("Forfaldsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForfaldsdato)
            Me.columnBetalerAdresse = New Global.System.Data.DataColumn("BetalerAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerAdresse)
            Me.columnBetalerAdresse2 = New Global.System.Data.DataColumn("BetalerAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerAdresse2)
            Me.columnBetalerPostNr = New Global.System.Data.DataColumn("BetalerPostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerPostNr)
            Me.columnBetalerBy = New Global.System.Data.DataColumn("BetalerBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerBy)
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaForsendelseRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaForsendelseRow)
        End Function

    End Class

    Partial Public Class FakturaForsendelseRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFakturaForsendelse = CType(Me.Table,FakturaForsendelseDataTable)
        End Sub

    End Class

    '''<summary>The lines of one invoice (read by column name).</summary>
    Public Class FaktDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Fakt", "BilagNummer", GetType(Integer), "Betaler", GetType(String), _
                       "BetalerAdr1", GetType(String), "BetalerAdr2", GetType(String), _
                       "BetalerPostNr", GetType(String), "BetalerBy", GetType(String), _
                       "Forfaldsdato", GetType(Date), "Nyder", GetType(String), _
                       "LangPosteringText", GetType(String), "BogførDato", GetType(Date), _
                       "PosteringType", GetType(String), "PeriodeFra", GetType(Date), _
                       "PeriodeTil", GetType(Date), "Beloeb", GetType(Decimal), "BetalerNr", GetType(Integer))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The lines of the invoices marked for one medium (read by column name).</summary>
    Public Class FaktListDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("FaktList", "BilagNummer", GetType(Integer), "Betaler", GetType(String), _
                       "BetalerAdr1", GetType(String), "BetalerAdr2", GetType(String), _
                       "BetalerPostNr", GetType(String), "BetalerBy", GetType(String), _
                       "Forfaldsdato", GetType(Date), "Nyder", GetType(String), _
                       "LangPosteringText", GetType(String), "BogførDato", GetType(Date), _
                       "PosteringType", GetType(String), "PeriodeFra", GetType(Date), _
                       "PeriodeTil", GetType(Date), "Beloeb", GetType(Decimal), "BetalerNr", GetType(Integer))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Fakt_OLDDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fakt_OLDRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Fakt_OLD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public Event Fakt_OLDRowChanging As Fakt_OLDRowChangeEventHandler

    End Class

    Partial Public Class Fakt_OLDRow
        Inherits Global.System.Data.DataRow

        Private tableFakt_OLD As Fakt_OLDDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFakt_OLD = CType(Me.Table,Fakt_OLDDataTable)
        End Sub

    End Class
End Class
