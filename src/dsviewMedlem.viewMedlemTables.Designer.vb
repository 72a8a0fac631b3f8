Option Strict Off
Option Explicit On

'''<summary>
'''The Medlem window's data: the members (viewMedlem) and, below the chosen one, its agreements,
'''activities, postings on the debtor account and balance, and the association's two member check
'''boxes (MedlCheck). The four relations carry no constraints: the children are filled before the
'''members.
'''</summary>
Partial Public Class dsviewMedlem
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsviewMedlem")
        Me.viewMedlem = New viewMedlemDataTable()
        Me.viewMedlemAftaler = New viewMedlemAftalerDataTable()
        Me.viewMedlemAktiviteter = New viewMedlemAktiviteterDataTable()
        Me.Posteringer = New PosteringerDataTable()
        Me.Saldi = New Global.IxdeRix.SimpleDataTable("Saldi", "MedlemIdent", GetType(Integer), "Saldo", GetType(Decimal))
        Me.MedlCheck = New MedlCheckDataTable()
        For Each table As Global.System.Data.DataTable In New Global.System.Data.DataTable() {Me.viewMedlem, Me.viewMedlemAftaler, Me.viewMedlemAktiviteter, Me.Posteringer, Me.Saldi, Me.MedlCheck}
            MyBase.Tables.Add(table)
        Next
        Dim medlem As Global.System.Data.DataColumn = Me.viewMedlem.MedlemIdentColumn
        MyBase.Relations.Add("viewMedlem_viewMedlemAftaler", medlem, Me.viewMedlemAftaler.MedlemIdentColumn, False)
        MyBase.Relations.Add("viewMedlem_dsviewMedlemAktiviteter", medlem, Me.viewMedlemAktiviteter.MedlemIDColumn, False)
        MyBase.Relations.Add("viewMedlem_Posteringer", medlem, Me.Posteringer.MedlemIdentColumn, False)
        MyBase.Relations.Add("viewMedlem_Saldi", medlem, Me.Saldi.Columns("MedlemIdent"), False)
    End Sub

    Public ReadOnly Property viewMedlem() As viewMedlemDataTable

    Public ReadOnly Property viewMedlemAftaler() As viewMedlemAftalerDataTable

    Public ReadOnly Property viewMedlemAktiviteter() As viewMedlemAktiviteterDataTable

    Public ReadOnly Property Posteringer() As PosteringerDataTable

    Public ReadOnly Property Saldi() As Global.System.Data.DataTable

    Public ReadOnly Property MedlCheck() As MedlCheckDataTable

    '''<summary>One row per member, with the texts of its lookups (view viewMedlem).</summary>
    Public Class viewMedlemDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("viewMedlem", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "MedlemAdresse", GetType(String),
                       "MedlemStednavn", GetType(String), "MedlemPostnr", GetType(String), "By", GetType(String), "MedlemFodselsDato", GetType(Date),
                       "MedlemCPR", GetType(String), "KoenTekst", GetType(String), "MedlemIndmeldDato", GetType(Date), "MedlemUdmeldDato", GetType(Date),
                       "MedlemTelefon", GetType(String), "MedlemMobil", GetType(String), "Email", GetType(String), "Email2", GetType(String),
                       "Bemærkning", GetType(String), "KommuneNavn", GetType(String), "StatusTekst", GetType(String), "OpkrevningsMetode", GetType(Short),
                       "OpkrevningsMetodeText", GetType(String), "FakturaMedlem", GetType(String), "MedlCheck1", GetType(String), "MedlCheck2", GetType(String))
        End Sub

        Public ReadOnly Property MedlemIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("MedlemIdent")
            End Get
        End Property

        Public ReadOnly Property MedlemFodselsDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("MedlemFodselsDato")
            End Get
        End Property

        Public ReadOnly Property MedlemCPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("MedlemCPR")
            End Get
        End Property

        Public ReadOnly Property MedlemIndmeldDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("MedlemIndmeldDato")
            End Get
        End Property

        Public ReadOnly Property MedlemUdmeldDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("MedlemUdmeldDato")
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewMedlemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewMedlemRow)
        End Function
    End Class

    '''<summary>Every member's agreements, with the service and its department (view viewMedlemAftaler).</summary>
    Public Class viewMedlemAftalerDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("viewMedlemAftaler", "Aftaleident", GetType(Integer), "MedlemIdent", GetType(Integer), "YdelseNavn", GetType(String), "StartDato", GetType(Date),
                       "SlutDato", GetType(Date), "OpkrævetTilDato", GetType(Date), "AfdelingNavn", GetType(String), "YdelseIdent", GetType(Integer))
        End Sub

        Public ReadOnly Property AftaleidentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Aftaleident")
            End Get
        End Property

        Public ReadOnly Property MedlemIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("MedlemIdent")
            End Get
        End Property

        Public ReadOnly Property YdelseNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("YdelseNavn")
            End Get
        End Property

        Public ReadOnly Property StartDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("StartDato")
            End Get
        End Property

        Public ReadOnly Property SlutDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SlutDato")
            End Get
        End Property

        Public ReadOnly Property OpkrævetTilDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OpkrævetTilDato")
            End Get
        End Property

        Public ReadOnly Property AfdelingNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("AfdelingNavn")
            End Get
        End Property

        Public ReadOnly Property YdelseIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("YdelseIdent")
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewMedlemAftalerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewMedlemAftalerRow)
        End Function
    End Class

    Partial Public Class viewMedlemAktiviteterDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewMedlemAktiviteterRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "viewMedlemAktiviteter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property MedlemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedlemID
            End Get
        End Property
    End Class

    Partial Public Class PosteringerDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosteringerRow)

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosteringerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosteringerRow)
        End Function
    End Class

    Partial Public Class MedlCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of MedlCheckRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "MedlCheck"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Public Class viewMedlemAktiviteterRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class PosteringerRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class MedlCheckRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Delegate Sub viewMedlemAktiviteterRowChangeEventHandler(ByVal sender As Object, ByVal e As viewMedlemAktiviteterRowChangeEvent)

    Public Delegate Sub PosteringerRowChangeEventHandler(ByVal sender As Object, ByVal e As PosteringerRowChangeEvent)

    Public Delegate Sub MedlCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As MedlCheckRowChangeEvent)

    Public Class viewMedlemAktiviteterRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of viewMedlemAktiviteterRow)

        Public Sub New(ByVal row As viewMedlemAktiviteterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class PosteringerRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of PosteringerRow)

        Public Sub New(ByVal row As PosteringerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class MedlCheckRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of MedlCheckRow)

        Public Sub New(ByVal row As MedlCheckRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class
