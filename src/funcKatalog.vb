Imports System.Data.SqlClient

''' <summary>
''' Catalogue lookups and deletion, each on its own connection to the customer database.
''' </summary>
Module funcKatalog

    ''' <summary>True when any agreement uses the catalogue item.</summary>
    Public Function YdelseHasAftale(ByVal YdelseIdent As Integer) As Boolean
        Using conn As New SqlConnection(evtaNor.Settings.rdConnStr)
            Dim cmd As New SqlCommand("SELECT COUNT(Aftaleident) FROM Aftaler WHERE YdelseIdent = @YdelseIdent", conn)
            cmd.Parameters.AddWithValue("@YdelseIdent", YdelseIdent)
            conn.Open()
            Return CInt(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    Public Sub sletYdelse(ByVal YdelseIdent As Integer)
        Using conn As New SqlConnection(evtaNor.Settings.rdConnStr)
            Dim cmd As New SqlCommand("DELETE FROM Katalog WHERE YdelseIdent = @YdelseIdent", conn)
            cmd.Parameters.AddWithValue("@YdelseIdent", YdelseIdent)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
