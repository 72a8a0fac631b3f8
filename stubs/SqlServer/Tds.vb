' Stand-in for SQL Server (TDS on loopback, handing statements to PostgreSQL): one client connection.
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Threading
Imports Npgsql
Imports NpgsqlTypes

''' <summary>Reads little-endian TDS values from a message.</summary>
Friend Class Rd
    Public D As Byte(), P As Integer
    Public Sub New(d As Byte())
        Me.D = d
    End Sub
    Public ReadOnly Property Eof As Boolean
        Get
            Return P >= D.Length
        End Get
    End Property
    Public Function U8() As Byte
        P += 1 : Return D(P - 1)
    End Function
    Public Function U16() As Integer
        P += 2 : Return BitConverter.ToUInt16(D, P - 2)
    End Function
    Public Function I16() As Short
        P += 2 : Return BitConverter.ToInt16(D, P - 2)
    End Function
    Public Function U32() As UInteger
        P += 4 : Return BitConverter.ToUInt32(D, P - 4)
    End Function
    Public Function I32() As Integer
        P += 4 : Return BitConverter.ToInt32(D, P - 4)
    End Function
    Public Function U64() As ULong
        P += 8 : Return BitConverter.ToUInt64(D, P - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(D, P, r, 0, n) : P += n
        Return r
    End Function
    Public Function Chars(n As Integer) As String
        P += 2 * n : Return Encoding.Unicode.GetString(D, P - 2 * n, 2 * n)
    End Function
    Public Sub SkipAllHeaders()
        Dim total = BitConverter.ToUInt32(D, 0)
        If total >= 4 AndAlso total <= D.Length Then P = CInt(total)
    End Sub
    ''' <summary>Unsigned little-endian integer of n bytes.</summary>
    Public Function UN(n As Integer) As ULong
        Dim v As ULong = 0
        For k = n - 1 To 0 Step -1
            v = (v << 8) Or D(P + k)
        Next
        P += n : Return v
    End Function
    Public Function Plp() As Byte()
        If U64() = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = CInt(U32())
            If n = 0 Then Exit Do
            ms.Write(D, P, n) : P += n
        Loop
        Return ms.ToArray()
    End Function
End Class

