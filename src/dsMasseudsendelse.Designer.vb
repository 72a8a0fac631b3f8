'''<summary>
'''The mass mail: the members with an address (MailAdresser), the department's sender
'''(MailSetup, the shape of dsOpkrevning.System_eMail) and the chosen files (Attatchments).
'''</summary>
Partial Public Class dsMasseudsendelse
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsMasseudsendelse")
        Me.MailAdresser = New Global.IxdeRix.SimpleDataTable("MailAdresser", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String),
                                                             "eMail", GetType(String), "StatusTekst", GetType(String))
        Me.MailSetup = New Global.IxdeRix.SimpleDataTable("MailSetup", "eMail_From", GetType(String), "eMail_FromName", GetType(String),
                                                          "eMail_ReplyTo", GetType(String), "eMail_ReplyToName", GetType(String))
        Me.Attatchments = New AttatchmentsDataTable()
        MyBase.Tables.Add(Me.MailAdresser)
        MyBase.Tables.Add(Me.MailSetup)
        MyBase.Tables.Add(Me.Attatchments)
    End Sub

    Public ReadOnly Property MailAdresser() As Global.System.Data.DataTable

    Public ReadOnly Property MailSetup() As Global.System.Data.DataTable

    Public ReadOnly Property Attatchments() As AttatchmentsDataTable

    Public Class AttatchmentsDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Attatchments", "FilNavn", GetType(String))
        End Sub

        Public Function NewAttatchmentsRow() As AttatchmentsRow
            Return CType(Me.NewRow, AttatchmentsRow)
        End Function

        Public Sub AddAttatchmentsRow(ByVal row As AttatchmentsRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttatchmentsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttatchmentsRow)
        End Function
    End Class

    Public Class AttatchmentsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property FilNavn() As String
            Get
                Return CType(Me("FilNavn"), String)
            End Get
            Set
                Me("FilNavn") = Value
            End Set
        End Property
    End Class
End Class

Namespace dsMasseudsendelseTableAdapters

    '''<summary>Today's members with an e-mail address, with their status.</summary>
    Public Class MailAdresserTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Return New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Medlemmer.MedlemIdent, Medlemmer.MedlemNummer, Medlemmer.MedlemNavn, Medlemmer.Email AS eMail, " &
                "lookupStatus.StatusTekst FROM Medlemmer LEFT OUTER JOIN lookupStatus ON lookupStatus.StatusID = Medlemmer.Status WHERE (Medlemmer.Email <> '') AND " &
                "(Medlemmer.MedlemUdmeldDato IS NULL OR Medlemmer.MedlemUdmeldDato > GETDATE()) ORDER BY Medlemmer.MedlemNummer", Me.Connection)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    '''<summary>The department's sender and reply-to address.</summary>
    Public Class MailSetupTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT eMail_From, eMail_FromName, eMail_ReplyTo, eMail_ReplyToName FROM Afdeling " &
                "WHERE (AfdelingID = @AfdelingID)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, AfdelingID)
        End Function
    End Class
End Namespace
