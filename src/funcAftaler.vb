' Helpers that change one row of the Aftaler table by its AftaleIdent: one deletes the row, the
' other records a settlement date and clears the one-off payment. Each opens its own connection
' from the shared connection string and runs a single parameterized command. Each closes the
' connection in a Finally block, and any database error still reaches the caller.
Imports System.Data.SqlClient

Module funcAftaler
    Public Sub sletAftale(AftaleIdent As Integer)
        Dim MySqlStr As String = evtaNor.Settings.rdConnStr

        Dim MySqlConn As New SqlConnection(MySqlStr)
        Dim myCommand As New SqlCommand("DELETE FROM Aftaler WHERE AftaleIdent = @Aftale", MySqlConn)
        myCommand.Parameters.Add("@Aftale", SqlDbType.Int).Value = AftaleIdent

        Try
            MySqlConn.Open()
            myCommand.ExecuteNonQuery()
        Finally
            MySqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Marks the agreement as charged up to Dato and sets EngangsBetaling and EngangsMoms to 0 in
    ''' the same statement.
    ''' </summary>
    Public Sub AbonnementOpgjort(ByVal AftaleIdent As Integer, ByVal Dato As Date)

        Dim MySqlStr As String = evtaNor.Settings.rdConnStr

        Dim MySqlConn As New SqlConnection(MySqlStr)
        Dim myCommand As New SqlCommand("UPDATE Aftaler SET OpkrævetTilDato = @OpgjortDato, EngangsBetaling = 0, EngangsMoms = 0 WHERE AftaleIdent = @Aftale", MySqlConn)

        ' SmallDateTime keeps the date to the minute, so a Dato with seconds is rounded when
        ' stored.
        Dim myParam As New SqlParameter("@OpgjortDato", SqlDbType.SmallDateTime)

        With myParam
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With

        myCommand.Parameters.Add(myParam)
        myCommand.Parameters("@OpgjortDato").Value = Dato

        Dim myParam1 As New SqlParameter("@Aftale", SqlDbType.Int)

        With myParam1
            .Direction = ParameterDirection.Input
            .IsNullable = True
        End With

        myCommand.Parameters.Add(myParam1)
        myCommand.Parameters("@Aftale").Value = AftaleIdent

        Try
            MySqlConn.Open()
            myCommand.ExecuteNonQuery()
        Finally
            MySqlConn.Close()
        End Try
    End Sub

End Module
