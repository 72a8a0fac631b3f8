''' <summary>
''' Looks up, for one annual accounts record, the account identifier set up against each of six
''' fixed account codes in KontoPlanFastKontoOpsatning, with one function per code from 1 to 6.
''' Every function repeats the same steps on its own: a parameterised SELECT, a fresh connection
''' from evtaNor.Settings.rdConnStr, then a read of KontoIdent. No state is shared, so the functions
''' can be called in any order, but each call opens its own connection. A result of 0 means no
''' matching row or a caught error.
''' </summary>
Module FastKontoOpslag
    ''' <summary>
    ''' Returns the KontoIdent for FastKonto code 1 in the given ArsRegnskab. The code number is the
    ''' only difference between this function and the five below it.
    ''' </summary>
    Public Function getDebitorKonto(ByVal ArsRegnskabIdent As Integer) As Integer

        Dim _connection As String = evtaNor.Settings.rdConnStr
        ' The year is bound as a parameter, so only the FastKonto literal is fixed in the SQL
        ' text.
        Dim _sqlSelect As String = "SELECT " _
                    & "KontoIdent " _
                & "FROM KontoPlanFastKontoOpsatning " _
                & "WHERE " _
                & "ArsRegnskab = @ArsRegnskab AND FastKonto = 1"

        ' 0 is the fallback result. It survives when no row matches, for example a year with no
        ' code-1 setup, and when an exception is caught before any row is read.
        getDebitorKonto = 0

        ' Using disposes the connection even when an exception skips the explicit Close calls
        ' below.
        Using _sqlCon = New SqlClient.SqlConnection(_connection)
            Dim _sqlComm As New SqlClient.SqlCommand(_sqlSelect, _sqlCon)
            _sqlComm.Parameters.AddWithValue("@ArsRegnskab", ArsRegnskabIdent)
            Try
                _sqlCon.Open()

                Dim _sqlRead As SqlClient.SqlDataReader
                _sqlRead = _sqlComm.ExecuteReader()
                ' Each row overwrites the result, so if one year holds two rows for code 1, the
                ' last row read wins. Without an ORDER BY, that is whichever row the server sends
                ' last.
                While _sqlRead.Read()
                    ' Item returns Object and is converted implicitly to Integer. A NULL
                    ' KontoIdent cannot convert, so it ends up in the Catch below.
                    getDebitorKonto = _sqlRead.Item("KontoIdent")
                End While
                ' The reader is closed before the connection because it occupies that connection
                ' while open.
                _sqlRead.Close()
                _sqlCon.Close()
            Catch _err As Exception
                ' Errors from opening, querying or converting are shown in a message box captioned
                ' with the program name and then swallowed. The caller sees only the return value.
                MessageBox.Show(_err.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Function
    ''' <summary>
    ''' Same lookup as getDebitorKonto but for FastKonto code 2. It returns 0 when nothing matches
    ''' or the query fails.
    ''' </summary>
    Public Function getKreditorKonto(ByVal ArsRegnskabIdent As Integer) As Integer

        Dim _connection As String = evtaNor.Settings.rdConnStr
        Dim _sqlSelect As String = "SELECT " _
                    & "KontoIdent " _
                & "FROM KontoPlanFastKontoOpsatning " _
                & "WHERE " _
                & "ArsRegnskab = @ArsRegnskab AND FastKonto = 2"

        getKreditorKonto = 0

        Using _sqlCon = New SqlClient.SqlConnection(_connection)
            Dim _sqlComm As New SqlClient.SqlCommand(_sqlSelect, _sqlCon)
            _sqlComm.Parameters.AddWithValue("@ArsRegnskab", ArsRegnskabIdent)
            Try
                _sqlCon.Open()

                Dim _sqlRead As SqlClient.SqlDataReader
                _sqlRead = _sqlComm.ExecuteReader()
                While _sqlRead.Read()
                    getKreditorKonto = _sqlRead.Item("KontoIdent")
                End While
                _sqlRead.Close()
                _sqlCon.Close()
            Catch _err As Exception
                MessageBox.Show(_err.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Function
    ''' <summary>
    ''' Same lookup for FastKonto code 3, with the same 0 fallback.
    ''' </summary>
    Public Function getDebitorIndbetalingKonto(ByVal ArsRegnskabIdent As Integer) As Integer

        Dim _connection As String = evtaNor.Settings.rdConnStr
        Dim _sqlSelect As String = "SELECT " _
                    & "KontoIdent " _
                & "FROM KontoPlanFastKontoOpsatning " _
                & "WHERE " _
                & "ArsRegnskab = @ArsRegnskab AND FastKonto = 3"

        getDebitorIndbetalingKonto = 0

        Using _sqlCon = New SqlClient.SqlConnection(_connection)
            Dim _sqlComm As New SqlClient.SqlCommand(_sqlSelect, _sqlCon)
            _sqlComm.Parameters.AddWithValue("@ArsRegnskab", ArsRegnskabIdent)
            Try
                _sqlCon.Open()

                Dim _sqlRead As SqlClient.SqlDataReader
                _sqlRead = _sqlComm.ExecuteReader()
                While _sqlRead.Read()
                    getDebitorIndbetalingKonto = _sqlRead.Item("KontoIdent")
                End While
                _sqlRead.Close()
                _sqlCon.Close()
            Catch _err As Exception
                MessageBox.Show(_err.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Function
    ''' <summary>
    ''' Same lookup for FastKonto code 4, with the same 0 fallback.
    ''' </summary>
    Public Function getDebetMomsKonto(ByVal ArsRegnskabIdent As Integer) As Integer

        Dim _connection As String = evtaNor.Settings.rdConnStr
        Dim _sqlSelect As String = "SELECT " _
                    & "KontoIdent " _
                & "FROM KontoPlanFastKontoOpsatning " _
                & "WHERE " _
                & "ArsRegnskab = @ArsRegnskab AND FastKonto = 4"

        getDebetMomsKonto = 0

        Using _sqlCon = New SqlClient.SqlConnection(_connection)
            Dim _sqlComm As New SqlClient.SqlCommand(_sqlSelect, _sqlCon)
            _sqlComm.Parameters.AddWithValue("@ArsRegnskab", ArsRegnskabIdent)
            Try
                _sqlCon.Open()

                Dim _sqlRead As SqlClient.SqlDataReader
                _sqlRead = _sqlComm.ExecuteReader()
                While _sqlRead.Read()
                    getDebetMomsKonto = _sqlRead.Item("KontoIdent")
                End While
                _sqlRead.Close()
                _sqlCon.Close()
            Catch _err As Exception
                MessageBox.Show(_err.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Function
    ''' <summary>
    ''' Same lookup for FastKonto code 5, with the same 0 fallback.
    ''' </summary>
    Public Function getKreditMomsKonto(ByVal ArsRegnskabIdent As Integer) As Integer

        Dim _connection As String = evtaNor.Settings.rdConnStr
        Dim _sqlSelect As String = "SELECT " _
                    & "KontoIdent " _
                & "FROM KontoPlanFastKontoOpsatning " _
                & "WHERE " _
                & "ArsRegnskab = @ArsRegnskab AND FastKonto = 5"

        getKreditMomsKonto = 0

        Using _sqlCon = New SqlClient.SqlConnection(_connection)
            Dim _sqlComm As New SqlClient.SqlCommand(_sqlSelect, _sqlCon)
            _sqlComm.Parameters.AddWithValue("@ArsRegnskab", ArsRegnskabIdent)
            Try
                _sqlCon.Open()

                Dim _sqlRead As SqlClient.SqlDataReader
                _sqlRead = _sqlComm.ExecuteReader()
                While _sqlRead.Read()
                    getKreditMomsKonto = _sqlRead.Item("KontoIdent")
                End While
                _sqlRead.Close()
                _sqlCon.Close()
            Catch _err As Exception
                MessageBox.Show(_err.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Function
    ''' <summary>
    ''' Same lookup for FastKonto code 6, the last of the fixed codes handled here.
    ''' </summary>
    Public Function getResultatKonto(ByVal ArsRegnskabIdent As Integer) As Integer

        Dim _connection As String = evtaNor.Settings.rdConnStr
        Dim _sqlSelect As String = "SELECT " _
                    & "KontoIdent " _
                & "FROM KontoPlanFastKontoOpsatning " _
                & "WHERE " _
                & "ArsRegnskab = @ArsRegnskab AND FastKonto = 6"

        getResultatKonto = 0

        Using _sqlCon = New SqlClient.SqlConnection(_connection)
            Dim _sqlComm As New SqlClient.SqlCommand(_sqlSelect, _sqlCon)
            _sqlComm.Parameters.AddWithValue("@ArsRegnskab", ArsRegnskabIdent)
            Try
                _sqlCon.Open()

                Dim _sqlRead As SqlClient.SqlDataReader
                _sqlRead = _sqlComm.ExecuteReader()
                ' As in the other lookups, the last matching row read decides the result.
                While _sqlRead.Read()
                    getResultatKonto = _sqlRead.Item("KontoIdent")
                End While
                _sqlRead.Close()
                _sqlCon.Close()
            Catch _err As Exception
                ' The error is reported and swallowed here too. The result stays 0, or holds the
                ' value from a row read before the failure.
                MessageBox.Show(_err.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Function
End Module
