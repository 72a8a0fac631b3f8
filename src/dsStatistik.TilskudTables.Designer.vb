Option Strict Off
Option Explicit On

'''<summary>
'''The rest of dsStatistik (the shell is dsStatistik.Designer.vb, the row pieces
'''dsStatistik.MedlemsTilskudPeriodeRow, dsStatistik.MedlemsTilskudDatoRow, dsStatistik.AktivitetsTilskudPeriodeRow
'''and dsStatistik.SpecialForbundPeriodeRow, the Medlem window's two tables
'''dsStatistik.viewStatistikAldersGrupperAndTilskudKrevetKontoDataTables): the other tables, the rows and row
'''members the pieces lack, the row events, and what the shell calls (SchemaChanged, GetTypedDataSetSchema).
'''</summary>
Partial Public Class dsStatistik
    Inherits Global.System.Data.DataSet

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsStatistik = New dsStatistik()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If Not xs.Contains(dsSchema.TargetNamespace) Then
            xs.Add(dsSchema)
        End If
        Return type
    End Function

    Public Delegate Sub EditStatistikAldersGrupperRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of EditStatistikAldersGrupperRow))
    Public Delegate Sub MedlemsTilskudPeriodeRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of MedlemsTilskudPeriodeRow))
    Public Delegate Sub MedlemsTilskudDatoRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of MedlemsTilskudDatoRow))
    Public Delegate Sub AktivitetsTilskudPeriodeRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of AktivitetsTilskudPeriodeRow))
    Public Delegate Sub AktivitetsTilskudDatoRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of AktivitetsTilskudDatoRow))
    Public Delegate Sub SpecialForbundPeriodeRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of SpecialForbundPeriodeRow))
    Public Delegate Sub SpecialForbundDatoRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of SpecialForbundDatoRow))
    Public Delegate Sub SF_MedlemmerDatoRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of SF_MedlemmerDatoRow))
    Public Delegate Sub SF_MedlemmerPeriodeRowChangeEventHandler(ByVal sender As Object, ByVal e As Global.IxdeRix.RowChangeEvent(Of SF_MedlemmerPeriodeRow))

    '''<summary>
    '''What the typed tables here share: the columns, given as name, type pairs; rows of TRow; and the
    '''row events, which each table raises under its own names from OnRowEvent.
    '''</summary>
    Public MustInherit Class StatistikDataTable(Of TRow As Global.System.Data.DataRow)
        Inherits Global.System.Data.TypedTableBase(Of TRow)

        Protected Sub New(ByVal name As String, ByVal ParamArray namesAndTypes() As Object)
            MyBase.New()
            Me.TableName = name
            For i As Integer = 0 To namesAndTypes.Length - 2 Step 2
                Me.Columns.Add(CStr(namesAndTypes(i)), CType(namesAndTypes(i + 1), Global.System.Type))
            Next
        End Sub

        Friend Overridable Sub InitVars()
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return CType(Global.System.Activator.CreateInstance(Me.GetType()), Global.System.Data.DataTable)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRow)
        End Function

        Protected MustOverride Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Me.OnRowEvent("Changing", e)
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Me.OnRowEvent("Changed", e)
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Me.OnRowEvent("Deleting", e)
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Me.OnRowEvent("Deleted", e)
        End Sub
    End Class

    '''<summary>
    '''The grant and federation counts' tables: a member as the statistics' queries give it, with the
    '''activity (one row a member and activity) and the sex where the table has them. AldersGruppe is
    '''written by the forms.
    '''</summary>
    Public MustInherit Class TilskudDataTable(Of TRow As Global.System.Data.DataRow)
        Inherits StatistikDataTable(Of TRow)

        Protected Sub New(ByVal name As String, ByVal aktivitet As Boolean, ByVal koen As Boolean)
            MyBase.New(name, "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "MedlemIndmeldDato", GetType(Date), "MedlemUdmeldDato", GetType(Date),
                       "MedlemAdresse", GetType(String), "MedlemStednavn", GetType(String), "MedlemFodselsDato", GetType(Date), "MedlemCPR", GetType(String),
                       "By", GetType(String), "Status", GetType(String), "MedlemPostnr", GetType(String), "Alder", GetType(Integer), "AldersGruppe", GetType(String),
                       "IndmeldteMaaneder", GetType(Integer), "AntalOpkrævninger", GetType(Integer), "AntalAktiviteter", GetType(Integer))
            If aktivitet Then
                Me.Columns.Add("AktivitetNavn", GetType(String))
            End If
            If koen Then
                Me.Columns.Add("Køn", GetType(String))
            End If
            Me.InitVars()
        End Sub

        Friend Overrides Sub InitVars()
            Me._MedlemNummerColumn = MyBase.Columns("MedlemNummer")
            Me._MedlemNavnColumn = MyBase.Columns("MedlemNavn")
            Me._MedlemIndmeldDatoColumn = MyBase.Columns("MedlemIndmeldDato")
            Me._MedlemUdmeldDatoColumn = MyBase.Columns("MedlemUdmeldDato")
            Me._MedlemAdresseColumn = MyBase.Columns("MedlemAdresse")
            Me._MedlemStednavnColumn = MyBase.Columns("MedlemStednavn")
            Me._MedlemFodselsDatoColumn = MyBase.Columns("MedlemFodselsDato")
            Me._MedlemCPRColumn = MyBase.Columns("MedlemCPR")
            Me._ByColumn = MyBase.Columns("By")
            Me._StatusColumn = MyBase.Columns("Status")
            Me._MedlemPostnrColumn = MyBase.Columns("MedlemPostnr")
            Me._AlderColumn = MyBase.Columns("Alder")
            Me._AldersGruppeColumn = MyBase.Columns("AldersGruppe")
            Me._IndmeldteMaanederColumn = MyBase.Columns("IndmeldteMaaneder")
            Me._AntalOpkrævningerColumn = MyBase.Columns("AntalOpkrævninger")
            Me._AntalAktiviteterColumn = MyBase.Columns("AntalAktiviteter")
            Me._AktivitetNavnColumn = MyBase.Columns("AktivitetNavn")
            Me._KønColumn = MyBase.Columns("Køn")
        End Sub

        Public ReadOnly Property MedlemNummerColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property MedlemNavnColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property MedlemIndmeldDatoColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property MedlemUdmeldDatoColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property MedlemAdresseColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property MedlemStednavnColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property MedlemFodselsDatoColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property MedlemCPRColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property ByColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property MedlemPostnrColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property AlderColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property AldersGruppeColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property IndmeldteMaanederColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property AntalOpkrævningerColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property AntalAktiviteterColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property AktivitetNavnColumn() As Global.System.Data.DataColumn
        Public ReadOnly Property KønColumn() As Global.System.Data.DataColumn
    End Class

    '''<summary>The texts of the age band that one age falls in (the federation count's age group).</summary>
    Public Class getAldersGruppeDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("getAldersGruppe", "Tekst", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The age bands as FormEditAldersGruppering edits them.</summary>
    Partial Public Class EditStatistikAldersGrupperDataTable

        Public Sub AddEditStatistikAldersGrupperRow(ByVal row As EditStatistikAldersGrupperRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewEditStatistikAldersGrupperRow() As EditStatistikAldersGrupperRow
            Return CType(Me.NewRow, EditStatistikAldersGrupperRow)
        End Function
    End Class

    Partial Public Class EditStatistikAldersGrupperDataTable
        Inherits StatistikDataTable(Of EditStatistikAldersGrupperRow)

        Public Event EditStatistikAldersGrupperRowChanging As EditStatistikAldersGrupperRowChangeEventHandler
        Public Event EditStatistikAldersGrupperRowChanged As EditStatistikAldersGrupperRowChangeEventHandler
        Public Event EditStatistikAldersGrupperRowDeleting As EditStatistikAldersGrupperRowChangeEventHandler
        Public Event EditStatistikAldersGrupperRowDeleted As EditStatistikAldersGrupperRowChangeEventHandler

        Public Sub New()
            MyBase.New("EditStatistikAldersGrupper", "AldersGruppeID", GetType(Integer), "FraAlder", GetType(Integer), "TilAlder", GetType(Integer), "Tekst", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EditStatistikAldersGrupperRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of EditStatistikAldersGrupperRow)(CType(e.Row, EditStatistikAldersGrupperRow), e.Action)
            If name = "Changing" Then RaiseEvent EditStatistikAldersGrupperRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent EditStatistikAldersGrupperRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent EditStatistikAldersGrupperRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent EditStatistikAldersGrupperRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class MedlemsTilskudPeriodeDataTable
        Inherits TilskudDataTable(Of MedlemsTilskudPeriodeRow)

        Public Event MedlemsTilskudPeriodeRowChanging As MedlemsTilskudPeriodeRowChangeEventHandler
        Public Event MedlemsTilskudPeriodeRowChanged As MedlemsTilskudPeriodeRowChangeEventHandler
        Public Event MedlemsTilskudPeriodeRowDeleting As MedlemsTilskudPeriodeRowChangeEventHandler
        Public Event MedlemsTilskudPeriodeRowDeleted As MedlemsTilskudPeriodeRowChangeEventHandler

        Public Sub New()
            MyBase.New("MedlemsTilskudPeriode", False, False)
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MedlemsTilskudPeriodeRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of MedlemsTilskudPeriodeRow)(CType(e.Row, MedlemsTilskudPeriodeRow), e.Action)
            If name = "Changing" Then RaiseEvent MedlemsTilskudPeriodeRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent MedlemsTilskudPeriodeRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent MedlemsTilskudPeriodeRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent MedlemsTilskudPeriodeRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class MedlemsTilskudDatoDataTable
        Inherits TilskudDataTable(Of MedlemsTilskudDatoRow)

        Public Event MedlemsTilskudDatoRowChanging As MedlemsTilskudDatoRowChangeEventHandler
        Public Event MedlemsTilskudDatoRowChanged As MedlemsTilskudDatoRowChangeEventHandler
        Public Event MedlemsTilskudDatoRowDeleting As MedlemsTilskudDatoRowChangeEventHandler
        Public Event MedlemsTilskudDatoRowDeleted As MedlemsTilskudDatoRowChangeEventHandler

        Public Sub New()
            MyBase.New("MedlemsTilskudDato", False, False)
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MedlemsTilskudDatoRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of MedlemsTilskudDatoRow)(CType(e.Row, MedlemsTilskudDatoRow), e.Action)
            If name = "Changing" Then RaiseEvent MedlemsTilskudDatoRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent MedlemsTilskudDatoRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent MedlemsTilskudDatoRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent MedlemsTilskudDatoRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class AktivitetsTilskudPeriodeDataTable
        Inherits TilskudDataTable(Of AktivitetsTilskudPeriodeRow)

        Public Event AktivitetsTilskudPeriodeRowChanging As AktivitetsTilskudPeriodeRowChangeEventHandler
        Public Event AktivitetsTilskudPeriodeRowChanged As AktivitetsTilskudPeriodeRowChangeEventHandler
        Public Event AktivitetsTilskudPeriodeRowDeleting As AktivitetsTilskudPeriodeRowChangeEventHandler
        Public Event AktivitetsTilskudPeriodeRowDeleted As AktivitetsTilskudPeriodeRowChangeEventHandler

        Public Sub New()
            MyBase.New("AktivitetsTilskudPeriode", True, False)
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AktivitetsTilskudPeriodeRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of AktivitetsTilskudPeriodeRow)(CType(e.Row, AktivitetsTilskudPeriodeRow), e.Action)
            If name = "Changing" Then RaiseEvent AktivitetsTilskudPeriodeRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent AktivitetsTilskudPeriodeRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent AktivitetsTilskudPeriodeRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent AktivitetsTilskudPeriodeRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class AktivitetsTilskudDatoDataTable
        Inherits TilskudDataTable(Of AktivitetsTilskudDatoRow)

        Public Event AktivitetsTilskudDatoRowChanging As AktivitetsTilskudDatoRowChangeEventHandler
        Public Event AktivitetsTilskudDatoRowChanged As AktivitetsTilskudDatoRowChangeEventHandler
        Public Event AktivitetsTilskudDatoRowDeleting As AktivitetsTilskudDatoRowChangeEventHandler
        Public Event AktivitetsTilskudDatoRowDeleted As AktivitetsTilskudDatoRowChangeEventHandler

        Public Sub New()
            MyBase.New("AktivitetsTilskudDato", True, False)
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AktivitetsTilskudDatoRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of AktivitetsTilskudDatoRow)(CType(e.Row, AktivitetsTilskudDatoRow), e.Action)
            If name = "Changing" Then RaiseEvent AktivitetsTilskudDatoRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent AktivitetsTilskudDatoRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent AktivitetsTilskudDatoRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent AktivitetsTilskudDatoRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class SpecialForbundPeriodeDataTable
        Inherits TilskudDataTable(Of SpecialForbundPeriodeRow)

        Public Event SpecialForbundPeriodeRowChanging As SpecialForbundPeriodeRowChangeEventHandler
        Public Event SpecialForbundPeriodeRowChanged As SpecialForbundPeriodeRowChangeEventHandler
        Public Event SpecialForbundPeriodeRowDeleting As SpecialForbundPeriodeRowChangeEventHandler
        Public Event SpecialForbundPeriodeRowDeleted As SpecialForbundPeriodeRowChangeEventHandler

        Public Sub New()
            MyBase.New("SpecialForbundPeriode", True, True)
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecialForbundPeriodeRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of SpecialForbundPeriodeRow)(CType(e.Row, SpecialForbundPeriodeRow), e.Action)
            If name = "Changing" Then RaiseEvent SpecialForbundPeriodeRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent SpecialForbundPeriodeRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent SpecialForbundPeriodeRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent SpecialForbundPeriodeRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class SpecialForbundDatoDataTable
        Inherits TilskudDataTable(Of SpecialForbundDatoRow)

        Public Event SpecialForbundDatoRowChanging As SpecialForbundDatoRowChangeEventHandler
        Public Event SpecialForbundDatoRowChanged As SpecialForbundDatoRowChangeEventHandler
        Public Event SpecialForbundDatoRowDeleting As SpecialForbundDatoRowChangeEventHandler
        Public Event SpecialForbundDatoRowDeleted As SpecialForbundDatoRowChangeEventHandler

        Public Sub New()
            MyBase.New("SpecialForbundDato", True, True)
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecialForbundDatoRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of SpecialForbundDatoRow)(CType(e.Row, SpecialForbundDatoRow), e.Action)
            If name = "Changing" Then RaiseEvent SpecialForbundDatoRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent SpecialForbundDatoRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent SpecialForbundDatoRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent SpecialForbundDatoRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class SF_MedlemmerDatoDataTable
        Inherits TilskudDataTable(Of SF_MedlemmerDatoRow)

        Public Event SF_MedlemmerDatoRowChanging As SF_MedlemmerDatoRowChangeEventHandler
        Public Event SF_MedlemmerDatoRowChanged As SF_MedlemmerDatoRowChangeEventHandler
        Public Event SF_MedlemmerDatoRowDeleting As SF_MedlemmerDatoRowChangeEventHandler
        Public Event SF_MedlemmerDatoRowDeleted As SF_MedlemmerDatoRowChangeEventHandler

        Public Sub New()
            MyBase.New("SF_MedlemmerDato", False, True)
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SF_MedlemmerDatoRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of SF_MedlemmerDatoRow)(CType(e.Row, SF_MedlemmerDatoRow), e.Action)
            If name = "Changing" Then RaiseEvent SF_MedlemmerDatoRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent SF_MedlemmerDatoRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent SF_MedlemmerDatoRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent SF_MedlemmerDatoRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class SF_MedlemmerPeriodeDataTable
        Inherits TilskudDataTable(Of SF_MedlemmerPeriodeRow)

        Public Event SF_MedlemmerPeriodeRowChanging As SF_MedlemmerPeriodeRowChangeEventHandler
        Public Event SF_MedlemmerPeriodeRowChanged As SF_MedlemmerPeriodeRowChangeEventHandler
        Public Event SF_MedlemmerPeriodeRowDeleting As SF_MedlemmerPeriodeRowChangeEventHandler
        Public Event SF_MedlemmerPeriodeRowDeleted As SF_MedlemmerPeriodeRowChangeEventHandler

        Public Sub New()
            MyBase.New("SF_MedlemmerPeriode", False, True)
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SF_MedlemmerPeriodeRow(builder)
        End Function

        Protected Overrides Sub OnRowEvent(ByVal name As String, ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Dim ev As New Global.IxdeRix.RowChangeEvent(Of SF_MedlemmerPeriodeRow)(CType(e.Row, SF_MedlemmerPeriodeRow), e.Action)
            If name = "Changing" Then RaiseEvent SF_MedlemmerPeriodeRowChanging(Me, ev)
            If name = "Changed" Then RaiseEvent SF_MedlemmerPeriodeRowChanged(Me, ev)
            If name = "Deleting" Then RaiseEvent SF_MedlemmerPeriodeRowDeleting(Me, ev)
            If name = "Deleted" Then RaiseEvent SF_MedlemmerPeriodeRowDeleted(Me, ev)
        End Sub
    End Class

    Partial Public Class EditStatistikAldersGrupperRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property FraAlder() As Integer
            Get
                Return CType(Me("FraAlder"), Integer)
            End Get
            Set
                Me("FraAlder") = value
            End Set
        End Property

        Public Property TilAlder() As Integer
            Get
                Return CType(Me("TilAlder"), Integer)
            End Get
            Set
                Me("TilAlder") = value
            End Set
        End Property

        Public Property Tekst() As String
            Get
                Return CType(Me("Tekst"), String)
            End Get
            Set
                Me("Tekst") = value
            End Set
        End Property
    End Class

    Partial Public Class MedlemsTilskudPeriodeRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedlemsTilskudPeriode = CType(Me.Table, MedlemsTilskudPeriodeDataTable)
        End Sub

        Public Property MedlemNummer() As Integer
            Get
                Try
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemNummerColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNummer' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemNummerColumn) = value
            End Set
        End Property
    End Class

    '''<summary>A counted member's age and the age group that the federation count gives it.</summary>
    Public MustInherit Class AlderRow
        Inherits Global.System.Data.DataRow

        Protected Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Alder() As Integer
            Get
                Return CType(Me("Alder"), Integer)
            End Get
            Set
                Me("Alder") = value
            End Set
        End Property

        Public Property AldersGruppe() As String
            Get
                Return CType(Me("AldersGruppe"), String)
            End Get
            Set
                Me("AldersGruppe") = value
            End Set
        End Property
    End Class

    Partial Public Class SpecialForbundDatoRow
        Inherits AlderRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class SF_MedlemmerDatoRow
        Inherits AlderRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class SF_MedlemmerPeriodeRow
        Inherits AlderRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
