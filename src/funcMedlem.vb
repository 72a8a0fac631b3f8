' Helper functions that read or delete rows in the Medlemmer and Posteringer tables of the
' database named by evtaNor.Settings.rdConnStr. Each function opens its own connection, runs one
' query and reads the first column, so there is no shared state and no call order to keep. Most
' functions catch errors, show them in a message box and then return the Visual Basic default of
' their return type, so callers cannot tell a failure from a real zero, False or placeholder
' result.
Imports System.Data.SqlClient

Module funcMedlem

    ''' <summary>
    ''' Proposes the next member number as the highest existing MedlemNummer plus one, so a maximum
    ''' of 41 gives 42. After a shown error the result is 0.
    ''' </summary>
    Public Function getNytMedlemNummer() As Long
        Dim connStr As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT MAX(MedlemNummer) FROM Medlemmer"
        Using conn As New SqlConnection(connStr)
            Try
                Dim cmd As New SqlCommand(strSQL, conn)
                conn.Open()
                Dim reader As SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read = True
                    ' MAX over an empty table still returns one row holding NULL, which is why an
                    ' empty table starts numbering at 1.
                    If IsDBNull(reader.Item(0)) = True Then
                        getNytMedlemNummer = 1
                    Else
                        getNytMedlemNummer = (CType(reader.Item(0), Long)) + 1
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                MessageBox.Show("funcMedlem.getNytMedlemNummer:" & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using
    End Function
    Public Function getMedlemNavn(ByVal MedlemIdent As Long) As String
        Dim connStr As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT MedlemNavn FROM Medlemmer WHERE MedlemIdent = @MedlemIdent"
        ' This placeholder is returned when no member matches the ident or when the query fails.
        Dim medlemNavn As String = "***"
        Using conn As New SqlConnection(connStr)
            Try
                Dim cmd As New SqlCommand(strSQL, conn)
                cmd.Parameters.AddWithValue("@MedlemIdent", MedlemIdent)
                conn.Open()
                Dim reader As SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read = True
                    ' If several rows matched, the name from the last row read is kept.
                    medlemNavn = reader.Item(0).ToString
                Loop
                reader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Return medlemNavn
        End Using
    End Function

    ''' <summary>
    ''' COUNT always yields exactly one row, and converting it to Boolean maps any nonzero count to
    ''' True (3 gives True, 0 gives False). Callers can use this to check whether a member still has
    ''' postings before deleting it.
    ''' </summary>
    Public Function isMedlemPosteringer(ByVal MedlemIdent As Long) As Boolean
        Dim connStr As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT COUNT(PosteringIdent) FROM Posteringer WHERE MedlemIdent = @MedlemIdent"
        Using conn As New SqlConnection(connStr)
            Try
                Dim cmd As New SqlCommand(strSQL, conn)
                cmd.Parameters.AddWithValue("@MedlemIdent", MedlemIdent)
                conn.Open()
                Dim reader As SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read = True
                    If CType(reader.Item(0), Boolean) = True Then
                        isMedlemPosteringer = True
                    Else
                        isMedlemPosteringer = False
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox("funcMedlem.isMedlemPosteringer: " & vbLf & ex.Message, MsgBoxStyle.Critical, evtaNor.Settings.constPROGRAMNAVN)
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Shows a reminder before deleting. There is no Try here, so database errors reach the caller.
    ''' True is returned once the statement runs, even when no row matched the ident.
    ''' </summary>
    Public Function sletMedlem(ByVal MedlemIdent As Long) As Boolean
        MsgBox("Husk at slette evt. samlefakturering")
        Dim sqlCmd As SqlCommand
        Dim connStr As String = evtaNor.Settings.rdConnStr
        Using sqlConnection1 As New SqlConnection(connStr)
            sqlCmd = New SqlCommand("DELETE FROM Medlemmer WHERE MedlemIdent = @MedlemIdent", sqlConnection1)
            sqlCmd.Parameters.AddWithValue("@MedlemIdent", MedlemIdent)
            sqlConnection1.Open()
            sqlCmd.ExecuteNonQuery()
            sletMedlem = True
            sqlConnection1.Close()
        End Using
    End Function

    ''' <summary>
    ''' Returns the member that receives this member's invoices. A stored 0 means the member pays
    ''' for itself, so member 17 with value 0 gives 17, while a stored 25 gives 25. If no row
    ''' matches, the result is 0. A NULL in the column makes CInt throw, which ends in the message
    ''' box.
    ''' </summary>
    Public Function getFakturaMedlem(ByVal MedlemIdent As Integer) As Integer
        Dim connStr As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT FakturaMedlemIdent FROM Medlemmer WHERE MedlemIdent = @MedlemIdent"
        Using conn As New SqlConnection(connStr)
            Try
                Dim cmd As New SqlCommand(strSQL, conn)
                cmd.Parameters.AddWithValue("@MedlemIdent", MedlemIdent)
                conn.Open()
                Dim reader As SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read = True
                    If CInt(reader.Item("FakturaMedlemIdent")) = 0 Then
                        getFakturaMedlem = MedlemIdent
                    Else
                        getFakturaMedlem = (CType(reader.Item("FakturaMedlemIdent"), Integer))
                    End If
                Loop
                reader.Close()
                conn.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Returns the stored OpkrevningsMetode converted to Short. The result is 0 when no row matches
    ''' or when the conversion or query fails.
    ''' </summary>
    Public Function getMedlemOpkrevMedie(ByVal MedlemIdent As Integer) As Short
        Dim connStr As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT OpkrevningsMetode FROM Medlemmer WHERE MedlemIdent = @MedlemIdent"
        Using conn As New SqlConnection(connStr)
            Try
                Dim cmd As New SqlCommand(strSQL, conn)
                cmd.Parameters.AddWithValue("@MedlemIdent", MedlemIdent)
                conn.Open()
                Dim reader As SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read = True
                    getMedlemOpkrevMedie = (CType(reader.Item("OpkrevningsMetode"), Short))
                Loop
                reader.Close()
                conn.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Function

End Module
