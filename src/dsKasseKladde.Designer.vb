Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsKasseKladde
    Inherits Global.System.Data.DataSet

    Private tablePosteringOversigt As PosteringOversigtDataTable

    Private tableFakturaKladdeOversigt As FakturaKladdeOversigtDataTable

    Private tableFakturaKladde As FakturaKladdeDataTable

    Private tableIndbetaling As IndbetalingDataTable

    Private tablegetFakturaBetaler As getFakturaBetalerDataTable

    Private tablegetMedlemIdent As getMedlemIdentDataTable

    Private tableBogfoerIndbetaling As BogfoerIndbetalingDataTable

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
    Public ReadOnly Property PosteringOversigt() As PosteringOversigtDataTable
        Get
            Return Me.tablePosteringOversigt
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaKladdeOversigt() As FakturaKladdeOversigtDataTable
        Get
            Return Me.tableFakturaKladdeOversigt
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FakturaKladde() As FakturaKladdeDataTable
        Get
            Return Me.tableFakturaKladde
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Indbetaling() As IndbetalingDataTable
        Get
            Return Me.tableIndbetaling
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property getFakturaBetaler() As getFakturaBetalerDataTable
        Get
            Return Me.tablegetFakturaBetaler
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property getMedlemIdent() As getMedlemIdentDataTable
        Get
            Return Me.tablegetMedlemIdent
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BogfoerIndbetaling() As BogfoerIndbetalingDataTable
        Get
            Return Me.tableBogfoerIndbetaling
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsKasseKladde = CType(MyBase.Clone,dsKasseKladde)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePosteringOversigt = CType(MyBase.Tables("PosteringOversigt"),PosteringOversigtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosteringOversigt) Is Nothing) Then
                Me.tablePosteringOversigt.InitVars
            End If
        End If
        Me.tableFakturaKladdeOversigt = CType(MyBase.Tables("FakturaKladdeOversigt"),FakturaKladdeOversigtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaKladdeOversigt) Is Nothing) Then
                Me.tableFakturaKladdeOversigt.InitVars
            End If
        End If
        Me.tableFakturaKladde = CType(MyBase.Tables("FakturaKladde"),FakturaKladdeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakturaKladde) Is Nothing) Then
                Me.tableFakturaKladde.InitVars
            End If
        End If
        Me.tableIndbetaling = CType(MyBase.Tables("Indbetaling"),IndbetalingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndbetaling) Is Nothing) Then
                Me.tableIndbetaling.InitVars
            End If
        End If
        Me.tablegetFakturaBetaler = CType(MyBase.Tables("getFakturaBetaler"),getFakturaBetalerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegetFakturaBetaler) Is Nothing) Then
                Me.tablegetFakturaBetaler.InitVars
            End If
        End If
        Me.tablegetMedlemIdent = CType(MyBase.Tables("getMedlemIdent"),getMedlemIdentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegetMedlemIdent) Is Nothing) Then
                Me.tablegetMedlemIdent.InitVars
            End If
        End If
        Me.tableBogfoerIndbetaling = CType(MyBase.Tables("BogfoerIndbetaling"),BogfoerIndbetalingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBogfoerIndbetaling) Is Nothing) Then
                Me.tableBogfoerIndbetaling.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsKasseKladde"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKasseKladde.xsd"
        Me.EnforceConstraints = true
        Me.tablePosteringOversigt = New PosteringOversigtDataTable()
        MyBase.Tables.Add(Me.tablePosteringOversigt)
        Me.tableFakturaKladdeOversigt = New FakturaKladdeOversigtDataTable()
        MyBase.Tables.Add(Me.tableFakturaKladdeOversigt)
        Me.tableFakturaKladde = New FakturaKladdeDataTable()
        MyBase.Tables.Add(Me.tableFakturaKladde)
        Me.tableIndbetaling = New IndbetalingDataTable()
        MyBase.Tables.Add(Me.tableIndbetaling)
        Me.tablegetFakturaBetaler = New getFakturaBetalerDataTable()
        MyBase.Tables.Add(Me.tablegetFakturaBetaler)
        Me.tablegetMedlemIdent = New getMedlemIdentDataTable()
        MyBase.Tables.Add(Me.tablegetMedlemIdent)
        Me.tableBogfoerIndbetaling = New BogfoerIndbetalingDataTable()
        MyBase.Tables.Add(Me.tableBogfoerIndbetaling)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class PosteringOversigtDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosteringOversigtRow)
        Private columnTmpBilagNummer As Global.System.Data.DataColumn
        Private columnBilagNummer As Global.System.Data.DataColumn
        Private columntmpBogforDato As Global.System.Data.DataColumn
        Private columnDebet As Global.System.Data.DataColumn
        Private columnKredit As Global.System.Data.DataColumn
        Private columnKoebsMoms As Global.System.Data.DataColumn
        Private columnSalgsMoms As Global.System.Data.DataColumn
        Private columnBalance As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PosteringOversigt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosteringOversigtDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTmpBilagNummer = MyBase.Columns("TmpBilagNummer")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columntmpBogforDato = MyBase.Columns("tmpBogforDato")
            Me.columnDebet = MyBase.Columns("Debet")
            Me.columnKredit = MyBase.Columns("Kredit")
            Me.columnKoebsMoms = MyBase.Columns("KoebsMoms")
            Me.columnSalgsMoms = MyBase.Columns("SalgsMoms")
            Me.columnBalance = MyBase.Columns("Balance")
        End Sub

        Private Sub InitClass()
            Me.columnTmpBilagNummer = New Global.System.Data.DataColumn("TmpBilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmpBilagNummer)
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
            Me.columntmpBogforDato = New Global.System.Data.DataColumn("tmpBogforDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpBogforDato)
            Me.columnDebet = New Global.System.Data.DataColumn("Debet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebet)
            Me.columnKredit = New Global.System.Data.DataColumn("Kredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKredit)
            Me.columnKoebsMoms = New Global.System.Data.DataColumn("KoebsMoms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoebsMoms)
            Me.columnSalgsMoms = New Global.System.Data.DataColumn("SalgsMoms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalgsMoms)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosteringOversigtRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosteringOversigtRow)
        End Function

    End Class

    Partial Public Class PosteringOversigtRow
        Inherits Global.System.Data.DataRow

        Private tablePosteringOversigt As PosteringOversigtDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePosteringOversigt = CType(Me.Table,PosteringOversigtDataTable)
        End Sub

    End Class

    Partial Public Class FakturaKladdeOversigtDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaKladdeOversigtRow)
        Private columnMedlemIdent As Global.System.Data.DataColumn
        Private columnMedlemNummer As Global.System.Data.DataColumn
        Private columnMedlemNavn As Global.System.Data.DataColumn
        Private columnBelob As Global.System.Data.DataColumn
        Private columnMoms As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnLangPosteringText As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaKladdeOversigt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FakturaKladdeOversigtDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
            Me.columnMedlemNummer = MyBase.Columns("MedlemNummer")
            Me.columnMedlemNavn = MyBase.Columns("MedlemNavn")
            Me.columnBelob = MyBase.Columns("Belob")
            Me.columnMoms = MyBase.Columns("Moms")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
        End Sub

        Private Sub InitClass()
            Me.columnMedlemIdent = New Global.System.Data.DataColumn("MedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIdent)
            Me.columnMedlemNummer = New Global.System.Data.DataColumn("MedlemNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNummer)
            Me.columnMedlemNavn = New Global.System.Data.DataColumn("MedlemNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNavn)
            Me.columnBelob = New Global.System.Data.DataColumn("Belob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelob)
            Me.columnMoms = New Global.System.Data.DataColumn("Moms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoms)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnMedlemIdent.AllowDBNull = false
            Me.columnMedlemNavn.MaxLength = 40
            Me.columnLangPosteringText.MaxLength = 43
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaKladdeOversigtRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaKladdeOversigtRow)
        End Function

    End Class

    Partial Public Class FakturaKladdeOversigtRow
        Inherits Global.System.Data.DataRow

        Private tableFakturaKladdeOversigt As FakturaKladdeOversigtDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFakturaKladdeOversigt = CType(Me.Table,FakturaKladdeOversigtDataTable)
        End Sub

    End Class

    Partial Public Class FakturaKladdeDataTable
        Inherits Global.System.Data.TypedTableBase(Of FakturaKladdeRow)
        Private columnPosteringIdent As Global.System.Data.DataColumn
        Private columnMedlemIdent As Global.System.Data.DataColumn
        Private columnMedlemNummer As Global.System.Data.DataColumn
        Private columnMedlemNavn As Global.System.Data.DataColumn
        Private columnPeriodeFra As Global.System.Data.DataColumn
        Private columnPeriodeTil As Global.System.Data.DataColumn
        Private columnLangPosteringText As Global.System.Data.DataColumn
        Private columnKredit As Global.System.Data.DataColumn
        Private columnKreditMoms As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FakturaKladde"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FakturaKladdeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPosteringIdent = MyBase.Columns("PosteringIdent")
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
            Me.columnMedlemNummer = MyBase.Columns("MedlemNummer")
            Me.columnMedlemNavn = MyBase.Columns("MedlemNavn")
            Me.columnPeriodeFra = MyBase.Columns("PeriodeFra")
            Me.columnPeriodeTil = MyBase.Columns("PeriodeTil")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnKredit = MyBase.Columns("Kredit")
            Me.columnKreditMoms = MyBase.Columns("KreditMoms")
        End Sub

        Private Sub InitClass()
            Me.columnPosteringIdent = New Global.System.Data.DataColumn("PosteringIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringIdent)
            Me.columnMedlemIdent = New Global.System.Data.DataColumn("MedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIdent)
            Me.columnMedlemNummer = New Global.System.Data.DataColumn("MedlemNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNummer)
            Me.columnMedlemNavn = New Global.System.Data.DataColumn("MedlemNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNavn)
            Me.columnPeriodeFra = New Global.System.Data.DataColumn("PeriodeFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeFra)
            Me.columnPeriodeTil = New Global.System.Data.DataColumn("PeriodeTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeTil)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnKredit = New Global.System.Data.DataColumn("Kredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKredit)
            Me.columnKreditMoms = New Global.System.Data.DataColumn("KreditMoms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKreditMoms)
            Me.columnPosteringIdent.AllowDBNull = false
            Me.columnMedlemIdent.AllowDBNull = false
            Me.columnMedlemNavn.MaxLength = 40
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnKredit.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FakturaKladdeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FakturaKladdeRow)
        End Function

    End Class

    Partial Public Class FakturaKladdeRow
        Inherits Global.System.Data.DataRow

        Private tableFakturaKladde As FakturaKladdeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFakturaKladde = CType(Me.Table,FakturaKladdeDataTable)
        End Sub

    End Class

    Partial Public Class IndbetalingDataTable
        Inherits Global.System.Data.TypedTableBase(Of IndbetalingRow)
        Private columnPosteringIdent As Global.System.Data.DataColumn
        Private columnPosteringType As Global.System.Data.DataColumn
        Private columnBilagNummer As Global.System.Data.DataColumn
        Private columnPeriodeFra As Global.System.Data.DataColumn
        Private columnBetalerMedlemIdent As Global.System.Data.DataColumn
        Private columnMedlemNummer As Global.System.Data.DataColumn
        Private columnMedlemNavn As Global.System.Data.DataColumn
        Private columnLangPosteringText As Global.System.Data.DataColumn
        Private columnKredit As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Indbetaling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IndbetalingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPosteringIdent = MyBase.Columns("PosteringIdent")
            Me.columnPosteringType = MyBase.Columns("PosteringType")
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
            Me.columnPeriodeFra = MyBase.Columns("PeriodeFra")
            Me.columnBetalerMedlemIdent = MyBase.Columns("BetalerMedlemIdent")
            Me.columnMedlemNummer = MyBase.Columns("MedlemNummer")
            Me.columnMedlemNavn = MyBase.Columns("MedlemNavn")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnKredit = MyBase.Columns("Kredit")
        End Sub

        Private Sub InitClass()
            Me.columnPosteringIdent = New Global.System.Data.DataColumn("PosteringIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringIdent)
            Me.columnPosteringType = New Global.System.Data.DataColumn("PosteringType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringType)
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
            Me.columnPeriodeFra = New Global.System.Data.DataColumn("PeriodeFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodeFra)
            Me.columnBetalerMedlemIdent = New Global.System.Data.DataColumn("BetalerMedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerMedlemIdent)
            Me.columnMedlemNummer = New Global.System.Data.DataColumn("MedlemNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNummer)
            Me.columnMedlemNavn = New Global.System.Data.DataColumn("MedlemNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemNavn)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnKredit = New Global.System.Data.DataColumn("Kredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKredit)
            Me.columnPosteringIdent.AllowDBNull = false
            Me.columnPosteringType.AllowDBNull = false
            Me.columnPosteringType.MaxLength = 1
            Me.columnMedlemNavn.MaxLength = 40
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnKredit.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IndbetalingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IndbetalingRow)
        End Function

    End Class

    Partial Public Class IndbetalingRow
        Inherits Global.System.Data.DataRow

        Private tableIndbetaling As IndbetalingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIndbetaling = CType(Me.Table,IndbetalingDataTable)
        End Sub

    End Class

    Partial Public Class getFakturaBetalerDataTable
        Inherits Global.System.Data.TypedTableBase(Of getFakturaBetalerRow)
        Private columnMedlemIdent As Global.System.Data.DataColumn
        Private columnDebet As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "getFakturaBetaler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New getFakturaBetalerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
            Me.columnDebet = MyBase.Columns("Debet")
        End Sub

        Private Sub InitClass()
            Me.columnMedlemIdent = New Global.System.Data.DataColumn("MedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIdent)
            Me.columnDebet = New Global.System.Data.DataColumn("Debet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebet)
            Me.columnDebet.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New getFakturaBetalerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(getFakturaBetalerRow)
        End Function

    End Class

    Partial Public Class getFakturaBetalerRow
        Inherits Global.System.Data.DataRow

        Private tablegetFakturaBetaler As getFakturaBetalerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegetFakturaBetaler = CType(Me.Table,getFakturaBetalerDataTable)
        End Sub

    End Class

    Partial Public Class getMedlemIdentDataTable
        Inherits Global.System.Data.TypedTableBase(Of getMedlemIdentRow)
        Private columnMedlemIdent As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "getMedlemIdent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New getMedlemIdentDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnMedlemIdent = MyBase.Columns("MedlemIdent")
        End Sub

        Private Sub InitClass()
            Me.columnMedlemIdent = New Global.System.Data.DataColumn("MedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlemIdent)
            Me.columnMedlemIdent.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New getMedlemIdentRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(getMedlemIdentRow)
        End Function

    End Class

    Partial Public Class getMedlemIdentRow
        Inherits Global.System.Data.DataRow

        Private tablegetMedlemIdent As getMedlemIdentDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegetMedlemIdent = CType(Me.Table,getMedlemIdentDataTable)
        End Sub

    End Class

    Partial Public Class BogfoerIndbetalingDataTable
        Inherits Global.System.Data.TypedTableBase(Of BogfoerIndbetalingRow)
        Private columnPosteringIdent As Global.System.Data.DataColumn
        Private columnBogførDato As Global.System.Data.DataColumn
        Private columnKortPosteringText As Global.System.Data.DataColumn
        Private columnLangPosteringText As Global.System.Data.DataColumn
        Private columnBetalerMedlemIdent As Global.System.Data.DataColumn
        Private columnKredit As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BogfoerIndbetaling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BogfoerIndbetalingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPosteringIdent = MyBase.Columns("PosteringIdent")
            Me.columnBogførDato = MyBase.Columns("BogførDato")
            Me.columnKortPosteringText = MyBase.Columns("KortPosteringText")
            Me.columnLangPosteringText = MyBase.Columns("LangPosteringText")
            Me.columnBetalerMedlemIdent = MyBase.Columns("BetalerMedlemIdent")
            Me.columnKredit = MyBase.Columns("Kredit")
        End Sub

        Private Sub InitClass()
            Me.columnPosteringIdent = New Global.System.Data.DataColumn("PosteringIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosteringIdent)
            Me.columnBogførDato = New Global.System.Data.DataColumn("BogførDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBogførDato)
            Me.columnKortPosteringText = New Global.System.Data.DataColumn("KortPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKortPosteringText)
            Me.columnLangPosteringText = New Global.System.Data.DataColumn("LangPosteringText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangPosteringText)
            Me.columnBetalerMedlemIdent = New Global.System.Data.DataColumn("BetalerMedlemIdent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetalerMedlemIdent)
            Me.columnKredit = New Global.System.Data.DataColumn("Kredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKredit)
            Me.columnPosteringIdent.AllowDBNull = false
            Me.columnKortPosteringText.MaxLength = 25
            Me.columnLangPosteringText.MaxLength = 43
            Me.columnKredit.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BogfoerIndbetalingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BogfoerIndbetalingRow)
        End Function

    End Class

    Partial Public Class BogfoerIndbetalingRow
        Inherits Global.System.Data.DataRow

        Private tableBogfoerIndbetaling As BogfoerIndbetalingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBogfoerIndbetaling = CType(Me.Table,BogfoerIndbetalingDataTable)
        End Sub

    End Class
End Class

Namespace dsKasseKladdeTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class PosteringOversigtTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PosteringOversigt"
            tableMapping.ColumnMappings.Add("TmpBilagNummer", "TmpBilagNummer")
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("tmpBogforDato", "tmpBogforDato")
            tableMapping.ColumnMappings.Add("Debet", "Debet")
            tableMapping.ColumnMappings.Add("Kredit", "Kredit")
            tableMapping.ColumnMappings.Add("KoebsMoms", "KoebsMoms")
            tableMapping.ColumnMappings.Add("SalgsMoms", "SalgsMoms")
            tableMapping.ColumnMappings.Add("Balance", "Balance")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT TmpBilagNummer, MAX(BilagNummer) AS BilagNummer, MAX(PeriodeFra) AS tmpBogforDato, SUM(Debet) AS Debet, SUM(Kredit) AS Kredit, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SUM(ISNULL(DebetMoms, 0)) AS KoebsMoms, SUM(ISNULL(KreditMoms, 0)) AS SalgsMoms, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SUM(Debet - Kredit + ISNULL(DebetMoms, 0) - ISNULL(KreditMoms, 0)) AS Balance"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Posteringer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ArsRegnskab = @ArsRegnskab) AND (PosteringType = 'P') AND ([BogførDato] IS NULL)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY TmpBilagNummer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TmpBilagNummer"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArsRegnskab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.PosteringOversigtDataTable, ByVal ArsRegnskab As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ArsRegnskab,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class FakturaKladdeOversigtTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FakturaKladdeOversigt"
            tableMapping.ColumnMappings.Add("MedlemIdent", "MedlemIdent")
            tableMapping.ColumnMappings.Add("MedlemNummer", "MedlemNummer")
            tableMapping.ColumnMappings.Add("MedlemNavn", "MedlemNavn")
            tableMapping.ColumnMappings.Add("Belob", "Belob")
            tableMapping.ColumnMappings.Add("Moms", "Moms")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("LangPosteringText", "LangPosteringText")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Posteringer.BetalerMedlemIdent AS MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, SUM(Posteringer.Kredit) AS Belob, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SUM(ISNULL(Posteringer.KreditMoms, 0)) AS Moms, SUM(Posteringer.Kredit + ISNULL(Posteringer.KreditMoms, 0)) AS Total, MAX(Posteringer.LangPosteringText) AS LangPosteringText"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Posteringer INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Medlemmer ON Posteringer.BetalerMedlemIdent = Medlemmer.MedlemIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Posteringer.PosteringType = 'L') AND (Posteringer.[BogførDato] IS NULL) AND (ArsRegnskab.AfdelingID = @AfdelingID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Posteringer.BetalerMedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Medlemmer.MedlemNummer"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfdelingID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.FakturaKladdeOversigtDataTable, ByVal AfdelingID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AfdelingID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class FakturaKladdeTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FakturaKladde"
            tableMapping.ColumnMappings.Add("PosteringIdent", "PosteringIdent")
            tableMapping.ColumnMappings.Add("MedlemIdent", "MedlemIdent")
            tableMapping.ColumnMappings.Add("MedlemNummer", "MedlemNummer")
            tableMapping.ColumnMappings.Add("MedlemNavn", "MedlemNavn")
            tableMapping.ColumnMappings.Add("PeriodeFra", "PeriodeFra")
            tableMapping.ColumnMappings.Add("PeriodeTil", "PeriodeTil")
            tableMapping.ColumnMappings.Add("LangPosteringText", "LangPosteringText")
            tableMapping.ColumnMappings.Add("Kredit", "Kredit")
            tableMapping.ColumnMappings.Add("KreditMoms", "KreditMoms")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Posteringer.PosteringIdent, Posteringer.BetalerMedlemIdent AS MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Posteringer.PeriodeFra, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Posteringer.PeriodeTil, Posteringer.LangPosteringText, Posteringer.Kredit, Posteringer.KreditMoms"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Posteringer INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Medlemmer ON Posteringer.BetalerMedlemIdent = Medlemmer.MedlemIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Posteringer.PosteringType = 'L') AND (Posteringer.[BogførDato] IS NULL) AND (ArsRegnskab.AfdelingID = @AfdelingID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Medlemmer.MedlemNummer, Posteringer.PosteringIdent"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfdelingID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.FakturaKladdeDataTable, ByVal AfdelingID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AfdelingID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class IndbetalingTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Indbetaling"
            tableMapping.ColumnMappings.Add("PosteringIdent", "PosteringIdent")
            tableMapping.ColumnMappings.Add("PosteringType", "PosteringType")
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("PeriodeFra", "PeriodeFra")
            tableMapping.ColumnMappings.Add("BetalerMedlemIdent", "BetalerMedlemIdent")
            tableMapping.ColumnMappings.Add("MedlemNummer", "MedlemNummer")
            tableMapping.ColumnMappings.Add("MedlemNavn", "MedlemNavn")
            tableMapping.ColumnMappings.Add("LangPosteringText", "LangPosteringText")
            tableMapping.ColumnMappings.Add("Kredit", "Kredit")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Posteringer.PosteringIdent, Posteringer.PosteringType, Posteringer.BilagNummer, Posteringer.PeriodeFra, Posteringer.BetalerMedlemIdent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Posteringer.LangPosteringText, Posteringer.Kredit"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Posteringer LEFT OUTER JOIN Medlemmer ON Posteringer.BetalerMedlemIdent = Medlemmer.MedlemIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Posteringer.ArsRegnskab = @ArsRegnskab) AND (Posteringer.PosteringType = 'I') AND (Posteringer.[BogførDato] IS NULL)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Posteringer.PeriodeFra, Posteringer.PosteringIdent"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArsRegnskab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.IndbetalingDataTable, ByVal ArsRegnskab As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ArsRegnskab,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class getFakturaBetalerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "getFakturaBetaler"
            tableMapping.ColumnMappings.Add("MedlemIdent", "MedlemIdent")
            tableMapping.ColumnMappings.Add("Debet", "Debet")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Posteringer.BetalerMedlemIdent AS MedlemIdent, Posteringer.Debet"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Posteringer INNER JOIN ArsRegnskab ON Posteringer.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Posteringer.PosteringType = 'F') AND (Posteringer.BilagNummer = @FakturaNummer) AND (ArsRegnskab.AfdelingID = @AfdelingID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FakturaNummer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FakturaNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfdelingID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.getFakturaBetalerDataTable, ByVal FakturaNummer As Integer, ByVal AfdelingID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(FakturaNummer,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AfdelingID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class getMedlemIdentTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "getMedlemIdent"
            tableMapping.ColumnMappings.Add("MedlemIdent", "MedlemIdent")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT MedlemIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Medlemmer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (MedlemNummer = @MedlemNummer)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedlemNummer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedlemNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.getMedlemIdentDataTable, ByVal MedlemNummer As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MedlemNummer,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class BogfoerIndbetalingTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "BogfoerIndbetaling"
            tableMapping.ColumnMappings.Add("PosteringIdent", "PosteringIdent")
            tableMapping.ColumnMappings.Add("BogførDato", "BogførDato")
            tableMapping.ColumnMappings.Add("KortPosteringText", "KortPosteringText")
            tableMapping.ColumnMappings.Add("LangPosteringText", "LangPosteringText")
            tableMapping.ColumnMappings.Add("BetalerMedlemIdent", "BetalerMedlemIdent")
            tableMapping.ColumnMappings.Add("Kredit", "Kredit")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PosteringIdent, [BogførDato], KortPosteringText, LangPosteringText, BetalerMedlemIdent, Kredit"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Posteringer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (PosteringIdent = @PosteringIdent)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosteringIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PosteringIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladde.BogfoerIndbetalingDataTable, ByVal PosteringIdent As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PosteringIdent,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _backupDataSetBeforeUpdate As Boolean

        Private _connection As Global.System.Data.IDbConnection

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        Public Overridable Function UpdateAll(ByVal dataSet As dsKasseKladde) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Try 
                workTransaction.Commit
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
            End Try
            Return result
        End Function

        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
