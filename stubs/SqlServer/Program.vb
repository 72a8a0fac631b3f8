' Stand-in for SQL Server (TDS on loopback, handing statements to PostgreSQL): start-up, catalogs and schema.
Imports System.Collections
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports Npgsql

Public Module Program
    Public PgBase As String
    Public SchemaRoot As String
    Public Verbose As Boolean

    ''' <summary>--translate[-schema] Login|Kunde: prints the PostgreSQL form of the T-SQL read from standard input.</summary>
    Private Function TranslateOnly(kind As String, schemaMode As Boolean) As Integer
        Dim schema = If(SchemaRoot Is Nothing, New SchemaInfo(), Catalogs.LoadSchema(Path.Combine(SchemaRoot, kind)))
        Dim text = Console.In.ReadToEnd()
        Dim pars = Translator.Tokenize(text).Where(Function(t) t.Kind = TK.Param).Select(Function(t) t.Text.ToLowerInvariant()).Distinct().
            ToDictionary(Function(n) n, Function(n) New PValue With {.Type = NpgsqlTypes.NpgsqlDbType.Unknown})
        Dim rc = 0
        For Each batch In Catalogs.SplitGo(text)
            For Each st In Translator.SplitStatements(Translator.Tokenize(batch))
                Try
                    Dim r = New Translator(schema, New TrContext With {.Params = If(schemaMode, Nothing, pars)}, schemaMode).Translate(st)
                    Console.WriteLine(If(r.Kind = SK.Sql, r.Sql, "-- " & r.Kind.ToString()) & ";")
                Catch ex As TsqlException
                    Console.WriteLine("-- error " & ex.Number & ": " & ex.Message) : rc = 1
                End Try
            Next
        Next
        Return rc
    End Function

    Public Function Main(args As String()) As Integer
        Dim port = -1, fresh = False
        For k = 0 To args.Length - 1
            Select Case args(k)
                Case "--port" : k += 1 : port = Integer.Parse(args(k), Globalization.CultureInfo.InvariantCulture)
                Case "--pg" : k += 1 : PgBase = args(k)
                Case "--schema" : k += 1 : SchemaRoot = Path.GetFullPath(args(k))
                Case "--verbose", "-v" : Verbose = True
                Case "--fresh" : fresh = True
                Case "--translate", "--translate-schema" : Return TranslateOnly(args(k + 1), args(k) = "--translate-schema")
            End Select
        Next
        If port < 0 OrElse PgBase Is Nothing OrElse SchemaRoot Is Nothing Then
            Console.Error.WriteLine("usage: SqlServer --port N --pg ""<Npgsql connection string to the postgres database>"" --schema <folder with Login/ and Kunde/> [--fresh] [--verbose]")
            Return 2
        End If
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        ThreadPool.SetMinThreads(256, 256) ' requests block on PostgreSQL: don't wait for the pool to grow
        Dim ok = False
        For attempt = 1 To 40
            Try
                Using c As New NpgsqlConnection(PgBase)
                    c.Open()
                End Using
                ok = True
                Exit For
            Catch ex As Exception
                If attempt = 40 Then Console.Error.WriteLine("PostgreSQL is not reachable: " & ex.Message)
                Thread.Sleep(250)
            End Try
        Next
        If Not ok Then Return 3
        If fresh Then Catalogs.DropAll()
        ' Connections are accepted only on the loopback address, whereas SQL Server can also
        ' accept clients from other hosts.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client)
            Dim th As New Thread(AddressOf session.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function
End Module

''' <summary>One PostgreSQL database per catalog, created on first use and set up from the schema files.</summary>
Public Module Catalogs
    Private ReadOnly Ready As New Concurrent.ConcurrentDictionary(Of String, String)
    Private ReadOnly Locks As New Dictionary(Of String, Object)
    Private ReadOnly SchemaCache As New Dictionary(Of String, SchemaInfo)

    Public Function ConnectionString(db As String) As String
        Dim b As New NpgsqlConnectionStringBuilder(PgBase) With {
            .Database = db, .Pooling = True, .MinPoolSize = 0, .MaxPoolSize = 50, .ConnectionIdleLifetime = 10,
            .ConnectionPruningInterval = 5, .NoResetOnClose = True, .CommandTimeout = 0, .IncludeErrorDetail = True,
            .Options = "-c DateStyle=ISO,DMY"}
        Dim tz = TimeZoneInfo.Local.Id
        If tz.Contains("/"c) OrElse tz = "UTC" Then b.Timezone = tz
        Return b.ConnectionString
    End Function

    ''' <summary>Reads and translates the T-SQL files of one schema folder (cached until the files change).</summary>
    Public Function LoadSchema(folder As String) As SchemaInfo
        Dim files = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.sql"), Array.Empty(Of String)())
        Array.Sort(files, StringComparer.OrdinalIgnoreCase)
        Dim texts = files.Select(Function(f) File.ReadAllText(f)).ToArray()
        Dim hash = Convert.ToHexString(SHA256.HashData(Encoding.UTF8.GetBytes(
            String.Join(ChrW(0), files.Select(Function(f) Path.GetFileName(f))) & ChrW(1) & String.Join(ChrW(0), texts) &
            ChrW(1) & GetType(Translator).Assembly.ManifestModule.ModuleVersionId.ToString()))).Substring(0, 16)
        SyncLock SchemaCache
            Dim cached As SchemaInfo = Nothing
            If SchemaCache.TryGetValue(folder, cached) AndAlso cached.Hash = hash Then Return cached
            Dim s As New SchemaInfo With {.Hash = hash}
            For k = 0 To files.Length - 1
                For Each batch In SplitGo(texts(k))
                    Try
                        For Each toks In Translator.SplitStatements(Translator.Tokenize(batch))
                            Dim st = New Translator(s, New TrContext(), True).Translate(toks)
                            If st.Kind = SK.Sql Then s.PgStatements.Add(st.Sql)
                        Next
                    Catch ex As TsqlException
                        s.ErrorText = "schema file " & Path.GetFileName(files(k)) & ": " & ex.Message
                        Exit For
                    End Try
                Next
                If s.ErrorText IsNot Nothing Then Exit For
            Next
            SchemaCache(folder) = s
            Return s
        End SyncLock
    End Function

    ''' <summary>--fresh: drops the databases of all catalogs (mssql_*) left by earlier runs.</summary>
    Public Sub DropAll()
        Using m As New NpgsqlConnection(PgBase)
            m.Open()
            Dim dbs As New List(Of String)
            Using cmd As New NpgsqlCommand("SELECT datname FROM pg_database WHERE datname LIKE 'mssql\_%'", m)
                Using r = cmd.ExecuteReader()
                    While r.Read() : dbs.Add(r.GetString(0)) : End While
                End Using
            End Using
            For Each db In dbs
                Run(m, "DROP DATABASE IF EXISTS """ & db & """ WITH (FORCE)")
            Next
        End Using
    End Sub

    Public Function SplitGo(script As String) As String()
        Return Text.RegularExpressions.Regex.Split(script, "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
    End Function

    Private Sub Run(c As NpgsqlConnection, sql As String, Optional p As String = Nothing)
        Using cmd As New NpgsqlCommand(sql, c)
            If p IsNot Nothing Then cmd.Parameters.AddWithValue(p)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Any catalog name is accepted, and its database is created on first use from the Login or
    ''' Kunde schema, chosen only by whether the name starts with "login". SQL Server instead
    ''' refuses a database that does not exist with error 4060, which here is raised only when the
    ''' schema files fail to translate.
    ''' </summary>
    Public Function Open(catalog As String) As (connStr As String, schema As SchemaInfo)
        Dim lower = catalog.Trim().ToLowerInvariant()
        Dim folder = Path.Combine(SchemaRoot, If(lower.StartsWith("login", StringComparison.Ordinal), "Login", "Kunde"))
        Dim schema = LoadSchema(folder)
        If schema.ErrorText IsNot Nothing Then Throw New TsqlException(4060, schema.ErrorText)
        Dim sb As New StringBuilder("mssql_")
        ' Characters other than a-z, 0-9 and underscore, including non-ASCII letters, become
        ' underscores, and the result is cut to 63 characters. So catalogs that SQL Server keeps
        ' apart, such as "Shop-1" and "shop_1", share the database mssql_shop_1.
        For Each ch In lower
            sb.Append(If((ch >= "a"c AndAlso ch <= "z"c) OrElse (ch >= "0"c AndAlso ch <= "9"c) OrElse ch = "_"c, ch, "_"c))
        Next
        Dim db = sb.ToString()
        If db.Length > 63 Then db = db.Substring(0, 63)
        Dim lk As Object = Nothing
        SyncLock Locks
            If Not Locks.TryGetValue(db, lk) Then lk = New Object() : Locks(db) = lk
        End SyncLock
        Dim marker = "standin " & schema.Hash
        SyncLock lk
            Dim h As String = Nothing
            If Ready.TryGetValue(db, h) AndAlso h = schema.Hash Then Return (ConnectionString(db), schema)
            Using m As New NpgsqlConnection(PgBase)
                m.Open()
                Run(m, "SELECT pg_advisory_lock(hashtext($1))", db)
                Try
                    Dim comment As Object
                    Using cmd As New NpgsqlCommand("SELECT coalesce(shobj_description(oid, 'pg_database'), '') FROM pg_database WHERE datname = $1", m)
                        cmd.Parameters.AddWithValue(db)
                        comment = cmd.ExecuteScalar()
                    End Using
                    If comment IsNot Nothing AndAlso CStr(comment) = marker Then
                        Ready(db) = schema.Hash
                        Return (ConnectionString(db), schema)
                    End If
                    If comment IsNot Nothing Then Run(m, "DROP DATABASE """ & db & """ WITH (FORCE)")
                    Try
                        Run(m, "CREATE DATABASE """ & db & """ TEMPLATE template0 ENCODING 'UTF8' LOCALE_PROVIDER icu ICU_LOCALE 'da-DK' LC_COLLATE 'C.UTF-8' LC_CTYPE 'C.UTF-8'")
                    Catch ex As PostgresException When ex.SqlState <> "42P04"
                        Run(m, "CREATE DATABASE """ & db & """ TEMPLATE template0 ENCODING 'UTF8'")
                    End Try
                    Try
                        Setup(db, schema)
                    Catch
                        Run(m, "DROP DATABASE IF EXISTS """ & db & """ WITH (FORCE)")
                        Throw
                    End Try
                    Run(m, "COMMENT ON DATABASE """ & db & """ IS '" & marker & "'")
                    Ready(db) = schema.Hash
                    Return (ConnectionString(db), schema)
                Finally
                    Run(m, "SELECT pg_advisory_unlock(hashtext($1))", db)
                End Try
            End Using
        End SyncLock
    End Function

    Private Sub Setup(db As String, schema As SchemaInfo)
        Using c As New NpgsqlConnection(ConnectionString(db))
            c.Open()
            Using tx = c.BeginTransaction()
                Run(c, Translator.HelperSql & Translator.DateArithSql())
                For Each sql In schema.PgStatements
                    Try
                        Run(c, sql)
                    Catch ex As PostgresException
                        Throw New TsqlException(4060, "schema statement failed: " & ex.MessageText & " in: " & sql)
                    End Try
                Next
                For Each t In schema.Tables.Values.Where(Function(x) x.Identity IsNot Nothing)
                    Dim q = Translator.QI(t.Name), col = Translator.QI(t.Identity)
                    Run(c, "SELECT setval(pg_get_serial_sequence('" & q.Replace("'", "''") & "', '" & t.Identity.Replace("'", "''") &
                        "'), (SELECT COALESCE(MAX(" & col & "), 0) FROM " & q & ") + 1, false)")
                Next
                tx.Commit()
            End Using
        End Using
    End Sub
End Module
