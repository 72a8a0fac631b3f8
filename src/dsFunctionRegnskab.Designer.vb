'''<summary>
'''Opening balances of a fiscal year's balance (Finans) accounts, and the fiscal-year look-ups
'''of funcArsRegnskab.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsFunctionRegnskab
    Inherits Global.System.Data.DataSet
    
    Private tablePrimoKonti As PrimoKontiDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsFunctionRegnskab"
        Me.tablePrimoKonti = New PrimoKontiDataTable()
        MyBase.Tables.Add(Me.tablePrimoKonti)
    End Sub
    
    Public ReadOnly Property PrimoKonti() As PrimoKontiDataTable
        Get
            Return Me.tablePrimoKonti
        End Get
    End Property
    
    Public Class PrimoKontiDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrimoKontiRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PrimoKonti"
            Me.Columns.Add("KontoPlanIdent", GetType(Integer))
            Me.Columns.Add("KontoIdent", GetType(Integer))
            Me.Columns.Add("KontoNummer", GetType(Integer))
            Me.Columns.Add("KontoNavn", GetType(String))
            Me.Columns.Add("PrimoSaldo", GetType(Decimal))
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrimoKontiDataTable()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrimoKontiRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrimoKontiRow)
        End Function
    End Class
    
    Public Class PrimoKontiRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public Property KontoIdent() As Integer
            Get
                Return CType(Me("KontoIdent"),Integer)
            End Get
            Set
                Me("KontoIdent") = value
            End Set
        End Property
        
        Public Property PrimoSaldo() As Decimal
            Get
                Return CType(Me("PrimoSaldo"),Decimal)
            End Get
            Set
                Me("PrimoSaldo") = value
            End Set
        End Property
    End Class
End Class

Namespace dsFunctionRegnskabTableAdapters
    
    '''<summary>
    '''A year's Finans accounts with their PrimoSaldo; Update saves PrimoSaldo.
    '''</summary>
    Partial Public Class PrimoKontiTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlanIdent, KontoIdent, KontoNummer, KontoNavn, PrimoSaldo FROM KontoPlan WHERE (ArsRegnskab = @Regnskab) AND (DriftFinans = 2) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Regnskab", Global.System.Data.SqlDbType.Int, 4, "ArsRegnskab")
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [KontoPlan] SET [PrimoSaldo] = @PrimoSaldo WHERE ([KontoPlanIdent] = @Original_KontoPlanIdent)", Me.Connection)
            adapter.UpdateCommand.Parameters.Add("@PrimoSaldo", Global.System.Data.SqlDbType.Money, 0, "PrimoSaldo")
            adapter.UpdateCommand.Parameters.Add("@Original_KontoPlanIdent", Global.System.Data.SqlDbType.Int, 0, "KontoPlanIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As dsFunctionRegnskab.PrimoKontiDataTable, ByVal Regnskab As Integer) As Integer
            Return Me.FillBy(dataTable, Regnskab)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As dsFunctionRegnskab.PrimoKontiDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Single-value queries on fiscal years, their opening balances and their booked postings.
    '''Balances are debit less credit; an operating result is credit less debit, like BudgetKredit.
    '''</summary>
    Partial Public Class ArsRegnskabTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter()
        End Function
        
        '''<summary>
        '''Runs the query with its @-parameters bound in order; a NULL or missing value gives Nothing.
        '''</summary>
        Private Function Scalar(ByVal commandText As String, ByVal ParamArray values() As Object) As Object
            Dim command As New Global.System.Data.SqlClient.SqlCommand(commandText, Me.Connection)
            Dim names = Global.System.Text.RegularExpressions.Regex.Matches(commandText, "@\w+")
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue(names(i).Value, values(i))
            Next
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            End If
            Return returnValue
        End Function
        
        Public Overridable Function qGetChild(ByVal R As Integer) As Object
            Return Me.Scalar("SELECT ArsRegnskabIdent FROM ArsRegnskab WHERE (Parent = @R)", R)
        End Function
        
        Public Overridable Function qGetParent(ByVal R As Integer) As Object
            Return Me.Scalar("SELECT Parent FROM ArsRegnskab WHERE (ArsRegnskabIdent = @R)", R)
        End Function
        
        Public Overridable Function qGetPrimo(ByVal R As Integer, ByVal KontoIdent As Integer) As Object
            Return Me.Scalar("SELECT ISNULL(SUM(PrimoSaldo), 0) FROM KontoPlan WHERE (ArsRegnskab = @R) AND (KontoIdent = @KontoIdent)", R, KontoIdent)
        End Function
        
        Public Overridable Function qGetSaldo(ByVal R As Integer, ByVal KontoIdent As Integer, ByVal Fra As Date, ByVal Til As Date) As Object
            Return Me.Scalar("SELECT ISNULL(SUM(Debet), 0) - ISNULL(SUM(Kredit), 0) FROM Posteringer WHERE (ArsRegnskab = @R) AND (Konto = @KontoIdent) AND (BogførDato BETWEEN @Fra AND @Til)", R, KontoIdent, Fra, Til)
        End Function
        
        Public Overridable Function qGetDriftResultat(ByVal KontoIdent As Integer, ByVal Fra As Date, ByVal Til As Date) As Object
            Return Me.Scalar("SELECT ISNULL(SUM(Kredit), 0) - ISNULL(SUM(Debet), 0) FROM Posteringer WHERE (Konto = @KontoIdent) AND (BogførDato BETWEEN @Fra AND @Til)", KontoIdent, Fra, Til)
        End Function
        
        Public Overridable Function RegnskabAfsluttet(ByVal R As Integer) As Boolean
            Dim returnValue As Object = Me.Scalar("SELECT Afsluttet FROM ArsRegnskab WHERE (ArsRegnskabIdent = @R)", R)
            Return (returnValue IsNot Nothing) AndAlso CBool(returnValue)
        End Function
    End Class
End Namespace