Public Class TdsSession
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)
    Private Shared TxCounter As Long

    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly Buf As New MemoryStream()
    Private ReadOnly W As BinaryWriter
    Private ReadOnly WriteLock As New Object()
    Private PacketSize As Integer = 4096
    Private PacketId As Byte
    Private Catalog As String
    Private Schema As SchemaInfo
    Private ConnStr As String
    Private Pg As NpgsqlConnection
    Private Tx As NpgsqlTransaction
    Private TxDesc As Long
    Private NoCount As Boolean
    Private FmtOnly As Boolean
    Private LastIdentity As Object
    Private LastRowCount As Long
    Private CurBatch As NpgsqlBatch
    Private Cancelled As Boolean

    Public Sub New(c As TcpClient)
        Client = c : Client.NoDelay = True
        Net = c.GetStream()
        W = New BinaryWriter(Buf, Encoding.Unicode)
    End Sub

    ' ---------------------------------------------------------------- packets
    Private Function ReadExact(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = Net.Read(r, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return r
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream(), first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = If(len > 8, ReadExact(len - 8), Array.Empty(Of Byte)())
            If body Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>Sends the buffered tokens as tabular-result packets; keeps a partial packet unless final.</summary>
    Private Sub Flush(final As Boolean)
        W.Flush()
        Dim data = Buf.ToArray()
        Dim pos = 0, max = PacketSize - 8
        SyncLock WriteLock
            Do
                Dim remain = data.Length - pos
                If remain <= max AndAlso Not final Then Exit Do
                Dim n = Math.Min(max, remain)
                Dim last = final AndAlso remain <= max
                Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, PacketId, 0}
                PacketId = CByte((PacketId + 1) And &HFF)
                Net.Write(h, 0, 8) : Net.Write(data, pos, n)
                pos += n
                If last Then Exit Do
            Loop
        End SyncLock
        Buf.SetLength(0)
        Buf.Write(data, pos, data.Length - pos)
    End Sub

    ' ---------------------------------------------------------------- tokens
    Private Sub BVarchar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        W.Write(CByte(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        W.Write(token) : W.Write(CUShort(status)) : W.Write(CUShort(curCmd)) : W.Write(CULng(Math.Max(count, 0)))
    End Sub

    Private Sub EnvString(type As Byte, nv As String, ov As String)
        W.Write(CByte(&HE3)) : W.Write(CUShort(3 + 2 * (nv.Length + ov.Length)))
        W.Write(type) : BVarchar(nv) : BVarchar(ov)
    End Sub

    Private Sub EnvBytes(type As Byte, nv As Byte(), ov As Byte())
        W.Write(CByte(&HE3)) : W.Write(CUShort(3 + nv.Length + ov.Length))
        W.Write(type) : W.Write(CByte(nv.Length)) : W.Write(nv) : W.Write(CByte(ov.Length)) : W.Write(ov)
    End Sub

    Private Sub Message(token As Byte, number As Integer, cls As Byte, text As String)
        Dim srv = "STANDIN"
        W.Write(token)
        W.Write(CUShort(4 + 1 + 1 + 2 + 2 * text.Length + 1 + 2 * srv.Length + 1 + 4))
        ' Every message is sent with state 1, an empty procedure name and line number 1, whereas
        ' SQL Server reports the actual state, procedure and line of the statement that raised it.
        W.Write(number) : W.Write(CByte(1)) : W.Write(cls)
        W.Write(CUShort(text.Length)) : W.Write(Encoding.Unicode.GetBytes(text))
        BVarchar(srv) : BVarchar("") : W.Write(1)
    End Sub

    Private Sub ErrorToken(number As Integer, text As String)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        ' Every error goes out with severity 16, whatever its cause, whereas SQL Server sends the
        ' severity that belongs to the particular error.
        Message(&HAA, number, 16, text)
        Log("error " & number & ": " & text)
    End Sub

    ' ---------------------------------------------------------------- connection lifecycle
    Public Sub Run()
        Dim worker As Tasks.Task = Nothing
        Try
            Dim type As Byte, status As Byte
            Dim d = ReadMessage(type, status)
            If d Is Nothing Then Return
            If type = 18 Then
                PreLogin()
                d = ReadMessage(type, status)
                If d Is Nothing Then Return
            End If
            If type <> 16 OrElse Not Login(d) Then Return
            Do
                d = ReadMessage(type, status)
                If d Is Nothing Then Exit Do
                If type = 6 Then
                    Cancelled = True
                    Log("attention")
                    Try
                        CurBatch?.Cancel()
                    Catch ex As Exception
                        Log("cancel failed: " & ex.Message)
                    End Try
                    worker?.Wait()
                    Done(&HFD, &H20, 0, 0) : Flush(True)
                    Continue Do
                End If
                worker?.Wait()
                Cancelled = False
                Dim msg = d, t = type, st = status
                worker = Tasks.Task.Run(Sub() Handle(t, st, msg))
            Loop
            worker?.Wait()
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        Catch ex As Exception
            Log("connection failed: " & ex.ToString(), True)
        Finally
            Try
                Tx?.Rollback()
            Catch
            End Try
            Pg?.Dispose()
            Client.Close()
        End Try
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS, terminator
        Dim opts As Byte()() = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, Array.Empty(Of Byte)(), New Byte() {0}}
        Dim off = opts.Length * 5 + 1
        For k = 0 To opts.Length - 1
            W.Write(CByte(k)) : W.Write(CByte(off >> 8)) : W.Write(CByte(off And &HFF))
            W.Write(CByte(opts(k).Length >> 8)) : W.Write(CByte(opts(k).Length And &HFF))
            off += opts(k).Length
        Next
        W.Write(CByte(&HFF))
        For Each o In opts : W.Write(o) : Next
        Flush(True)
    End Sub

    Private Function Login(d As Byte()) As Boolean
        ' Only the TDS version, the requested packet size and the database name are read from the
        ' login record; user name and password are ignored, so any credentials log in, unlike SQL
        ' Server, which rejects bad ones with error 18456.
        Dim tdsVer = BitConverter.ToUInt32(d, 4)
        Dim reqSize = BitConverter.ToInt32(d, 8)
        Catalog = Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, 68), 2 * BitConverter.ToUInt16(d, 70))
        If Catalog = "" Then Catalog = "master"
        Try
            Dim c = Catalogs.Open(Catalog)
            ConnStr = c.connStr : Schema = c.schema
        Catch ex As Exception
            Message(&HAA, 4060, 11, "Cannot open database """ & Catalog & """ requested by the login. " & ex.Message)
            Log("login to " & Catalog & " failed: " & ex.Message, True)
            Done(&HFD, 2, 0, 0) : Flush(True)
            Return False
        End Try
        Dim newSize = Math.Min(32767, Math.Max(512, If(reqSize > 0, reqSize, 4096)))
        EnvString(1, Catalog, "master")
        Message(&HAB, 5701, 0, "Changed database context to '" & Catalog & "'.")
        EnvBytes(7, Collation, Array.Empty(Of Byte)())
        EnvString(2, "us_english", "")
        Dim prog = "Microsoft SQL Server"
        W.Write(CByte(&HAD)) : W.Write(CUShort(1 + 4 + 1 + 2 * prog.Length + 4))
        W.Write(CByte(1))
        W.Write(CByte(tdsVer >> 24)) : W.Write(CByte((tdsVer >> 16) And &HFF)) : W.Write(CByte((tdsVer >> 8) And &HFF)) : W.Write(CByte(tdsVer And &HFF))
        BVarchar(prog)
        W.Write(New Byte() {15, 0, 7, &HD0})
        EnvString(4, newSize.ToString(CultureInfo.InvariantCulture), "4096")
        Done(&HFD, 0, 0, 0)
        Flush(True)
        PacketSize = newSize
        Log("login to " & Catalog)
        Return True
    End Function

    Private Sub Handle(type As Byte, status As Byte, d As Byte())
        Try
            If (status And &H18) <> 0 Then
                If (status And &H8) <> 0 AndAlso Tx IsNot Nothing Then EndTx(False)
                ' Only these four session values are reset here; the real sp_reset_connection
                ' behaviour also restores the other SET options, drops temporary tables and
                ' returns to the login database.
                NoCount = False : FmtOnly = False : LastIdentity = Nothing : LastRowCount = 0
                EnvBytes(18, Array.Empty(Of Byte)(), Array.Empty(Of Byte)())
            End If
            Select Case type
                Case 1
                    Dim r As New Rd(d)
                    r.SkipAllHeaders()
                    Exec(Encoding.Unicode.GetString(d, r.P, d.Length - r.P), Nothing, False)
                Case 3 : Rpc(d)
                Case 14 : TransactionManager(d)
                Case Else
                    ErrorToken(40000, "The SQL Server stand-in does not support TDS message type " & type & ".")
                    Done(&HFD, 2, 0, 0)
            End Select
        Catch ex As Exception
            Log("request failed: " & ex.ToString(), True)
            ErrorToken(50000, ex.Message)
            Done(&HFD, 2, 0, 0)
        End Try
        Try
            Flush(True)
        Catch
        End Try
        If Tx Is Nothing AndAlso Pg IsNot Nothing Then Pg.Dispose() : Pg = Nothing
    End Sub

    Private Shared Sub Log(s As String, Optional always As Boolean = False)
        If Program.Verbose OrElse always Then Console.Error.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff", CultureInfo.InvariantCulture) & " " & s)
    End Sub

    ' ---------------------------------------------------------------- transactions
    Private Sub EnsurePg()
        If Pg Is Nothing Then
            Pg = New NpgsqlConnection(ConnStr)
            Pg.Open()
        End If
    End Sub

    Private Sub BeginTx(iso As Integer)
        ' A BEGIN inside an open transaction is ignored, and the first COMMIT commits everything;
        ' SQL Server instead counts nesting in @@TRANCOUNT and commits only when the outermost
        ' COMMIT brings it back to zero.
        If Tx IsNot Nothing Then Return
        EnsurePg()
        Dim lvl = Data.IsolationLevel.ReadCommitted
        Select Case iso
            Case 1 : lvl = Data.IsolationLevel.ReadUncommitted
            Case 3, 5 : lvl = Data.IsolationLevel.RepeatableRead
            Case 4 : lvl = Data.IsolationLevel.Serializable
        End Select
        Tx = Pg.BeginTransaction(lvl)
        TxDesc = Interlocked.Increment(TxCounter)
        EnvBytes(8, BitConverter.GetBytes(TxDesc), Array.Empty(Of Byte)())
    End Sub

    Private Sub EndTx(commit As Boolean)
        If Tx Is Nothing Then
            Throw New TsqlException(If(commit, 3902, 3903), "The " & If(commit, "COMMIT", "ROLLBACK") & " TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        End If
        Try
            If commit Then Tx.Commit() Else Tx.Rollback()
        Finally
            Tx.Dispose() : Tx = Nothing
            EnvBytes(CByte(If(commit, 9, 10)), Array.Empty(Of Byte)(), BitConverter.GetBytes(TxDesc))
        End Try
    End Sub

    Private Sub PgExec(sql As String)
        EnsurePg()
        Using c As New NpgsqlCommand(sql, Pg)
            c.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub TransactionManager(d As Byte())
        Dim r As New Rd(d)
        r.SkipAllHeaders()
        Dim req = r.U16()
        Try
            Select Case req
                Case 5
                    Dim iso = r.U8()
                    BeginTx(iso)
                Case 7, 8
                    Dim name = r.Chars(r.U8())
                    Dim flags = If(r.Eof, 0, CInt(r.U8()))
                    If req = 8 AndAlso name <> "" AndAlso Tx IsNot Nothing Then
                        PgExec("ROLLBACK TO SAVEPOINT " & Translator.QI(name))
                    Else
                        EndTx(req = 7)
                        If (flags And 1) <> 0 Then BeginTx(If(r.Eof, 2, CInt(r.U8())))
                    End If
                Case 9
                    If Tx Is Nothing Then Throw New TsqlException(628, "Cannot issue SAVE TRANSACTION when there is no active transaction.")
                    PgExec("SAVEPOINT " & Translator.QI(r.Chars(r.U8())))
                ' Transaction manager requests other than begin, commit, rollback and save, such
                ' as the distributed-transaction ones, fail with error 40000 here, while SQL
                ' Server carries them out.
                Case Else
                    Throw New TsqlException(40000, "The SQL Server stand-in does not support transaction manager request " & req & ".")
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As TsqlException
            ErrorToken(ex.Number, ex.Message) : Done(&HFD, 2, 0, 0)
        Catch ex As PostgresException
            ErrorToken(50000, ex.MessageText) : Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    ' ---------------------------------------------------------------- RPC
    Private Sub Rpc(d As Byte())
        Dim r As New Rd(d)
        r.SkipAllHeaders()
        While Not r.Eof
            Dim nl = r.U16()
            Dim name = If(nl = &HFFFF, ProcName(r.U16()), r.Chars(nl))
            r.U16()
            Dim ps As New List(Of (name As String, v As PValue))
            While Not r.Eof
                Dim b = r.D(r.P)
                If b = &H80 OrElse b = &HFF OrElse b = &HFE Then r.P += 1 : Exit While
                Dim pn = r.Chars(r.U8())
                ' The parameter status byte is skipped, so a parameter the client marks as output
                ' is treated as input only and its value is never sent back, unlike SQL Server,
                ' which returns output parameters as RETURNVALUE tokens.
                r.U8()
                ps.Add((pn, ReadValue(r)))
            End While
            Dim isLast = r.Eof
            ' Only sp_executesql is run; every other procedure, including sp_prepare, sp_execute
            ' and the cursor procedures that SQL Server provides, is answered with error 2812.
            If Not name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso
                    Not name.Equals("sys.sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                ErrorToken(2812, "Could not find stored procedure '" & name & "'.")
                Done(&HFE, 2 Or If(isLast, 0, &H81), 0, 0)
                Continue While
            End If
            Dim pars As New Dictionary(Of String, PValue)
            For k = 2 To ps.Count - 1
                pars(ps(k).name.TrimStart("@"c).ToLowerInvariant()) = ps(k).v
            Next
            Exec(If(ps.Count > 0, Convert.ToString(ps(0).v.Value, CultureInfo.InvariantCulture), ""), pars, True, isLast)
        End While
    End Sub

    Private Shared Function ProcName(id As Integer) As String
        Dim names = {"", "sp_cursor", "sp_cursoropen", "sp_cursorprepare", "sp_cursorexecute", "sp_cursorprepexec", "sp_cursorunprepare",
                     "sp_cursorfetch", "sp_cursoroption", "sp_cursorclose", "sp_executesql", "sp_prepare", "sp_execute", "sp_prepexec",
                     "sp_prepexecrpc", "sp_unprepare"}
        Return If(id > 0 AndAlso id < names.Length, names(id), "procedure " & id)
    End Function

    Private Shared Function PV(v As Object, t As NpgsqlDbType) As PValue
        Return New PValue With {.Value = If(v, DBNull.Value), .Type = t}
    End Function

    Private Shared Function ReadDecimal(r As Rd, n As Integer, scale As Integer) As Decimal
        Dim positive = r.U8() = 1
        Dim mag As New BigInteger(r.Bytes(n - 1).Concat({CByte(0)}).ToArray())
        If mag < BigInteger.One << 96 AndAlso scale <= 28 Then
            Dim bs = mag.ToByteArray()
            Dim b12(11) As Byte
            Array.Copy(bs, b12, Math.Min(12, bs.Length))
            Return New Decimal(BitConverter.ToInt32(b12, 0), BitConverter.ToInt32(b12, 4), BitConverter.ToInt32(b12, 8), Not positive, CByte(scale))
        End If
        Return CDec(CDbl(mag) / Math.Pow(10, scale) * If(positive, 1, -1))
    End Function

    Private Shared Function ReadTime(r As Rd, n As Integer, scale As Integer) As Long
        Return CLng(r.UN(n)) * CLng(Math.Pow(10, 7 - scale))
    End Function

    ''' <summary>Reads TYPE_INFO and the value of one RPC parameter.</summary>
    Private Shared Function ReadValue(r As Rd) As PValue
        Dim t = r.U8()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN BITN FLTN MONEYN DATETIMN GUID
                r.U8()
                Dim n = r.U8()
                If n = 0 Then Return PV(Nothing, If(t = &H6F, NpgsqlDbType.Timestamp, If(t = &H6D, NpgsqlDbType.Double, If(t = &H6E, NpgsqlDbType.Numeric, If(t = &H24, NpgsqlDbType.Uuid, If(t = &H68, NpgsqlDbType.Smallint, NpgsqlDbType.Integer))))))
                Select Case t
                    Case &H26
                        Select Case n
                            Case 1 : Return PV(CShort(r.U8()), NpgsqlDbType.Smallint)
                            Case 2 : Return PV(r.I16(), NpgsqlDbType.Smallint)
                            Case 4 : Return PV(r.I32(), NpgsqlDbType.Integer)
                            Case Else : r.P += 8 : Return PV(BitConverter.ToInt64(r.D, r.P - 8), NpgsqlDbType.Bigint)
                        End Select
                    Case &H68 : Return PV(CShort(If(r.U8() <> 0, 1, 0)), NpgsqlDbType.Smallint)
                    Case &H6D
                        If n = 4 Then r.P += 4 : Return PV(BitConverter.ToSingle(r.D, r.P - 4), NpgsqlDbType.Real)
                        r.P += 8 : Return PV(BitConverter.ToDouble(r.D, r.P - 8), NpgsqlDbType.Double)
                    Case &H6E
                        If n = 4 Then Return PV(r.I32() / 10000D, NpgsqlDbType.Numeric)
                        Dim hi = CLng(r.I32()), lo = CLng(r.U32())
                        Return PV(((hi << 32) Or lo) / 10000D, NpgsqlDbType.Numeric)
                    Case &H6F
                        If n = 4 Then
                            Dim days = r.U16(), mins = r.U16()
                            Return PV(Base1900.AddDays(days).AddMinutes(mins), NpgsqlDbType.Timestamp)
                        End If
                        Dim dd = r.I32(), ticks = r.U32()
                        Dim v = Base1900.AddDays(dd).AddTicks(CLng(Math.Round(ticks * 10000000.0 / 300.0)))
                        Return PV(New DateTime(((v.Ticks + 5000) \ 10000) * 10000), NpgsqlDbType.Timestamp)
                    Case Else : Return PV(New Guid(r.Bytes(16)), NpgsqlDbType.Uuid)
                End Select
            Case &H6A, &H6C ' DECIMALN NUMERICN
                r.U8() : r.U8()
                Dim scale = r.U8(), n = r.U8()
                If n = 0 Then Return PV(Nothing, NpgsqlDbType.Numeric)
                Return PV(ReadDecimal(r, n, scale), NpgsqlDbType.Numeric)
            Case &H28 ' DATEN
                Dim n = r.U8()
                If n = 0 Then Return PV(Nothing, NpgsqlDbType.Date)
                Return PV(DateTime.MinValue.AddDays(CDbl(r.UN(3))), NpgsqlDbType.Date)
            Case &H29, &H2A, &H2B ' TIMEN DATETIME2N DATETIMEOFFSETN
                Dim scale = r.U8(), n = r.U8()
                Dim ty = If(t = &H29, NpgsqlDbType.Time, NpgsqlDbType.Timestamp)
                If n = 0 Then Return PV(Nothing, ty)
                Dim tl = n - If(t = &H29, 0, 3) - If(t = &H2B, 2, 0)
                Dim ticks = ReadTime(r, tl, scale)
                If t = &H29 Then Return PV(New TimeSpan(ticks), ty)
                Dim v = DateTime.MinValue.AddDays(CDbl(r.UN(3))).AddTicks(ticks)
                If t = &H2B Then
                    Dim off = r.I16()
                    v = v.AddMinutes(off)
                End If
                Return PV(v, ty)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' (N)VARCHAR (N)CHAR VARBINARY BINARY
                Dim max = r.U16()
                Dim isText = t <> &HA5 AndAlso t <> &HAD
                ' The five collation bytes are skipped and every non-Unicode string is decoded as
                ' Windows-1252, whereas SQL Server uses the code page of the collation the client
                ' sent.
                If isText Then r.Bytes(5)
                Dim raw As Byte()
                If max = &HFFFF Then
                    raw = r.Plp()
                Else
                    Dim n = r.U16()
                    raw = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                If Not isText Then Return PV(raw, NpgsqlDbType.Bytea)
                Dim enc = If(t = &HE7 OrElse t = &HEF, Encoding.Unicode, Encoding.GetEncoding(1252))
                Return PV(If(raw Is Nothing, Nothing, enc.GetString(raw)), NpgsqlDbType.Unknown)
            Case &H23, &H63, &H22 ' TEXT NTEXT IMAGE
                r.U32()
                If t <> &H22 Then r.Bytes(5)
                Dim n = r.U32()
                Dim raw = If(n = UInteger.MaxValue, Nothing, r.Bytes(CInt(n)))
                If t = &H22 Then Return PV(raw, NpgsqlDbType.Bytea)
                Dim enc = If(t = &H63, Encoding.Unicode, Encoding.GetEncoding(1252))
                Return PV(If(raw Is Nothing, Nothing, enc.GetString(raw)), NpgsqlDbType.Unknown)
            Case &H30 : Return PV(CShort(r.U8()), NpgsqlDbType.Smallint)
            Case &H32 : Return PV(CShort(If(r.U8() <> 0, 1, 0)), NpgsqlDbType.Smallint)
            Case &H34 : Return PV(r.I16(), NpgsqlDbType.Smallint)
            Case &H38 : Return PV(r.I32(), NpgsqlDbType.Integer)
            Case &H7F : r.P += 8 : Return PV(BitConverter.ToInt64(r.D, r.P - 8), NpgsqlDbType.Bigint)
            Case &H1F : Return PV(Nothing, NpgsqlDbType.Unknown)
        End Select
        ' Types not listed above, such as xml, sql_variant, user-defined and table-valued
        ' parameters, are rejected, though SQL Server accepts them.
        Throw New TsqlException(40000, "The SQL Server stand-in does not support parameters of TDS type 0x" & t.ToString("X2", CultureInfo.InvariantCulture) & ".")
    End Function

    ' ---------------------------------------------------------------- execution
    ''' <summary>Runs a batch (or the statement of sp_executesql) statement by statement.</summary>
    Private Sub Exec(text As String, pars As Dictionary(Of String, PValue), rpc As Boolean, Optional lastRpc As Boolean = True)
        Dim failed = False
        ' The first failing statement ends the whole batch; in SQL Server many errors, such as
        ' constraint violations, end only that statement and the rest of the batch still runs.
        Try
            For Each toks In Translator.SplitStatements(Translator.Tokenize(text))
                If Cancelled Then Exit For
                Dim ctx As New TrContext With {.Params = pars, .Identity = LastIdentity, .RowCount = LastRowCount, .InTran = Tx IsNot Nothing}
                Dim st = New Translator(Schema, ctx, False).Translate(toks)
                If Program.Verbose Then Log(If(st.Kind = SK.Sql, st.Sql, st.Kind.ToString()) & String.Concat(st.ParamNames.Select(Function(pn) " | $" & (st.ParamNames.IndexOf(pn) + 1) & "=" & Convert.ToString(pars(pn).Value, CultureInfo.InvariantCulture) & " (" & pars(pn).Type.ToString() & ")")))
                If FmtOnly AndAlso st.Kind = SK.Sql Then
                    ' SET FMTONLY ON: describe result sets without running anything
                    If st.CurCmd = &HC1 Then st.Sql = "SELECT * FROM (" & st.Sql & ") AS fmtonly LIMIT 0" : RunSql(st, pars, rpc)
                    Continue For
                End If
                Select Case st.Kind
                    Case SK.FmtOnlyOn, SK.FmtOnlyOff : FmtOnly = st.Kind = SK.FmtOnlyOn
                    Case SK.NoCountOn : NoCount = True
                    Case SK.NoCountOff : NoCount = False
                    Case SK.BeginTran : BeginTx(2)
                    Case SK.CommitTran : EndTx(True)
                    Case SK.RollbackTran
                        If st.Arg IsNot Nothing AndAlso Tx IsNot Nothing Then PgExec("ROLLBACK TO SAVEPOINT " & Translator.QI(st.Arg)) Else EndTx(False)
                    Case SK.SaveTran : PgExec("SAVEPOINT " & Translator.QI(st.Arg))
                    Case SK.Sql : RunSql(st, pars, rpc)
                End Select
            Next
        Catch ex As TsqlException
            ErrorToken(ex.Number, ex.Message) : failed = True
        Catch ex As PostgresException
            Log("pg error " & ex.SqlState)
            ErrorToken(ErrorNumber(ex.SqlState), ex.MessageText & If(ex.Detail IsNot Nothing, " " & ex.Detail, "")) : failed = True
        Catch ex As NpgsqlException
            ErrorToken(50000, ex.Message) : failed = True
            Tx = Nothing : Pg?.Dispose() : Pg = Nothing
        End Try
        If rpc Then
            ' The return status is always 0, because no procedure body runs, whereas SQL Server
            ' sends the value the procedure returned.
            W.Write(CByte(&H79)) : W.Write(0)
            Done(&HFE, If(failed, 2, 0) Or If(lastRpc, 0, &H81), 0, 0)
        Else
            Done(&HFD, If(failed, 2, 0), 0, 0)
        End If
    End Sub

    Private Shared Function ErrorNumber(state As String) As Integer
        Select Case state
            Case "42P01" : Return 208
            Case "42703" : Return 207
            Case "42601" : Return 102
            Case "23505" : Return 2627
            Case "23503" : Return 547
            Case "23502" : Return 515
            Case "22012" : Return 8134
            Case "22003" : Return 8115
            Case "22001" : Return 8152
            Case "40P01" : Return 1205
            Case "57014" : Return 3617
            Case "42883" : Return 195
            Case "22007", "22008", "22P02" : Return 241
        End Select
        ' Only these PostgreSQL states map onto SQL Server error numbers; any other failure
        ' reaches the client as 50000 instead of the number SQL Server would raise.
        Return 50000
    End Function

    Private Sub RunSql(st As Stmt, pars As Dictionary(Of String, PValue), rpc As Boolean)
        Try
            RunSql(st, pars, rpc, False)
        Catch ex As PostgresException When ex.SqlState = "42P18" OrElse ex.SqlState = "42P08"
            ' a string parameter PostgreSQL could not type from its context (e.g. only "@p IS NULL"): send strings as text
            RunSql(st, pars, rpc, True)
        End Try
    End Sub

    Private Sub RunSql(st As Stmt, pars As Dictionary(Of String, PValue), rpc As Boolean, stringsAsText As Boolean)
        EnsurePg()
        Dim inTx = Tx IsNot Nothing
        ' Every row of the result is buffered before its metadata is written, so column types can
        ' depend on the values, while SQL Server streams rows as it produces them.
        Dim rows As New List(Of Object())
        Dim names As List(Of String) = Nothing, types As List(Of Type) = Nothing
        Dim main As New NpgsqlBatchCommand(st.Sql)
        For Each pn In st.ParamNames
            Dim v = pars(pn)
            main.Parameters.Add(New NpgsqlParameter With {.Value = v.Value,
                .NpgsqlDbType = If(stringsAsText AndAlso v.Type = NpgsqlDbType.Unknown, NpgsqlDbType.Text, v.Type)})
        Next
        Using batch As New NpgsqlBatch(Pg)
            If inTx Then batch.BatchCommands.Add(New NpgsqlBatchCommand("SAVEPOINT mssql_sp"))
            batch.BatchCommands.Add(main)
            If inTx Then batch.BatchCommands.Add(New NpgsqlBatchCommand("RELEASE SAVEPOINT mssql_sp"))
            CurBatch = batch
            Try
                Using rd = batch.ExecuteReader()
                    Do
                        If rd.FieldCount > 0 AndAlso names Is Nothing Then
                            names = New List(Of String) : types = New List(Of Type)
                            For k = 0 To rd.FieldCount - 1
                                names.Add(rd.GetName(k)) : types.Add(rd.GetFieldType(k))
                            Next
                            While rd.Read()
                                Dim vals(rd.FieldCount - 1) As Object
                                rd.GetValues(vals)
                                rows.Add(vals)
                            End While
                        End If
                    Loop While rd.NextResult()
                End Using
            Catch ex As PostgresException When inTx
                PgExec("ROLLBACK TO SAVEPOINT mssql_sp; RELEASE SAVEPOINT mssql_sp")
                Throw
            Finally
                CurBatch = Nothing
            End Try
        End Using
        Dim doneTok = CByte(If(rpc, &HFF, &HFD))
        Dim status = 1 Or If(NoCount, 0, &H10)
        If st.ReturnsIdentity Then
            If rows.Count > 0 AndAlso Not IsDBNull(rows(rows.Count - 1)(0)) Then LastIdentity = Convert.ToInt64(rows(rows.Count - 1)(0), CultureInfo.InvariantCulture)
            If st.AfterSql IsNot Nothing Then PgExec(st.AfterSql)
            LastRowCount = rows.Count
            Done(doneTok, status, st.CurCmd, rows.Count)
        ElseIf names IsNot Nothing Then
            WriteResult(st, names, types, rows)
            LastRowCount = rows.Count
            Done(doneTok, status, &HC1, rows.Count)
        Else
            LastRowCount = Math.Max(0, main.RecordsAffected)
            Done(doneTok, If(st.CurCmd = 0, 1, status), st.CurCmd, LastRowCount)
        End If
        If Buf.Length > 65536 Then Flush(False)
    End Sub

    ' ---------------------------------------------------------------- result sets
    Private Enum CT
        Int1
        Int2
        Int4
        Int8
        Bit
        Flt4
        Flt8
        Money
        Dec
        DateTime
        DateTime2
        Time
        NVar
        NVarMax
        VarBin
        VarBinMax
        Guid
    End Enum

    Private Sub WriteResult(st As Stmt, names As List(Of String), types As List(Of Type), rows As List(Of Object()))
        Dim n = names.Count
        Dim cts(n - 1) As CT, scales(n - 1) As Integer
        W.Write(CByte(&H81)) : W.Write(CUShort(n))
        For k = 0 To n - 1
            Dim l = names(k).ToLowerInvariant()
            Dim col = k
            Dim vals = rows.Select(Function(r) r(col)).Where(Function(v) Not IsDBNull(v)).ToList()
            Dim cat As String = Nothing
            Schema.Cats.TryGetValue(l, cat)
            Dim ty = types(k)
            Dim ct As CT
            If ty Is GetType(Boolean) Then
                ct = CT.Bit
            ElseIf ty Is GetType(Short) OrElse ty Is GetType(Byte) Then
                ct = If(cat = "bit", CT.Bit, If(cat = "tinyint", CT.Int1, CT.Int2))
            ElseIf ty Is GetType(Integer) Then
                ct = CT.Int4
            ElseIf ty Is GetType(Long) Then
                ' Column types are chosen from the fetched values where the schema gives no hint:
                ' a bigint result holding only small numbers goes out as int, and a date column
                ' goes out as datetime2 only if a value precedes 1753, whereas SQL Server's result
                ' types depend only on the query.
                ct = If(cat = "bigint" OrElse vals.Any(Function(v) Math.Abs(CLng(v)) > Integer.MaxValue), CT.Int8, CT.Int4)
            ElseIf ty Is GetType(Decimal) Then
                ct = If(cat = "money", CT.Money, CT.Dec)
                Dim sc As Integer
                If Schema.Scales.TryGetValue(l, sc) Then
                    scales(k) = sc
                Else
                    scales(k) = If(vals.Count = 0, 4, Math.Min(18, vals.Max(Function(v) CInt(CDec(v).Scale))))
                End If
            ElseIf ty Is GetType(Double) Then
                ct = CT.Flt8
            ElseIf ty Is GetType(Single) Then
                ct = CT.Flt4
            ElseIf (ty Is GetType(TimeSpan) OrElse ty Is GetType(TimeOnly)) AndAlso vals.All(Function(v) ToTime(v) >= TimeSpan.Zero AndAlso ToTime(v) < TimeSpan.FromDays(1)) Then
                ct = CT.Time
            ElseIf ty Is GetType(DateTime) OrElse ty Is GetType(DateTimeOffset) OrElse ty Is GetType(DateOnly) Then
                ct = If(vals.Any(Function(v) ToDate(v).Year < 1753), CT.DateTime2, CT.DateTime)
            ElseIf ty Is GetType(Byte()) Then
                ct = If(vals.Any(Function(v) CType(v, Byte()).Length > 8000), CT.VarBinMax, CT.VarBin)
            ElseIf ty Is GetType(Guid) Then
                ct = CT.Guid
            Else
                ct = If(vals.Any(Function(v) ToText(v).Length > 4000), CT.NVarMax, CT.NVar)
            End If
            cts(k) = ct
            ' Every column is flagged nullable, with usertype 0, instead of the nullability SQL
            ' Server derives from the column definition.
            W.Write(0UI) : W.Write(CUShort(&H9))
            Select Case ct
                Case CT.Int1 : W.Write(New Byte() {&H26, 1})
                Case CT.Int2 : W.Write(New Byte() {&H26, 2})
                Case CT.Int4 : W.Write(New Byte() {&H26, 4})
                Case CT.Int8 : W.Write(New Byte() {&H26, 8})
                Case CT.Bit : W.Write(New Byte() {&H68, 1})
                Case CT.Flt4 : W.Write(New Byte() {&H6D, 4})
                Case CT.Flt8 : W.Write(New Byte() {&H6D, 8})
                Case CT.Money : W.Write(New Byte() {&H6E, 8})
                ' Decimal columns always report precision 38, while SQL Server reports the
                ' declared precision of the column or expression.
                Case CT.Dec : W.Write(New Byte() {&H6A, 17, 38, CByte(scales(k))})
                Case CT.DateTime : W.Write(New Byte() {&H6F, 8})
                Case CT.DateTime2 : W.Write(New Byte() {&H2A, 7})
                Case CT.Time : W.Write(New Byte() {&H29, 7})
                ' Text columns are always described as nvarchar with an 8000-byte limit, or
                ' nvarchar(max), even when SQL Server would send varchar or the declared length.
                Case CT.NVar, CT.NVarMax : W.Write(CByte(&HE7)) : W.Write(CUShort(If(ct = CT.NVar, 8000, &HFFFF))) : W.Write(Collation)
                Case CT.VarBin, CT.VarBinMax : W.Write(CByte(&HA5)) : W.Write(CUShort(If(ct = CT.VarBin, 8000, &HFFFF)))
                Case CT.Guid : W.Write(New Byte() {&H24, 16})
            End Select
            Dim shown As String = Nothing
            If names(k) = "?column?" Then
                shown = ""
            ElseIf Not st.Names.TryGetValue(l, shown) AndAlso Not Schema.Names.TryGetValue(l, shown) Then
                shown = names(k)
            End If
            BVarchar(shown)
        Next
        For Each row In rows
            W.Flush()
            Dim rowStart = Buf.Length
            Try
                W.Write(CByte(&HD1))
                For k = 0 To n - 1
                    WriteValue(cts(k), scales(k), row(k))
                Next
            Catch
                W.Flush() : Buf.SetLength(rowStart) ' keep the token stream whole for the ERROR that follows
                Throw
            End Try
            If Buf.Length > 65536 Then Flush(False)
        Next
    End Sub

    Private Shared Function ToTime(v As Object) As TimeSpan
        Return If(TypeOf v Is TimeOnly, CType(v, TimeOnly).ToTimeSpan(), CType(v, TimeSpan))
    End Function

    Private Shared Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).LocalDateTime
        If TypeOf v Is DateOnly Then Return CType(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        Dim d = CDate(v)
        Return If(d.Kind = DateTimeKind.Utc, d.ToLocalTime(), d)
    End Function

    Private Shared Function ToText(v As Object) As String
        If TypeOf v Is String Then Return CStr(v)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Sub Plp(data As Byte())
        W.Write(CULng(data.Length))
        If data.Length > 0 Then W.Write(data.Length) : W.Write(data)
        W.Write(0)
    End Sub

    Private Sub WriteValue(ct As CT, scale As Integer, v As Object)
        Dim isNull = IsDBNull(v)
        Select Case ct
            Case CT.NVar, CT.VarBin
                If isNull Then W.Write(CUShort(&HFFFF)) : Return
            Case CT.NVarMax, CT.VarBinMax
                If isNull Then W.Write(ULong.MaxValue) : Return
            Case Else
                If isNull Then W.Write(CByte(0)) : Return
        End Select
        Select Case ct
            Case CT.Int1 : W.Write(CByte(1)) : W.Write(Convert.ToByte(v))
            Case CT.Int2 : W.Write(CByte(2)) : W.Write(Convert.ToInt16(v))
            Case CT.Int4 : W.Write(CByte(4)) : W.Write(Convert.ToInt32(v))
            Case CT.Int8 : W.Write(CByte(8)) : W.Write(Convert.ToInt64(v))
            Case CT.Bit : W.Write(CByte(1)) : W.Write(CByte(If(Convert.ToInt64(If(TypeOf v Is Boolean, If(CBool(v), 1, 0), v)) <> 0, 1, 0)))
            Case CT.Flt4 : W.Write(CByte(4)) : W.Write(Convert.ToSingle(v))
            Case CT.Flt8 : W.Write(CByte(8)) : W.Write(Convert.ToDouble(v))
            Case CT.Money
                Dim m = CLng(Math.Round(CDec(v) * 10000D))
                W.Write(CByte(8)) : W.Write(CInt(m >> 32)) : W.Write(CUInt(m And &HFFFFFFFFL))
            Case CT.Dec
                Dim d = Math.Round(CDec(v), scale)
                Dim bits = Decimal.GetBits(d)
                Dim mag = (New BigInteger(CLng(bits(2)) And &HFFFFFFFFL) << 64) + (New BigInteger(CLng(bits(1)) And &HFFFFFFFFL) << 32) + New BigInteger(CLng(bits(0)) And &HFFFFFFFFL)
                Dim sc = (bits(3) >> 16) And &HFF
                If sc < scale Then mag *= BigInteger.Pow(10, scale - sc) Else mag /= BigInteger.Pow(10, sc - scale)
                Dim b16(15) As Byte
                Dim mb = mag.ToByteArray()
                Array.Copy(mb, b16, Math.Min(16, mb.Length))
                W.Write(CByte(17)) : W.Write(CByte(If(bits(3) < 0, 0, 1))) : W.Write(b16)
            Case CT.DateTime
                Dim d = ToDate(v)
                Dim days = CInt(Math.Floor((d.Date - Base1900).TotalDays))
                Dim t = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / 10000000.0))
                If t >= 300L * 86400 Then days += 1 : t = 0
                W.Write(CByte(8)) : W.Write(days) : W.Write(CUInt(t))
            Case CT.DateTime2
                Dim d = ToDate(v)
                Dim tb = BitConverter.GetBytes(d.TimeOfDay.Ticks)
                Dim db = BitConverter.GetBytes(CInt((d.Date - DateTime.MinValue).TotalDays))
                W.Write(CByte(8)) : W.Write(tb, 0, 5) : W.Write(db, 0, 3)
            Case CT.Time
                W.Write(CByte(5)) : W.Write(BitConverter.GetBytes(ToTime(v).Ticks), 0, 5)
            Case CT.NVar
                Dim b = Encoding.Unicode.GetBytes(ToText(v))
                W.Write(CUShort(b.Length)) : W.Write(b)
            Case CT.NVarMax : Plp(Encoding.Unicode.GetBytes(ToText(v)))
            Case CT.VarBin
                Dim b = CType(v, Byte())
                W.Write(CUShort(b.Length)) : W.Write(b)
            Case CT.VarBinMax : Plp(CType(v, Byte()))
            Case CT.Guid : W.Write(CByte(16)) : W.Write(CType(v, Guid).ToByteArray())
        End Select
    End Sub
End Class
