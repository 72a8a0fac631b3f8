' Checks whether a department has any annual accounts, and deletes one annual account together
' with its chart-of-accounts rows. Both functions open their own connection from
' evtaNor.Settings.rdConnStr, which has no initial value in Settings and is read at call time.
Imports System.Data.SqlClient
Module Afdeling_Regnskaber

    Public Function AfdelingHasRegnskab(ByVal AfdelingID As Integer) As Boolean
        Dim cmd As SqlCommand
        Dim sql As String
        Dim dr As SqlDataReader
        Dim rda As Boolean

        sql = "SELECT ArsRegnskabIdent FROM ArsRegnskab WHERE AfdelingID = @AfdelingID"

        Using conn As New SqlConnection(evtaNor.Settings.rdConnStr)
            cmd = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@AfdelingID", AfdelingID)
            Try
                conn.Open()
                dr = cmd.ExecuteReader
                ' HasRows only reports whether at least one matching row exists; the returned
                ' identifiers are never read.
                rda = dr.HasRows
                dr.Close()
            Catch ex As Exception
                MsgBox("Afdeling_Regnskaber.AfdelingHasRegnskab: " & vbLf & ex.Message, MsgBoxStyle.Critical, IxdeRix.evtaNor.Settings.constPROGRAMNAVN)
                ' On any failure the error is shown and True is returned, so callers treat the
                ' department as having accounts.
                Return True
            End Try
        End Using
        Return rda

    End Function

    Public Function SletRegnskab(ByVal ArsRegnskabID As Integer) As Boolean
        Dim conn As SqlConnection
        Dim cmd, cmdSamleKonto, cmdGruppeKonto, cmdFastKonto As SqlCommand

        conn = New SqlConnection(evtaNor.Settings.rdConnStr)
        cmdSamleKonto = New SqlCommand("DELETE FROM KontoPlanSamleKonto WHERE ArsRegnskabID = @ArsRegnskabID", conn)
        cmdSamleKonto.Parameters.AddWithValue("@ArsRegnskabID", ArsRegnskabID)
        cmdGruppeKonto = New SqlCommand("DELETE FROM KontoPlanGruppeKonto WHERE ArsRegnskabID = @ArsRegnskabID", conn)
        cmdGruppeKonto.Parameters.AddWithValue("@ArsRegnskabID", ArsRegnskabID)
        ' This table keys on a column named ArsRegnskab, not ArsRegnskabID, though the same value
        ' is passed.
        cmdFastKonto = New SqlCommand("DELETE FROM KontoPlanFastKontoOpsatning WHERE ArsRegnskab = @ArsRegnskabID", conn)
        cmdFastKonto.Parameters.AddWithValue("@ArsRegnskabID", ArsRegnskabID)
        cmd = New SqlCommand("DELETE FROM ArsRegnskab WHERE ArsRegnskabIdent = @ArsRegnskabID", conn)
        cmd.Parameters.AddWithValue("@ArsRegnskabID", ArsRegnskabID)
        Try
            conn.Open()
            ' The four deletes run as separate statements in this order, without a transaction, so
            ' a failure part-way leaves earlier deletions in place and the exception reaches the
            ' caller after the connection is closed.
            cmd.ExecuteNonQuery()
            cmdFastKonto.ExecuteNonQuery()
            cmdGruppeKonto.ExecuteNonQuery()
            cmdSamleKonto.ExecuteNonQuery()
        Finally
            conn.Close()
        End Try
        ' Affected row counts are ignored, so an identifier that matches nothing still yields
        ' True.
        Return True
    End Function
End Module
