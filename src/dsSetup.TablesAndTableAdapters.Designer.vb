Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsSetup
    Inherits Global.System.Data.DataSet

    Private tableStamData As StamDataDataTable

    Private tableAfdelingListe As AfdelingListeDataTable

    Private tableArsRegnskabListe As ArsRegnskabListeDataTable

    Private tableKontoPlan As KontoPlanDataTable

    Private tableUserSettings As UserSettingsDataTable

    Private tableUser As UserDataTable

    Private tableRykkerGebyrKonto As RykkerGebyrKontoDataTable

    Private relationFK_ArsRegnskab_Afdeling As Global.System.Data.DataRelation

    Private relationPortoKontoNavn As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StamData() As StamDataDataTable
        Get
            Return Me.tableStamData
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AfdelingListe() As AfdelingListeDataTable
        Get
            Return Me.tableAfdelingListe
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArsRegnskabListe() As ArsRegnskabListeDataTable
        Get
            Return Me.tableArsRegnskabListe
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KontoPlan() As KontoPlanDataTable
        Get
            Return Me.tableKontoPlan
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserSettings() As UserSettingsDataTable
        Get
            Return Me.tableUserSettings
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RykkerGebyrKonto() As RykkerGebyrKontoDataTable
        Get
            Return Me.tableRykkerGebyrKonto
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSetup = CType(MyBase.Clone,dsSetup)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableStamData = CType(MyBase.Tables("StamData"),StamDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStamData) Is Nothing) Then
                Me.tableStamData.InitVars
            End If
        End If
        Me.tableAfdelingListe = CType(MyBase.Tables("AfdelingListe"),AfdelingListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAfdelingListe) Is Nothing) Then
                Me.tableAfdelingListe.InitVars
            End If
        End If
        Me.tableArsRegnskabListe = CType(MyBase.Tables("ArsRegnskabListe"),ArsRegnskabListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArsRegnskabListe) Is Nothing) Then
                Me.tableArsRegnskabListe.InitVars
            End If
        End If
        Me.tableKontoPlan = CType(MyBase.Tables("KontoPlan"),KontoPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKontoPlan) Is Nothing) Then
                Me.tableKontoPlan.InitVars
            End If
        End If
        Me.tableUserSettings = CType(MyBase.Tables("UserSettings"),UserSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserSettings) Is Nothing) Then
                Me.tableUserSettings.InitVars
            End If
        End If
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
        Me.tableRykkerGebyrKonto = CType(MyBase.Tables("RykkerGebyrKonto"),RykkerGebyrKontoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRykkerGebyrKonto) Is Nothing) Then
                Me.tableRykkerGebyrKonto.InitVars
            End If
        End If
        Me.relationFK_ArsRegnskab_Afdeling = Me.Relations("FK_ArsRegnskab_Afdeling")
        Me.relationPortoKontoNavn = Me.Relations("PortoKontoNavn")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsSetup"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSetup.xsd"
        Me.EnforceConstraints = true
        Me.tableStamData = New StamDataDataTable()
        MyBase.Tables.Add(Me.tableStamData)
        Me.tableAfdelingListe = New AfdelingListeDataTable()
        MyBase.Tables.Add(Me.tableAfdelingListe)
        Me.tableArsRegnskabListe = New ArsRegnskabListeDataTable()
        MyBase.Tables.Add(Me.tableArsRegnskabListe)
        Me.tableKontoPlan = New KontoPlanDataTable()
        MyBase.Tables.Add(Me.tableKontoPlan)
        Me.tableUserSettings = New UserSettingsDataTable()
        MyBase.Tables.Add(Me.tableUserSettings)
        Me.tableUser = New UserDataTable()
        MyBase.Tables.Add(Me.tableUser)
        Me.tableRykkerGebyrKonto = New RykkerGebyrKontoDataTable()
        MyBase.Tables.Add(Me.tableRykkerGebyrKonto)
        Me.relationFK_ArsRegnskab_Afdeling = New Global.System.Data.DataRelation("FK_ArsRegnskab_Afdeling", New Global.System.Data.DataColumn() {Me.tableAfdelingListe.AfdelingIDColumn}, New Global.System.Data.DataColumn() {Me.tableArsRegnskabListe.AfdelingIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ArsRegnskab_Afdeling)
        Me.relationPortoKontoNavn = New Global.System.Data.DataRelation("PortoKontoNavn", New Global.System.Data.DataColumn() {Me.tableAfdelingListe.PortoKontoColumn}, New Global.System.Data.DataColumn() {Me.tableKontoPlan.KontoIdentColumn}, false)
        Me.Relations.Add(Me.relationPortoKontoNavn)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub StamDataRowChangeEventHandler(ByVal sender As Object, ByVal e As StamDataRowChangeEvent)

    Public Class StamDataRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As StamDataRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As StamDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As StamDataRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub AfdelingListeRowChangeEventHandler(ByVal sender As Object, ByVal e As AfdelingListeRowChangeEvent)

    Public Class AfdelingListeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AfdelingListeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AfdelingListeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AfdelingListeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ArsRegnskabListeRowChangeEventHandler(ByVal sender As Object, ByVal e As ArsRegnskabListeRowChangeEvent)

    Public Class ArsRegnskabListeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ArsRegnskabListeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ArsRegnskabListeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ArsRegnskabListeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub KontoPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As KontoPlanRowChangeEvent)

    Public Class KontoPlanRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KontoPlanRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KontoPlanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As KontoPlanRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub UserSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserSettingsRowChangeEvent)

    Public Class UserSettingsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As UserSettingsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As UserSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As UserSettingsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub UserRowChangeEventHandler(ByVal sender As Object, ByVal e As UserRowChangeEvent)

    Public Class UserRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As UserRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As UserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As UserRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub RykkerGebyrKontoRowChangeEventHandler(ByVal sender As Object, ByVal e As RykkerGebyrKontoRowChangeEvent)

    Public Class RykkerGebyrKontoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RykkerGebyrKontoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RykkerGebyrKontoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RykkerGebyrKontoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class StamDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of StamDataRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "StamData"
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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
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






































    End Class

    Partial Public Class StamDataRow
        Inherits Global.System.Data.DataRow




























































    End Class


    Partial Public Class AfdelingListeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AfdelingListeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "AfdelingListe"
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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property AfdelingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfdelingID
            End Get
        End Property

        Public ReadOnly Property AfdelingNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfdelingNavn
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

        Public ReadOnly Property eMail_smtpServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_smtpServer
            End Get
        End Property

        Public ReadOnly Property eMail_smtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_smtpPort
            End Get
        End Property

        Public ReadOnly Property eMailOpkrTxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailOpkrTxt
            End Get
        End Property

        Public ReadOnly Property eMailBccAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailBccAdresse
            End Get
        End Property

        Public ReadOnly Property eMailCCAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailCCAdresse
            End Get
        End Property

        Public ReadOnly Property eMailCCNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailCCNavn
            End Get
        End Property

        Public ReadOnly Property eMail_ReplyToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_ReplyTo
            End Get
        End Property

        Public ReadOnly Property eMail_ReplyToNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_ReplyToName
            End Get
        End Property

        Public ReadOnly Property eMail_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_From
            End Get
        End Property

        Public ReadOnly Property eMail_FromNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail_FromName
            End Get
        End Property

        Public ReadOnly Property FakturaFastTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaFastTekst
            End Get
        End Property

        Public ReadOnly Property KontoudtogMailFolgeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoudtogMailFolgeText
            End Get
        End Property

        Public ReadOnly Property RykkerTekst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerTekst2
            End Get
        End Property

        Public ReadOnly Property RykkerText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerText1
            End Get
        End Property

        Public ReadOnly Property KontoUdtogKunAfdelingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogKunAfdeling
            End Get
        End Property

        Public ReadOnly Property KontoUdtogManederBagudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogManederBagud
            End Get
        End Property

        Public ReadOnly Property KontoUdtogFastTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogFastTekst
            End Get
        End Property

        Public ReadOnly Property KontoUdtogTilgodeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogTilgodeText
            End Get
        End Property

        Public ReadOnly Property KontoUdtogSkyldigTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoUdtogSkyldigText
            End Get
        End Property

        Public ReadOnly Property FakturaNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaNummer
            End Get
        End Property

        Public ReadOnly Property MomsProcentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomsProcent
            End Get
        End Property

        Public ReadOnly Property PortoTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortoText
            End Get
        End Property

        Public ReadOnly Property PortoKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortoKonto
            End Get
        End Property

        Public ReadOnly Property PortoBeloebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortoBeloeb
            End Get
        End Property

        Public ReadOnly Property AutoPortoBeloebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoPortoBeloeb
            End Get
        End Property

        Public ReadOnly Property RykkerGebyrTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerGebyrText
            End Get
        End Property

        Public ReadOnly Property RykkerGebyrKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerGebyrKonto
            End Get
        End Property

        Public ReadOnly Property RykkerGebyrBeløbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerGebyrBeløb
            End Get
        End Property

        Public ReadOnly Property AktivtRegnskabIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktivtRegnskabID
            End Get
        End Property

        Public ReadOnly Property visBetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisBetalerIdent
            End Get
        End Property

        Public ReadOnly Property BetalerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetalerIdent
            End Get
        End Property

        Public ReadOnly Property VisCprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisCpr
            End Get
        End Property

        Public ReadOnly Property PapirFakturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPapirFaktura
            End Get
        End Property

        Public ReadOnly Property BrevHoved1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrevHoved1
            End Get
        End Property

        Public ReadOnly Property BrevHoved2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrevHoved2
            End Get
        End Property

        Public ReadOnly Property BrevHoved3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrevHoved3
            End Get
        End Property

        Public ReadOnly Property BrevHoved4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrevHoved4
            End Get
        End Property

        Public ReadOnly Property TlfSted1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTlfSted1
            End Get
        End Property

        Public ReadOnly Property Tlf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTlf1
            End Get
        End Property

        Public ReadOnly Property TlfSted2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTlfSted2
            End Get
        End Property

        Public ReadOnly Property Tlf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTlf2
            End Get
        End Property

        Public ReadOnly Property Gebyr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGebyr1
            End Get
        End Property

        Public ReadOnly Property Gebyr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGebyr2
            End Get
        End Property

        Public ReadOnly Property Gebyr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGebyr3
            End Get
        End Property

        Public ReadOnly Property Gebyr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGebyr4
            End Get
        End Property

        Public ReadOnly Property RykkerMailFolgeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRykkerMailFolgeText
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AfdelingListeRow
            Get
                Return CType(Me.Rows(index),AfdelingListeRow)
            End Get
        End Property

        Public Event AfdelingListeRowChanging As AfdelingListeRowChangeEventHandler

        Public Event AfdelingListeRowChanged As AfdelingListeRowChangeEventHandler

        Public Event AfdelingListeRowDeleting As AfdelingListeRowChangeEventHandler

        Public Event AfdelingListeRowDeleted As AfdelingListeRowChangeEventHandler

        Public Overloads Sub AddAfdelingListeRow(ByVal row As AfdelingListeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAfdelingListeRow(ByVal AfdelingNavn As String, ByVal visBetalerIdentTekst As String, ByVal visBankInfo As String, ByVal visBankInfoTekst As String, ByVal BankNavn As String, ByVal RegNr As String, ByVal KontoNr As String, ByVal KreditorNummer As String, ByVal KortNummer As String, ByVal PBS_Nummer As String, ByVal PBS_DelSystem As String, ByVal PBS_DebitorGruppe As String, ByVal eMail_smtpServer As String, ByVal eMail_smtpPort As String, ByVal eMailOpkrTxt As String, ByVal eMailBccAdresse As String, ByVal eMailCCAdresse As String, ByVal eMailCCNavn As String, ByVal eMail_ReplyTo As String, ByVal eMail_ReplyToName As String, ByVal eMail_From As String, ByVal eMail_FromName As String, ByVal FakturaFastTekst As String, ByVal KontoudtogMailFolgeText As String, ByVal RykkerTekst2 As String, ByVal RykkerText1 As String, ByVal KontoUdtogKunAfdeling As Boolean, ByVal KontoUdtogManederBagud As Short, ByVal KontoUdtogFastTekst As String, ByVal KontoUdtogTilgodeText As String, ByVal KontoUdtogSkyldigText As String, ByVal FakturaNummer As Integer, ByVal MomsProcent As Decimal, ByVal PortoText As String, ByVal PortoKonto As Integer, ByVal PortoBeloeb As Decimal, ByVal AutoPortoBeloeb As Boolean, ByVal RykkerGebyrText As String, ByVal RykkerGebyrKonto As Integer, ByVal RykkerGebyrBeløb As Decimal, ByVal AktivtRegnskabID As Integer, ByVal visBetalerIdent As String, ByVal BetalerIdent As String, ByVal VisCpr As String, ByVal PapirFaktura As String, ByVal BrevHoved1 As String, ByVal BrevHoved2 As String, ByVal BrevHoved3 As String, ByVal BrevHoved4 As String, ByVal TlfSted1 As String, ByVal Tlf1 As String, ByVal TlfSted2 As String, ByVal Tlf2 As String, ByVal Gebyr1 As Decimal, ByVal Gebyr2 As Decimal, ByVal Gebyr3 As Decimal, ByVal Gebyr4 As Decimal, ByVal RykkerMailFolgeText As String) As AfdelingListeRow
            Dim rowAfdelingListeRow As AfdelingListeRow = CType(Me.NewRow,AfdelingListeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AfdelingNavn, visBetalerIdentTekst, visBankInfo, visBankInfoTekst, BankNavn, RegNr, KontoNr, KreditorNummer, KortNummer, PBS_Nummer, PBS_DelSystem, PBS_DebitorGruppe, eMail_smtpServer, eMail_smtpPort, eMailOpkrTxt, eMailBccAdresse, eMailCCAdresse, eMailCCNavn, eMail_ReplyTo, eMail_ReplyToName, eMail_From, eMail_FromName, FakturaFastTekst, KontoudtogMailFolgeText, RykkerTekst2, RykkerText1, KontoUdtogKunAfdeling, KontoUdtogManederBagud, KontoUdtogFastTekst, KontoUdtogTilgodeText, KontoUdtogSkyldigText, FakturaNummer, MomsProcent, PortoText, PortoKonto, PortoBeloeb, AutoPortoBeloeb, RykkerGebyrText, RykkerGebyrKonto, RykkerGebyrBeløb, AktivtRegnskabID, visBetalerIdent, BetalerIdent, VisCpr, PapirFaktura, BrevHoved1, BrevHoved2, BrevHoved3, BrevHoved4, TlfSted1, Tlf1, TlfSted2, Tlf2, Gebyr1, Gebyr2, Gebyr3, Gebyr4, RykkerMailFolgeText}
            rowAfdelingListeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAfdelingListeRow)
            Return rowAfdelingListeRow
        End Function

        Public Function FindByAfdelingID(ByVal AfdelingID As Integer) As AfdelingListeRow
            Return CType(Me.Rows.Find(New Object() {AfdelingID}),AfdelingListeRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AfdelingListeDataTable = CType(MyBase.Clone,AfdelingListeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AfdelingListeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAfdelingID = MyBase.Columns("AfdelingID")
            Me.columnAfdelingNavn = MyBase.Columns("AfdelingNavn")
            Me.columnvisBetalerIdentTekst = MyBase.Columns("visBetalerIdentTekst")
            Me.columnvisBankInfo = MyBase.Columns("visBankInfo")
            Me.columnvisBankInfoTekst = MyBase.Columns("visBankInfoTekst")
            Me.columnBankNavn = MyBase.Columns("BankNavn")
            Me.columnRegNr = MyBase.Columns("RegNr")
            Me.columnKontoNr = MyBase.Columns("KontoNr")
            Me.columnKreditorNummer = MyBase.Columns("KreditorNummer")
            Me.columnKortNummer = MyBase.Columns("KortNummer")
            Me.columnPBS_Nummer = MyBase.Columns("PBS_Nummer")
            Me.columnPBS_DelSystem = MyBase.Columns("PBS_DelSystem")
            Me.columnPBS_DebitorGruppe = MyBase.Columns("PBS_DebitorGruppe")
            Me.columneMail_smtpServer = MyBase.Columns("eMail_smtpServer")
            Me.columneMail_smtpPort = MyBase.Columns("eMail_smtpPort")
            Me.columneMailOpkrTxt = MyBase.Columns("eMailOpkrTxt")
            Me.columneMailBccAdresse = MyBase.Columns("eMailBccAdresse")
            Me.columneMailCCAdresse = MyBase.Columns("eMailCCAdresse")
            Me.columneMailCCNavn = MyBase.Columns("eMailCCNavn")
            Me.columneMail_ReplyTo = MyBase.Columns("eMail_ReplyTo")
            Me.columneMail_ReplyToName = MyBase.Columns("eMail_ReplyToName")
            Me.columneMail_From = MyBase.Columns("eMail_From")
            Me.columneMail_FromName = MyBase.Columns("eMail_FromName")
            Me.columnFakturaFastTekst = MyBase.Columns("FakturaFastTekst")
            Me.columnKontoudtogMailFolgeText = MyBase.Columns("KontoudtogMailFolgeText")
            Me.columnRykkerTekst2 = MyBase.Columns("RykkerTekst2")
            Me.columnRykkerText1 = MyBase.Columns("RykkerText1")
            Me.columnKontoUdtogKunAfdeling = MyBase.Columns("KontoUdtogKunAfdeling")
            Me.columnKontoUdtogManederBagud = MyBase.Columns("KontoUdtogManederBagud")
            Me.columnKontoUdtogFastTekst = MyBase.Columns("KontoUdtogFastTekst")
            Me.columnKontoUdtogTilgodeText = MyBase.Columns("KontoUdtogTilgodeText")
            Me.columnKontoUdtogSkyldigText = MyBase.Columns("KontoUdtogSkyldigText")
            Me.columnFakturaNummer = MyBase.Columns("FakturaNummer")
            Me.columnMomsProcent = MyBase.Columns("MomsProcent")
            Me.columnPortoText = MyBase.Columns("PortoText")
            Me.columnPortoKonto = MyBase.Columns("PortoKonto")
            Me.columnPortoBeloeb = MyBase.Columns("PortoBeloeb")
            Me.columnAutoPortoBeloeb = MyBase.Columns("AutoPortoBeloeb")
            Me.columnRykkerGebyrText = MyBase.Columns("RykkerGebyrText")
            Me.columnRykkerGebyrKonto = MyBase.Columns("RykkerGebyrKonto")
            Me.columnRykkerGebyrBeløb = MyBase.Columns("RykkerGebyrBeløb")
            Me.columnAktivtRegnskabID = MyBase.Columns("AktivtRegnskabID")
            Me.columnvisBetalerIdent = MyBase.Columns("visBetalerIdent")
            Me.columnBetalerIdent = MyBase.Columns("BetalerIdent")
            Me.columnVisCpr = MyBase.Columns("VisCpr")
            Me.columnPapirFaktura = MyBase.Columns("PapirFaktura")
            Me.columnBrevHoved1 = MyBase.Columns("BrevHoved1")
            Me.columnBrevHoved2 = MyBase.Columns("BrevHoved2")
            Me.columnBrevHoved3 = MyBase.Columns("BrevHoved3")
            Me.columnBrevHoved4 = MyBase.Columns("BrevHoved4")
            Me.columnTlfSted1 = MyBase.Columns("TlfSted1")
            Me.columnTlf1 = MyBase.Columns("Tlf1")
            Me.columnTlfSted2 = MyBase.Columns("TlfSted2")
            Me.columnTlf2 = MyBase.Columns("Tlf2")
            Me.columnGebyr1 = MyBase.Columns("Gebyr1")
            Me.columnGebyr2 = MyBase.Columns("Gebyr2")
            Me.columnGebyr3 = MyBase.Columns("Gebyr3")
            Me.columnGebyr4 = MyBase.Columns("Gebyr4")
            Me.columnRykkerMailFolgeText = MyBase.Columns("RykkerMailFolgeText")
        End Sub

        Private Sub InitClass()
            Me.columnAfdelingID = New Global.System.Data.DataColumn("AfdelingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfdelingID)
            Me.columnAfdelingNavn = New Global.System.Data.DataColumn("AfdelingNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfdelingNavn)
            Me.columnvisBetalerIdentTekst = New Global.System.Data.DataColumn("visBetalerIdentTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBetalerIdentTekst)
            Me.columnvisBankInfo = New Global.System.Data.DataColumn("visBankInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columneMailOpkrTxt = New Global.System.Data.DataColumn("eMailOpkrTxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailOpkrTxt)
            Me.columneMailBccAdresse = New Global.System.Data.DataColumn("eMailBccAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailBccAdresse)
            Me.columneMailCCAdresse = New Global.System.Data.DataColumn("eMailCCAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailCCAdresse)
            Me.columneMailCCNavn = New Global.System.Data.DataColumn("eMailCCNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailCCNavn)
            Me.columneMail_ReplyTo = New Global.System.Data.DataColumn("eMail_ReplyTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_ReplyTo)
            Me.columneMail_ReplyToName = New Global.System.Data.DataColumn("eMail_ReplyToName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_ReplyToName)
            Me.columneMail_From = New Global.System.Data.DataColumn("eMail_From", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_From)
            Me.columneMail_FromName = New Global.System.Data.DataColumn("eMail_FromName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail_FromName)
            Me.columnFakturaFastTekst = New Global.System.Data.DataColumn("FakturaFastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaFastTekst)
            Me.columnKontoudtogMailFolgeText = New Global.System.Data.DataColumn("KontoudtogMailFolgeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoudtogMailFolgeText)
            Me.columnRykkerTekst2 = New Global.System.Data.DataColumn("RykkerTekst2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerTekst2)
            Me.columnRykkerText1 = New Global.System.Data.DataColumn("RykkerText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerText1)
            Me.columnKontoUdtogKunAfdeling = New Global.System.Data.DataColumn("KontoUdtogKunAfdeling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogKunAfdeling)
            Me.columnKontoUdtogManederBagud = New Global.System.Data.DataColumn("KontoUdtogManederBagud", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogManederBagud)
            Me.columnKontoUdtogFastTekst = New Global.System.Data.DataColumn("KontoUdtogFastTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogFastTekst)
            Me.columnKontoUdtogTilgodeText = New Global.System.Data.DataColumn("KontoUdtogTilgodeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogTilgodeText)
            Me.columnKontoUdtogSkyldigText = New Global.System.Data.DataColumn("KontoUdtogSkyldigText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoUdtogSkyldigText)
            Me.columnFakturaNummer = New Global.System.Data.DataColumn("FakturaNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaNummer)
            Me.columnMomsProcent = New Global.System.Data.DataColumn("MomsProcent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomsProcent)
            Me.columnPortoText = New Global.System.Data.DataColumn("PortoText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoText)
            Me.columnPortoKonto = New Global.System.Data.DataColumn("PortoKonto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoKonto)
            Me.columnPortoBeloeb = New Global.System.Data.DataColumn("PortoBeloeb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoBeloeb)
            Me.columnAutoPortoBeloeb = New Global.System.Data.DataColumn("AutoPortoBeloeb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoPortoBeloeb)
            Me.columnRykkerGebyrText = New Global.System.Data.DataColumn("RykkerGebyrText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerGebyrText)
            Me.columnRykkerGebyrKonto = New Global.System.Data.DataColumn("RykkerGebyrKonto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerGebyrKonto)
            Me.columnRykkerGebyrBeløb = New Global.System.Data.DataColumn("RykkerGebyrBeløb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerGebyrBeløb)
            Me.columnAktivtRegnskabID = New Global.System.Data.DataColumn("AktivtRegnskabID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktivtRegnskabID)
            Me.columnvisBetalerIdent = New Global.System.Data.DataColumn("visBetalerIdent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisBetalerIdent)
            Me.columnBetalerIdent = New Global.System.Data.DataColumn("BetalerIdent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerIdent)
            Me.columnVisCpr = New Global.System.Data.DataColumn("VisCpr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisCpr)
            Me.columnPapirFaktura = New Global.System.Data.DataColumn("PapirFaktura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPapirFaktura)
            Me.columnBrevHoved1 = New Global.System.Data.DataColumn("BrevHoved1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrevHoved1)
            Me.columnBrevHoved2 = New Global.System.Data.DataColumn("BrevHoved2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrevHoved2)
            Me.columnBrevHoved3 = New Global.System.Data.DataColumn("BrevHoved3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrevHoved3)
            Me.columnBrevHoved4 = New Global.System.Data.DataColumn("BrevHoved4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrevHoved4)
            Me.columnTlfSted1 = New Global.System.Data.DataColumn("TlfSted1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTlfSted1)
            Me.columnTlf1 = New Global.System.Data.DataColumn("Tlf1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTlf1)
            Me.columnTlfSted2 = New Global.System.Data.DataColumn("TlfSted2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTlfSted2)
            Me.columnTlf2 = New Global.System.Data.DataColumn("Tlf2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTlf2)
            Me.columnGebyr1 = New Global.System.Data.DataColumn("Gebyr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGebyr1)
            Me.columnGebyr2 = New Global.System.Data.DataColumn("Gebyr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGebyr2)
            Me.columnGebyr3 = New Global.System.Data.DataColumn("Gebyr3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGebyr3)
            Me.columnGebyr4 = New Global.System.Data.DataColumn("Gebyr4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGebyr4)
            Me.columnRykkerMailFolgeText = New Global.System.Data.DataColumn("RykkerMailFolgeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRykkerMailFolgeText)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAfdelingID}, true))
            Me.columnAfdelingID.AutoIncrement = true
            Me.columnAfdelingID.AutoIncrementSeed = -1
            Me.columnAfdelingID.AutoIncrementStep = -1
            Me.columnAfdelingID.AllowDBNull = false
            Me.columnAfdelingID.ReadOnly = true
            Me.columnAfdelingID.Unique = true
        End Sub

        Public Function NewAfdelingListeRow() As AfdelingListeRow
            Return CType(Me.NewRow,AfdelingListeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AfdelingListeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AfdelingListeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AfdelingListeRowChanged(Me, New AfdelingListeRowChangeEvent(CType(e.Row,AfdelingListeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AfdelingListeRowChanging(Me, New AfdelingListeRowChangeEvent(CType(e.Row,AfdelingListeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AfdelingListeRowDeleted(Me, New AfdelingListeRowChangeEvent(CType(e.Row,AfdelingListeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AfdelingListeRowDeleting(Me, New AfdelingListeRowChangeEvent(CType(e.Row,AfdelingListeRow), e.Action))
        End Sub

        Public Sub RemoveAfdelingListeRow(ByVal row As AfdelingListeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AfdelingListeRow
        Inherits Global.System.Data.DataRow






























































        Public Function GetArsRegnskabListeRows() As ArsRegnskabListeRow()
            If (Me.Table.ChildRelations("FK_ArsRegnskab_Afdeling") Is Nothing) Then
                Return New ArsRegnskabListeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ArsRegnskab_Afdeling")),ArsRegnskabListeRow())
            End If
        End Function

        Public Function GetKontoPlanRows() As KontoPlanRow()
            If (Me.Table.ChildRelations("PortoKontoNavn") Is Nothing) Then
                Return New KontoPlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PortoKontoNavn")),KontoPlanRow())
            End If
        End Function











        Public Function IsRegNrNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.RegNrColumn)
        End Function

        Public Sub SetRegNrNull()
            Me(Me.tableAfdelingListe.RegNrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKontoNrNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KontoNrColumn)
        End Function

        Public Sub SetKontoNrNull()
            Me(Me.tableAfdelingListe.KontoNrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKreditorNummerNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KreditorNummerColumn)
        End Function

        Public Sub SetKreditorNummerNull()
            Me(Me.tableAfdelingListe.KreditorNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKortNummerNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KortNummerColumn)
        End Function

        Public Sub SetKortNummerNull()
            Me(Me.tableAfdelingListe.KortNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPBS_NummerNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.PBS_NummerColumn)
        End Function

        Public Sub SetPBS_NummerNull()
            Me(Me.tableAfdelingListe.PBS_NummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPBS_DelSystemNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.PBS_DelSystemColumn)
        End Function

        Public Sub SetPBS_DelSystemNull()
            Me(Me.tableAfdelingListe.PBS_DelSystemColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPBS_DebitorGruppeNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.PBS_DebitorGruppeColumn)
        End Function

        Public Sub SetPBS_DebitorGruppeNull()
            Me(Me.tableAfdelingListe.PBS_DebitorGruppeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMail_smtpServerNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMail_smtpServerColumn)
        End Function

        Public Sub SeteMail_smtpServerNull()
            Me(Me.tableAfdelingListe.eMail_smtpServerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMail_smtpPortNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMail_smtpPortColumn)
        End Function

        Public Sub SeteMail_smtpPortNull()
            Me(Me.tableAfdelingListe.eMail_smtpPortColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMailOpkrTxtNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMailOpkrTxtColumn)
        End Function

        Public Sub SeteMailOpkrTxtNull()
            Me(Me.tableAfdelingListe.eMailOpkrTxtColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMailBccAdresseNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMailBccAdresseColumn)
        End Function

        Public Sub SeteMailBccAdresseNull()
            Me(Me.tableAfdelingListe.eMailBccAdresseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMailCCAdresseNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMailCCAdresseColumn)
        End Function

        Public Sub SeteMailCCAdresseNull()
            Me(Me.tableAfdelingListe.eMailCCAdresseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMailCCNavnNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMailCCNavnColumn)
        End Function

        Public Sub SeteMailCCNavnNull()
            Me(Me.tableAfdelingListe.eMailCCNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMail_ReplyToNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMail_ReplyToColumn)
        End Function

        Public Sub SeteMail_ReplyToNull()
            Me(Me.tableAfdelingListe.eMail_ReplyToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMail_ReplyToNameNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMail_ReplyToNameColumn)
        End Function

        Public Sub SeteMail_ReplyToNameNull()
            Me(Me.tableAfdelingListe.eMail_ReplyToNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMail_FromNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMail_FromColumn)
        End Function

        Public Sub SeteMail_FromNull()
            Me(Me.tableAfdelingListe.eMail_FromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseMail_FromNameNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.eMail_FromNameColumn)
        End Function

        Public Sub SeteMail_FromNameNull()
            Me(Me.tableAfdelingListe.eMail_FromNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFakturaFastTekstNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.FakturaFastTekstColumn)
        End Function

        Public Sub SetFakturaFastTekstNull()
            Me(Me.tableAfdelingListe.FakturaFastTekstColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKontoudtogMailFolgeTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KontoudtogMailFolgeTextColumn)
        End Function

        Public Sub SetKontoudtogMailFolgeTextNull()
            Me(Me.tableAfdelingListe.KontoudtogMailFolgeTextColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRykkerTekst2Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.RykkerTekst2Column)
        End Function

        Public Sub SetRykkerTekst2Null()
            Me(Me.tableAfdelingListe.RykkerTekst2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRykkerText1Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.RykkerText1Column)
        End Function

        Public Sub SetRykkerText1Null()
            Me(Me.tableAfdelingListe.RykkerText1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKontoUdtogKunAfdelingNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KontoUdtogKunAfdelingColumn)
        End Function

        Public Sub SetKontoUdtogKunAfdelingNull()
            Me(Me.tableAfdelingListe.KontoUdtogKunAfdelingColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKontoUdtogManederBagudNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KontoUdtogManederBagudColumn)
        End Function

        Public Sub SetKontoUdtogManederBagudNull()
            Me(Me.tableAfdelingListe.KontoUdtogManederBagudColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKontoUdtogFastTekstNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KontoUdtogFastTekstColumn)
        End Function

        Public Sub SetKontoUdtogFastTekstNull()
            Me(Me.tableAfdelingListe.KontoUdtogFastTekstColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKontoUdtogTilgodeTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KontoUdtogTilgodeTextColumn)
        End Function

        Public Sub SetKontoUdtogTilgodeTextNull()
            Me(Me.tableAfdelingListe.KontoUdtogTilgodeTextColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKontoUdtogSkyldigTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.KontoUdtogSkyldigTextColumn)
        End Function

        Public Sub SetKontoUdtogSkyldigTextNull()
            Me(Me.tableAfdelingListe.KontoUdtogSkyldigTextColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFakturaNummerNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.FakturaNummerColumn)
        End Function

        Public Sub SetFakturaNummerNull()
            Me(Me.tableAfdelingListe.FakturaNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMomsProcentNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.MomsProcentColumn)
        End Function

        Public Sub SetMomsProcentNull()
            Me(Me.tableAfdelingListe.MomsProcentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPortoTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.PortoTextColumn)
        End Function

        Public Sub SetPortoTextNull()
            Me(Me.tableAfdelingListe.PortoTextColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPortoKontoNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.PortoKontoColumn)
        End Function

        Public Sub SetPortoKontoNull()
            Me(Me.tableAfdelingListe.PortoKontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPortoBeloebNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.PortoBeloebColumn)
        End Function

        Public Sub SetPortoBeloebNull()
            Me(Me.tableAfdelingListe.PortoBeloebColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAutoPortoBeloebNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.AutoPortoBeloebColumn)
        End Function

        Public Sub SetAutoPortoBeloebNull()
            Me(Me.tableAfdelingListe.AutoPortoBeloebColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRykkerGebyrTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.RykkerGebyrTextColumn)
        End Function

        Public Sub SetRykkerGebyrTextNull()
            Me(Me.tableAfdelingListe.RykkerGebyrTextColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRykkerGebyrKontoNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.RykkerGebyrKontoColumn)
        End Function

        Public Sub SetRykkerGebyrKontoNull()
            Me(Me.tableAfdelingListe.RykkerGebyrKontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRykkerGebyrBeløbNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.RykkerGebyrBeløbColumn)
        End Function

        Public Sub SetRykkerGebyrBeløbNull()
            Me(Me.tableAfdelingListe.RykkerGebyrBeløbColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAktivtRegnskabIDNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.AktivtRegnskabIDColumn)
        End Function

        Public Sub SetAktivtRegnskabIDNull()
            Me(Me.tableAfdelingListe.AktivtRegnskabIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsvisBetalerIdentNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.visBetalerIdentColumn)
        End Function

        Public Sub SetvisBetalerIdentNull()
            Me(Me.tableAfdelingListe.visBetalerIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBetalerIdentNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.BetalerIdentColumn)
        End Function

        Public Sub SetBetalerIdentNull()
            Me(Me.tableAfdelingListe.BetalerIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsVisCprNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.VisCprColumn)
        End Function

        Public Sub SetVisCprNull()
            Me(Me.tableAfdelingListe.VisCprColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPapirFakturaNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.PapirFakturaColumn)
        End Function

        Public Sub SetPapirFakturaNull()
            Me(Me.tableAfdelingListe.PapirFakturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBrevHoved1Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.BrevHoved1Column)
        End Function

        Public Sub SetBrevHoved1Null()
            Me(Me.tableAfdelingListe.BrevHoved1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBrevHoved2Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.BrevHoved2Column)
        End Function

        Public Sub SetBrevHoved2Null()
            Me(Me.tableAfdelingListe.BrevHoved2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBrevHoved3Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.BrevHoved3Column)
        End Function

        Public Sub SetBrevHoved3Null()
            Me(Me.tableAfdelingListe.BrevHoved3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBrevHoved4Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.BrevHoved4Column)
        End Function

        Public Sub SetBrevHoved4Null()
            Me(Me.tableAfdelingListe.BrevHoved4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTlfSted1Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.TlfSted1Column)
        End Function

        Public Sub SetTlfSted1Null()
            Me(Me.tableAfdelingListe.TlfSted1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTlf1Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.Tlf1Column)
        End Function

        Public Sub SetTlf1Null()
            Me(Me.tableAfdelingListe.Tlf1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTlfSted2Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.TlfSted2Column)
        End Function

        Public Sub SetTlfSted2Null()
            Me(Me.tableAfdelingListe.TlfSted2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTlf2Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.Tlf2Column)
        End Function

        Public Sub SetTlf2Null()
            Me(Me.tableAfdelingListe.Tlf2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGebyr1Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.Gebyr1Column)
        End Function

        Public Sub SetGebyr1Null()
            Me(Me.tableAfdelingListe.Gebyr1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGebyr2Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.Gebyr2Column)
        End Function

        Public Sub SetGebyr2Null()
            Me(Me.tableAfdelingListe.Gebyr2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGebyr3Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.Gebyr3Column)
        End Function

        Public Sub SetGebyr3Null()
            Me(Me.tableAfdelingListe.Gebyr3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGebyr4Null() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.Gebyr4Column)
        End Function

        Public Sub SetGebyr4Null()
            Me(Me.tableAfdelingListe.Gebyr4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRykkerMailFolgeTextNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.RykkerMailFolgeTextColumn)
        End Function

        Public Sub SetRykkerMailFolgeTextNull()
            Me(Me.tableAfdelingListe.RykkerMailFolgeTextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class ArsRegnskabListeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArsRegnskabListeRow)
        Private columnArsRegnskabIdent As Global.System.Data.DataColumn
        Private columnAfdelingID As Global.System.Data.DataColumn
        Private columnArsRegnskabNavn As Global.System.Data.DataColumn
        Private columnFraDato As Global.System.Data.DataColumn
        Private columnTilDato As Global.System.Data.DataColumn
        Private columnAfsluttet As Global.System.Data.DataColumn
        Private columnParent As Global.System.Data.DataColumn
        Private columnMomsPct As Global.System.Data.DataColumn
        Private columnParentNavn As Global.System.Data.DataColumn
        Private columnswAfsluttet As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ArsRegnskabListe"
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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property ArsRegnskabIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArsRegnskabIdent
            End Get
        End Property

        Public ReadOnly Property AfdelingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfdelingID
            End Get
        End Property

        Public ReadOnly Property ArsRegnskabNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArsRegnskabNavn
            End Get
        End Property

        Public ReadOnly Property FraDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFraDato
            End Get
        End Property

        Public ReadOnly Property TilDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTilDato
            End Get
        End Property

        Public ReadOnly Property AfsluttetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfsluttet
            End Get
        End Property

        Public ReadOnly Property ParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent
            End Get
        End Property

        Public ReadOnly Property MomsPctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomsPct
            End Get
        End Property

        Public ReadOnly Property ParentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentNavn
            End Get
        End Property

        Public ReadOnly Property swAfsluttetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnswAfsluttet
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ArsRegnskabListeRow
            Get
                Return CType(Me.Rows(index),ArsRegnskabListeRow)
            End Get
        End Property

        Public Event ArsRegnskabListeRowChanging As ArsRegnskabListeRowChangeEventHandler

        Public Event ArsRegnskabListeRowChanged As ArsRegnskabListeRowChangeEventHandler

        Public Event ArsRegnskabListeRowDeleting As ArsRegnskabListeRowChangeEventHandler

        Public Event ArsRegnskabListeRowDeleted As ArsRegnskabListeRowChangeEventHandler

        Public Overloads Sub AddArsRegnskabListeRow(ByVal row As ArsRegnskabListeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArsRegnskabListeRow(ByVal AfdelingID As Integer, ByVal ArsRegnskabNavn As String, ByVal FraDato As Date, ByVal TilDato As Date, ByVal Afsluttet As String, ByVal Parent As Integer, ByVal MomsPct As Decimal, ByVal ParentNavn As String, ByVal swAfsluttet As Boolean) As ArsRegnskabListeRow
            Dim rowArsRegnskabListeRow As ArsRegnskabListeRow = CType(Me.NewRow,ArsRegnskabListeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AfdelingID, ArsRegnskabNavn, FraDato, TilDato, Afsluttet, Parent, MomsPct, ParentNavn, swAfsluttet}
            rowArsRegnskabListeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArsRegnskabListeRow)
            Return rowArsRegnskabListeRow
        End Function

        Public Function FindByArsRegnskabIdent(ByVal ArsRegnskabIdent As Integer) As ArsRegnskabListeRow
            Return CType(Me.Rows.Find(New Object() {ArsRegnskabIdent}),ArsRegnskabListeRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArsRegnskabListeDataTable = CType(MyBase.Clone,ArsRegnskabListeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArsRegnskabListeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArsRegnskabIdent = MyBase.Columns("ArsRegnskabIdent")
            Me.columnAfdelingID = MyBase.Columns("AfdelingID")
            Me.columnArsRegnskabNavn = MyBase.Columns("ArsRegnskabNavn")
            Me.columnFraDato = MyBase.Columns("FraDato")
            Me.columnTilDato = MyBase.Columns("TilDato")
            Me.columnAfsluttet = MyBase.Columns("Afsluttet")
            Me.columnParent = MyBase.Columns("Parent")
            Me.columnMomsPct = MyBase.Columns("MomsPct")
            Me.columnParentNavn = MyBase.Columns("ParentNavn")
            Me.columnswAfsluttet = MyBase.Columns("swAfsluttet")
        End Sub

        Private Sub InitClass()
            Me.columnArsRegnskabIdent = New Global.System.Data.DataColumn("ArsRegnskabIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArsRegnskabIdent)
            Me.columnAfdelingID = New Global.System.Data.DataColumn("AfdelingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfdelingID)
            Me.columnArsRegnskabNavn = New Global.System.Data.DataColumn("ArsRegnskabNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArsRegnskabNavn)
            Me.columnFraDato = New Global.System.Data.DataColumn("FraDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFraDato)
            Me.columnTilDato = New Global.System.Data.DataColumn("TilDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTilDato)
            Me.columnAfsluttet = New Global.System.Data.DataColumn("Afsluttet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfsluttet)
            Me.columnParent = New Global.System.Data.DataColumn("Parent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent)
            Me.columnMomsPct = New Global.System.Data.DataColumn("MomsPct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomsPct)
            Me.columnParentNavn = New Global.System.Data.DataColumn("ParentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentNavn)
            Me.columnswAfsluttet = New Global.System.Data.DataColumn("swAfsluttet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnswAfsluttet)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArsRegnskabIdent}, true))
            Me.columnArsRegnskabIdent.AutoIncrement = true
            Me.columnArsRegnskabIdent.AutoIncrementSeed = -1
            Me.columnArsRegnskabIdent.AutoIncrementStep = -1
            Me.columnArsRegnskabIdent.AllowDBNull = false
            Me.columnArsRegnskabIdent.ReadOnly = true
            Me.columnArsRegnskabIdent.Unique = true
            Me.columnAfdelingID.AllowDBNull = false
            Me.columnArsRegnskabNavn.MaxLength = 50
            Me.columnAfsluttet.ReadOnly = true
            Me.columnAfsluttet.MaxLength = 9
            Me.columnParentNavn.MaxLength = 50
        End Sub

        Public Function NewArsRegnskabListeRow() As ArsRegnskabListeRow
            Return CType(Me.NewRow,ArsRegnskabListeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArsRegnskabListeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArsRegnskabListeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArsRegnskabListeRowChanged(Me, New ArsRegnskabListeRowChangeEvent(CType(e.Row,ArsRegnskabListeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArsRegnskabListeRowChanging(Me, New ArsRegnskabListeRowChangeEvent(CType(e.Row,ArsRegnskabListeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArsRegnskabListeRowDeleted(Me, New ArsRegnskabListeRowChangeEvent(CType(e.Row,ArsRegnskabListeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArsRegnskabListeRowDeleting(Me, New ArsRegnskabListeRowChangeEvent(CType(e.Row,ArsRegnskabListeRow), e.Action))
        End Sub

        Public Sub RemoveArsRegnskabListeRow(ByVal row As ArsRegnskabListeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ArsRegnskabListeRow
        Inherits Global.System.Data.DataRow

        Private tableArsRegnskabListe As ArsRegnskabListeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArsRegnskabListe = CType(Me.Table,ArsRegnskabListeDataTable)
        End Sub

        Public Property ArsRegnskabIdent() As Integer
            Get
                Return CType(Me(Me.tableArsRegnskabListe.ArsRegnskabIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableArsRegnskabListe.ArsRegnskabIdentColumn) = value
            End Set
        End Property

        Public Property AfdelingID() As Integer
            Get
                Return CType(Me(Me.tableArsRegnskabListe.AfdelingIDColumn),Integer)
            End Get
            Set
                Me(Me.tableArsRegnskabListe.AfdelingIDColumn) = value
            End Set
        End Property

        Public Property ArsRegnskabNavn() As String
            Get
                Try
                    Return CType(Me(Me.tableArsRegnskabListe.ArsRegnskabNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArsRegnskabNavn' in table 'ArsRegnskabListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArsRegnskabListe.ArsRegnskabNavnColumn) = value
            End Set
        End Property

        Public Property FraDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableArsRegnskabListe.FraDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FraDato' in table 'ArsRegnskabListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArsRegnskabListe.FraDatoColumn) = value
            End Set
        End Property

        Public Property TilDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableArsRegnskabListe.TilDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TilDato' in table 'ArsRegnskabListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArsRegnskabListe.TilDatoColumn) = value
            End Set
        End Property

        Public Property Afsluttet() As String
            Get
                Try
                    Return CType(Me(Me.tableArsRegnskabListe.AfsluttetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afsluttet' in table 'ArsRegnskabListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArsRegnskabListe.AfsluttetColumn) = value
            End Set
        End Property

        Public Property Parent() As Integer
            Get
                Try
                    Return CType(Me(Me.tableArsRegnskabListe.ParentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parent' in table 'ArsRegnskabListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArsRegnskabListe.ParentColumn) = value
            End Set
        End Property

        Public Property MomsPct() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableArsRegnskabListe.MomsPctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomsPct' in table 'ArsRegnskabListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArsRegnskabListe.MomsPctColumn) = value
            End Set
        End Property

        Public Property ParentNavn() As String
            Get
                Try
                    Return CType(Me(Me.tableArsRegnskabListe.ParentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentNavn' in table 'ArsRegnskabListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArsRegnskabListe.ParentNavnColumn) = value
            End Set
        End Property

        Public Property swAfsluttet() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableArsRegnskabListe.swAfsluttetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'swAfsluttet' in table 'ArsRegnskabListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArsRegnskabListe.swAfsluttetColumn) = value
            End Set
        End Property

        Public Property AfdelingListeRow() As AfdelingListeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ArsRegnskab_Afdeling")),AfdelingListeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ArsRegnskab_Afdeling"))
            End Set
        End Property

        Public Function IsArsRegnskabNavnNull() As Boolean
            Return Me.IsNull(Me.tableArsRegnskabListe.ArsRegnskabNavnColumn)
        End Function

        Public Sub SetArsRegnskabNavnNull()
            Me(Me.tableArsRegnskabListe.ArsRegnskabNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFraDatoNull() As Boolean
            Return Me.IsNull(Me.tableArsRegnskabListe.FraDatoColumn)
        End Function

        Public Sub SetFraDatoNull()
            Me(Me.tableArsRegnskabListe.FraDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTilDatoNull() As Boolean
            Return Me.IsNull(Me.tableArsRegnskabListe.TilDatoColumn)
        End Function

        Public Sub SetTilDatoNull()
            Me(Me.tableArsRegnskabListe.TilDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAfsluttetNull() As Boolean
            Return Me.IsNull(Me.tableArsRegnskabListe.AfsluttetColumn)
        End Function

        Public Sub SetAfsluttetNull()
            Me(Me.tableArsRegnskabListe.AfsluttetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsParentNull() As Boolean
            Return Me.IsNull(Me.tableArsRegnskabListe.ParentColumn)
        End Function

        Public Sub SetParentNull()
            Me(Me.tableArsRegnskabListe.ParentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMomsPctNull() As Boolean
            Return Me.IsNull(Me.tableArsRegnskabListe.MomsPctColumn)
        End Function

        Public Sub SetMomsPctNull()
            Me(Me.tableArsRegnskabListe.MomsPctColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsParentNavnNull() As Boolean
            Return Me.IsNull(Me.tableArsRegnskabListe.ParentNavnColumn)
        End Function

        Public Sub SetParentNavnNull()
            Me(Me.tableArsRegnskabListe.ParentNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsswAfsluttetNull() As Boolean
            Return Me.IsNull(Me.tableArsRegnskabListe.swAfsluttetColumn)
        End Function

        Public Sub SetswAfsluttetNull()
            Me(Me.tableArsRegnskabListe.swAfsluttetColumn) = Global.System.Convert.DBNull
        End Sub
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class KontoPlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of KontoPlanRow)
        Private columnKontoIdent As Global.System.Data.DataColumn
        Private columnKonto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KontoPlan"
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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property KontoIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoIdent
            End Get
        End Property

        Public ReadOnly Property KontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KontoPlanRow
            Get
                Return CType(Me.Rows(index),KontoPlanRow)
            End Get
        End Property

        Public Event KontoPlanRowChanging As KontoPlanRowChangeEventHandler

        Public Event KontoPlanRowChanged As KontoPlanRowChangeEventHandler

        Public Event KontoPlanRowDeleting As KontoPlanRowChangeEventHandler

        Public Event KontoPlanRowDeleted As KontoPlanRowChangeEventHandler

        Public Overloads Sub AddKontoPlanRow(ByVal row As KontoPlanRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddKontoPlanRow(ByVal KontoIdent As Integer, ByVal Konto As String) As KontoPlanRow
            Dim rowKontoPlanRow As KontoPlanRow = CType(Me.NewRow,KontoPlanRow)
            Dim columnValuesArray() As Object = New Object() {KontoIdent, Konto}
            rowKontoPlanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKontoPlanRow)
            Return rowKontoPlanRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KontoPlanDataTable = CType(MyBase.Clone,KontoPlanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KontoPlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKontoIdent = MyBase.Columns("KontoIdent")
            Me.columnKonto = MyBase.Columns("Konto")
        End Sub

        Private Sub InitClass()
            Me.columnKontoIdent = New Global.System.Data.DataColumn("KontoIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoIdent)
            Me.columnKonto = New Global.System.Data.DataColumn("Konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonto)
            Me.columnKontoIdent.AllowDBNull = false
            Me.columnKonto.MaxLength = 100
        End Sub

        Public Function NewKontoPlanRow() As KontoPlanRow
            Return CType(Me.NewRow,KontoPlanRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KontoPlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KontoPlanRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent KontoPlanRowChanged(Me, New KontoPlanRowChangeEvent(CType(e.Row,KontoPlanRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent KontoPlanRowChanging(Me, New KontoPlanRowChangeEvent(CType(e.Row,KontoPlanRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent KontoPlanRowDeleted(Me, New KontoPlanRowChangeEvent(CType(e.Row,KontoPlanRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent KontoPlanRowDeleting(Me, New KontoPlanRowChangeEvent(CType(e.Row,KontoPlanRow), e.Action))
        End Sub

        Public Sub RemoveKontoPlanRow(ByVal row As KontoPlanRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class KontoPlanRow
        Inherits Global.System.Data.DataRow

        Private tableKontoPlan As KontoPlanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKontoPlan = CType(Me.Table,KontoPlanDataTable)
        End Sub

        Public Property KontoIdent() As Integer
            Get
                Return CType(Me(Me.tableKontoPlan.KontoIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableKontoPlan.KontoIdentColumn) = value
            End Set
        End Property

        Public Property Konto() As String
            Get
                Try
                    Return CType(Me(Me.tableKontoPlan.KontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Konto' in table 'KontoPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKontoPlan.KontoColumn) = value
            End Set
        End Property

        Public Property AfdelingListeRow() As AfdelingListeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PortoKontoNavn")),AfdelingListeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PortoKontoNavn"))
            End Set
        End Property

        Public Function IsKontoNull() As Boolean
            Return Me.IsNull(Me.tableKontoPlan.KontoColumn)
        End Function

        Public Sub SetKontoNull()
            Me(Me.tableKontoPlan.KontoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class UserSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserSettingsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "UserSettings"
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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        Public ReadOnly Property currAfdelingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrAfdeling
            End Get
        End Property

        Public ReadOnly Property currRegnskabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrRegnskab
            End Get
        End Property

        Public ReadOnly Property smtpServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtpServer
            End Get
        End Property

        Public ReadOnly Property smtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtpPort
            End Get
        End Property

        Public ReadOnly Property mailUsrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmailUsr
            End Get
        End Property

        Public ReadOnly Property mailPwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmailPwd
            End Get
        End Property

        Public ReadOnly Property useCredentialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuseCredentials
            End Get
        End Property

        Public ReadOnly Property useSSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuseSSL
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As UserSettingsRow
            Get
                Return CType(Me.Rows(index),UserSettingsRow)
            End Get
        End Property



















    End Class

    Partial Public Class UserSettingsRow
        Inherits Global.System.Data.DataRow

        Private tableUserSettings As UserSettingsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserSettings = CType(Me.Table,UserSettingsDataTable)
        End Sub

        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableUserSettings.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableUserSettings.UserIDColumn) = value
            End Set
        End Property

        Public Property currAfdeling() As Integer
            Get
                Return CType(Me(Me.tableUserSettings.currAfdelingColumn),Integer)
            End Get
            Set
                Me(Me.tableUserSettings.currAfdelingColumn) = value
            End Set
        End Property

        Public Property currRegnskab() As Integer
            Get
                Return CType(Me(Me.tableUserSettings.currRegnskabColumn),Integer)
            End Get
            Set
                Me(Me.tableUserSettings.currRegnskabColumn) = value
            End Set
        End Property

        Public Property smtpServer() As String
            Get
                Try
                    Return CType(Me(Me.tableUserSettings.smtpServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smtpServer' in table 'UserSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserSettings.smtpServerColumn) = value
            End Set
        End Property

        Public Property smtpPort() As Integer
            Get
                Try
                    Return CType(Me(Me.tableUserSettings.smtpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smtpPort' in table 'UserSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserSettings.smtpPortColumn) = value
            End Set
        End Property

        Public Property mailUsr() As String
            Get
                Try
                    Return CType(Me(Me.tableUserSettings.mailUsrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mailUsr' in table 'UserSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserSettings.mailUsrColumn) = value
            End Set
        End Property

        Public Property mailPwd() As String
            Get
                Try
                    Return CType(Me(Me.tableUserSettings.mailPwdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mailPwd' in table 'UserSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserSettings.mailPwdColumn) = value
            End Set
        End Property

        Public Property useCredentials() As Boolean
            Get
                Return CType(Me(Me.tableUserSettings.useCredentialsColumn),Boolean)
            End Get
            Set
                Me(Me.tableUserSettings.useCredentialsColumn) = value
            End Set
        End Property

        Public Property useSSL() As Boolean
            Get
                Return CType(Me(Me.tableUserSettings.useSSLColumn),Boolean)
            End Get
            Set
                Me(Me.tableUserSettings.useSSLColumn) = value
            End Set
        End Property

        Public Function IssmtpServerNull() As Boolean
            Return Me.IsNull(Me.tableUserSettings.smtpServerColumn)
        End Function

        Public Sub SetsmtpServerNull()
            Me(Me.tableUserSettings.smtpServerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IssmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableUserSettings.smtpPortColumn)
        End Function

        Public Sub SetsmtpPortNull()
            Me(Me.tableUserSettings.smtpPortColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmailUsrNull() As Boolean
            Return Me.IsNull(Me.tableUserSettings.mailUsrColumn)
        End Function

        Public Sub SetmailUsrNull()
            Me(Me.tableUserSettings.mailUsrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmailPwdNull() As Boolean
            Return Me.IsNull(Me.tableUserSettings.mailPwdColumn)
        End Function

        Public Sub SetmailPwdNull()
            Me(Me.tableUserSettings.mailPwdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class


    Partial Public Class UserDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserRow)


























        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent UserRowChanged(Me, New UserRowChangeEvent(CType(e.Row,UserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent UserRowChanging(Me, New UserRowChangeEvent(CType(e.Row,UserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UserRowDeleted(Me, New UserRowChangeEvent(CType(e.Row,UserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UserRowDeleting(Me, New UserRowChangeEvent(CType(e.Row,UserRow), e.Action))
        End Sub

        Public Sub RemoveUserRow(ByVal row As UserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class UserRow
        Inherits Global.System.Data.DataRow

        Private tableUser As UserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUser = CType(Me.Table,UserDataTable)
        End Sub

        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableUser.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableUser.UserIDColumn) = value
            End Set
        End Property

        Public Property UserNavn() As String
            Get
                Return CType(Me(Me.tableUser.UserNavnColumn),String)
            End Get
            Set
                Me(Me.tableUser.UserNavnColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return CType(Me(Me.tableUser.PasswordColumn),String)
            End Get
            Set
                Me(Me.tableUser.PasswordColumn) = value
            End Set
        End Property

        Public Property LastLoginTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableUser.LastLoginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastLoginTime' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.LastLoginTimeColumn) = value
            End Set
        End Property

        Public Property Navn() As String
            Get
                Try
                    Return CType(Me(Me.tableUser.NavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Navn' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.NavnColumn) = value
            End Set
        End Property

        Public Property LoginTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableUser.LoginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginTime' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.LoginTimeColumn) = value
            End Set
        End Property

        Public Function IsLastLoginTimeNull() As Boolean
            Return Me.IsNull(Me.tableUser.LastLoginTimeColumn)
        End Function

        Public Sub SetLastLoginTimeNull()
            Me(Me.tableUser.LastLoginTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNavnNull() As Boolean
            Return Me.IsNull(Me.tableUser.NavnColumn)
        End Function

        Public Sub SetNavnNull()
            Me(Me.tableUser.NavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLoginTimeNull() As Boolean
            Return Me.IsNull(Me.tableUser.LoginTimeColumn)
        End Function

        Public Sub SetLoginTimeNull()
            Me(Me.tableUser.LoginTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class RykkerGebyrKontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of RykkerGebyrKontoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "RykkerGebyrKonto"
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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property AfdelingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfdelingID
            End Get
        End Property

        Public ReadOnly Property KontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonto
            End Get
        End Property

        Public ReadOnly Property KontoIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoIdent
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RykkerGebyrKontoRow
            Get
                Return CType(Me.Rows(index),RykkerGebyrKontoRow)
            End Get
        End Property


















    End Class

    Partial Public Class RykkerGebyrKontoRow
        Inherits Global.System.Data.DataRow

        Private tableRykkerGebyrKonto As RykkerGebyrKontoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRykkerGebyrKonto = CType(Me.Table,RykkerGebyrKontoDataTable)
        End Sub

        Public Property AfdelingID() As Integer
            Get
                Return CType(Me(Me.tableRykkerGebyrKonto.AfdelingIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRykkerGebyrKonto.AfdelingIDColumn) = value
            End Set
        End Property

        Public Property Konto() As String
            Get
                Try
                    Return CType(Me(Me.tableRykkerGebyrKonto.KontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Konto' in table 'RykkerGebyrKonto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRykkerGebyrKonto.KontoColumn) = value
            End Set
        End Property

        Public Property KontoIdent() As Integer
            Get
                Return CType(Me(Me.tableRykkerGebyrKonto.KontoIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableRykkerGebyrKonto.KontoIdentColumn) = value
            End Set
        End Property

        Public Function IsKontoNull() As Boolean
            Return Me.IsNull(Me.tableRykkerGebyrKonto.KontoColumn)
        End Function

        Public Sub SetKontoNull()
            Me(Me.tableRykkerGebyrKonto.KontoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class

Namespace dsSetupTableAdapters

    Partial Public Class StamDataTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT System.LicensNavn, System.LicensAdresse1, System.LicensAdresse2, System.LicensPostNummer, System.Telefon1Sted, System.Telefon1, System.Telefon2Sted, System.Telefon2," & vbCrLf & "System.LicensFax, System.LicensMail, System.LicensWWW, System.Logo, System.SE_Nummer, Postby.[By], System.LicensIdent, System.LogoBillede," & vbCrLf & "System.MedlCheck1, System.MedlCheck1Tekst, System.MedlCheck2, System.MedlCheck2Tekst" & vbCrLf & "FROM System LEFT OUTER JOIN Postby ON System.LicensPostNummer = Postby.Postnummer", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsSetup.StamDataDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class KontoPlanTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoIdent, CONVERT(nvarchar(10), KontoNummer) + ' ' + KontoNavn AS Konto" & vbCrLf & "FROM KontoPlan", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsSetup.KontoPlanDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class RykkerGebyrKontoTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Afdeling.AfdelingID, CONVERT(nvarchar(10), KontoPlan.KontoNummer) + ' ' + KontoPlan.KontoNavn AS Konto, KontoPlan.KontoIdent" & vbCrLf & "FROM Afdeling INNER JOIN KontoPlan ON Afdeling.RykkerGebyrKonto = KontoPlan.KontoIdent", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsSetup.RykkerGebyrKontoDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class UserSettingsTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dsSetup.UserSettingsDataTable()
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT UserID, currAfdeling, currRegnskab, smtpServer, smtpPort, mailUsr, mailPwd, useCredentials, useSSL" & vbCrLf & "FROM UserSettings" & vbCrLf & "WHERE (UserID = @UserID)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@UserID", Global.System.Data.SqlDbType.Int)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [UserSettings] SET " & SetList("currAfdeling, currRegnskab, smtpServer, smtpPort, mailUsr, mailPwd, useCredentials, useSSL") & " WHERE ([UserID] = @Original_UserID)", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsSetup.UserSettingsDataTable, ByVal UserID As Integer) As Integer
            Return Me.FillBy(dataTable, UserID)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsSetup.UserSettingsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class UserTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dsSetup.UserDataTable()
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT UserID, UserNavn, Password, LastLoginTime, Navn, LoginTime" & vbCrLf & "FROM [User]" & vbCrLf & "WHERE (CustID = @CustID)", Me.Connection)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [User] ([UserNavn], [Password], [LastLoginTime], [Navn], [LoginTime]) VALUES (@UserNavn, @Password, @LastLoginTime, @Navn, @LoginTime)", t)
            adapter.SelectCommand.Parameters.Add("@CustID", Global.System.Data.SqlDbType.NVarChar)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [User] SET " & SetList("UserNavn, Password, LastLoginTime, Navn, LoginTime") & " WHERE ([UserID] = @Original_UserID)", t)
            adapter.DeleteCommand = RowCommand(Me.Connection, "DELETE FROM [User] WHERE ([UserID] = @Original_UserID)", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsSetup.UserDataTable, ByVal CustID As String) As Integer
            Return Me.FillBy(dataTable, CustID)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsSetup.UserDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property UserSettingsTableAdapter() As UserSettingsTableAdapter

        Public Property UserTableAdapter() As UserTableAdapter

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
