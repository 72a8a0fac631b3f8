Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsForeningStamData
    Inherits Global.System.Data.DataSet

    Private tableForening As ForeningDataTable

    Private tablePostby As PostbyDataTable

    Private tableLogo As LogoDataTable

    Private tableReportHeader As ReportHeaderDataTable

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
    Public ReadOnly Property Forening() As ForeningDataTable
        Get
            Return Me.tableForening
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Postby() As PostbyDataTable
        Get
            Return Me.tablePostby
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Logo() As LogoDataTable
        Get
            Return Me.tableLogo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReportHeader() As ReportHeaderDataTable
        Get
            Return Me.tableReportHeader
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsForeningStamData = CType(MyBase.Clone,dsForeningStamData)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableForening = CType(MyBase.Tables("Forening"),ForeningDataTable)
        If (initTable = true) Then
            If (Not (Me.tableForening) Is Nothing) Then
                Me.tableForening.InitVars
            End If
        End If
        Me.tablePostby = CType(MyBase.Tables("Postby"),PostbyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostby) Is Nothing) Then
                Me.tablePostby.InitVars
            End If
        End If
        Me.tableLogo = CType(MyBase.Tables("Logo"),LogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogo) Is Nothing) Then
                Me.tableLogo.InitVars
            End If
        End If
        Me.tableReportHeader = CType(MyBase.Tables("ReportHeader"),ReportHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportHeader) Is Nothing) Then
                Me.tableReportHeader.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsForeningStamData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsForeningStamData.xsd"
        Me.EnforceConstraints = true
        Me.tableForening = New ForeningDataTable()
        MyBase.Tables.Add(Me.tableForening)
        Me.tablePostby = New PostbyDataTable()
        MyBase.Tables.Add(Me.tablePostby)
        Me.tableLogo = New LogoDataTable()
        MyBase.Tables.Add(Me.tableLogo)
        Me.tableReportHeader = New ReportHeaderDataTable()
        MyBase.Tables.Add(Me.tableReportHeader)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ForeningRowChangeEventHandler(ByVal sender As Object, ByVal e As ForeningRowChangeEvent)

    Public Class ForeningRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ForeningRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ForeningRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ForeningRow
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

    Public Delegate Sub PostbyRowChangeEventHandler(ByVal sender As Object, ByVal e As PostbyRowChangeEvent)

    Public Class PostbyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PostbyRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PostbyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PostbyRow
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

    Public Delegate Sub LogoRowChangeEventHandler(ByVal sender As Object, ByVal e As LogoRowChangeEvent)

    Public Class LogoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LogoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LogoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LogoRow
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

    Public Delegate Sub ReportHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As ReportHeaderRowChangeEvent)

    Public Class ReportHeaderRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ReportHeaderRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ReportHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ReportHeaderRow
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
    Partial Public Class ForeningDataTable
        Inherits Global.System.Data.TypedTableBase(Of ForeningRow)
        Private columnLicensIdent As Global.System.Data.DataColumn
        Private columnLicensNavn As Global.System.Data.DataColumn
        Private columnLicensAdresse1 As Global.System.Data.DataColumn
        Private columnLicensAdresse2 As Global.System.Data.DataColumn
        Private columnLicensPostNummer As Global.System.Data.DataColumn
        Private columnLicensFax As Global.System.Data.DataColumn
        Private columnLicensMail As Global.System.Data.DataColumn
        Private columnLicensWWW As Global.System.Data.DataColumn
        Private columnSE_Nummer As Global.System.Data.DataColumn
        Private columnTelefon1Sted As Global.System.Data.DataColumn
        Private columnTelefon1 As Global.System.Data.DataColumn
        Private columnTelefon2Sted As Global.System.Data.DataColumn
        Private columnTelefon2 As Global.System.Data.DataColumn
        Private columnLogo As Global.System.Data.DataColumn
        Private columnMedlCheck1 As Global.System.Data.DataColumn
        Private columnMedlCheck1Tekst As Global.System.Data.DataColumn
        Private columnMedlCheck2 As Global.System.Data.DataColumn
        Private columnMedlCheck2Tekst As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Forening"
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

        Public ReadOnly Property LicensIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensIdent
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

        Public ReadOnly Property LicensFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensFax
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

        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property

        Public ReadOnly Property MedlCheck1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlCheck1
            End Get
        End Property

        Public ReadOnly Property MedlCheck1TekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlCheck1Tekst
            End Get
        End Property

        Public ReadOnly Property MedlCheck2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlCheck2
            End Get
        End Property

        Public ReadOnly Property MedlCheck2TekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlCheck2Tekst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ForeningRow
            Get
                Return CType(Me.Rows(index),ForeningRow)
            End Get
        End Property

        Public Event ForeningRowChanging As ForeningRowChangeEventHandler

        Public Event ForeningRowChanged As ForeningRowChangeEventHandler

        Public Event ForeningRowDeleting As ForeningRowChangeEventHandler

        Public Event ForeningRowDeleted As ForeningRowChangeEventHandler

        Public Overloads Sub AddForeningRow(ByVal row As ForeningRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddForeningRow(ByVal LicensIdent As String, ByVal LicensNavn As String, ByVal LicensAdresse1 As String, ByVal LicensAdresse2 As String, ByVal LicensPostNummer As String, ByVal LicensFax As String, ByVal LicensMail As String, ByVal LicensWWW As String, ByVal SE_Nummer As String, ByVal Telefon1Sted As String, ByVal Telefon1 As String, ByVal Telefon2Sted As String, ByVal Telefon2 As String, ByVal Logo As String, ByVal MedlCheck1 As Boolean, ByVal MedlCheck1Tekst As String, ByVal MedlCheck2 As Boolean, ByVal MedlCheck2Tekst As String) As ForeningRow
            Dim rowForeningRow As ForeningRow = CType(Me.NewRow,ForeningRow)
            Dim columnValuesArray() As Object = New Object() {LicensIdent, LicensNavn, LicensAdresse1, LicensAdresse2, LicensPostNummer, LicensFax, LicensMail, LicensWWW, SE_Nummer, Telefon1Sted, Telefon1, Telefon2Sted, Telefon2, Logo, MedlCheck1, MedlCheck1Tekst, MedlCheck2, MedlCheck2Tekst}
            rowForeningRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowForeningRow)
            Return rowForeningRow
        End Function

        Public Function FindByLicensIdent(ByVal LicensIdent As String) As ForeningRow
            Return CType(Me.Rows.Find(New Object() {LicensIdent}),ForeningRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ForeningDataTable = CType(MyBase.Clone,ForeningDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ForeningDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLicensIdent = MyBase.Columns("LicensIdent")
            Me.columnLicensNavn = MyBase.Columns("LicensNavn")
            Me.columnLicensAdresse1 = MyBase.Columns("LicensAdresse1")
            Me.columnLicensAdresse2 = MyBase.Columns("LicensAdresse2")
            Me.columnLicensPostNummer = MyBase.Columns("LicensPostNummer")
            Me.columnLicensFax = MyBase.Columns("LicensFax")
            Me.columnLicensMail = MyBase.Columns("LicensMail")
            Me.columnLicensWWW = MyBase.Columns("LicensWWW")
            Me.columnSE_Nummer = MyBase.Columns("SE_Nummer")
            Me.columnTelefon1Sted = MyBase.Columns("Telefon1Sted")
            Me.columnTelefon1 = MyBase.Columns("Telefon1")
            Me.columnTelefon2Sted = MyBase.Columns("Telefon2Sted")
            Me.columnTelefon2 = MyBase.Columns("Telefon2")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnMedlCheck1 = MyBase.Columns("MedlCheck1")
            Me.columnMedlCheck1Tekst = MyBase.Columns("MedlCheck1Tekst")
            Me.columnMedlCheck2 = MyBase.Columns("MedlCheck2")
            Me.columnMedlCheck2Tekst = MyBase.Columns("MedlCheck2Tekst")
        End Sub

        Private Sub InitClass()
            Me.columnLicensIdent = New Global.System.Data.DataColumn("LicensIdent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensIdent)
            Me.columnLicensNavn = New Global.System.Data.DataColumn("LicensNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensNavn)
            Me.columnLicensAdresse1 = New Global.System.Data.DataColumn("LicensAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensAdresse1)
            Me.columnLicensAdresse2 = New Global.System.Data.DataColumn("LicensAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensAdresse2)
            Me.columnLicensPostNummer = New Global.System.Data.DataColumn("LicensPostNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensPostNummer)
            Me.columnLicensFax = New Global.System.Data.DataColumn("LicensFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensFax)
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
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnMedlCheck1 = New Global.System.Data.DataColumn("MedlCheck1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck1)
            Me.columnMedlCheck1Tekst = New Global.System.Data.DataColumn("MedlCheck1Tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck1Tekst)
            Me.columnMedlCheck2 = New Global.System.Data.DataColumn("MedlCheck2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck2)
            Me.columnMedlCheck2Tekst = New Global.System.Data.DataColumn("MedlCheck2Tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedlCheck2Tekst)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLicensIdent}, true))
            Me.columnLicensIdent.AllowDBNull = false
            Me.columnLicensIdent.Unique = true
            Me.columnLicensIdent.MaxLength = 16
            Me.columnMedlCheck1.DefaultValue = false
            Me.columnMedlCheck2.DefaultValue = false
            Me.columnLicensNavn.MaxLength = 50
            Me.columnLicensAdresse1.MaxLength = 50
            Me.columnLicensAdresse2.MaxLength = 50
            Me.columnLicensPostNummer.MaxLength = 4
            Me.columnLicensFax.MaxLength = 9
            Me.columnLicensMail.MaxLength = 50
            Me.columnLicensWWW.MaxLength = 200
            Me.columnSE_Nummer.MaxLength = 8
            Me.columnTelefon1Sted.MaxLength = 50
            Me.columnTelefon1.MaxLength = 9
            Me.columnTelefon2Sted.MaxLength = 50
            Me.columnTelefon2.MaxLength = 9
            Me.columnLogo.MaxLength = 256
            Me.columnMedlCheck1Tekst.MaxLength = 32
            Me.columnMedlCheck2Tekst.MaxLength = 32
        End Sub

        Public Function NewForeningRow() As ForeningRow
            Return CType(Me.NewRow,ForeningRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ForeningRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ForeningRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ForeningRowChanged(Me, New ForeningRowChangeEvent(CType(e.Row,ForeningRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ForeningRowChanging(Me, New ForeningRowChangeEvent(CType(e.Row,ForeningRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ForeningRowDeleted(Me, New ForeningRowChangeEvent(CType(e.Row,ForeningRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ForeningRowDeleting(Me, New ForeningRowChangeEvent(CType(e.Row,ForeningRow), e.Action))
        End Sub

        Public Sub RemoveForeningRow(ByVal row As ForeningRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ForeningRow
        Inherits Global.System.Data.DataRow

        Private tableForening As ForeningDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableForening = CType(Me.Table,ForeningDataTable)
        End Sub

        Public Property LicensIdent() As String
            Get
                Return CType(Me(Me.tableForening.LicensIdentColumn),String)
            End Get
            Set
                Me(Me.tableForening.LicensIdentColumn) = value
            End Set
        End Property

        Public Property LicensNavn() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.LicensNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensNavn' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.LicensNavnColumn) = value
            End Set
        End Property

        Public Property LicensAdresse1() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.LicensAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensAdresse1' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.LicensAdresse1Column) = value
            End Set
        End Property

        Public Property LicensAdresse2() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.LicensAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensAdresse2' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.LicensAdresse2Column) = value
            End Set
        End Property

        Public Property LicensPostNummer() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.LicensPostNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensPostNummer' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.LicensPostNummerColumn) = value
            End Set
        End Property

        Public Property LicensFax() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.LicensFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensFax' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.LicensFaxColumn) = value
            End Set
        End Property

        Public Property LicensMail() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.LicensMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensMail' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.LicensMailColumn) = value
            End Set
        End Property

        Public Property LicensWWW() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.LicensWWWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensWWW' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.LicensWWWColumn) = value
            End Set
        End Property

        Public Property SE_Nummer() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.SE_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE_Nummer' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.SE_NummerColumn) = value
            End Set
        End Property

        Public Property Telefon1Sted() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.Telefon1StedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon1Sted' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.Telefon1StedColumn) = value
            End Set
        End Property

        Public Property Telefon1() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.Telefon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon1' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.Telefon1Column) = value
            End Set
        End Property

        Public Property Telefon2Sted() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.Telefon2StedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon2Sted' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.Telefon2StedColumn) = value
            End Set
        End Property

        Public Property Telefon2() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.Telefon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon2' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.Telefon2Column) = value
            End Set
        End Property

        Public Property Logo() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.LogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.LogoColumn) = value
            End Set
        End Property

        Public Property MedlCheck1() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableForening.MedlCheck1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlCheck1' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.MedlCheck1Column) = value
            End Set
        End Property

        Public Property MedlCheck1Tekst() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.MedlCheck1TekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlCheck1Tekst' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.MedlCheck1TekstColumn) = value
            End Set
        End Property

        Public Property MedlCheck2() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableForening.MedlCheck2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlCheck2' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.MedlCheck2Column) = value
            End Set
        End Property

        Public Property MedlCheck2Tekst() As String
            Get
                Try
                    Return CType(Me(Me.tableForening.MedlCheck2TekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlCheck2Tekst' in table 'Forening' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForening.MedlCheck2TekstColumn) = value
            End Set
        End Property

        Public Function IsLicensNavnNull() As Boolean
            Return Me.IsNull(Me.tableForening.LicensNavnColumn)
        End Function

        Public Sub SetLicensNavnNull()
            Me(Me.tableForening.LicensNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensAdresse1Null() As Boolean
            Return Me.IsNull(Me.tableForening.LicensAdresse1Column)
        End Function

        Public Sub SetLicensAdresse1Null()
            Me(Me.tableForening.LicensAdresse1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensAdresse2Null() As Boolean
            Return Me.IsNull(Me.tableForening.LicensAdresse2Column)
        End Function

        Public Sub SetLicensAdresse2Null()
            Me(Me.tableForening.LicensAdresse2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensPostNummerNull() As Boolean
            Return Me.IsNull(Me.tableForening.LicensPostNummerColumn)
        End Function

        Public Sub SetLicensPostNummerNull()
            Me(Me.tableForening.LicensPostNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensFaxNull() As Boolean
            Return Me.IsNull(Me.tableForening.LicensFaxColumn)
        End Function

        Public Sub SetLicensFaxNull()
            Me(Me.tableForening.LicensFaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensMailNull() As Boolean
            Return Me.IsNull(Me.tableForening.LicensMailColumn)
        End Function

        Public Sub SetLicensMailNull()
            Me(Me.tableForening.LicensMailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensWWWNull() As Boolean
            Return Me.IsNull(Me.tableForening.LicensWWWColumn)
        End Function

        Public Sub SetLicensWWWNull()
            Me(Me.tableForening.LicensWWWColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSE_NummerNull() As Boolean
            Return Me.IsNull(Me.tableForening.SE_NummerColumn)
        End Function

        Public Sub SetSE_NummerNull()
            Me(Me.tableForening.SE_NummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon1StedNull() As Boolean
            Return Me.IsNull(Me.tableForening.Telefon1StedColumn)
        End Function

        Public Sub SetTelefon1StedNull()
            Me(Me.tableForening.Telefon1StedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon1Null() As Boolean
            Return Me.IsNull(Me.tableForening.Telefon1Column)
        End Function

        Public Sub SetTelefon1Null()
            Me(Me.tableForening.Telefon1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon2StedNull() As Boolean
            Return Me.IsNull(Me.tableForening.Telefon2StedColumn)
        End Function

        Public Sub SetTelefon2StedNull()
            Me(Me.tableForening.Telefon2StedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon2Null() As Boolean
            Return Me.IsNull(Me.tableForening.Telefon2Column)
        End Function

        Public Sub SetTelefon2Null()
            Me(Me.tableForening.Telefon2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableForening.LogoColumn)
        End Function

        Public Sub SetLogoNull()
            Me(Me.tableForening.LogoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedlCheck1Null() As Boolean
            Return Me.IsNull(Me.tableForening.MedlCheck1Column)
        End Function

        Public Sub SetMedlCheck1Null()
            Me(Me.tableForening.MedlCheck1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedlCheck1TekstNull() As Boolean
            Return Me.IsNull(Me.tableForening.MedlCheck1TekstColumn)
        End Function

        Public Sub SetMedlCheck1TekstNull()
            Me(Me.tableForening.MedlCheck1TekstColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedlCheck2Null() As Boolean
            Return Me.IsNull(Me.tableForening.MedlCheck2Column)
        End Function

        Public Sub SetMedlCheck2Null()
            Me(Me.tableForening.MedlCheck2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedlCheck2TekstNull() As Boolean
            Return Me.IsNull(Me.tableForening.MedlCheck2TekstColumn)
        End Function

        Public Sub SetMedlCheck2TekstNull()
            Me(Me.tableForening.MedlCheck2TekstColumn) = Global.System.Convert.DBNull
        End Sub
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class PostbyDataTable
        Inherits Global.System.Data.TypedTableBase(Of PostbyRow)
        Private columnPostnummer As Global.System.Data.DataColumn
        Private columnBy As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Postby"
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

        Public ReadOnly Property PostnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostnummer
            End Get
        End Property

        Public ReadOnly Property ByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBy
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PostbyRow
            Get
                Return CType(Me.Rows(index),PostbyRow)
            End Get
        End Property

        Public Event PostbyRowChanging As PostbyRowChangeEventHandler

        Public Event PostbyRowChanged As PostbyRowChangeEventHandler

        Public Event PostbyRowDeleting As PostbyRowChangeEventHandler

        Public Event PostbyRowDeleted As PostbyRowChangeEventHandler

        Public Overloads Sub AddPostbyRow(ByVal row As PostbyRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPostbyRow(ByVal Postnummer As String, ByVal [By] As String) As PostbyRow
            Dim rowPostbyRow As PostbyRow = CType(Me.NewRow,PostbyRow)
            Dim columnValuesArray() As Object = New Object() {Postnummer, [By]}
            rowPostbyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPostbyRow)
            Return rowPostbyRow
        End Function

        Public Function FindByPostnummer(ByVal Postnummer As String) As PostbyRow
            Return CType(Me.Rows.Find(New Object() {Postnummer}),PostbyRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PostbyDataTable = CType(MyBase.Clone,PostbyDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PostbyDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPostnummer = MyBase.Columns("Postnummer")
            Me.columnBy = MyBase.Columns("By")
        End Sub

        Private Sub InitClass()
            Me.columnPostnummer = New Global.System.Data.DataColumn("Postnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostnummer)
            Me.columnBy = New Global.System.Data.DataColumn("By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPostnummer}, true))
            Me.columnPostnummer.AllowDBNull = false
            Me.columnPostnummer.Unique = true
            Me.columnPostnummer.MaxLength = 4
            Me.columnBy.MaxLength = 255
        End Sub

        Public Function NewPostbyRow() As PostbyRow
            Return CType(Me.NewRow,PostbyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PostbyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PostbyRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PostbyRowChanged(Me, New PostbyRowChangeEvent(CType(e.Row,PostbyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PostbyRowChanging(Me, New PostbyRowChangeEvent(CType(e.Row,PostbyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PostbyRowDeleted(Me, New PostbyRowChangeEvent(CType(e.Row,PostbyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PostbyRowDeleting(Me, New PostbyRowChangeEvent(CType(e.Row,PostbyRow), e.Action))
        End Sub

        Public Sub RemovePostbyRow(ByVal row As PostbyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PostbyRow
        Inherits Global.System.Data.DataRow

        Private tablePostby As PostbyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePostby = CType(Me.Table,PostbyDataTable)
        End Sub

        Public Property Postnummer() As String
            Get
                Return CType(Me(Me.tablePostby.PostnummerColumn),String)
            End Get
            Set
                Me(Me.tablePostby.PostnummerColumn) = value
            End Set
        End Property

        Public Property [By]() As String
            Get
                Try
                    Return CType(Me(Me.tablePostby.ByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'By' in table 'Postby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostby.ByColumn) = value
            End Set
        End Property

        Public Function IsByNull() As Boolean
            Return Me.IsNull(Me.tablePostby.ByColumn)
        End Function

        Public Sub SetByNull()
            Me(Me.tablePostby.ByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class LogoDataTable
        Inherits Global.System.Data.TypedTableBase(Of LogoRow)
        Private columnLicensIdent As Global.System.Data.DataColumn
        Private columnLogoBillede As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Logo"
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

        Public ReadOnly Property LicensIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensIdent
            End Get
        End Property

        Public ReadOnly Property LogoBilledeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoBillede
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LogoRow
            Get
                Return CType(Me.Rows(index),LogoRow)
            End Get
        End Property

        Public Event LogoRowChanging As LogoRowChangeEventHandler

        Public Event LogoRowChanged As LogoRowChangeEventHandler

        Public Event LogoRowDeleting As LogoRowChangeEventHandler

        Public Event LogoRowDeleted As LogoRowChangeEventHandler

        Public Overloads Sub AddLogoRow(ByVal row As LogoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLogoRow(ByVal LicensIdent As String, ByVal LogoBillede As Byte()) As LogoRow
            Dim rowLogoRow As LogoRow = CType(Me.NewRow,LogoRow)
            Dim columnValuesArray() As Object = New Object() {LicensIdent, LogoBillede}
            rowLogoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLogoRow)
            Return rowLogoRow
        End Function

        Public Function FindByLicensIdent(ByVal LicensIdent As String) As LogoRow
            Return CType(Me.Rows.Find(New Object() {LicensIdent}),LogoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LogoDataTable = CType(MyBase.Clone,LogoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LogoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLicensIdent = MyBase.Columns("LicensIdent")
            Me.columnLogoBillede = MyBase.Columns("LogoBillede")
        End Sub

        Private Sub InitClass()
            Me.columnLicensIdent = New Global.System.Data.DataColumn("LicensIdent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensIdent)
            Me.columnLogoBillede = New Global.System.Data.DataColumn("LogoBillede", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoBillede)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLicensIdent}, true))
            Me.columnLicensIdent.AllowDBNull = false
            Me.columnLicensIdent.Unique = true
            Me.columnLicensIdent.MaxLength = 16
        End Sub

        Public Function NewLogoRow() As LogoRow
            Return CType(Me.NewRow,LogoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LogoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LogoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LogoRowChanged(Me, New LogoRowChangeEvent(CType(e.Row,LogoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LogoRowChanging(Me, New LogoRowChangeEvent(CType(e.Row,LogoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LogoRowDeleted(Me, New LogoRowChangeEvent(CType(e.Row,LogoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LogoRowDeleting(Me, New LogoRowChangeEvent(CType(e.Row,LogoRow), e.Action))
        End Sub

        Public Sub RemoveLogoRow(ByVal row As LogoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class LogoRow
        Inherits Global.System.Data.DataRow

        Private tableLogo As LogoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLogo = CType(Me.Table,LogoDataTable)
        End Sub

        Public Property LicensIdent() As String
            Get
                Return CType(Me(Me.tableLogo.LicensIdentColumn),String)
            End Get
            Set
                Me(Me.tableLogo.LicensIdentColumn) = value
            End Set
        End Property

        Public Property LogoBillede() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableLogo.LogoBilledeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogoBillede' in table 'Logo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogo.LogoBilledeColumn) = value
            End Set
        End Property

        Public Function IsLogoBilledeNull() As Boolean
            Return Me.IsNull(Me.tableLogo.LogoBilledeColumn)
        End Function

        Public Sub SetLogoBilledeNull()
            Me(Me.tableLogo.LogoBilledeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class


    <Global.System.Serializable()>  _
    Partial Public Class ReportHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportHeaderRow)
        Private columnLicensNavn As Global.System.Data.DataColumn
        Private columnLicensAdresse1 As Global.System.Data.DataColumn
        Private columnLicensAdresse2 As Global.System.Data.DataColumn
        Private columnLicensPostNummer As Global.System.Data.DataColumn
        Private columnBy As Global.System.Data.DataColumn
        Private columnTelefon1Sted As Global.System.Data.DataColumn
        Private columnTelefon1 As Global.System.Data.DataColumn
        Private columnTelefon2Sted As Global.System.Data.DataColumn
        Private columnTelefon2 As Global.System.Data.DataColumn
        Private columnLicensMail As Global.System.Data.DataColumn
        Private columnLicensWWW As Global.System.Data.DataColumn
        Private columnSE_Nummer As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ReportHeader"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ReportHeaderRow
            Get
                Return CType(Me.Rows(index),ReportHeaderRow)
            End Get
        End Property

        Public Event ReportHeaderRowChanging As ReportHeaderRowChangeEventHandler

        Public Event ReportHeaderRowChanged As ReportHeaderRowChangeEventHandler

        Public Event ReportHeaderRowDeleting As ReportHeaderRowChangeEventHandler

        Public Event ReportHeaderRowDeleted As ReportHeaderRowChangeEventHandler

        Public Overloads Sub AddReportHeaderRow(ByVal row As ReportHeaderRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReportHeaderRow(ByVal LicensNavn As String, ByVal LicensAdresse1 As String, ByVal LicensAdresse2 As String, ByVal LicensPostNummer As String, ByVal [By] As String, ByVal Telefon1Sted As String, ByVal Telefon1 As String, ByVal Telefon2Sted As String, ByVal Telefon2 As String, ByVal LicensMail As String, ByVal LicensWWW As String, ByVal SE_Nummer As String) As ReportHeaderRow
            Dim rowReportHeaderRow As ReportHeaderRow = CType(Me.NewRow,ReportHeaderRow)
            Dim columnValuesArray() As Object = New Object() {LicensNavn, LicensAdresse1, LicensAdresse2, LicensPostNummer, [By], Telefon1Sted, Telefon1, Telefon2Sted, Telefon2, LicensMail, LicensWWW, SE_Nummer}
            rowReportHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportHeaderRow)
            Return rowReportHeaderRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportHeaderDataTable = CType(MyBase.Clone,ReportHeaderDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportHeaderDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLicensNavn = MyBase.Columns("LicensNavn")
            Me.columnLicensAdresse1 = MyBase.Columns("LicensAdresse1")
            Me.columnLicensAdresse2 = MyBase.Columns("LicensAdresse2")
            Me.columnLicensPostNummer = MyBase.Columns("LicensPostNummer")
            Me.columnBy = MyBase.Columns("By")
            Me.columnTelefon1Sted = MyBase.Columns("Telefon1Sted")
            Me.columnTelefon1 = MyBase.Columns("Telefon1")
            Me.columnTelefon2Sted = MyBase.Columns("Telefon2Sted")
            Me.columnTelefon2 = MyBase.Columns("Telefon2")
            Me.columnLicensMail = MyBase.Columns("LicensMail")
            Me.columnLicensWWW = MyBase.Columns("LicensWWW")
            Me.columnSE_Nummer = MyBase.Columns("SE_Nummer")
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
            Me.columnTelefon1Sted = New Global.System.Data.DataColumn("Telefon1Sted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1Sted)
            Me.columnTelefon1 = New Global.System.Data.DataColumn("Telefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1)
            Me.columnTelefon2Sted = New Global.System.Data.DataColumn("Telefon2Sted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2Sted)
            Me.columnTelefon2 = New Global.System.Data.DataColumn("Telefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2)
            Me.columnLicensMail = New Global.System.Data.DataColumn("LicensMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensMail)
            Me.columnLicensWWW = New Global.System.Data.DataColumn("LicensWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensWWW)
            Me.columnSE_Nummer = New Global.System.Data.DataColumn("SE_Nummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE_Nummer)
        End Sub

        Public Function NewReportHeaderRow() As ReportHeaderRow
            Return CType(Me.NewRow,ReportHeaderRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportHeaderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportHeaderRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReportHeaderRowChanged(Me, New ReportHeaderRowChangeEvent(CType(e.Row,ReportHeaderRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReportHeaderRowChanging(Me, New ReportHeaderRowChangeEvent(CType(e.Row,ReportHeaderRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReportHeaderRowDeleted(Me, New ReportHeaderRowChangeEvent(CType(e.Row,ReportHeaderRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReportHeaderRowDeleting(Me, New ReportHeaderRowChangeEvent(CType(e.Row,ReportHeaderRow), e.Action))
        End Sub

        Public Sub RemoveReportHeaderRow(ByVal row As ReportHeaderRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ReportHeaderRow
        Inherits Global.System.Data.DataRow

        Private tableReportHeader As ReportHeaderDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReportHeader = CType(Me.Table,ReportHeaderDataTable)
        End Sub

        Public Property LicensNavn() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.LicensNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensNavn' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.LicensNavnColumn) = value
            End Set
        End Property

        Public Property LicensAdresse1() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.LicensAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensAdresse1' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.LicensAdresse1Column) = value
            End Set
        End Property

        Public Property LicensAdresse2() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.LicensAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensAdresse2' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.LicensAdresse2Column) = value
            End Set
        End Property

        Public Property LicensPostNummer() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.LicensPostNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensPostNummer' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.LicensPostNummerColumn) = value
            End Set
        End Property

        Public Property [By]() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.ByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'By' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.ByColumn) = value
            End Set
        End Property

        Public Property Telefon1Sted() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.Telefon1StedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon1Sted' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.Telefon1StedColumn) = value
            End Set
        End Property

        Public Property Telefon1() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.Telefon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon1' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.Telefon1Column) = value
            End Set
        End Property

        Public Property Telefon2Sted() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.Telefon2StedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon2Sted' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.Telefon2StedColumn) = value
            End Set
        End Property

        Public Property Telefon2() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.Telefon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon2' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.Telefon2Column) = value
            End Set
        End Property

        Public Property LicensMail() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.LicensMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensMail' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.LicensMailColumn) = value
            End Set
        End Property

        Public Property LicensWWW() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.LicensWWWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensWWW' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.LicensWWWColumn) = value
            End Set
        End Property

        Public Property SE_Nummer() As String
            Get
                Try
                    Return CType(Me(Me.tableReportHeader.SE_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE_Nummer' in table 'ReportHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportHeader.SE_NummerColumn) = value
            End Set
        End Property

        Public Function IsLicensNavnNull() As Boolean
            Return Me.IsNull(Me.tableReportHeader.LicensNavnColumn)
        End Function

        Public Sub SetLicensNavnNull()
            Me(Me.tableReportHeader.LicensNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensAdresse1Null() As Boolean
            Return Me.IsNull(Me.tableReportHeader.LicensAdresse1Column)
        End Function

        Public Sub SetLicensAdresse1Null()
            Me(Me.tableReportHeader.LicensAdresse1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensAdresse2Null() As Boolean
            Return Me.IsNull(Me.tableReportHeader.LicensAdresse2Column)
        End Function

        Public Sub SetLicensAdresse2Null()
            Me(Me.tableReportHeader.LicensAdresse2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensPostNummerNull() As Boolean
            Return Me.IsNull(Me.tableReportHeader.LicensPostNummerColumn)
        End Function

        Public Sub SetLicensPostNummerNull()
            Me(Me.tableReportHeader.LicensPostNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsByNull() As Boolean
            Return Me.IsNull(Me.tableReportHeader.ByColumn)
        End Function

        Public Sub SetByNull()
            Me(Me.tableReportHeader.ByColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon1StedNull() As Boolean
            Return Me.IsNull(Me.tableReportHeader.Telefon1StedColumn)
        End Function

        Public Sub SetTelefon1StedNull()
            Me(Me.tableReportHeader.Telefon1StedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon1Null() As Boolean
            Return Me.IsNull(Me.tableReportHeader.Telefon1Column)
        End Function

        Public Sub SetTelefon1Null()
            Me(Me.tableReportHeader.Telefon1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon2StedNull() As Boolean
            Return Me.IsNull(Me.tableReportHeader.Telefon2StedColumn)
        End Function

        Public Sub SetTelefon2StedNull()
            Me(Me.tableReportHeader.Telefon2StedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon2Null() As Boolean
            Return Me.IsNull(Me.tableReportHeader.Telefon2Column)
        End Function

        Public Sub SetTelefon2Null()
            Me(Me.tableReportHeader.Telefon2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensMailNull() As Boolean
            Return Me.IsNull(Me.tableReportHeader.LicensMailColumn)
        End Function

        Public Sub SetLicensMailNull()
            Me(Me.tableReportHeader.LicensMailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLicensWWWNull() As Boolean
            Return Me.IsNull(Me.tableReportHeader.LicensWWWColumn)
        End Function

        Public Sub SetLicensWWWNull()
            Me(Me.tableReportHeader.LicensWWWColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSE_NummerNull() As Boolean
            Return Me.IsNull(Me.tableReportHeader.SE_NummerColumn)
        End Function

        Public Sub SetSE_NummerNull()
            Me(Me.tableReportHeader.SE_NummerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class

Namespace dsForeningStamDataTableAdapters

    Partial Public Class ForeningTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dsForeningStamData.ForeningDataTable()
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT LicensIdent, LicensNavn, LicensAdresse1, LicensAdresse2, LicensPostNummer, LicensFax, LicensMail, LicensWWW, SE_Nummer, Telefon1Sted, Telefon1, Telefon2Sted, Telefon2, Logo, MedlCheck1, MedlCheck1Tekst, MedlCheck2, MedlCheck2Tekst" & vbCrLf & "FROM [System]", Me.Connection)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [System] ([LicensIdent], [LicensNavn], [LicensAdresse1], [LicensAdresse2], [LicensPostNummer], [LicensFax], [LicensMail], [LicensWWW], [SE_Nummer], [Telefon1Sted], [Telefon1], [Telefon2Sted], [Telefon2], [Logo], [MedlCheck1], [MedlCheck1Tekst], [MedlCheck2], [MedlCheck2Tekst]) VALUES (@LicensIdent, @LicensNavn, @LicensAdresse1, @LicensAdresse2, @LicensPostNummer, @LicensFax, @LicensMail, @LicensWWW, @SE_Nummer, @Telefon1Sted, @Telefon1, @Telefon2Sted, @Telefon2, @Logo, @MedlCheck1, @MedlCheck1Tekst, @MedlCheck2, @MedlCheck2Tekst)", t)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [System] SET " & SetList("LicensIdent, LicensNavn, LicensAdresse1, LicensAdresse2, LicensPostNummer, LicensFax, LicensMail, LicensWWW, SE_Nummer, Telefon1Sted, Telefon1, Telefon2Sted, Telefon2, Logo, MedlCheck1, MedlCheck1Tekst, MedlCheck2, MedlCheck2Tekst") & " WHERE ([LicensIdent] = @Original_LicensIdent)", t)
            adapter.DeleteCommand = RowCommand(Me.Connection, "DELETE FROM [System] WHERE ([LicensIdent] = @Original_LicensIdent)", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsForeningStamData.ForeningDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As dsForeningStamData) As Integer
            Return Me.Adapter.Update(dataSet.Forening)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsForeningStamData.ForeningDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overridable Function getCVR(ByVal LicensIdent As String) As Object
            Dim cmd As New Global.System.Data.SqlClient.SqlCommand("SELECT SE_Nummer FROM [System] WHERE (LicensIdent = @LicensIdent)", Me.Connection)
            cmd.Parameters.Add("@LicensIdent", Global.System.Data.SqlDbType.NVarChar).Value = LicensIdent
            Dim wasClosed As Boolean = (Me.Connection.State = Global.System.Data.ConnectionState.Closed)
            If wasClosed Then Me.Connection.Open()
            Try
                Dim res As Object = cmd.ExecuteScalar()
                If res Is Nothing OrElse IsDBNull(res) Then Return Nothing
                Return res
            Finally
                If wasClosed Then Me.Connection.Close()
            End Try
        End Function
    End Class

    Partial Public Class PostbyTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim t As New dsForeningStamData.PostbyDataTable()
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Postnummer, [By] FROM Postby ORDER BY Postnummer", Me.Connection)
            adapter.InsertCommand = RowCommand(Me.Connection, "INSERT INTO [Postby] ([Postnummer], [By]) VALUES (@Postnummer, @By)", t)
            adapter.UpdateCommand = RowCommand(Me.Connection, "UPDATE [Postby] SET [Postnummer] = @Postnummer, [By] = @By WHERE ([Postnummer] = @Original_Postnummer)", t)
            adapter.DeleteCommand = RowCommand(Me.Connection, "DELETE FROM [Postby] WHERE ([Postnummer] = @Original_Postnummer)", t)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsForeningStamData.PostbyDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsForeningStamData.PostbyDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class LogoTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT LicensIdent, LogoBillede FROM [System]", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsForeningStamData.LogoDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class ReportHeaderTableAdapter
        Inherits Global.IxdeRix.InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT [System].LicensNavn, [System].LicensAdresse1, [System].LicensAdresse2, [System].LicensPostNummer, Postby.[By], [System].Telefon1Sted, [System].Telefon1," & vbCrLf & "[System].Telefon2Sted, [System].Telefon2, [System].LicensMail, [System].LicensWWW, [System].SE_Nummer" & vbCrLf & "FROM [System] LEFT OUTER JOIN Postby ON [System].LicensPostNummer = Postby.Postnummer", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsForeningStamData.ReportHeaderDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property Connection() As Global.System.Data.IDbConnection

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
