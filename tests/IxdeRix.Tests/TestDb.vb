Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the SQL Server stand-in once on a free port and hands each test a fresh catalog made from
''' the schema in src/Database. What the login would set is set by BehindLogin.
''' </summary>
Public Module TestDb

    Private server As Process
    Private port As Integer

    Public ReadOnly Property RepoRoot As String
        Get
            Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            Do Until dir Is Nothing OrElse Directory.Exists(Path.Combine(dir.FullName, "stubs"))
                dir = dir.Parent
            Loop
            Return dir.FullName
        End Get
    End Property

    Private Sub StartServer()
        If server IsNot Nothing Then Exit Sub
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim pg As String = If(Environment.GetEnvironmentVariable("IXDERIX_PG"), "Host=127.0.0.1;Username=postgres;Password=postgres")
        Dim dll As String = Path.Combine(RepoRoot, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll")
        Dim info As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --pg ""{2}"" --schema ""{3}""", dll, port, pg, Path.Combine(RepoRoot, "src", "Database")))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        server = Process.Start(info)
        server.BeginOutputReadLine()
        server.BeginErrorReadLine()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If Not server.HasExited Then server.Kill()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Not server.HasExited Then server.Kill()
        For i As Integer = 1 To 200
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Exit Sub
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New InvalidOperationException("The SQL Server stand-in did not start.")
    End Sub

    Public Function ConnectionString(ByVal catalog As String) As String
        StartServer()
        Return String.Format("Data Source=127.0.0.1,{0};Initial Catalog={1};User ID=test;Password=test", port, catalog)
    End Function

    ''' <summary>A fresh customer catalog; every connection the program reads points at it.</summary>
    Public Function NewCustomerDb() As String
        ' Mono's libgdiplus can corrupt its heap when the finalizer thread frees an earlier test's fonts
        ' while this thread draws: they are finalized here, before the next test opens its windows.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim conn As String = ConnectionString("t" & Guid.NewGuid.ToString("N").Substring(0, 12))
        evtaNor.Settings.rdConnStr = conn
        For Each name As String In New String() {"Conn", "stdConn", "Testconn", "_62632667ConnectionString"}
            My.Settings.Item(name) = conn
        Next
        Return conn
    End Function

    ''' <summary>A fresh login catalog (no account, no customer).</summary>
    Public Function NewLoginDb() As String
        Dim conn As String = ConnectionString("login" & Guid.NewGuid.ToString("N").Substring(0, 12))
        evtaNor.Settings.rdLoginConnStr = conn
        Return conn
    End Function

    ''' <summary>What a passed login sets.</summary>
    Public Sub BehindLogin(ByVal afdeling As Integer, ByVal regnskab As Integer)
        My.Settings.UserID = 1
        My.Settings.ForeningIdent = "T1"
        My.Settings.currAfdeling = afdeling
        My.Settings.currRegnskab = regnskab
    End Sub

    ''' <summary>The main window as the program opens it behind the login: a login catalog holds the
    ''' settings that BehindLogin and the test set, and the login dialog is answered as passed.</summary>
    Public Function MainWindow() As formIxdeRix
        NewLoginDb()
        LoginExec("INSERT INTO UserSettings (UserID, currAfdeling, currRegnskab, smtpServer, smtpPort, mailUsr, mailPwd, useCredentials, useSSL) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                  My.Settings.UserID, My.Settings.currAfdeling, My.Settings.currRegnskab, My.Settings.smtpServer, My.Settings.smtpPort, My.Settings.smtpUser, My.Settings.smtpPwd, My.Settings.smtpUseAuth, My.Settings.smtpSSL)
        UiHelper.OnDialog(Of formLogin)(Sub(f) f.DialogResult = DialogResult.OK)
        Dim w As New formIxdeRix
        w.Show()
        Return w
    End Function

    Private Function Command(ByVal conn As SqlConnection, ByVal sql As String, ByVal args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, conn)
        For i As Integer = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>Plain SQL on the current customer catalog (or the login catalog with Login*), args as @p0, @p1 ...</summary>
    Public Function Exec(ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        Return OnDb(evtaNor.Settings.rdConnStr, Function(c) Command(c, sql, args).ExecuteNonQuery())
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Return OnDb(evtaNor.Settings.rdConnStr, Function(c) Command(c, sql, args).ExecuteScalar())
    End Function

    Public Function Table(ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Return OnDb(evtaNor.Settings.rdConnStr, Function(c)
                                                    Dim t As New DataTable
                                                    t.Load(Command(c, sql, args).ExecuteReader())
                                                    Return t
                                                End Function)
    End Function

    Public Function LoginExec(ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        Return OnDb(evtaNor.Settings.rdLoginConnStr, Function(c) Command(c, sql, args).ExecuteNonQuery())
    End Function

    Public Function LoginTable(ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Return OnDb(evtaNor.Settings.rdLoginConnStr, Function(c)
                                                         Dim t As New DataTable
                                                         t.Load(Command(c, sql, args).ExecuteReader())
                                                         Return t
                                                     End Function)
    End Function

    Private Function OnDb(Of T)(ByVal conn As String, ByVal work As Func(Of SqlConnection, T)) As T
        Using c As New SqlConnection(conn)
            c.Open()
            Return work(c)
        End Using
    End Function

End Module
