' Looks up the AnvendtPapirFaktura value of one Afdeling row by its ID and returns 0 when no row
' matches or the query fails.
Imports System.Data.SqlClient
Module funcAfdeling
    Public Function getAfdelingPapirFaktura(ByVal afdeling As Integer) As Integer
        Dim res As Integer = 0
        Dim strSql As String = "SELECT AnvendtPapirFaktura FROM Afdeling WHERE AfdelingID = @AfdelingID"

        Using cn As New SqlConnection(evtaNor.Settings.rdConnStr)

            Dim CommandSelect As New SqlCommand(strSql, cn)
            CommandSelect.Parameters.AddWithValue("@AfdelingID", afdeling)

            Try
                Dim lReader As SqlDataReader
                cn.Open()
                lReader = CommandSelect.ExecuteReader()

                ' If several rows match, the last one read wins; with none, res keeps its 0.
                While (lReader.Read())
                    res = lReader("AnvendtPapirFaktura")
                End While

                lReader.Close()


            Catch ex As Exception
                ' The error is shown, not rethrown, so callers get 0 as if no row existed.
                MessageBox.Show("FuncAfdeling.getAfdelingPapirFaktura:" & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

        End Using

        Return res
    End Function

End Module
