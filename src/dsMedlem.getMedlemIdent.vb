Namespace dsMedlemTableAdapters

    Partial Public Class MedlemmerTableAdapter

        '''<summary>The MedlemIdent of the member whose number the PBS delivery gives (15 digits with
        '''leading zeros), or Nothing when no member has it.</summary>
        Public Overloads Overridable Function getMedlemIdent(ByVal MedlemNummer As String) As Object
            Dim command As New Global.System.Data.SqlClient.SqlCommand("SELECT MedlemIdent FROM Medlemmer WHERE (MedlemNummer = CONVERT(int, @MedlemNummer))", Me.Connection)
            command.Parameters.Add("@MedlemNummer", Global.System.Data.SqlDbType.NVarChar, 15).Value = MedlemNummer
            Me.Connection.Open()
            Try
                Return command.ExecuteScalar
            Finally
                Me.Connection.Close()
            End Try
        End Function
    End Class
End Namespace
