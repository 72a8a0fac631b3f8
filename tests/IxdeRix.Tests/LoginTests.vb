''' <summary>Login, demo registration, login times, user settings and the names in the title bar.</summary>
Public Class LoginTests

    ''' <summary>
    ''' Each call uses a fresh form, fills the three boxes and clicks OK. It returns the form so the
    ''' caller can check OK.Enabled and DialogResult afterwards.
    ''' </summary>
    Private Function ClickOk(ByVal user As String, ByVal password As String, ByVal forening As String, ByVal texts As List(Of String)) As formLogin
        Dim f As New formLogin
        f.Show()
        f.tbUsername.Text = user
        f.tbPassword.Text = password
        f.tbForening.Text = forening
        f.OK.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Login_refuses_wrong_password_and_closed_access()
        TestDb.NewLoginDb()
        TestDb.LoginExec("INSERT INTO Cust (CustID, CustNavn, Connection, DriftStatus) VALUES ('K1', 'Klub', 'x', 3)")
        TestDb.LoginExec("INSERT INTO [User] (UserNavn, Password, CustID) VALUES ('ann', 'pw', 'K1')")
        ' Every message box from here on is answered OK and its text is appended to one list. That
        ' list grows across all the clicks below, which is why the later checks read texts.Last().
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)

        Dim f = ClickOk("ann", "forkert", "K1", texts)
        Assert.Contains("Loginoplysningerne er forkerte.", texts)
        ' A wrong password leaves OK enabled, so the user can try again.
        Assert.True(f.OK.Enabled)

        ClickOk("ann", "pw", "K1", texts)
        Assert.StartsWith("Adgang til systemet er lukket.", texts.Last())
        ' A second attempt against the closed customer is expected to leave OK disabled and the
        ' dialog not accepted.
        f = ClickOk("ann", "pw", "K1", texts)
        Assert.False(f.OK.Enabled)
        Assert.NotEqual(DialogResult.OK, f.DialogResult)

        ' A LoginTime that is set marks the user as logged in, and the next attempt reports
        ' exactly that.
        TestDb.LoginExec("UPDATE [User] SET LoginTime = @p0", Now)
        ClickOk("ann", "pw", "K1", texts)
        Assert.Equal("Bruger ann er allerede logget på.", texts.Last())
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Login_reports_an_unreachable_server()
        ' Port 1 on loopback with a 2-second timeout makes the connection fail quickly. Single()
        ' requires exactly one message for it.
        evtaNor.Settings.rdLoginConnStr = "Data Source=127.0.0.1,1;Initial Catalog=login;User ID=x;Password=x;Connect Timeout=2"
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        ClickOk("ann", "pw", "K1", texts)
        Assert.StartsWith("Der kan ikke etableres forbindelse til data-serveren.", texts.Single())
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Demo_form_enables_ok_when_all_three_are_filled_and_stores_them()
        Dim f As New formDemo
        f.Show()
        f.TextBoxForening.Text = "Klub"
        f.TextBoxNavn.Text = "Ann"
        ' With two of the three boxes filled, OK must still be disabled.
        Assert.False(f.ButtonOK.Enabled)
        f.TextBoxMail.Text = "ann@example.org"
        Assert.True(f.ButtonOK.Enabled)
        f.ButtonOK.PerformClick()
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("Ann", My.Settings.demoNavn)
    End Sub

    <Fact>
    Public Sub Demo_info_is_stored_in_the_login_database()
        TestDb.NewLoginDb()
        Dim row = New DemoInfo.DemoInfoDataTable
        Dim adapter As New DemoInfoTableAdapters.DemoInfoTableAdapter
        ' The adapter is pointed at the login database explicitly before Update.
        adapter.Connection.ConnectionString = evtaNor.Settings.rdLoginConnStr
        row.AddDemoInfoRow("Klub", "Ann", "ann@example.org", New Date(2026, 3, 1))
        adapter.Update(row)
        Dim t = TestDb.LoginTable("SELECT demoForening, demoNavn, demoMail, demoDato FROM DemoInfo")
        Assert.Equal("Klub", t.Rows(0)("demoForening"))
        Assert.Equal(New Date(2026, 3, 1), t.Rows(0)("demoDato"))
        ' After Update, the row carries the ident the database generated.
        Assert.True(row(0).DemoInfoID > 0)
    End Sub

    <Fact>
    Public Sub Login_times_are_stored_and_closed_once()
        TestDb.NewLoginDb()
        TestDb.LoginExec("INSERT INTO [User] (UserNavn, Password, CustID) VALUES ('ann', 'pw', 'K1')")
        ' Logging in sets LoginTime and LastLoginTime to the same value and stores the program
        ' version.
        funcForening.setLoginTime(1)
        Dim u = TestDb.LoginTable("SELECT LoginTime, LastLoginTime, ProgVersion FROM [User]").Rows(0)
        Assert.False(IsDBNull(u("LoginTime")))
        Assert.Equal(u("LoginTime"), u("LastLoginTime"))
        Assert.Equal("1.0.0", u("ProgVersion"))

        funcForening.closeLoginTime(1)
        ' The second close must add nothing. Exactly one Login row is expected, holding user 1 and
        ' the login time, and the user's LoginTime is cleared.
        funcForening.closeLoginTime(1)
        Dim log = TestDb.LoginTable("SELECT * FROM Login")
        Assert.Equal(1, log.Rows.Count)
        Assert.Equal(1, log.Rows(0)(0))
        Assert.Equal(u("LoginTime"), log.Rows(0)(1))
        Assert.True(IsDBNull(TestDb.LoginTable("SELECT LoginTime FROM [User]").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub User_settings_are_loaded_reset_and_saved()
        TestDb.NewLoginDb()
        TestDb.LoginExec("INSERT INTO UserSettings (UserID, currAfdeling, currRegnskab, smtpServer, smtpPort, mailUsr, mailPwd, useCredentials, useSSL) VALUES (7, 2, 5, 'smtp', 25, 'u', 'p', 1, 0)")
        funcForening.getUserSettings(7)
        Assert.Equal(2, My.Settings.currAfdeling)
        Assert.Equal(5, My.Settings.currRegnskab)
        ' The stored useCredentials 1 is expected to load as smtpUseAuth True.
        Assert.True(My.Settings.smtpUseAuth)

        My.Settings.currRegnskab = 6
        funcForening.saveUserSettings(7)
        Assert.Equal(6, TestDb.LoginTable("SELECT currRegnskab FROM UserSettings WHERE UserID = 7").Rows(0)(0))

        ' User 8 has no settings row, so loading must reset the settings to 0 and an empty server.
        funcForening.getUserSettings(8)
        Assert.Equal(0, My.Settings.currAfdeling)
        Assert.Equal(String.Empty, My.Settings.smtpServer)
    End Sub

    <Fact>
    Public Sub Title_names_come_from_the_customer_database()
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO System (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Kajak')")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (1, '2026', @p0, @p1)", New Date(2026, 1, 1), New Date(2026, 12, 31))
        Assert.Equal("Roklubben", funcForening.lookupForeningNavn())
        Assert.Equal("Kajak", funcForening.getAfdelingNavn(1))
        Assert.Equal("2026", funcForening.lookupRegnskabNavn(1))
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        ' Unknown idents 99 give the fallback text. The empty list shows no message box is raised
        ' for them.
        Assert.Equal("Ikke angivet", funcForening.getAfdelingNavn(99))
        Assert.Equal("Ikke angivet", funcForening.lookupRegnskabNavn(99))
        Assert.Empty(texts)
        UiHelper.StopWatching()
    End Sub

End Class
