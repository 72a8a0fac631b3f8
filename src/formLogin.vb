#Region " Imports "

Imports System
Imports System.Data.SqlClient

#End Region

Partial Public Class formLogin

    ''' <summary>
    ''' Looks up a user joined to its customer by the name, password and customer ID typed in the
    ''' three text boxes. For a matching row with no LoginTime, it stores the identity in settings,
    ''' replaces rdConnStr with the customer's Connection value and closes the form with OK. A row
    ''' with a LoginTime only shows a message and leaves the form open.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        ' Formål  : Login procdedure

        Dim strLoginConnStr As String = evtaNor.Settings.rdLoginConnStr
        ' The typed values go in as parameters, not into the SQL text. Because of the INNER JOIN,
        ' a user whose CustID has no Cust row returns nothing and is reported like wrong
        ' credentials.
        Dim strQuery As String = "SELECT [User].UserID, [User].UserNavn, [User].LoginTime, " & _
                                                    "Cust.CustID, Cust.Connection, Cust.CustNavn, Cust.DriftStatus " & _
                                   "FROM [User] INNER JOIN Cust ON [User].CustID = Cust.CustID " & _
                                  "WHERE UserNavn = @UserNavn " & _
                                    "AND Password = @Password " & _
                                    "AND Cust.CustID = @CustID"

        Using cnLogin As New SqlConnection(strLoginConnStr)
            Dim cmdLogin As New SqlCommand(strQuery, cnLogin)
            Try
                cmdLogin.Parameters.AddWithValue("@UserNavn", tbUsername.Text)
                cmdLogin.Parameters.AddWithValue("@Password", tbPassword.Text)
                cmdLogin.Parameters.AddWithValue("@CustID", tbForening.Text)

                cnLogin.Open()
                Dim rdrLogin As SqlDataReader = cmdLogin.ExecuteReader

                ' No rows covers a wrong name, a wrong password and a wrong customer ID alike, so
                ' the message in the Else branch cannot say which one was wrong.
                If rdrLogin.HasRows Then
                    Do While rdrLogin.Read
                        ' A non-null LoginTime blocks this row: the message names the user, and no
                        ' settings or connection string are changed.
                        If Not IsDBNull(rdrLogin.Item("LoginTime")) Then
                            MessageBox.Show("Bruger " & rdrLogin.Item("UserNavn").ToString & " er allerede logget på.", _
                                          My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        Else
                            ' CInt throws on a DBNull or non-numeric DriftStatus, and the general
                            ' Exception handler below catches it. Values other than 0, 1, 2, 3 and
                            ' 9 match no case and go straight on to the login, just as 0 does.
                            Select Case CInt(rdrLogin.Item("DriftStatus"))
                                Case 0
                                    ' ok - ingen handling

                                Case 1
                                    ' Statuses 1 and 2 only show an information message; after it
                                    ' is closed, the login completes as usual.
                                    MessageBox.Show("Betalingspåmindelse." & vbLf & vbLf & _
                                                    "Du har vist glemt at betale licensafgift." & vbLf & vbLf & _
                                                    "Beløbet bedes indbetalt snarest." & vbLf & vbLf & _
                                                    "Med venlig hilsen Kystsoft", My.Settings.ProgramNavn, _
                                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Case 2
                                    MessageBox.Show("Betalingspåmindelse." & vbLf & vbLf & _
                                                    "Licensafgiften er endnu ikke betalt." & vbLf & vbLf & _
                                                    "Beløbet bedes indbetalt snarest - dog inden 5 dage." & vbLf & _
                                                    "Sker dette ikke, lukkes adgangen til systemet uden yderligere varsel." & _
                                                    vbLf & vbLf & _
                                                    "Med venlig hilsen Kystsoft", My.Settings.ProgramNavn, _
                                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Case 3
                                    MessageBox.Show("Adgang til systemet er lukket." & vbLf & vbLf & _
                                                     "Kontakt Kystsoft" & vbLf & vbLf & _
                                                      "Telefon 1234 5678  -  mail: support@kystsoft.example", My.Settings.ProgramNavn, _
                                                      MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    ' Status 3 disables OK so no retry is possible in this form.
                                    ' Exit Sub skips the settings below and leaves the form open
                                    ' without a DialogResult, while the Using block still disposes
                                    ' the connection.
                                    OK.Enabled = False
                                    Exit Sub

                                ' Status 9: if any of the three demo settings is empty, formDemo
                                ' is shown first. Only an OK result there leads to skrivDemoInfo;
                                ' any other result closes this form with Cancel. When all three
                                ' are filled, a demo record is written directly on every such
                                ' login.
                                Case 9
                                    If My.Settings.demoForening = String.Empty OrElse _
                                            My.Settings.demoNavn = String.Empty OrElse _
                                            My.Settings.demoMail = String.Empty Then

                                        Dim demoForm As New formDemo
                                        If demoForm.ShowDialog = DialogResult.OK Then
                                            Call skrivDemoInfo()
                                        Else
                                            Me.DialogResult = DialogResult.Cancel
                                            Me.Close()
                                            Exit Sub
                                        End If
                                    Else
                                        Call skrivDemoInfo()
                                    End If
                            End Select

                            ' formLogin_Shown reads these settings back, so the next login starts
                            ' with this customer ID and username already filled in.
                            My.Settings.ForeningIdent = rdrLogin.Item("CustID").ToString
                            My.Settings.Username = rdrLogin.Item("UserNavn").ToString
                            My.Settings.UserID = CInt(rdrLogin.Item("UserID"))
                            evtaNor.Settings.rdConnStr = rdrLogin.Item("Connection").ToString
                            ' Setting DialogResult to OK tells a caller that used ShowDialog that
                            ' the login succeeded.
                            Me.DialogResult = DialogResult.OK
                            Me.Close()

                        End If
                    Loop

                Else
                    MessageBox.Show("Loginoplysningerne er forkerte.", My.Settings.ProgramNavn, _
                                  MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

            Catch exSQL As SqlException
                ' Any SqlException gets this same connection message, whether it came from Open,
                ' from the query or from the demo insert.
                MessageBox.Show("Der kan ikke etableres forbindelse til data-serveren." & vbLf & _
                                "Afslut programmet og prøv igen senere." & vbLf & vbLf & _
                                "Hvis problemet fortsætter, kontakt Kystsoft", My.Settings.ProgramNavn, _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch ex As Exception
                ' Other exceptions, such as a failed CInt conversion, show their raw message after
                ' a fixed prefix.
                MessageBox.Show("ixdeRix.btnLogin_Click:" & ex.Message, My.Settings.ProgramNavn, _
                              MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Closes without setting DialogResult; when the form was opened with ShowDialog, closing it
    ''' this way returns Cancel.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel.Click
        ' Formål  : Afslut login

        Me.Close()

    End Sub

    ''' <summary>
    ''' Shown runs after the form is visible, so the focus call takes effect. The saved customer ID
    ''' and username are filled in, leaving only the password to type.
    ''' </summary>
    Private Sub formLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Formål  : Udfyld felternes indhold 

        tbForening.Text = My.Settings.ForeningIdent
        tbUsername.Text = My.Settings.Username
        tbPassword.Focus()

    End Sub

    Private Sub formLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Inserts one row holding the three demo settings and the current time through a typed table
    ''' adapter, then disposes the table and the adapter.
    ''' </summary>
    Private Sub skrivDemoInfo()
        Dim DemoInfoTable As New DemoInfo.DemoInfoDataTable
        Dim DemoInfoTableAdapter As New DemoInfoTableAdapters.DemoInfoTableAdapter
        ' Pointing the adapter at rdLoginConnStr sends the row to the login database rather than
        ' to the customer connection that was just chosen.
        DemoInfoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdLoginConnStr

        Dim neweDemoInfoRow As DemoInfo.DemoInfoRow = DemoInfoTable.NewDemoInfoRow

        With neweDemoInfoRow
            .demoForening = My.Settings.demoForening
            .demoNavn = My.Settings.demoNavn
            .demoMail = My.Settings.demoMail
            .demoDato = Now
        End With
        ' The row has to be added to the table before Update, because Update inserts the rows that
        ' are in the Added state.
        DemoInfoTable.AddDemoInfoRow(neweDemoInfoRow)
        DemoInfoTableAdapter.Update(DemoInfoTable)

        neweDemoInfoRow = Nothing
        DemoInfoTable.Dispose()
        DemoInfoTableAdapter.Dispose()

    End Sub

End Class
