' Records user sessions and reads or writes per-user state in two SQL Server databases named by
' evtaNor.Settings: rdLoginConnStr for User, Login and user settings, and rdConnStr for System,
' Afdeling and ArsRegnskab. setLoginTime stamps the User row at login, and closeLoginTime later
' copies that stamp into a Login row with the logout time and then clears it, so a session is only
' logged when both are called in that order. getUserSettings loads a user's settings row into
' My.Settings, and saveUserSettings writes the current department and accounts values back to that
' row. The three name lookups show any database error in a message box and return a default
' instead of throwing.
Imports System.Data.SqlClient
Module funcForening

  Public Sub setLoginTime(ByVal UserID As Integer)

    'use conn string to connect
    Dim rdLoginConn As New SqlConnection(evtaNor.Settings.rdLoginConnStr)
    ' LoginTime and LastLoginTime get the same value; closeLoginTime later reads and clears
    ' LoginTime, while LastLoginTime keeps the last login.
    Dim rdLoginCmd As New SqlCommand("UPDATE [User] SET LoginTime = @parmDato, LastLoginTime = @parmDato, ProgVersion = @ProgVersion WHERE UserID = @parmuser", rdLoginConn)

    'set parameters
    Dim objectParams As New SqlParameter
    objectParams.ParameterName = "@ProgVersion"
    objectParams.SqlDbType = SqlDbType.NVarChar
    objectParams.Direction = ParameterDirection.Input
    rdLoginCmd.Parameters.Add(objectParams)

    objectParams = New SqlParameter
    objectParams.ParameterName = "@parmDato"
    ' SmallDateTime stores to the minute, so Now is rounded when saved and the logged login time
    ' loses its seconds.
    objectParams.SqlDbType = SqlDbType.SmallDateTime
    objectParams.Direction = ParameterDirection.Input
    rdLoginCmd.Parameters.Add(objectParams)

    objectParams = New SqlParameter
    objectParams.ParameterName = "@parmuser"
    objectParams.SqlDbType = SqlDbType.Int
    objectParams.Direction = ParameterDirection.Input
    rdLoginCmd.Parameters.Add(objectParams)

    'add values
    rdLoginCmd.Parameters("@parmDato").Value = Now
    rdLoginCmd.Parameters("@parmuser").Value = UserID
    rdLoginCmd.Parameters("@ProgVersion").Value = _
                                My.Application.Info.Version.Major.ToString & "." & _
                                My.Application.Info.Version.Minor.ToString & "." & _
                                My.Application.Info.Version.Build.ToString

    'open connection, execute command and close it again
    rdLoginConn.Open()
    ' Open sits outside the Try, so a failed Open simply throws; once open, Finally closes the
    ' connection even if the update throws, and the error still reaches the caller.
    Try
      rdLoginCmd.ExecuteNonQuery()
    Finally
      rdLoginConn.Close()
    End Try

  End Sub

  ''' <summary>
  ''' Turns the open session of this user into a Login row (login time, now), then nulls LoginTime
  ''' so a later call finds no open session.
  ''' </summary>
  Public Sub closeLoginTime(ByVal UserID As Integer)

    Dim rdLoginConn2 As New SqlClient.SqlConnection(evtaNor.Settings.rdLoginConnStr)
    Dim rdLoginCmd2 As New SqlClient.SqlCommand("SELECT [LoginTime] FROM [User] WHERE [UserID] = @parmLoginUser", rdLoginConn2)
    Dim rdLoginReader As System.Data.SqlClient.SqlDataReader

    Dim thisParam As New SqlClient.SqlParameter

    thisParam.ParameterName = "@parmLoginUser"
    thisParam.SqlDbType = SqlDbType.Int
    thisParam.Direction = ParameterDirection.Input
    rdLoginCmd2.Parameters.Add(thisParam)

    rdLoginCmd2.Parameters("@parmLoginUser").Value = UserID

    'use conn string to connect to login database
    Dim rdLoginConn As New SqlClient.SqlConnection(evtaNor.Settings.rdLoginConnStr)
    ' VALUES has no column list, so the three values fill the Login table's columns by position
    ' and its column order must match.
    Dim rdLoginCmd As New SqlClient.SqlCommand("INSERT INTO Login VALUES(@UsrID, @Login, @Logout)", rdLoginConn)

    'create and add parameters
    thisParam = New SqlClient.SqlParameter

    thisParam.ParameterName = "@UsrID"
    thisParam.SqlDbType = SqlDbType.Int
    thisParam.Direction = ParameterDirection.Input
    rdLoginCmd.Parameters.Add(thisParam)

    thisParam = New SqlClient.SqlParameter

    thisParam.ParameterName = "@Login"
    thisParam.SqlDbType = SqlDbType.SmallDateTime
    thisParam.Direction = ParameterDirection.Input
    rdLoginCmd.Parameters.Add(thisParam)

    thisParam = New SqlClient.SqlParameter

    thisParam.ParameterName = "@Logout"
    thisParam.SqlDbType = SqlDbType.SmallDateTime
    thisParam.Direction = ParameterDirection.Input
    rdLoginCmd.Parameters.Add(thisParam)

    rdLoginConn2.Open()
    Try
      rdLoginReader = rdLoginCmd2.ExecuteReader()
      While rdLoginReader.Read()

        ' A null LoginTime means no open session, for example when setLoginTime was never called
        ' or this method already ran, so no Login row is written.
        If Not IsDBNull(rdLoginReader("LoginTime")) Then

          rdLoginCmd.Parameters("@UsrID").Value = UserID
          rdLoginCmd.Parameters("@Login").Value = rdLoginReader("LoginTime")
          rdLoginCmd.Parameters("@Logout").Value = Now

          ' A second connection is needed because rdLoginConn2 is busy with the open reader; the
          ' same three parameter objects are reused for each row.
          rdLoginConn.Open()
          rdLoginCmd.ExecuteNonQuery()
          rdLoginConn.Close()

        End If

      End While
    Finally
      ' Closing an already closed connection does nothing; this matters when the insert throws
      ' while rdLoginConn is still open.
      rdLoginConn.Close()
      rdLoginConn2.Close()
    End Try

    'open connection and clear out the loginTime
    Dim rdLoginConn3 As New SqlClient.SqlConnection(evtaNor.Settings.rdLoginConnStr)
    ' Reached only when the read and insert succeed; if they throw, LoginTime stays set and a
    ' later call sees the session again.
    Dim rdLoginCmd3 As New SqlClient.SqlCommand("UPDATE [User] SET [LoginTime] = Null WHERE [UserID] = @parmUser", rdLoginConn3)
    rdLoginCmd3.Parameters.Add("@parmUser", SqlDbType.Int).Value = UserID

    rdLoginConn3.Open()
    rdLoginCmd3.ExecuteNonQuery()
    rdLoginConn3.Close()

  End Sub

  ''' <summary>
  ''' If the System table has several rows the last one read wins; an empty table or an error
  ''' returns "".
  ''' </summary>
  Public Function lookupForeningNavn() As String

    'init the return value
    Dim foreningNavn As String = ""

    Dim ConnStr As String
    ConnStr = evtaNor.Settings.rdConnStr
    Dim selectStr As String = "SELECT LicensNavn FROM System"

    Using connection As New SqlConnection(ConnStr)
      Dim cmd As New SqlCommand(selectStr, connection)
      Try
        connection.Open()
        Dim reader As SqlDataReader = cmd.ExecuteReader()
        While reader.Read()
          foreningNavn = reader("LicensNavn").ToString
        End While
        reader.Close()
      Catch ex As Exception
        ' The error is shown and swallowed, so callers cannot tell a failure from an empty name.
        MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
    End Using

    Return foreningNavn

  End Function

  Public Function getAfdelingNavn(ByVal AfdelingID As Long) As String

    ' Returned when no row matches or the query fails; a null AfdelingNavn gives "" instead,
    ' because DBNull.ToString returns an empty string.
    Dim AfdNavn As String = "Ikke angivet"

    Dim ConnStr As String
    ConnStr = evtaNor.Settings.rdConnStr
    Dim selectStr As String = "SELECT AfdelingNavn FROM Afdeling WHERE AfdelingID = @AfdelingID"

    Using connection As New SqlConnection(ConnStr)
      Dim cmd As New SqlCommand(selectStr, connection)
      cmd.Parameters.Add("@AfdelingID", SqlDbType.BigInt).Value = AfdelingID
      Try
        connection.Open()
        Dim reader As SqlDataReader = cmd.ExecuteReader()
        While reader.Read()
          AfdNavn = reader("AfdelingNavn").ToString
        End While
        reader.Close()
      Catch ex As Exception
        MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
    End Using

    Return AfdNavn

  End Function

  Public Function lookupRegnskabNavn(ByVal AfdelingID As Long) As String

    Dim aarNavn As String = "Ikke angivet"

    Dim ConnStr As String
    ConnStr = evtaNor.Settings.rdConnStr
    Dim selectStr As String = "SELECT ArsRegnskabNavn FROM ArsRegnskab WHERE ArsregnskabIdent = @RegnskabID"

    Using connection As New SqlConnection(ConnStr)
      Dim cmd As New SqlCommand(selectStr, connection)
      ' The argument is matched against ArsregnskabIdent, so callers pass an accounts id here.
      cmd.Parameters.Add("@RegnskabID", SqlDbType.BigInt).Value = AfdelingID
      Try
        connection.Open()
        Dim reader As SqlDataReader = cmd.ExecuteReader()
        While reader.Read()
          aarNavn = reader("ArsRegnskabNavn").ToString
        End While
        reader.Close()
      Catch ex As Exception
        MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
    End Using

    Return aarNavn

  End Function

  Public Sub getUserSettings(ByVal UserID As Integer)

    Dim SetupTable As New dsSetup.UserSettingsDataTable
    Dim SetupAdp As New dsSetupTableAdapters.UserSettingsTableAdapter

    ' The adapter is pointed at the login database, not rdConnStr, before Fill, so settings live
    ' beside the User table.
    SetupAdp.Connection.ConnectionString = evtaNor.Settings.rdLoginConnStr

    SetupAdp.Fill(SetupTable, UserID)

    Dim SetupRow As dsSetup.UserSettingsRow = Nothing
    ' Only the first row is used; with no row every setting is reset, so values from an earlier
    ' user do not linger.
    If SetupTable.Rows.Count > 0 Then SetupRow = SetupTable.Rows(0)
    If SetupRow IsNot Nothing Then
      My.Settings.currAfdeling = SetupRow.currAfdeling
      My.Settings.currRegnskab = SetupRow.currRegnskab
      My.Settings.smtpServer = SetupRow.smtpServer
      My.Settings.smtpPort = SetupRow.smtpPort
      My.Settings.smtpUser = SetupRow.mailUsr
      My.Settings.smtpPwd = SetupRow.mailPwd
      My.Settings.smtpSSL = SetupRow.useSSL
      My.Settings.smtpUseAuth = SetupRow.useCredentials
      SetupRow = Nothing
    Else
      My.Settings.currAfdeling = 0
      My.Settings.currRegnskab = 0
      My.Settings.smtpServer = String.Empty
      My.Settings.smtpPort = 0
      My.Settings.smtpUser = String.Empty
      My.Settings.smtpPwd = String.Empty
      My.Settings.smtpSSL = False
      My.Settings.smtpUseAuth = False
    End If

    SetupTable.Dispose()
    SetupAdp.Dispose()

  End Sub

  ''' <summary>
  ''' Writes back only currAfdeling and currRegnskab; if the user has no settings row nothing is
  ''' inserted and the values are not saved.
  ''' </summary>
  Public Sub saveUserSettings(ByVal UserID As Integer)

    Dim SetupTable As New dsSetup.UserSettingsDataTable
    Dim SetupAdp As New dsSetupTableAdapters.UserSettingsTableAdapter

    SetupAdp.Connection.ConnectionString = evtaNor.Settings.rdLoginConnStr

    SetupAdp.Fill(SetupTable, UserID)

    If SetupTable.Rows.Count > 0 Then
      SetupTable.Rows(0)("currAfdeling") = My.Settings.currAfdeling
      SetupTable.Rows(0)("currRegnskab") = My.Settings.currRegnskab
      ' Update sends only the changed first row through the adapter's update command.
      SetupAdp.Update(SetupTable)
    End If

    SetupTable.Dispose()
    SetupAdp.Dispose()

  End Sub

End Module
