' Produces the three kinds of invoice collection for postings marked for collection: printed
' invoices (medium 1), e-mailed PDF invoices (medium 2) and a fixed-width PBS delivery file
' (medium 3). A posting is marked by copying its own OpkrevMedie into Flag, and after a run
' resetOpkrevningMarkering clears every posting whose Flag equals that medium.
' OpkrevMarkeredeFakturaer loads the bank data and then runs print, mail and PBS in that order,
' each collection routine fetching its own invoices through the typed dsOpkrevning adapters with
' its medium number. BetalerIdentifikation builds a payer reference with a modulus-10 check digit,
' and mailBilag e-mails a single rendered reminder or account statement.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Net.Mail
Imports Microsoft.Reporting.WinForms

Module Opkrevning
    ''' <summary>
    ''' Module-level table that keeps its contents between calls; OpkrevMarkeredeFakturaer fills it
    ''' for the current department before the three collection runs.
    ''' </summary>
    Private Bank As New dsOpkrevning.BankDataTable
    Private taBank As New IxdeRix.dsOpkrevningTableAdapters.BankTableAdapter

    ''' <summary>
    ''' Marks one posting by copying its own OpkrevMedie column into Flag within the same row, so no
    ''' value is passed in from the caller; resetOpkrevningMarkering later matches postings on that
    ''' Flag value.
    ''' </summary>
    Public Sub setOpkrevningMarkering(ByVal PosteringIdent As Integer)
        Dim connectionString As String = evtaNor.Settings.rdConnStr
        Dim sqlConnection1 As New SqlConnection(connectionString)
        Dim Cmd As SqlCommand

        Cmd = New SqlCommand("UPDATE Posteringer SET Flag = OpkrevMedie WHERE (Posteringer.PosteringIdent = @PosteringIdent)", sqlConnection1)
        Cmd.Parameters.Add("@PosteringIdent", SqlDbType.Int).Value = PosteringIdent

        sqlConnection1.Open()
        Cmd.ExecuteNonQuery()
        sqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Clears the marking for every posting whose Flag equals Opkrevtype, not only for those
    ''' actually collected. When Gennemfort is True, PeriodeFra is set to today; otherwise it is set
    ''' to NULL. For example, resetOpkrevningMarkering(3, True) sets Flag 0 and PeriodeFra to today
    ''' on all postings marked for medium 3.
    ''' </summary>
    Public Sub resetOpkrevningMarkering(ByVal Opkrevtype As Int16, ByVal Gennemfort As Boolean)

        Dim connectionString As String = evtaNor.Settings.rdConnStr
        Dim sqlConnection1 As New SqlConnection(connectionString)
        Dim Cmd As SqlCommand

        Cmd = New SqlCommand("UPDATE Posteringer SET Flag = 0, PeriodeFra = @Dato WHERE Flag = @OpkrevType", sqlConnection1)

        Dim Dato As New SqlParameter("@Dato", SqlDbType.SmallDateTime)
        Dato.Direction = ParameterDirection.Input
        Dato.IsNullable = True
        Cmd.Parameters.Add(Dato)
        ' The parameter is declared nullable so that DBNull.Value can be sent, which makes
        ' PeriodeFra NULL for a cancelled collection.
        If Gennemfort Then
            Cmd.Parameters("@Dato").Value = Today
        Else
            Cmd.Parameters("@Dato").Value = DBNull.Value
        End If

        Dim OpkrType As New SqlParameter("@OpkrevType", SqlDbType.SmallInt)
        OpkrType.Direction = ParameterDirection.Input
        OpkrType.IsNullable = True
        Cmd.Parameters.Add(OpkrType)
        Cmd.Parameters("@OpkrevType").Value = Opkrevtype

        sqlConnection1.Open()
        Cmd.ExecuteNonQuery()
        sqlConnection1.Close()
    End Sub
    ''' <summary>
    ''' Entry point for collecting all marked invoices. The Bank table must be filled first, and the
    ''' order print, mail, PBS runs each medium independently, since each routine resets only its
    ''' own medium number.
    ''' </summary>
    Public Sub OpkrevMarkeredeFakturaer()
        'get Bank data
        taBank.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taBank.Fill(Bank, My.Settings.currAfdeling)

        OpkrevFaktura()
        OpkrevMail()
        OpkrevPBS()
    End Sub
    ''' <summary>
    ''' Collects medium 1 by building one report of all marked invoices and printing it.
    ''' </summary>
    Public Sub OpkrevFaktura()
        Try
            Dim rapport As New LocalReport
            rapport.ReportEmbeddedResource = "IxdeRix.StdFaktura.rdlc"
            ' The report is printed only when CreateFakturaList reports at least one invoice. The
            ' reset on the next line still runs with a count of zero, in which case it matches no
            ' postings.
            If funcFaktura.CreateFakturaList(1, rapport) > 0 Then UdskrivRapport(rapport)
            ' Reached only if building and printing did not throw; on an exception the message box
            ' is shown and the medium-1 markings remain for a later run.
            resetOpkrevningMarkering(1, True)
        Catch ex As Exception
            MsgBox("OpkrevFaktura: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Sends each medium-2 invoice as a PDF attachment, one mail per invoice, with a progress form
    ''' counting sent and failed mails. A missing setup row or an empty sender address cancels the
    ''' run and clears all medium-2 markings with PeriodeFra NULL. Otherwise, each successfully sent
    ''' invoice is recorded individually through qOpkrevningGennemfoert.
    ''' </summary>
    Public Sub OpkrevMail()
        Dim AfsendFejl As Boolean = False
        Dim FakturaTable As New dsOpkrevning.FakturaerDataTable
        Dim FakturaTableAdapter As New IxdeRix.dsOpkrevningTableAdapters.FakturaerTableAdapter
        Dim BetalerTable As dsOpkrevning.BetalerDataTable
        Dim BetalerTableAdapter As IxdeRix.dsOpkrevningTableAdapters.BetalerTableAdapter
        Dim SystemPBSTable As dsOpkrevning.System_PBSDataTable
        Dim SystemPBSTableAdapter As IxdeRix.dsOpkrevningTableAdapters.System_PBSTableAdapter
        Dim eMailTable As dsOpkrevning.System_eMailDataTable
        Dim eMailTableAdapter As IxdeRix.dsOpkrevningTableAdapters.System_eMailTableAdapter
        Dim AntalAfsendtFejl As Int32 = 0
        Dim AntalAfsendt As Int32 = 0

        FakturaTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' The argument 2 is the medium number for e-mail collection; when no invoices are
        ' returned, nothing is sent and the setup is not checked.
        FakturaTableAdapter.Fill(FakturaTable, 2)
        If FakturaTable.Rows.Count <= 0 Then Exit Sub

        'check mailopsætning
        eMailTable = New dsOpkrevning.System_eMailDataTable
        eMailTableAdapter = New IxdeRix.dsOpkrevningTableAdapters.System_eMailTableAdapter
        eMailTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        eMailTableAdapter.Fill(eMailTable, My.Settings.currAfdeling)
        If eMailTable.Rows.Count <= 0 Then
            MessageBox.Show("Opkrævning via email" & vbLf & "Opsætning ikke fundet" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)

            'reset opkrævning markering
            resetOpkrevningMarkering(2, False)
            Exit Sub
        End If
        ' Or evaluates both sides. A DBNull converts to an empty string through ToString, so a
        ' NULL sender address is caught by the first test.
        If eMailTable.Rows(0).Item("eMail_From").ToString = "" Or IsDBNull(eMailTable.Rows(0).Item("eMail_From")) Then
            MessageBox.Show("Opkrævning via email" & vbLf & "Mail-Fra adresse skal udfyldes" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            'reset opkrævning markering
            resetOpkrevningMarkering(2, False)
            Exit Sub
        End If

        'klargør system PBS tekst
        BetalerTable = New dsOpkrevning.BetalerDataTable
        ' The payer table and adapter are created once and refilled for each invoice in the loop
        ' below.
        BetalerTableAdapter = New IxdeRix.dsOpkrevningTableAdapters.BetalerTableAdapter
        BetalerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        SystemPBSTable = New dsOpkrevning.System_PBSDataTable
        SystemPBSTableAdapter = New IxdeRix.dsOpkrevningTableAdapters.System_PBSTableAdapter
        SystemPBSTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' The PBS setup row supplies the licence name used in the subject and signature, and
        ' Rows(0) is read inside the loop's Try for each mail.
        SystemPBSTableAdapter.Fill(SystemPBSTable, My.Settings.currAfdeling)

        'initiate SMTP Client Ops. settings may vary depending on your service
        Dim client As New SmtpClient(My.Settings.smtpServer, My.Settings.smtpPort)

        client.UseDefaultCredentials = My.Settings.smtpUseAuth
        client.Credentials = New System.Net.NetworkCredential(My.Settings.smtpUser, My.Settings.smtpPwd)
        client.EnableSsl = My.Settings.smtpSSL

        'UI
        Dim ProgressForm As New formProgress
        ProgressForm.ProgressBar1.Minimum = 0
        ' Maximum equals the number of invoices, and the bar is stepped by one at the top of each
        ' iteration, so it reaches Maximum on the last invoice.
        ProgressForm.ProgressBar1.Maximum = FakturaTable.Rows.Count
        ProgressForm.ProgressBar1.Value = 0
        ProgressForm.Text = "Afsender mails ..."
        ProgressForm.Label2.Text = ""
        ProgressForm.Label2.Refresh()
        ProgressForm.Label3.Text = ""
        ProgressForm.Label3.Refresh()
        ProgressForm.Show()

        For Each row As dsOpkrevning.FakturaerRow In FakturaTable
            ProgressForm.ProgressBar1.Value += 1

            ' Refilled for each invoice with that invoice's payer, and Rows(0) below is read as
            ' that payer; an empty result makes Rows(0) throw inside the Try, and the invoice is
            ' counted as failed.
            BetalerTableAdapter.Fill(BetalerTable, row("BetalerMedlemIdent"))

            'create PDF
            Dim PDFFile As Byte()
            Dim rapport As New LocalReport
            rapport.ReportEmbeddedResource = "IxdeRix.StdFaktura.rdlc"
            ' The invoice report and its PDF rendering are built outside the Try, so an exception
            ' here ends the loop and the method instead of being counted as a failed send.
            Call funcFaktura.CreateFaktura(row.BilagNummer, row.BogførDato, rapport)

            Dim deviceInfo As String = Nothing
            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim extension As String = Nothing
            Dim streams As String() = Nothing
            Dim warnings As Warning() = Nothing
            Dim PDFStream As MemoryStream
            PDFFile = rapport.Render("PDF", deviceInfo, mimeType, encoding, extension, streams, warnings)

            PDFStream = New MemoryStream(PDFFile)
            ' The attachment reads the stream from its current position, so the position is set to
            ' the start of the rendered PDF bytes.
            PDFStream.Seek(0, SeekOrigin.Begin)
            Dim attachment As New Attachment(PDFStream, "Faktura " & row.BilagNummer.ToString & ".pdf")

            'Create the message object
            Dim msg As New MailMessage()
            msg.Attachments.Add(attachment)
            msg.BodyEncoding = System.Text.Encoding.UTF8
            msg.IsBodyHtml = True
            ' An empty or malformed Email makes MailAddress throw. That invoice is counted as
            ' failed, and invoices already sent stay recorded by the call after Send.
            Try
                msg.To.Add(New MailAddress(BetalerTable.Rows(0).Item("Email").ToString, BetalerTable.Rows(0).Item("MedlemNavn").ToString))
                ' And evaluates both sides, but a DBNull CC value still converts to an empty
                ' string, so the comparison is False and no address is built.
                If Not IsDBNull(eMailTable.Rows(0).Item("eMailCCAdresse")) And eMailTable.Rows(0).Item("eMailCCAdresse").ToString > "" Then
                    msg.CC.Add(New MailAddress(eMailTable.Rows(0).Item("eMailCCAdresse").ToString()))
                End If
                If Not IsDBNull(eMailTable.Rows(0).Item("eMailBccAdresse")) And eMailTable.Rows(0).Item("eMailBccAdresse").ToString > "" Then
                    msg.Bcc.Add(New MailAddress(eMailTable.Rows(0).Item("eMailBccAdresse").ToString()))
                End If
                If Not IsDBNull(eMailTable.Rows(0).Item("eMail_ReplyTo")) And eMailTable.Rows(0).Item("eMail_ReplyTo").ToString > "" Then
                    msg.ReplyToList.Add(New MailAddress(eMailTable.Rows(0).Item("eMail_ReplyTo").ToString, eMailTable.Rows(0).Item("eMail_ReplyToName").ToString))
                End If

                ' Body has not been assigned yet and is empty, so the subject reads, for example,
                ' "Faktura 1234  -  " followed by the licence name.
                msg.Subject = "Faktura " & row.Item("BilagNummer").ToString & "  -  " & msg.Body & SystemPBSTable.Rows(0).Item("LicensNavn").ToString
                'build msg body
                msg.Body &= "Hej " & BetalerTable.Rows(0).Item("MedlemNavn").ToString & "<br> <br>"
                msg.Body &= "<br>"
                msg.Body &= eMailTable.Rows(0).Item("eMailOpkrTxt").ToString & "<br><br>"
                msg.Body &= "Med venlig hilsen <br>" & SystemPBSTable.Rows(0).Item("LicensNavn").ToString
                'set from adresse
                msg.From = New MailAddress(eMailTable.Rows(0).Item("eMail_From").ToString(), eMailTable.Rows(0).Item("eMail_FromName").ToString())

                'send mail
                client.Send(msg)

                ' Runs only after Send has returned without an exception, so only mails that were
                ' handed to the SMTP server record today as the collection date for their posting.
                FakturaTableAdapter.qOpkrevningGennemfoert(Today, row.PosteringIdent)

                AntalAfsendt += 1
            Catch ex As Exception
                AntalAfsendtFejl += 1
            End Try

        Next
        Faktura.Dispose()

        FakturaTableAdapter.Dispose()

        'update ProgressForm
        If Not AfsendFejl Then
            ' The form stays open with the sent and failed counts, and enabling OK leaves closing
            ' it to the user.
            ProgressForm.Label2.Text = "Afsendte fakturaer:  " & AntalAfsendt.ToString
            ProgressForm.Label2.Refresh()
            ProgressForm.Label3.Text = "Afsendelse fejlet:  " & AntalAfsendtFejl.ToString
            ProgressForm.Label3.Refresh()
            ProgressForm.ButtonOK.Enabled = True
        Else
            ProgressForm.Close()
        End If


    End Sub
    ''' <summary>
    ''' Writes all medium-3 invoices into one fixed-width PBS delivery file. The sequence is a BS002
    ''' delivery start, a BS012 section start, then for each invoice four BS022 payer records, a
    ''' BS042 total and its BS052 text lines, followed by BS092 and BS992 end records carrying the
    ''' counts and totals. The setup is validated first, and any error exits without touching the
    ''' markings. The markings are cleared only after the file has been written and closed.
    ''' </summary>
    Public Sub OpkrevPBS()
        Dim FakturaTable As New dsOpkrevning.FakturaerDataTable
        Dim FakturaTableAdapter As New IxdeRix.dsOpkrevningTableAdapters.FakturaerTableAdapter

        'check Fakturaer
        FakturaTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' The argument 3 selects invoices marked for PBS collection; when there are none, no setup
        ' check or dialog is shown.
        FakturaTableAdapter.Fill(FakturaTable, 3)
        If FakturaTable.Rows.Count <= 0 Then Exit Sub

        'check system Opsætning
        Dim SystemPBSTable As dsOpkrevning.System_PBSDataTable
        Dim SystemPBSTableAdapter As IxdeRix.dsOpkrevningTableAdapters.System_PBSTableAdapter

        SystemPBSTable = New dsOpkrevning.System_PBSDataTable
        SystemPBSTableAdapter = New IxdeRix.dsOpkrevningTableAdapters.System_PBSTableAdapter
        SystemPBSTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        SystemPBSTableAdapter.Fill(SystemPBSTable, My.Settings.currAfdeling)
        If SystemPBSTable.Rows.Count <= 0 Then
            MessageBox.Show("Opkrævning via PBS" & vbLf & "Opsætning ikke fundet" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The SE number must be exactly 8 characters and numeric, because it is written unpadded
        ' into the fixed-width BS002 and BS992 records; the PBS number follows the same rule
        ' below.
        If Len(SystemPBSTable.Rows(0).Item("Se_Nummer")) <> 8 Or Not IsNumeric(SystemPBSTable.Rows(0).Item("Se_Nummer")) Then
            MessageBox.Show("Opkrævning via PBS" & vbLf & "Fejl i SE-Nummer - kontrollér opsætning" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If Len(SystemPBSTable.Rows(0).Item("PBS_Nummer")) <> 8 Or Not IsNumeric(SystemPBSTable.Rows(0).Item("PBS_Nummer")) Then
            MessageBox.Show("Opkrævning via PBS" & vbLf & "Fejl i PBS-nummer - kontrollér opsætning" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If IsDBNull(SystemPBSTable.Rows(0).Item("PBS_Delsystem")) Then
            MessageBox.Show("Opkrævning via PBS" & vbLf & "Fejl i delsystem - kontrollér opsætning" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If Not IsNumeric(SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe")) Then
            MessageBox.Show("Opkrævning via PBS" & vbLf & "Fejl i debitorgruppe - kontrollér opsætning" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If Len(SystemPBSTable.Rows(0).Item("RegNr")) <> 4 Or Not IsNumeric(SystemPBSTable.Rows(0).Item("RegNr")) Then
            MessageBox.Show("Opkrævning via PBS" & vbLf & "Fejl i registreringsnummer - kontrollér opsætning" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If Len(SystemPBSTable.Rows(0).Item("KontoNr")) <> 10 Or Not IsNumeric(SystemPBSTable.Rows(0).Item("KontoNr")) Then
            MessageBox.Show("Opkrævning via PBS" & vbLf & "Fejl i kontonummer - kontrollér opsætning" & vbLf & "Fakturaer kan ikke opkræves", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'klargør file save dialog til definering af filnavn til PBS fil
        Dim dialog As New SaveFileDialog()
        ' The file name proposed is the PBS number, followed by " - " and today's date as
        ' dd-MM-yyyy.
        dialog.Title = "Gem PBS leverancefil som ..."
        dialog.InitialDirectory = My.Settings.PBS_Path
        dialog.Filter = "Tekst-filer (*.txt)|*.txt"
        dialog.FileName = SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & " - " & Format(Today, "dd-MM-yyyy")
        dialog.DefaultExt = "txt"
        Dim Gemt As Boolean = False
        ' Cancelling the dialog leaves Gemt False, so no file is written and the medium-3 markings
        ' stay.
        If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            'nu findes kun path
            Dim i As Int32

            ' Scans back from the end of the chosen path to the last directory separator. For
            ' "C:\Data\f.txt" (13 characters), the scan stops at i = 8, and Mid(…, 1, 7) stores
            ' "C:\Data" without the trailing separator as the next initial directory.
            i = Len(dialog.FileName)
            While i > 0 And Not Mid(dialog.FileName, i, 1) = IO.Path.DirectorySeparatorChar
                i -= 1
            End While
            My.Settings.PBS_Path = Mid(dialog.FileName, 1, i - 1)

            ' Opkrevning_Count counts BS022 records, LinieCount counts BS052 lines, Betaler_Count
            ' counts invoices and transCount counts section starts; the end records report all of
            ' them.
            Dim Opkrevning_Count, Betaler_Count, LinieTo_count, LinieCount, transCount, ForeningsNr As Int32
            Dim Opkrevning_Total As Decimal
            Dim Betaler_Total As Decimal
            Dim ArrayCounter As Int32
            Dim LinieTo, KreditTekst As String

            Betaler_Count = 0
            LinieCount = 0
            Opkrevning_Count = 0
            transCount = 0
            ArrayCounter = 0
            Opkrevning_Total = 0
            Betaler_Total = 0
            ' Holds one invoice's BS052 lines at indices 0 to 100, so that they can be written
            ' after that invoice's BS042 total, which is only known once all lines are summed.
            Dim Linier(100) As String

            'Create the file.
            Dim OpkrevningsFil As StreamWriter
            'wt (open file for writing)
            ' Records are fixed-width: one byte a character, so a name with Danish letters keeps
            ' the fields after it in place.
            OpkrevningsFil = New StreamWriter(dialog.FileName, False, System.Text.Encoding.GetEncoding("iso-8859-1"))
            ' The Finally closes the file even when writing fails; the exception then leaves the
            ' method before Gemt is set, so the markings are not reset.
            Try
                If OpkrevningsFil IsNot Nothing Then

                    'start
                    'Opkrævningsfil skal begynde med en start record 'BS002'
                    'Forsyningsvirkesomhedens SE nr
                    'Delsystem
                    'Transartskode
                    'Leverancenummeret skal altid være nul
                    'Fill
                    'Leverancens dato (ddmmåå)
                    'Fill
                    OpkrevningsFil.WriteLine("BS002" & SystemPBSTable.Rows(0).Item("Se_Nummer").ToString & SystemPBSTable.Rows(0).Item("PBS_Delsystem").ToString & "0601" & 0.ToString("D10") & Space(19) & Format(Today, "ddMMyy") & Space(73))

                    'Opkrævningsfilen start record skal efterfølges af een opkrævningsstartrecord 'BS012'
                    'PBS-nummeret Debitorens
                    'gruppenummer: opkrævningsaftalenummer
                    'Transartskode 0112 = opkrævning betaling pr. indbetalingskort)
                    'Dagens dato
                    'Registreringsnummer
                    'Kontonummer. Dog max 10 cifre
                    'Auflagstekst
                    'Fill
                    OpkrevningsFil.WriteLine("BS012" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0112" & Space(5) & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & 0.ToString("D15") & Space(4) & Format(Today, "ddMMyyyy") & SystemPBSTable.Rows(0).Item("RegNr").ToString() & SystemPBSTable.Rows(0).Item("KontoNr").ToString() & SystemPBSTable.Rows(0).Item("LicensNavn").ToString & Space((60 - Len(SystemPBSTable.Rows(0).Item("LicensNavn")))))
                    ' A single BS012 section is written for the whole delivery, so transCount
                    ' reported in BS992 is 1.
                    transCount += 1

                    'klargør betaler og fakturalinier
                    Dim BetalerTable As New dsOpkrevning.BetalerDataTable
                    Dim BetalerTableAdapter As New IxdeRix.dsOpkrevningTableAdapters.BetalerTableAdapter
                    BetalerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
                    Dim FakturaLinierTable As New dsOpkrevning.FakturaLinierDataTable
                    Dim FakturaLinierTableAdapter As New IxdeRix.dsOpkrevningTableAdapters.FakturaLinierTableAdapter
                    FakturaLinierTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

                    ' Each invoice row becomes one payer block. The name, address and place name
                    ' fields are padded to 35 characters, and a value longer than that makes Space
                    ' receive a negative count and throw.
                    For Each Row As dsOpkrevning.FakturaerRow In FakturaTable
                        BetalerTableAdapter.Fill(BetalerTable, Row("BetalerMedlemIdent"))
                        'Sæt ’BS022’ efterfulgt af PBS nummer, Debitorens gruppenummer, opkrævningsaftale nummer
                        'Denne post har underkode = 0240
                        'Bet medlemsnummer + 0 ‘0000000’ + Navn
                        OpkrevningsFil.WriteLine("BS022" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0240" & 1.ToString("D5") & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & CInt(BetalerTable.Rows(0).Item("MedlemNummer")).ToString("D15") & 0.ToString("D9") & BetalerTable.Rows(0).Item("MedlemNavn").ToString & Space(35 - Len(BetalerTable.Rows(0).Item("MedlemNavn").ToString())) & Space(42))
                        'Sæt ’BS022’ efterfulgt af PBS nummer, Debitorens gruppenummer, opkrævningsaftale nummer
                        'Denne post har underkode = 0240
                        'Adresse
                        'Fill
                        OpkrevningsFil.WriteLine("BS022" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0240" & 2.ToString("D5") & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & CInt(BetalerTable.Rows(0).Item("MedlemNummer")).ToString("D15") & 0.ToString("D9") & BetalerTable.Rows(0).Item("MedlemAdresse").ToString & Space(35 - Len(BetalerTable.Rows(0).Item("MedlemAdresse").ToString())) & Space(42))
                        'Sæt ’BS022’ efterfulgt af PBS nummer, Debitorens gruppenummer, opkrævningsaftale nummer
                        'Denne post har underkode = 0240
                        'Stedsnavn
                        'Fill
                        OpkrevningsFil.WriteLine("BS022" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0240" & 3.ToString("D5") & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & CInt(BetalerTable.Rows(0).Item("MedlemNummer")).ToString("D15") & 0.ToString("D9") & BetalerTable.Rows(0).Item("MedlemStedNavn").ToString & Space(35 - Len(BetalerTable.Rows(0).Item("MedlemStedNavn").ToString())) & Space(42))

                        'Sæt ’BS022’ efterfulgt af PBS nummer, Debitorens gruppenummer, opkrævningsaftale nummer
                        'Denne post har underkode = 0240
                        'Postnummer: Betalerens postnummer
                        'Fill
                        OpkrevningsFil.WriteLine("BS022" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0240" & 9.ToString("D5") & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & CInt(BetalerTable.Rows(0).Item("MedlemNummer")).ToString("D15") & 0.ToString("D9") & Space(15) & BetalerTable.Rows(0).Item("MedlemPostNr").ToString & Space(4 - Len(BetalerTable.Rows(0).Item("MedlemPostNr").ToString())) & Space(3) & Space(55))
                        ' Four BS022 records were just written for this payer, with sequence
                        ' numbers 1, 2, 3 and 9.
                        Opkrevning_Count = Opkrevning_Count + 4
                        Betaler_Total = 0
                        ForeningsNr = 0
                        ' Starts at -1 because each line increments it before storing, so the
                        ' first BS052 line lands at index 0 and carries sequence number 1.
                        LinieTo_count = -1
                        'FIND alle fakturalinier der skal opkræves
                        FakturaLinierTableAdapter.Fill(FakturaLinierTable, CInt(Row("BilagNummer")))

                        ' A "Vedr." header line is inserted whenever MedlemNummer changes from the
                        ' previous line. ForeningsNr is reset to 0 for each invoice, so lines for
                        ' members 101, 101 and 205 fill indices 0 to 4 as header 101, line, line,
                        ' header 205, line.
                        For Each Linie As dsOpkrevning.FakturaLinierRow In FakturaLinierTable

                            If CInt(Linie("MedlemNummer")) <> ForeningsNr Then
                                LinieTo = "Vedr. " & Linie("MedlemNummer").ToString & " " & Linie("MedlemNavn").ToString
                                LinieTo_count += 1
                                LinieCount += 1
                                'Fill
                                Linier(LinieTo_count) = "BS052" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0241" & (LinieTo_count + 1).ToString("D5") & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & CInt(BetalerTable.Rows(0).Item("MedlemNummer")).ToString("D15") & 0.ToString("D9") & " " & LinieTo & Space(60 - Len(LinieTo)) & Space(16)
                                ' Remembers the member just headed, so that following lines for
                                ' the same member get no new header.
                                ForeningsNr = CInt(Linie("MedlemNummer"))
                            End If

                            ' Each posting line takes the next index and sequence number after any
                            ' header written for it.
                            LinieTo_count += 1
                            LinieCount += 1
                            'Posteringens beskrivelse efterfulgt af beløbet
                            'Fill
                            KreditTekst = Format(Linie("Kredit"), "#,##0.00")
                            ' Pads between the description and the amount so that the amount ends
                            ' at column 60. For example, a 10-character text and an 8-character
                            ' amount get 42 spaces, making the Space(60 - Len(LinieTo)) below
                            ' zero.
                            LinieTo = Linie("LangPosteringText").ToString & Space(60 - Len(KreditTekst) - Len(Linie("LangPosteringText"))) & KreditTekst

                            Linier(LinieTo_count) = "BS052" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0241" & (LinieTo_count + 1).ToString("D5") & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & CInt(BetalerTable.Rows(0).Item("MedlemNummer")).ToString("D15") & 0.ToString("D9") & " " & LinieTo & Space(60 - Len(LinieTo)) & Space(16)
                            ' Betaler_Total is in currency units and is converted to hundredths
                            ' only when written. A total of 1234.50 becomes 123450, written as 13
                            ' digits in BS042; totals above 21,474,836.47 overflow Convert.ToInt32
                            ' and throw.
                            Betaler_Total += CDec(Linie("Kredit"))
                        Next
                        ' Betaler_Count counts invoice rows, so two invoices for the same payer
                        ' count as two.
                        Betaler_Count += 1
                        ' The running total feeds both BS092 and BS992, which use the same
                        ' hundredths conversion.
                        Opkrevning_Total += Betaler_Total

                        'Total opkrævning
                        'Denne post indeholder beløbet for alle de kontingenter og gebyrer, de tidligere er videregivet til Deres kunde.
                        'Filling
                        OpkrevningsFil.WriteLine("BS042" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0280" & 0.ToString("D5") & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & CInt(BetalerTable.Rows(0).Item("MedlemNummer")).ToString("D15") & 0.ToString("D9") & Format(Row("PeriodeTil"), "ddMMyyyy") & "1" & Convert.ToInt32(Betaler_Total * 100).ToString("D13") & BetalerTable.Rows(0).Item("MedlemNummer").ToString & Space(30 - Len(BetalerTable.Rows(0).Item("MedlemNummer").ToString())) & 0.ToString("D2") & Space(23))

                        'Skrives linierne ud til Fil
                        For ArrayCounter = 0 To LinieTo_count
                            ' Lines are written only up to LinieTo_count, so the slots cleared
                            ' here are exactly the ones this invoice used.
                            OpkrevningsFil.WriteLine(Linier(ArrayCounter))
                            Linier(ArrayCounter) = ""
                        Next
                    Next
                    'Slutrecord BS092
                    'Pbs Nummer
                    'Transaktionstype
                    'Løbenummeret er altid '00000'
                    'Fill
                    OpkrevningsFil.WriteLine("BS092" & SystemPBSTable.Rows(0).Item("PBS_Nummer").ToString & "0112" & 0.ToString("D5") & SystemPBSTable.Rows(0).Item("PBS_DebitorGruppe").ToString & Space(4) & Betaler_Count.ToString("D11") & Convert.ToInt32(Opkrevning_Total * 100).ToString("D15") & LinieCount.ToString("D11") & Space(15) & Opkrevning_Count.ToString("D11") & Space(34))

                    'Slutrecord BS992 for leverancen
                    'Filling
                    OpkrevningsFil.WriteLine("BS992" & SystemPBSTable.Rows(0).Item("Se_Nummer").ToString & SystemPBSTable.Rows(0).Item("PBS_Delsystem").ToString & "0601" & transCount.ToString("D11") & Betaler_Count.ToString("D11") & Convert.ToInt32(Opkrevning_Total * 100).ToString("D15") & LinieCount.ToString("D11") & 0.ToString("D15") & Opkrevning_Count.ToString("D11") & 0.ToString("D34"))

                    ' The BS092 and BS992 end records were written just above, using the final
                    ' counters after every invoice is processed.
                    FakturaLinierTable.Dispose()
                    BetalerTable.Dispose()
                End If
            Finally
                ' Closing flushes the ISO-8859-1 writer to disk before Gemt is set.
                OpkrevningsFil.Close()
                OpkrevningsFil.Dispose()
            End Try
            ' Set only when the whole file was written without an exception.
            Gemt = True

        End If

        'cleanup
        SystemPBSTable.Dispose()
        FakturaTable.Dispose()
        dialog.Dispose()
        ' Clears all medium-3 markings with today as PeriodeFra, including postings that were
        ' marked after FakturaTable was filled.
        If Gemt Then resetOpkrevningMarkering(3, True)   'OpkrevType = 3 ==> PBS


    End Sub
    ''' <summary>
    ''' Builds a payer reference from Nummer followed by NummerType, with a modulus-10 check digit
    ''' appended and the result zero-padded to 15 digits between fixed prefix and suffix text,
    ''' followed by Konto.
    ''' </summary>
    Public Function BetalerIdentifikation(ByVal kortart As String, ByVal Nummer As Integer, ByVal Konto As String, ByVal NummerType As Int16) As String
        Dim revnr, Nummerstreng, result As String
        Dim i, Number As Int32
        Dim sum1 As Double

        revnr = String.Empty
        result = String.Empty
        sum1 = 0.0


        ' For example, Nummer 123 and NummerType 1 give "1231".
        Nummerstreng = Nummer.ToString & NummerType.ToString
        ' Collects every second digit starting from the last one, reading right to left. For
        ' "1231", this takes positions 4 and 2 and gives "12".
        For Number = Nummerstreng.Length To 1 Step -2
            revnr = revnr + Mid(Nummerstreng, Number, 1)
        Next Number

        ' The collected digits are doubled as one number, not digit by digit, so "12" becomes
        ' "24".
        revnr = (Val(revnr) * 2).ToString
        ' The remaining digits, at positions 3 and 1 of "1231", are prefixed in turn, giving
        ' "1324".
        For i = Nummerstreng.Length - 1 To 1 Step -2
            revnr = Mid$(Nummerstreng, i, 1) + revnr
        Next i

        ' Sums the digits of the combined string; for "1324" the sum is 10.
        For Number = 1 To revnr.Length
            sum1 = sum1 + Val(Mid$(revnr, Number, 1))
        Next Number

        ' A sum divisible by 10 gives check digit 0, so "1231" becomes "12310". Otherwise the
        ' digit is the distance to the next multiple of 10; a sum of 17 gives (1 + 1) * 10 - 17 =
        ' 3.
        If sum1 Mod 10 = 0 Then
            Nummerstreng = Nummerstreng + "0"
        Else
            Nummerstreng = Nummerstreng + (((CLng(sum1) \ 10 + 1) * 10) - sum1).ToString
        End If

        ' "12310" is padded to "000000000012310" before being placed between the fixed text and
        ' Konto.
        result = "+71< " & Nummerstreng.PadLeft(15, "0"c) & "+" & Konto & "<"

        Return result
    End Function

    ''' <summary>
    ''' E-mails one already-built report to a single member as a PDF. It assumes a mail setup row
    ''' and a PBS setup row exist for the current department, because Rows(0) throws on an empty
    ''' table. There is no Try, so SMTP or address errors reach the caller.
    ''' </summary>
    Public Sub mailBilag(ByVal BilagType As String, ByVal Bilag As Microsoft.Reporting.WinForms.LocalReport, ByVal MedlemNavn As String, ByVal MedlemEmail As String)
        Dim SystemPBSTable As dsOpkrevning.System_PBSDataTable
        Dim SystemPBSTableAdapter As IxdeRix.dsOpkrevningTableAdapters.System_PBSTableAdapter
        Dim eMailTable As dsOpkrevning.System_eMailDataTable
        Dim eMailTableAdapter As IxdeRix.dsOpkrevningTableAdapters.System_eMailTableAdapter

        Dim PDFFile As Byte()
        Dim deviceInfo As String = Nothing
        Dim mimeType As String = Nothing
        Dim encoding As String = Nothing
        Dim extension As String = Nothing
        Dim streams As String() = Nothing
        Dim warnings As Warning() = Nothing

        Dim PDFStream As MemoryStream

        'initiate SMTP Client Ops. settings may vary depending on your service
        Dim client As New SmtpClient(My.Settings.smtpServer, My.Settings.smtpPort)

        ' Always sends with the configured user and password, whereas OpkrevMail takes
        ' UseDefaultCredentials from the settings.
        client.UseDefaultCredentials = False
        client.Credentials = New System.Net.NetworkCredential(My.Settings.smtpUser, My.Settings.smtpPwd)
        client.EnableSsl = My.Settings.smtpSSL

        'check mailopsætning
        eMailTable = New dsOpkrevning.System_eMailDataTable
        eMailTableAdapter = New IxdeRix.dsOpkrevningTableAdapters.System_eMailTableAdapter
        eMailTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        eMailTableAdapter.Fill(eMailTable, My.Settings.currAfdeling)

        'klargør system PBS tekst
        SystemPBSTable = New dsOpkrevning.System_PBSDataTable
        SystemPBSTableAdapter = New IxdeRix.dsOpkrevningTableAdapters.System_PBSTableAdapter
        SystemPBSTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        SystemPBSTableAdapter.Fill(SystemPBSTable, My.Settings.currAfdeling)

        'create PDF
        PDFFile = Bilag.Render("PDF", deviceInfo, mimeType, encoding, extension, streams, warnings)
        ' The position is set to 0 so that the attachment reads the PDF from its first byte.
        PDFStream = New MemoryStream(PDFFile)
        PDFStream.Seek(0, SeekOrigin.Begin)

        'Create the message object
        Dim msg As New MailMessage()
        msg.BodyEncoding = System.Text.Encoding.UTF8
        msg.IsBodyHtml = True

        ' An empty or malformed MedlemEmail makes MailAddress throw before anything is sent.
        msg.To.Add(New MailAddress(MedlemEmail, MedlemNavn))

        If Not IsDBNull(eMailTable.Rows(0).Item("eMailCCAdresse")) AndAlso eMailTable.Rows(0).Item("eMailCCAdresse").ToString > "" Then
            msg.CC.Add(New MailAddress(eMailTable.Rows(0).Item("eMailCCAdresse").ToString()))
        End If
        If Not IsDBNull(eMailTable.Rows(0).Item("eMailBccAdresse")) AndAlso eMailTable.Rows(0).Item("eMailBccAdresse").ToString > "" Then
            msg.Bcc.Add(New MailAddress(eMailTable.Rows(0).Item("eMailBccAdresse").ToString()))
        End If
        If Not IsDBNull(eMailTable.Rows(0).Item("eMail_ReplyTo")) AndAlso eMailTable.Rows(0).Item("eMail_ReplyTo").ToString > "" Then
            msg.ReplyToList.Add(New MailAddress(eMailTable.Rows(0).Item("eMail_ReplyTo").ToString, eMailTable.Rows(0).Item("eMail_ReplyToName").ToString))
        End If
        msg.From = New MailAddress(eMailTable.Rows(0).Item("eMail_From").ToString(), eMailTable.Rows(0).Item("eMail_FromName").ToString())

        ' Only "Rykker" and "KontoUdtog" add an attachment, subject and text. Any other BilagType
        ' is still sent, but without an attachment and with an empty subject and body.
        Select Case BilagType
            Case "Rykker"
                Dim attachment As New Attachment(PDFStream, "Rykker.pdf")
                msg.Attachments.Add(attachment)
                msg.Subject = "Rykker - " & SystemPBSTable.Rows(0).Item("LicensNavn").ToString
                msg.Body &= "Hej " & MedlemNavn & "<br> <br>"
                msg.Body &= "<br>"
                msg.Body &= eMailTable.Rows(0).Item("RykkerMailFolgeText").ToString & "<br><br>"
                msg.Body &= "Med venlig hilsen <br>" & SystemPBSTable.Rows(0).Item("LicensNavn").ToString

            Case "KontoUdtog"
                Dim attachment As New Attachment(PDFStream, "Kontoudtog.pdf")
                msg.Attachments.Add(attachment)
                msg.Subject = "Kontoudtog - " & SystemPBSTable.Rows(0).Item("LicensNavn").ToString
                msg.Body &= "Hej " & MedlemNavn & "<br> <br>"
                msg.Body &= "<br>"
                msg.Body &= eMailTable.Rows(0).Item("KontoudtogMailFolgeText").ToString & "<br><br>"
                msg.Body &= "Med venlig hilsen <br>" & SystemPBSTable.Rows(0).Item("LicensNavn").ToString

        End Select

        ' Sends synchronously, so the method returns only after the SMTP server has accepted or
        ' rejected the message.
        client.Send(msg)

        eMailTable.Dispose()
        eMailTableAdapter.Dispose()
        SystemPBSTable.Dispose()
        SystemPBSTableAdapter.Dispose()

    End Sub

End Module
