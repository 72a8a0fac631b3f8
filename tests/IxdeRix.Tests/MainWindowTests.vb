''' <summary>The main window, the start behind the login, the menu and the close.</summary>
Public Class MainWindowTests

    ''' <summary>A user (1) with settings for department 1 and year 1, and the club's data. The login
    ''' database holds no customer: the window is opened behind the login, which the test answers.</summary>
    Private Sub Klub(ByVal regnskab As Integer)
        ' A fresh login database holds one user whose CustID 'T1' matches the LicensIdent inserted
        ' into the customer database below. As the first row, the user gets identity 1, which
        ' UserSettings refers to.
        TestDb.NewLoginDb()
        TestDb.LoginExec("INSERT INTO [User] (UserNavn, Password, CustID) VALUES ('ann', 'pw', 'T1')")
        ' currRegnskab comes from the parameter. Klub(1) points at the fiscal year inserted below,
        ' and Klub(9) points at a year that does not exist, which the year-less test relies on.
        TestDb.LoginExec("INSERT INTO UserSettings (UserID, currAfdeling, currRegnskab, smtpServer, smtpPort, mailUsr, mailPwd) VALUES (1, 1, @p0, '127.0.0.1', 25, '', '')", regnskab)
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn, VisCpr) VALUES ('Kajak', 1)")
        ' Only one fiscal year exists, with identity 1, so any other regnskab value leaves the
        ' window without a current year.
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (1, '2026', @p0, @p1)", #1/1/2026#, #12/31/2026#)
    End Sub

    ''' <summary>
    ''' Opens the main window with its login answered: the handler sets the user to 1 and returns
    ''' OK, so Show runs the window's load through to the end. Klub must have built both databases
    ''' first.
    ''' </summary>
    Private Function BagLogin() As formIxdeRix
        UiHelper.OnDialog(Of formLogin)(Sub(f)
                                            My.Settings.UserID = 1
                                            f.DialogResult = DialogResult.OK
                                        End Sub)
        ' The handler is registered before Show, because the login appears while Show runs.
        Dim w As New formIxdeRix
        w.Show()
        Return w
    End Function

    <Fact>
    Public Sub Start_shows_the_login_and_a_cancelled_login_closes_the_window()
        Klub(1)
        Dim login As formLogin = Nothing
        ' Cancel is clicked inside the login itself, so the window is closed during its own Load.
        UiHelper.OnDialog(Of formLogin)(Sub(f)
                                            login = f
                                            f.Cancel.PerformClick()
                                        End Sub)
        Dim w As New formIxdeRix
        Try
            w.Show()
        Catch ex As ObjectDisposedException
            ' Mono's Show goes on after Load has closed the window.
        End Try
        ' A captured form proves that the login was actually shown.
        Assert.NotNull(login)
        Assert.True(w.IsDisposed)
        ' Ends the watching begun by OnDialog, so it does not reach into the next test.
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Behind_the_login_the_window_loads_the_users_settings_and_the_club()
        Klub(1)
        Dim w = BagLogin()
        ' The title joins the licence name, the department name and the fiscal year name, here
        ' 'Roklubben', 'Kajak' and '2026'.
        Assert.Equal("ixdeRix - Roklubben - Afdeling: Kajak - Regnskab: 2026", w.Text)
        Assert.True(w.KatalogToolStripMenuItem.Enabled AndAlso w.RegnskabToolStripMenuItem.Enabled AndAlso w.KassekladdeToolStripMenuItem.Enabled)
        ' VisCpr is taken from the department row, inserted with 1.
        Assert.True(My.Settings.VisCpr)
        ' Loading stamps a login time on the user row, and Afslut clears it again, as the last
        ' test checks.
        Assert.False(IsDBNull(TestDb.LoginTable("SELECT LoginTime FROM [User]").Rows(0)(0)))
        w.Close()
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Without_the_current_year_the_accounts_menus_are_disabled()
        ' Year 9 does not exist, so the three accounts menus stay disabled, VisCpr stays False and
        ' the title ends with 'Ikke angivet'.
        Klub(9)
        Dim w = BagLogin()
        Assert.False(w.KatalogToolStripMenuItem.Enabled OrElse w.RegnskabToolStripMenuItem.Enabled OrElse w.KassekladdeToolStripMenuItem.Enabled)
        Assert.False(My.Settings.VisCpr)
        Assert.EndsWith("Regnskab: Ikke angivet", w.Text)
        w.Close()
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub Each_menu_item_opens_its_window_once_as_a_maximised_child_and_anew_after_it_is_closed()
        Klub(1)
        Dim w = BagLogin()
        ' Answers with OK any message box raised while the windows open, so none of them blocks
        ' the loop.
        UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Dim items = {w.MedlemToolStripMenuItem, w.KatalogToolStripMenuItem, w.RegnskabToolStripMenuItem, w.KassekladdeToolStripMenuItem, w.OpsætningToolStripMenuItem, w.KontoplanToolStripMenuItem}
        Dim types = {GetType(Medlem), GetType(Katalog), GetType(Regnskab), GetType(KasseKladde), GetType(Setup), GetType(KontoPlan)}
        For i As Integer = 0 To items.Length - 1
            ' Clicking twice in a row must not open a second child, so exactly one child of the
            ' type is counted below.
            items(i).PerformClick()
            items(i).PerformClick()
            Dim children = w.MdiChildren.Where(Function(c) c.GetType Is types(i)).ToList()
            Assert.Equal(1, children.Count)
            Assert.Equal(FormWindowState.Maximized, children(0).WindowState)
            ' A window closed by the user opens anew from its menu item.
            children(0).Close()
            items(i).PerformClick()
            ' Single also proves that the closed child has left MdiChildren and only the fresh one
            ' remains.
            Assert.False(w.MdiChildren.Single(Function(c) c.GetType Is types(i)).IsDisposed)
        Next
        w.Close()
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub An_error_that_no_window_catches_is_shown_and_the_program_goes_on()
        Klub(1)
        ' Adds a municipality row so the dialog's grid has a row 0 to move to after the number is
        ' typed.
        TestDb.Exec("INSERT INTO Kommuner (KommuneNummer, KommuneNavn) VALUES ('265', 'Roskilde')")
        Dim w = BagLogin()
        w.OpsætningToolStripMenuItem.PerformClick()
        ' texts collects every message box text; the assertion looks among them for the column
        ' named in the database's refusal.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Dim aaben As Boolean
        UiHelper.OnDialog(Of formSetupKommuner)(Sub(d)
                                                    ' A number and no name: the database refuses the row, and Gem does not catch that.
                                                    Dim g = d.KommunerDataGridView
                                                    ' Finds the KommuneNummer column by its data
                                                    ' property rather than its position, and places the
                                                    ' current cell in the new-row line.
                                                    g.CurrentCell = g(g.Columns.Cast(Of DataGridViewColumn).First(Function(k) k.DataPropertyName = "KommuneNummer").Index, g.NewRowIndex)
                                                    ' Lets the grid finish entering the new row before
                                                    ' editing starts.
                                                    Application.DoEvents()
                                                    g.BeginEdit(True)
                                                    g.EditingControl.Text = "101"
                                                    ' Moving to row 0 commits the typed number as a new
                                                    ' row with no name.
                                                    g.CurrentCell = g(0, 0)
                                                    ' A click's error goes from the message loop to Application.OnThreadException.
                                                    Try
                                                        d.ButtonGem.PerformClick()
                                                    Catch ex As Exception
                                                        ' PerformClick lets the exception escape here, so it
                                                        ' is handed to the application's thread-exception
                                                        ' handler, as the message loop would hand it.
                                                        Application.OnThreadException(ex)
                                                    End Try
                                                    ' If the dialog is still visible, the handler did
                                                    ' not close it.
                                                    aaben = d.Visible
                                                    d.Close()
                                                End Sub)
        ' The Kommuner button on the Setup child opens the dialog answered above.
        w.MdiChildren.OfType(Of Setup).Single().ButtonKommuner.PerformClick()
        Assert.True(aaben)
        Assert.Contains(texts, Function(t) t.ToLower().Contains("kommunenavn"))
        ' The main window outlives the error.
        Assert.False(w.IsDisposed)
        w.Close()
        UiHelper.StopWatching()
    End Sub

    <Fact>
    Public Sub About_box_and_Afslut_store_the_logout_and_the_settings()
        Klub(1)
        Dim w = BagLogin()
        Dim version As String = Nothing
        ' Reads the version label, then closes the About box with OK.
        UiHelper.OnDialog(Of About_ixdeRix)(Sub(f)
                                                version = f.LabelVersion.Text
                                                f.ButtonOK.PerformClick()
                                            End Sub)
        w.AboutToolStripMenuItem.PerformClick()
        Assert.Equal("Version 1.0.0", version)
        ' A setting changed during the session, which Afslut must write back to UserSettings.
        My.Settings.currRegnskab = 5
        ' Afslut closes the window itself, so no Close follows.
        w.AfslutToolStripMenuItem.PerformClick()
        ' Exactly one Login row records the logout.
        Assert.Equal(1, TestDb.LoginTable("SELECT * FROM Login").Rows.Count)
        Assert.Equal(5, TestDb.LoginTable("SELECT currRegnskab FROM UserSettings").Rows(0)(0))
        ' The login time is cleared at logout.
        Assert.True(IsDBNull(TestDb.LoginTable("SELECT LoginTime FROM [User]").Rows(0)(0)))
        UiHelper.StopWatching()
    End Sub

End Class
