Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>Collecting invoices on paper, by mail and through PBS, showing an invoice,
''' changing an invoice's medium, credit notes and PBS notices.</summary>
Public Class OpkrevningTests

    ''' <summary>Association, department 1 with its invoice, mail and PBS setup, fiscal year 1 and
    ''' member 1 (no. 12), behind the login.</summary>
    Private Sub Seed()
        ' Builds a fresh customer database for each test, so postings and marks from earlier tests
        ' cannot leak in.
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO Postby (Postnummer, [By]) VALUES ('8000', 'Aarhus C')")
        ' SE_Nummer is eight digits here; Pbs_setup_error_keeps_the_marks_and_writes_no_file swaps
        ' in seven digits to make the PBS setup check fail.
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn, LicensPostNummer, SE_Nummer) VALUES ('T1', 'Roklubben', '8000', '12345678')")
        ' KortNummer 71, KreditorNummer 87654321 and BetIdMedlemNr 1 feed the payer identification
        ' line, and PBS_Nummer 11112222 is the prefix that SaveInFileDialog looks for in the
        ' proposed file name.
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn, visBetalerIdent, visBetalerIdentTekst, KreditorNummer, KortNummer, BetIdMedlemNr, PBS_Nummer, PBS_DelSystem, PBS_DebitorGruppe, RegNr, KontoNr, eMail_From, eMail_FromName, eMailOpkrTxt) " &
                    "VALUES ('Ro', 1, 'Indbetales med', '87654321', '71', 1, '11112222', 'BS1', '00001', '1234', '0012345678', 'kasserer@klub.dk', 'Kassereren', 'Faktura vedlagt')")
        ' The fiscal year runs from 1 January to 31 December of the current year, so postings
        ' dated Today fall inside it, and a date in the year before falls outside it.
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (1, 'Aar', @p0, @p1)", New Date(Today.Year, 1, 1), New Date(Today.Year, 12, 31))
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, MedlemAdresse, MedlemStednavn, MedlemPostnr, Email) VALUES (12, 'Ole Hansen', 'Havnevej 1', 'Vejlby', '8000', 'ole@example.org')")
        TestDb.BehindLogin(1, 1)
    End Sub

    ''' <summary>Invoice nr to member 1: a head (F) of 250 to collect by medie and its line (L).
    ''' Returns the head's PosteringIdent.</summary>
    Private Function Faktura(ByVal nr As Integer, ByVal medie As Integer) As Integer
        ' The head carries the 250 as Debet along with the chosen OpkrevMedie, and the line below
        ' it balances it with a Kredit of 250 on account 2; both rows share BilagNummer nr.
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, PosteringType, BilagNummer, BogførDato, PeriodeTil, Debet, DebetMoms, KreditMoms, OpkrevMedie, LangPosteringText) VALUES (1, 1, 1, 1, 'F', @p0, @p1, @p1, 250, 0, 0, @p2, 'Faktura')", nr, Today, medie)
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, PosteringType, BilagNummer, BogførDato, PeriodeFra, PeriodeTil, Kredit, KreditMoms, DebetMoms, LangPosteringText) VALUES (1, 2, 1, 1, 'L', @p0, @p1, @p1, @p1, 250, 0, 0, 'Kontingent')", nr, Today)
        ' The head is found again by type F and invoice number, so each test must give its
        ' invoices different numbers or this returns whichever matching row comes first.
        Return CInt(TestDb.Scalar("SELECT PosteringIdent FROM Posteringer WHERE PosteringType = 'F' AND BilagNummer = @p0", nr))
    End Function

    ''' <summary>Flag is read under another name: the stand-in types every column named Flag as bit
    ''' (PBS_Advis.Flag is one), which would turn a mark of 3 into 1.</summary>
    Private Function Head(ByVal id As Integer) As DataRow
        ' Each call runs a fresh query, so a result reflects the database at that moment and never
        ' a cached row.
        Return TestDb.Table("SELECT Flag AS Markering, PeriodeFra, OpkrevMedie FROM Posteringer WHERE PosteringIdent = @p0", id).Rows(0)
    End Function

    Private Sub AssertCollectedToday(ByVal id As Integer)
        ' A collected invoice has its mark cleared to 0 and PeriodeFra stamped with today's date;
        ' the decline and error tests check the same mark but expect PeriodeFra to stay NULL.
        Assert.Equal(0, CInt(Head(id)("Markering")))
        Assert.Equal(Today, CDate(Head(id)("PeriodeFra")))
    End Sub

    ''' <summary>Marks the invoice as Regnskab's ButtonOpkrev does and answers the collection dialog.</summary>
    Private Function Opkraev(ByVal id As Integer, ByVal ja As Boolean) As formOpkrevFakturaer
        ' The mark must be set before the dialog is built, because the dialog counts the marked
        ' invoices per medium when it opens.
        Opkrevning.setOpkrevningMarkering(id)
        Dim shown As formOpkrevFakturaer = Nothing
        ' The handler is registered before ShowDialog and runs once the dialog is up; it keeps the
        ' form so its count boxes can be read after the dialog closes.
        UiHelper.OnDialog(Of formOpkrevFakturaer)(Sub(f)
                                                       shown = f
                                                       If ja Then f.ButtonJa.PerformClick() Else f.ButtonNej.PerformClick()
                                                   End Sub)
        Using f As New formOpkrevFakturaer
            f.ShowDialog()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub Paper_invoices_are_printed_and_stamped_collected()
        Seed()
        Dim id = Faktura(7, 1)
        ' Paper invoices become PDF files in the PDF folder under the user profile, so the test
        ' counts the files there beforehand and looks for a new one afterwards.
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before As Integer = If(Directory.Exists(folder), Directory.GetFiles(folder).Length, 0)
        ' AnswerMessageBoxes answers every message box with OK and collects the texts, so an empty
        ' list later means the run raised no message at all.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Dim f = Opkraev(id, True)
        UiHelper.StopWatching()
        Assert.Equal("1", f.AntalPapirTextBox.Text)
        Assert.Equal("0", f.AntalMailTextBox.Text)
        Assert.Empty(texts)
        AssertCollectedToday(id)
        ' The PDF can appear after the dialog has closed, so this polls every 100 ms for up to
        ' about 10 seconds before the final assert.
        For i As Integer = 1 To 100
            If Directory.Exists(folder) AndAlso Directory.GetFiles(folder).Length > before Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(Directory.GetFiles(folder).Length > before)
    End Sub

    <Fact>
    Public Sub Mail_invoices_go_one_mail_each_with_the_pdf_and_are_stamped_collected()
        Seed()
        Dim id = Faktura(7, 2)
        Dim id2 = Faktura(8, 2)
        ' Binding to port 0 lets the system choose a free port; the listener is stopped at once so
        ' the mail server can take that port.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim maildir As String = Path.Combine(Path.GetTempPath(), "ixderix-mail-" & Guid.NewGuid.ToString("N"))
        ' Starts a local SMTP server from the Python aiosmtpd package, with no authentication,
        ' storing each message it receives in a mailbox folder under maildir.
        Dim smtp = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Format("-m aiosmtpd -n -l 127.0.0.1:{0} -c aiosmtpd.handlers.Mailbox {1}", port, maildir)) With {.UseShellExecute = False})
        Try
            ' The server needs time to start, so this retries a TCP connect every 100 ms, for at
            ' most 100 tries, and stops at the first connection that succeeds.
            For i As Integer = 1 To 100
                Try
                    Using c As New TcpClient("127.0.0.1", port)
                        Exit For
                    End Using
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            ' Points the program's mail settings at the local server with no SSL and no login.
            My.Settings.smtpServer = "127.0.0.1"
            My.Settings.smtpPort = port
            My.Settings.smtpSSL = False
            My.Settings.smtpUseAuth = False
            Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
            ' The second invoice is marked separately, so one collection run sends both invoices
            ' and the test can check one mail for each.
            Opkrevning.setOpkrevningMarkering(id2)
            Opkraev(id, True)
            UiHelper.StopWatching()
            Assert.Empty(texts)
            AssertCollectedToday(id)
            AssertCollectedToday(id2)
            ' The mailbox handler writes delivered messages into the new subfolder; two files mean
            ' two separate mails, each addressed to the member and carrying its own invoice PDF.
            Dim mails = Directory.GetFiles(Path.Combine(maildir, "new")).Select(Function(m) File.ReadAllText(m)).ToList()
            Assert.Equal(2, mails.Count)
            Assert.All(mails, Sub(m) Assert.Contains("ole@example.org", m))
            Assert.Contains(mails, Function(m) m.Contains("Faktura 7.pdf"))
            Assert.Contains(mails, Function(m) m.Contains("Faktura 8.pdf"))
        Finally
            ' Runs even when an assert fails: it stops the mail server and closes any progress
            ' window still open, so later tests do not find it.
            smtp.Kill()
            For Each p In Application.OpenForms.OfType(Of formProgress).ToList()
                p.Close()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Pbs_collection_file_is_written_in_the_chosen_folder_and_postings_stamped()
        Seed()
        Dim id = Faktura(7, 3)
        TestDb.Exec("UPDATE Medlemmer SET MedlemAdresse = 'Ærøvej 1'")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "ixderix-pbs-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        My.Settings.PBS_Path = folder
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        SaveInFileDialog(folder)
        Opkraev(id, True)
        UiHelper.StopWatching()
        Assert.Empty(texts)
        AssertCollectedToday(id)
        ' Single makes sure exactly one file was written into the chosen folder.
        Dim lines = File.ReadAllLines(Directory.GetFiles(folder).Single(), Encoding.GetEncoding("iso-8859-1"))
        ' The first five characters of each record give the record sequence, and every record must
        ' be exactly 128 characters long.
        Assert.Equal(New String() {"BS002", "BS012", "BS022", "BS022", "BS022", "BS022", "BS042", "BS052", "BS052", "BS092", "BS992"}, lines.Select(Function(l) l.Substring(0, 5)).ToArray())
        Assert.StartsWith("BS00212345678BS10601", lines(0))
        Assert.StartsWith("BS0421111222202800000000001000000000000012", lines(6))
        ' The invoice's 250 appears as 25000, that is, in hundredths, padded to 13 digits.
        Assert.Contains("0000000025000", lines(6))
        Assert.Contains("Vedr. 12 Ole Hansen", lines(7))
        Assert.Contains("Ærøvej 1", lines(3))
        Assert.All(lines, Sub(l) Assert.Equal(128, l.Length))
    End Sub

    ''' <summary>Saves in the next file dialog with the proposed name in the folder (Mono's dialog
    ''' opens in the folder used last, not always in InitialDirectory); with no folder it cancels the dialog.</summary>
    Private Sub SaveInFileDialog(ByVal folder As String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The timer polls every 50 ms for a visible file dialog that has an
                               ' accept button, and stops at the first one so the dialog is
                               ' handled only once.
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType.Name = "DialogForm" AndAlso x.Visible AndAlso x.AcceptButton IsNot Nothing)
                               If d IsNot Nothing Then
                                   t.Stop()
                                   If folder Is Nothing Then d.CancelButton.PerformClick() : Exit Sub
                                   ' The proposed file name starts with the department's
                                   ' PBS_Nummer from Seed; giving it the full path makes the file
                                   ' land in the test folder, whatever folder the dialog opened
                                   ' in.
                                   Dim name = d.Controls.OfType(Of ComboBox).First(Function(c) c.Text.StartsWith("11112222"))
                                   name.Text = Path.Combine(folder, name.Text)
                                   d.AcceptButton.PerformClick()
                               End If
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub Invoice_is_shown_with_lines_texts_and_payer_identification()
        Seed()
        Faktura(7, 1)
        Using f As New Faktura With {.parmFakturaNr = 7, .parmFakturaDato = Today}
            f.Show()
            ' The report is rendered in the Text format and decoded as UTF-8, so the test can
            ' search for the member, the line text, the payer label and the association name.
            Dim text As String = Encoding.UTF8.GetString(f.ReportViewer1.LocalReport.Render("Text"))
            Assert.Contains("Ole Hansen", text)
            Assert.Contains("Kontingent", text)
            Assert.Contains("Indbetales med", text)
            Assert.Contains("Roklubben", text)
            ' This matches the payer identification that BetalerIdentifikation builds from
            ' KortNummer 71, member number 12, BetIdMedlemNr 1 and the creditor number: 12 and 1
            ' give 121, and its mod-10 check digit is 4, because 1×2 + 2×1 + 1×2 = 6.
            Assert.Contains("+71< 000000000001214+87654321<", text)
        End Using
    End Sub

    <Fact>
    Public Sub Changing_an_invoice_medium_saves_OpkrevMedie()
        Seed()
        Dim id = Faktura(7, 1)
        Using f As New formSkiftMedie With {.PosteringIdent = id}
            f.Show()
            ' Focus is put on the combo box first, so that selecting the button afterwards moves
            ' focus away from it.
            f.OpkrevMedieComboBox.Select()
            f.OpkrevMedieComboBox.SelectedValue = CShort(3)
            f.ButtonGem.Select()   ' a click moves the focus, which commits the choice
            f.ButtonGem.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        ' Read after the form is disposed, which shows that the new medium 3 reached the database
        ' and was not just held by the form.
        Assert.Equal(3, CInt(Head(id)("OpkrevMedie")))
    End Sub

    <Fact>
    Public Sub Credit_note_copies_the_invoice_with_the_next_invoice_number()
        Seed()
        Faktura(7, 1)
        ' The credit note takes the department's next invoice number, so it must be booked under
        ' BilagNummer 20, and the counter must move on to 21.
        TestDb.Exec("UPDATE Afdeling SET FakturaNummer = 20")
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Using f As New KreditNota With {.FakturaNummer = 7}
            f.Show()
            f.DateTimePickerBogfoerDato.Value = Today
            f.ButtonGem.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        UiHelper.StopWatching()
        Assert.Empty(texts)
        ' Ordering by type puts the credit head K before its line L; the note mirrors the invoice,
        ' with the head's 250 as Kredit and the line's 250 as Debet.
        Dim k = TestDb.Table("SELECT PosteringType, Kredit, Debet, MedlemIdent FROM Posteringer WHERE BilagNummer = 20 ORDER BY PosteringType")
        Assert.Equal(New String() {"K", "L"}, k.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PosteringType"))).ToArray())
        Assert.Equal(250D, CDec(k.Rows(0)("Kredit")))
        Assert.Equal(250D, CDec(k.Rows(1)("Debet")))
        Assert.Equal(21, CInt(TestDb.Scalar("SELECT FakturaNummer FROM Afdeling")))
    End Sub

    <Fact>
    Public Sub Reversed_pbs_payment_is_booked_back_and_deleted_notices_are_saved_on_close()
        Seed()
        ' The fixed accounts map FastKonto 1 to account 11 and FastKonto 3 to account 13, which
        ' are where the reversed payment is booked.
        TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (1, 1, 11), (1, 3, 13)")
        ' Two notices for member 1: type 4, a reversed payment that can be posted, and type 2, a
        ' rejected payment that can only be deleted.
        TestDb.Exec("INSERT INTO PBS_Advis (AfdelingID, AdvisType, PeriodeTil, AdvisText, MedlemIdent, Debet) VALUES (1, 4, @p0, 'Tilbageført betaling', 1, 250), (1, 2, @p0, 'Afvist betaling', 1, 100)", Today)
        Using f As New formPbsAdvis
            f.Show()
            ' The member name comes from MedlemIdent 1, which shows the grid looks up the member.
            Assert.Equal("Ole Hansen", f.PBS_AdvisDataGridView(f.DataGridViewTextBoxColumn12.Index, 0).FormattedValue)
            For Each type In {4, 2}
                f.PBS_AdvisDataGridView.ClearSelection()
                ' Only one row is selected at a time, because the enabled state of the posting
                ' button follows the type of the selected notice.
                f.PBS_AdvisDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("colAdvisType").Value) = type).Selected = True
                If type = 4 Then
                    Assert.True(f.ButtonDanPostering.Enabled)
                    f.ButtonDanPostering.PerformClick()
                Else
                    Assert.False(f.ButtonDanPostering.Enabled)
                    f.ButtonSletAdvis.PerformClick()
                End If
            Next
            ' Both notices are still in the table while the form is open, because posting and
            ' deleting only change the form's data until it is closed.
            Assert.Equal(2, CInt(TestDb.Scalar("SELECT COUNT(*) FROM PBS_Advis")))
            f.Close()
        End Using
        ' After closing, both the posted notice and the deleted one are gone, which shows the
        ' changes are saved on close.
        Assert.Equal(0, CInt(TestDb.Scalar("SELECT COUNT(*) FROM PBS_Advis")))
        Dim p = TestDb.Table("SELECT Konto, MedlemIdent, Kredit, Debet FROM Posteringer WHERE PosteringType = 'P' ORDER BY Konto")
        Assert.Equal(2, p.Rows.Count)
        ' Formats each payment posting as account, member, credit and debit, so one string checks
        ' all four fields of the row.
        Dim line = Function(r As DataRow) String.Format("{0} {1} {2:0} {3:0}", r("Konto"), r("MedlemIdent"), r("Kredit"), r("Debet"))
        Assert.Equal("11 1 0 250", line(p.Rows(0)))   ' back on the member's debtor account
        Assert.Equal("13 0 250 0", line(p.Rows(1)))   ' out of the debtor payments account
    End Sub

    ' --- the rules the jobs rest on ---

    <Fact>
    Public Sub Declining_the_collection_clears_every_mark()
        Seed()
        Dim id = Faktura(7, 1)
        ' A PBS invoice is marked next to the paper invoice, so the dialog's PBS count reads 1 and
        ' the decline must clear marks of both mediums.
        Dim id2 = Faktura(8, 3)
        Opkrevning.setOpkrevningMarkering(id2)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Dim f = Opkraev(id, False)
        UiHelper.StopWatching()
        Assert.Empty(texts)
        Assert.Equal("1", f.AntalPBSTextBox.Text)
        For Each i In {id, id2}
            Assert.Equal(0, CInt(Head(i)("Markering")))
            ' A declined collection clears the mark but leaves PeriodeFra NULL, so the invoice is
            ' not counted as collected.
            Assert.True(IsDBNull(Head(i)("PeriodeFra")))
        Next
    End Sub

    <Fact>
    Public Sub Cancelling_the_pbs_file_keeps_the_marks()
        Seed()
        Dim id = Faktura(7, 3)
        UiHelper.AnswerMessageBoxes(DialogResult.OK)
        ' Passing Nothing makes the file dialog helper press Cancel, so no file is written and the
        ' PBS mark must stay at 3.
        SaveInFileDialog(Nothing)
        Opkraev(id, True)
        UiHelper.StopWatching()
        Assert.Equal(3, CInt(Head(id)("Markering")))
        Assert.True(IsDBNull(Head(id)("PeriodeFra")))
    End Sub

    <Fact>
    Public Sub Pbs_setup_error_keeps_the_marks_and_writes_no_file()
        Seed()
        TestDb.Exec("UPDATE [System] SET SE_Nummer = '1234567'")
        Dim id = Faktura(7, 3)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Opkraev(id, True)
        UiHelper.StopWatching()
        ' Exactly one message is expected, and it names the SE number error; the mark stays at 3
        ' and PeriodeFra stays unset.
        Assert.Contains("Fejl i SE-Nummer", texts.Single())
        Assert.Equal(3, CInt(Head(id)("Markering")))
        Assert.True(IsDBNull(Head(id)("PeriodeFra")))
    End Sub

    <Fact>
    Public Sub Mail_without_sender_address_clears_the_mail_marks_uncollected()
        Seed()
        TestDb.Exec("UPDATE Afdeling SET eMail_From = NULL")
        Dim id = Faktura(7, 2)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Opkraev(id, True)
        UiHelper.StopWatching()
        ' With no sender address the run stops with one message; the mail mark is cleared to 0 but
        ' the invoice is not stamped as collected.
        Assert.Contains("Mail-Fra adresse skal udfyldes", texts.Single())
        Assert.Equal(0, CInt(Head(id)("Markering")))
        Assert.True(IsDBNull(Head(id)("PeriodeFra")))
    End Sub

    <Fact>
    Public Sub Credit_note_outside_the_fiscal_year_posts_nothing()
        Seed()
        Faktura(7, 1)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Using f As New KreditNota With {.FakturaNummer = 7}
            f.Show()
            ' 31 December of the previous year falls before the seeded fiscal year, so the note
            ' must be refused.
            f.DateTimePickerBogfoerDato.Value = New Date(Today.Year - 1, 12, 31)
            f.ButtonGem.PerformClick()
        End Using
        UiHelper.StopWatching()
        Assert.StartsWith("Bogføringsdato er ikke inden for", texts.Single())
        ' Only the invoice's head and its line exist, so nothing was posted.
        Assert.Equal(2, CInt(TestDb.Scalar("SELECT COUNT(*) FROM Posteringer")))
    End Sub

    <Fact>
    Public Sub Payer_identification_pads_to_fifteen_digits_with_a_mod10_check_digit()
        ' Traced from the expected values: 123 with 1 appended gives 1231, and the mod-10 sum from
        ' the right, 1×2 + 3 + 2×2 + 1, is 10, so the check digit is 0; with 1 and 2 the digits 12
        ' give 2×2 + 1 = 5, so the check digit is 5; both are padded to 15 digits.
        Assert.Equal("+71< 000000000012310+87654321<", Opkrevning.BetalerIdentifikation("71", 123, "87654321", 1))
        Assert.Equal("+71< 000000000000125+87654321<", Opkrevning.BetalerIdentifikation("71", 1, "87654321", 2))
    End Sub

End Class
