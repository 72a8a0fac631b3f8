'''<summary>
'''The collection overview: today's members with their collection method and payer (Medlemmer), and
'''the two lookups of its combo columns (OpkrevningsMetode, Betalere).
'''</summary>
Partial Public Class dsMedlemOpkrevningOversigt
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsMedlemOpkrevningOversigt")
        Me.Medlemmer = New Global.IxdeRix.SimpleDataTable("Medlemmer", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String),
                                                          "OpkrevningsMetode", GetType(Short), "Email", GetType(String), "FakturaMedlemIdent", GetType(Integer))
        Me.Betalere = New BetalereDataTable()
        Me.OpkrevningsMetode = New Global.IxdeRix.SimpleDataTable("OpkrevningsMetode", "Opkrevningsmetode", GetType(Short), "OpkrevningsMetodeText", GetType(String))
        MyBase.Tables.Add(Me.Medlemmer)
        MyBase.Tables.Add(Me.Betalere)
        MyBase.Tables.Add(Me.OpkrevningsMetode)
    End Sub

    Public ReadOnly Property Medlemmer() As Global.System.Data.DataTable

    Public ReadOnly Property Betalere() As BetalereDataTable

    Public ReadOnly Property OpkrevningsMetode() As Global.System.Data.DataTable

    Public Class BetalereDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Betalere", "MedlemIdent", GetType(Integer), "MedlemNavn", GetType(String))
        End Sub

        Public Function NewBetalereRow() As BetalereRow
            Return CType(Me.NewRow, BetalereRow)
        End Function

        Public Sub AddBetalereRow(ByVal row As BetalereRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BetalereRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BetalereRow)
        End Function
    End Class

    Public Class BetalereRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class

Namespace dsMedlemOpkrevningOversigtTableAdapters

    '''<summary>Members enrolled on the day; the collection method, e-mail and payer are written back.</summary>
    Public Class MedlemmerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT MedlemIdent, MedlemNummer, MedlemNavn, OpkrevningsMetode, Email, FakturaMedlemIdent FROM Medlemmer " &
                "WHERE (MedlemIndmeldDato <= @Dato) AND (MedlemUdmeldDato IS NULL OR MedlemUdmeldDato > @Dato) ORDER BY MedlemNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 4)
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [Medlemmer] SET [OpkrevningsMetode] = @OpkrevningsMetode, [Email] = @Email, " &
                "[FakturaMedlemIdent] = @FakturaMedlemIdent WHERE ([MedlemIdent] = @Original_MedlemIdent)", Me.Connection)
            With adapter.UpdateCommand.Parameters
                .Add("@OpkrevningsMetode", Global.System.Data.SqlDbType.SmallInt, 0, "OpkrevningsMetode")
                .Add("@Email", Global.System.Data.SqlDbType.NVarChar, 0, "Email")
                .Add("@FakturaMedlemIdent", Global.System.Data.SqlDbType.Int, 0, "FakturaMedlemIdent")
                .Add("@Original_MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            End With
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal Dato As Date) As Integer
            Return Me.FillBy(dataTable, Dato)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As dsMedlemOpkrevningOversigt) As Integer
            Return Me.Adapter.Update(dataSet.Medlemmer)
        End Function
    End Class

    Public Class BetalereTableAdapter
        Inherits dsMedlemTableAdapters.FakturaMedlemmerTableAdapter
    End Class

    Public Class OpkrevningsMetodeTableAdapter
        Inherits dsMedlemTableAdapters.SystemOpkrevningsMetodeTableAdapter
    End Class
End Namespace
