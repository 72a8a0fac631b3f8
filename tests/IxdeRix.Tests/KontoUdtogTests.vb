Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Reporting.WinForms

''' <summary>The account statement and the reminder of one member, shown, printed and
''' mailed. The Medlem window's buttons are in KontoUdtogTests.Medlem.vb and KontoUdtogTests.Kasse.vb.</summary>
Partial Public Class KontoUdtogTests

    ''' <summary>Department 1 with its statement, reminder and mail texts (3 months back, only its
    ''' own years), department 2, fiscal years 1 and 2 (this year, one each) with debtor account 1, and member 1
    ''' (no. 12, Ole Hansen, 8000 Aarhus C) whose debtor lines are: 300 five months ago, 250 a month
    ''' ago and a payment of 300 ten days ago; 1000 in department 2; an unbooked 99; 250 on another
    ''' account.</summary>
    Private Sub Klub()
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO Postby (Postnummer, [By]) VALUES ('8000', 'Aarhus C')")
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn, KontoUdtogFastTekst, RykkerText1, RykkerTekst2, KontoudtogMailFolgeText, RykkerMailFolgeText, eMail_From, eMail_FromName) " &
                    "VALUES ('Ro', 'Betal venligst', 'Vi savner din betaling', 'Se bort herfra hvis betalt', 'Her er dit kontoudtog', 'Her er din rykker', 'kasserer@klub.dk', 'Kassereren')")
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Kajak')")
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (1, 'Ro', @p0, @p1), (2, 'Kajak', @p0, @p1)", New Date(Today.Year, 1, 1), New Date(Today.Year, 12, 31))
        TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (1, 1, 1), (2, 1, 1)")
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, MedlemAdresse, MedlemPostnr, Email) VALUES (12, 'Ole Hansen', 'Havnevej 1', '8000', 'ole@example.org')")
        Linie(1, 1, Today.AddMonths(-5), 300, 0, "Kontingent efterår")
        Linie(1, 1, Today.AddMonths(-1), 250, 0, "Kontingent forår")
        Linie(1, 1, Today.AddDays(-10), 0, 300, "Indbetaling")
        Linie(2, 1, Today.AddMonths(-1), 1000, 0, "Kajakleje")
        Linie(1, 1, Nothing, 99, 0, "Kladde")
        Linie(1, 2, Today.AddMonths(-1), 0, 250, "Kontingentindtægt")
        TestDb.BehindLogin(1, 1)
    End Sub

    Private Sub Linie(ByVal regnskab As Integer, ByVal konto As Integer, ByVal dato As Object, ByVal debet As Decimal, ByVal kredit As Decimal, ByVal tekst As String)
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, PosteringType, BilagNummer, [BogførDato], LangPosteringText, Debet, Kredit) " &
                    "VALUES (@p0, @p1, 1, 1, 'P', 1, @p2, @p3, @p4, @p5)", regnskab, konto, dato, tekst, debet, kredit)
    End Sub

    Private Function Tekst(ByVal report As LocalReport) As String
        Return Encoding.UTF8.GetString(report.Render("TEXT"))
    End Function

    ' The statement window (Regnskab's and Medlem's Vis).
    <Fact>
    Public Sub Statement_shows_the_period_after_the_opening_balance_and_the_balance_owed()
        Klub()
        Using f As New KontoUdtogRapport
            f.Medlem = 1
            f.Show()
            Dim text = Tekst(f.ReportViewer1.LocalReport)
            Assert.Contains("Ole Hansen", text)
            Assert.Contains("Aarhus C", text)
            Assert.Contains("PrimoSaldo = 300,00", text)
            Assert.Contains("Kontingent forår", text)
            Assert.Contains("Indbetaling", text)
            Assert.DoesNotContain("Kontingent efterår", text)
            Assert.DoesNotContain("Kajakleje", text)
            Assert.DoesNotContain("Kladde", text)
            Assert.DoesNotContain("Kontingentindtægt", text)
            Assert.Contains("Saldo = 250,00", text)
            Assert.Contains("SaldoTekst = Os Tilgode", text)
            Assert.Contains("FastTekst = Betal venligst", text)
            Assert.Contains("LicensNavn = Roklubben", text)
        End Using
    End Sub

    ' The department setting: every department's lines count, and a credit balance is the member's.
    <Fact>
    Public Sub Statement_of_every_department_and_a_balance_owed_to_the_member()
        Klub()
        TestDb.Exec("UPDATE Afdeling SET KontoUdtogKunAfdeling = 0 WHERE AfdelingID = 1")
        Linie(2, 1, Today, 0, 2000, "Tilbagebetaling")
        Dim lr As New LocalReport With {.ReportEmbeddedResource = "IxdeRix.KontoUdtog.rdlc"}
        funcKontoUdtog.createKontoUdtog(1, lr)
        Dim text = Tekst(lr)
        Assert.Contains("Kajakleje", text)
        Assert.Contains("Saldo = 750,00", text)
        Assert.Contains("SaldoTekst = Dem tilgode", text)
    End Sub

    ' Printed on paper (Udskriv in both windows, members who do not pay by mail).
    <Fact>
    Public Sub Statement_is_printed()
        Klub()
        Dim foer = PdfFiler()
        Dim lr As New LocalReport With {.ReportEmbeddedResource = "IxdeRix.KontoUdtog.rdlc"}
        funcKontoUdtog.createKontoUdtog(1, lr)
        Report.UdskrivRapport(lr)
        VentPaaPdf(foer)
    End Sub

    ''' <summary>The printed pages so far (CUPS-PDF's folder).</summary>
    Private Function PdfFiler() As Integer
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Return If(Directory.Exists(folder), Directory.GetFiles(folder).Length, 0)
    End Function

    ''' <summary>Waits for a page more than foer.</summary>
    Private Sub VentPaaPdf(ByVal foer As Integer)
        For i As Integer = 1 To 100
            If PdfFiler() > foer Then Exit Sub
            Threading.Thread.Sleep(100)
        Next
        Assert.True(PdfFiler() > foer)
    End Sub

    ' The reminder window (Medlem's Vis udskrift under Rykker).
    <Fact>
    Public Sub Reminder_shows_the_balance_between_the_reminder_texts()
        Klub()
        Using f As New KontoUdtogRapport
            f.Medlem = 1
            f.Rykker = True
            f.Show()
            Dim text = Tekst(f.ReportViewer1.LocalReport)
            Assert.Equal("Rykker", f.Text)
            Assert.Contains("RykkerTekst1 = Vi savner din betaling", text)
            Assert.Contains("RykkerTekst2 = Se bort herfra hvis betalt", text)
            Assert.Contains("Kontingent forår", text)
            Assert.Contains("Saldo = 250,00", text)
        End Using
    End Sub

    ' A statement and a reminder mailed as PDF with the department's follow-up texts.
    <Fact>
    Public Sub Statement_and_reminder_are_mailed_with_their_texts()
        Klub()
        Dim maildir As String = Path.Combine(Path.GetTempPath(), "ixderix-mail-" & Guid.NewGuid.ToString("N"))
        Dim smtp = StartSmtp(maildir)
        Try
            Dim lr As New LocalReport With {.ReportEmbeddedResource = "IxdeRix.KontoUdtog.rdlc"}
            funcKontoUdtog.createKontoUdtog(1, lr)
            Opkrevning.mailBilag("KontoUdtog", lr, "Ole Hansen", "ole@example.org")
            lr = New LocalReport With {.ReportEmbeddedResource = "IxdeRix.Rykker.rdlc"}
            funcRykker.createRykker(1, lr)
            Opkrevning.mailBilag("Rykker", lr, "Ole Hansen", "ole@example.org")
            Dim mails = Directory.GetFiles(Path.Combine(maildir, "new")).Select(Function(m) File.ReadAllText(m)).ToList()
            Assert.Equal(2, mails.Count)
            Assert.All(mails, Sub(m) Assert.Contains("ole@example.org", m))
            Assert.Contains(mails, Function(m) m.Contains("Subject: Kontoudtog - Roklubben") AndAlso m.Contains("Kontoudtog.pdf") AndAlso Tekstdel(m).Contains("Her er dit kontoudtog"))
            Assert.Contains(mails, Function(m) m.Contains("Subject: Rykker - Roklubben") AndAlso m.Contains("Rykker.pdf") AndAlso Tekstdel(m).Contains("Her er din rykker"))
        Finally
            smtp.Kill()
        End Try
    End Sub

    ''' <summary>The mail's first part, the text, decoded from base64.</summary>
    Private Function Tekstdel(ByVal mail As String) As String
        Dim del As String = mail.Split(New String() {"content-transfer-encoding: base64"}, StringSplitOptions.None)(1).Replace(vbCr, "")
        Return Encoding.UTF8.GetString(Convert.FromBase64String(del.Trim().Split(New String() {vbLf & vbLf}, StringSplitOptions.None)(0).Replace(vbLf, "")))
    End Function

    ''' <summary>A local SMTP server (aiosmtpd) that keeps each mail as a file in maildir/new; the
    ''' program's settings point at it.</summary>
    Friend Shared Function StartSmtp(ByVal maildir As String) As Process
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim smtp = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Format("-m aiosmtpd -n -l 127.0.0.1:{0} -c aiosmtpd.handlers.Mailbox {1}", port, maildir)) With {.UseShellExecute = False})
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Exit For
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        My.Settings.smtpServer = "127.0.0.1"
        My.Settings.smtpPort = port
        My.Settings.smtpSSL = False
        My.Settings.smtpUseAuth = False
        Return smtp
    End Function

End Class
