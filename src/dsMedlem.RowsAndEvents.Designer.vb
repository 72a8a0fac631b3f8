Option Strict Off
Option Explicit On

'''<summary>
'''The rest of dsMedlem: the end of SystemOpkrevningsMetode, the member-edit lookups that the pieces
'''lack (FakturaMedlemmer, MedlCheck), the report tables of the Medlem window (MedlemListe,
'''MedlemListePeriode, MailList), and the row and event classes of the tables in the pieces.
'''</summary>
Partial Public Class dsMedlem
    Inherits Global.System.Data.DataSet

    Partial Public Class SystemOpkrevningsMetodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of SystemOpkrevningsMetodeRow)

        Public Event SystemOpkrevningsMetodeRowDeleted As SystemOpkrevningsMetodeRowChangeEventHandler

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SystemOpkrevningsMetodeDataTable = CType(MyBase.Clone, SystemOpkrevningsMetodeDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SystemOpkrevningsMetodeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnOpkrevningsmetode = MyBase.Columns("Opkrevningsmetode")
            Me.columnOpkrevningsMetodeText = MyBase.Columns("OpkrevningsMetodeText")
        End Sub

        Private Sub InitClass()
            ' Short, as Medlemmer.OpkrevningsMetode, so the combo box's SelectedValue finds the row.
            Me.columnOpkrevningsmetode = New Global.System.Data.DataColumn("Opkrevningsmetode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevningsmetode)
            Me.columnOpkrevningsMetodeText = New Global.System.Data.DataColumn("OpkrevningsMetodeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpkrevningsMetodeText)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SystemOpkrevningsMetodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SystemOpkrevningsMetodeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SystemOpkrevningsMetodeRowChanged(Me, New SystemOpkrevningsMetodeRowChangeEvent(CType(e.Row, SystemOpkrevningsMetodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SystemOpkrevningsMetodeRowChanging(Me, New SystemOpkrevningsMetodeRowChangeEvent(CType(e.Row, SystemOpkrevningsMetodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SystemOpkrevningsMetodeRowDeleted(Me, New SystemOpkrevningsMetodeRowChangeEvent(CType(e.Row, SystemOpkrevningsMetodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SystemOpkrevningsMetodeRowDeleting(Me, New SystemOpkrevningsMetodeRowChangeEvent(CType(e.Row, SystemOpkrevningsMetodeRow), e.Action))
        End Sub
    End Class

    '''<summary>The members another member can be billed through (MedlemEdit's ComboBoxFakturaMedlem).</summary>
    Public Class FakturaMedlemmerDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("FakturaMedlemmer", "MedlemIdent", GetType(Integer), "MedlemNavn", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The association's two optional member check boxes: whether each is shown, and its text.</summary>
    Public Class MedlCheckDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("MedlCheck", "MedlCheck1", GetType(Boolean), "MedlCheck1Tekst", GetType(String), "MedlCheck2", GetType(Boolean), "MedlCheck2Tekst", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The member list as at a date (report MedlemListe.rdlc).</summary>
    Public Class MedlemListeDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            Me.New("MedlemListe")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New(table.TableName)
        End Sub

        Protected Sub New(ByVal name As String)
            MyBase.New(name, "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "MedlemAdresse", GetType(String), "MedlemPostnr", GetType(String),
                       "By", GetType(String), "MedlemTelefon", GetType(String), "Email", GetType(String), "MedlemIndmeldDato", GetType(Date), "MedlemUdmeldDato", GetType(Date))
        End Sub
    End Class

    '''<summary>The member list for a year: everyone enrolled at some day of it. Same columns as MedlemListe.</summary>
    Public Class MedlemListePeriodeDataTable
        Inherits MedlemListeDataTable

        Public Sub New()
            MyBase.New("MedlemListePeriode")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    '''<summary>The e-mail addresses of today's members (report MailList.rdlc).</summary>
    Public Class MailListDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("MailList", "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "Email", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    Partial Public Class MedlemmerRow
        Inherits Global.System.Data.DataRow

        Private tableMedlemmer As MedlemmerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedlemmer = CType(Me.Table, MedlemmerDataTable)
        End Sub

        Public Property FakturaMedlemIdent() As Integer
            Get
                Try
                    Return CType(Me(Me.tableMedlemmer.FakturaMedlemIdentColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaMedlemIdent' in table 'Medlemmer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemmer.FakturaMedlemIdentColumn) = Value
            End Set
        End Property

        Public Property MedlCheck1() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableMedlemmer.MedlCheck1Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlCheck1' in table 'Medlemmer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemmer.MedlCheck1Column) = Value
            End Set
        End Property

        Public Property MedlCheck2() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableMedlemmer.MedlCheck2Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlCheck2' in table 'Medlemmer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemmer.MedlCheck2Column) = Value
            End Set
        End Property
    End Class

    Public Class PostbyRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class KommunerRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class lookupKoenRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class lookupStatusRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class SystemOpkrevningsMetodeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Delegate Sub MedlemmerRowChangeEventHandler(ByVal sender As Object, ByVal e As MedlemmerRowChangeEvent)

    Public Delegate Sub PostbyRowChangeEventHandler(ByVal sender As Object, ByVal e As PostbyRowChangeEvent)

    Public Delegate Sub KommunerRowChangeEventHandler(ByVal sender As Object, ByVal e As KommunerRowChangeEvent)

    Public Delegate Sub lookupKoenRowChangeEventHandler(ByVal sender As Object, ByVal e As lookupKoenRowChangeEvent)

    Public Delegate Sub lookupStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As lookupStatusRowChangeEvent)

    Public Delegate Sub SystemOpkrevningsMetodeRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemOpkrevningsMetodeRowChangeEvent)

    Public Class MedlemmerRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of MedlemmerRow)

        Public Sub New(ByVal row As MedlemmerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class PostbyRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of PostbyRow)

        Public Sub New(ByVal row As PostbyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class KommunerRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of KommunerRow)

        Public Sub New(ByVal row As KommunerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class lookupKoenRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of lookupKoenRow)

        Public Sub New(ByVal row As lookupKoenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class lookupStatusRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of lookupStatusRow)

        Public Sub New(ByVal row As lookupStatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class SystemOpkrevningsMetodeRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of SystemOpkrevningsMetodeRow)

        Public Sub New(ByVal row As SystemOpkrevningsMetodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class
