Option Strict Off
Option Explicit On

'''<summary>
'''The account statement's and the reminder's data for one member (funcKontoUdtog, funcRykker): the member's
'''name and address, and the booked lines of the member's debtor account (viewKontoUdtog).
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsKontoUdtog
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsKontoUdtog")
        Me.Medlem = New MedlemDataTable()
        Me.KontoUdtog = New KontoUdtogDataTable()
        MyBase.Tables.AddRange(New Global.System.Data.DataTable() {Me.Medlem, Me.KontoUdtog})
    End Sub

    Public ReadOnly Property Medlem() As MedlemDataTable

    Public ReadOnly Property KontoUdtog() As KontoUdtogDataTable

    '''<summary>The member's number, name and address, with the town of the postal code.</summary>
    Public Class MedlemDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "Medlem"
            RegnskabTables.AddColumns(Me, "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "MedlemAdresse", GetType(String),
                "MedlemStednavn", GetType(String), "MedlemPostnr", GetType(String), "By", GetType(String))
        End Sub
    End Class

    '''<summary>Booked debtor lines; Beloeb is debit less credit, what the line adds to the member's debt.</summary>
    Public Class KontoUdtogDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "KontoUdtog"
            RegnskabTables.AddColumns(Me, "BogførDato", GetType(Date), "BilagNummer", GetType(Integer), "PosteringType", GetType(String),
                "LangPosteringText", GetType(String), "Debet", GetType(Decimal), "Kredit", GetType(Decimal), "Beloeb", GetType(Decimal))
        End Sub
    End Class
End Class

Namespace dsKontoUdtogTableAdapters

    '''<summary>One member by MedlemIdent.</summary>
    Partial Public Class MedlemTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Medlemmer.MedlemAdresse, Medlemmer.MedlemStednavn, Medlemmer.MedlemPostnr, Postby.[By] " &
                "FROM Medlemmer LEFT OUTER JOIN Postby ON Medlemmer.MedlemPostnr = Postby.Postnummer WHERE (Medlemmer.MedlemIdent = @MedlemIdent)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 4, "MedlemIdent")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKontoUdtog.MedlemDataTable, ByVal MedlemIdent As Integer) As Integer
            Return Me.FillBy(dataTable, MedlemIdent)
        End Function
    End Class

    '''<summary>The member's booked debtor lines up to Dato, oldest first: of the department's fiscal years, or of
    '''every department's with AfdelingID 0.</summary>
    Partial Public Class KontoUdtogTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT [BogførDato], BilagNummer, PosteringType, LangPosteringText, Debet, Kredit, Beloeb FROM viewKontoUdtog " &
                "WHERE (MedlemIdent = @MedlemIdent) AND (@AfdelingID = 0 OR AfdelingID = @AfdelingID) AND ([BogførDato] <= @Dato) " &
                "ORDER BY [BogførDato], BilagNummer, PosteringIdent", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 4, "MedlemIdent")
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4, "AfdelingID")
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 4, "BogførDato")
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKontoUdtog.KontoUdtogDataTable, ByVal MedlemIdent As Integer, ByVal AfdelingID As Integer, ByVal Dato As Date) As Integer
            Return Me.FillBy(dataTable, MedlemIdent, AfdelingID, Dato)
        End Function
    End Class
End Namespace
