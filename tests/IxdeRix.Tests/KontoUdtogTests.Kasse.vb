Imports System.IO

''' <summary>Statements and reminders in the Medlem window, the jobs that book through the cash journal: the
''' reminder with its fee, the fee's reversal, an invoice draft and a credit note
''' (src/Medlem.Kontoudtog.Kasse.vb).</summary>
Partial Public Class KontoUdtogTests

    ''' <summary>Department 1's reminder fee: 50 on account 5.</summary>
    Private Sub Gebyr()
        TestDb.Exec("UPDATE Afdeling SET [RykkerGebyrBeløb] = 50, RykkerGebyrKonto = 5, RykkerGebyrText = 'Rykkergebyr' WHERE AfdelingID = 1")
    End Sub

    ''' <summary>The member's fee lines (swSpecial G), oldest first, as "voucher account debit credit".</summary>
    Private Function GebyrLinier() As String()
        Return TestDb.Table("SELECT BilagNummer, Konto, Debet, Kredit FROM Posteringer WHERE swSpecial = 'G' ORDER BY PosteringIdent").Rows.Cast(Of DataRow) _
            .Select(Function(r) String.Format("{0} {1} {2:0} {3:0}", r(0), r(1), r(2), r(3))).ToArray()
    End Function

    ' In the Medlem window, with the fee box ticked the fee is booked, then the reminder printed.
    <Fact>
    Public Sub Medlem_books_the_reminder_fee_and_prints_the_reminder()
        Klub()
        Gebyr()
        Dim w = Vindue()
        w.cbOpkrevRykkerGebyr.Checked = True
        Dim foer = PdfFiler()
        w.ButtonUdskrivRykker.PerformClick()
        VentPaaPdf(foer)
        Assert.Equal(New String() {"2 5 0 50", "2 1 50 0"}, GebyrLinier())
        Assert.False(w.cbOpkrevRykkerGebyr.Checked)
        w.Close()
    End Sub

    ' The fee is dated today: outside the fiscal year the user is told so, and nothing is booked or made.
    <Fact>
    Public Sub Medlem_books_no_fee_and_makes_no_reminder_outside_the_fiscal_year()
        Klub()
        Gebyr()
        TestDb.Exec("UPDATE ArsRegnskab SET FraDato = @p0, Tildato = @p1 WHERE ArsRegnskabIdent = 1", New Date(Today.Year - 1, 1, 1), New Date(Today.Year - 1, 12, 31))
        Dim w = Vindue()
        w.cbOpkrevRykkerGebyr.Checked = True
        ' What earlier tests printed lands first: the printer's queue is empty.
        Do Until Process.Start(New ProcessStartInfo("lpstat", "-o") With {.RedirectStandardOutput = True, .UseShellExecute = False}).StandardOutput.ReadToEnd() = ""
            Threading.Thread.Sleep(200)
        Loop
        Dim foer = PdfFiler()
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        w.ButtonUdskrivRykker.PerformClick()
        UiHelper.StopWatching()
        Assert.StartsWith("Dags dato ligger uden for det aktuelle regnskabs periode.", texts.Single())
        Assert.Empty(GebyrLinier())
        Assert.False(w.cbOpkrevRykkerGebyr.Checked)
        Threading.Thread.Sleep(1000)
        Assert.Equal(foer, PdfFiler())
        w.Close()
    End Sub

    ' A member who pays by mail gets the reminder mailed, and the confirmation says Rykker.
    <Fact>
    Public Sub Medlem_mails_the_reminder()
        Klub()
        TestDb.Exec("UPDATE Medlemmer SET OpkrevningsMetode = 2")
        Dim maildir As String = Path.Combine(Path.GetTempPath(), "ixderix-mail-" & Guid.NewGuid.ToString("N"))
        Dim smtp = StartSmtp(maildir)
        Try
            Dim w = Vindue()
            Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
            w.ButtonUdskrivRykker.PerformClick()
            UiHelper.StopWatching()
            Assert.Equal("Der er sendt Rykker til Ole Hansen", texts.Single())
            Assert.Contains("Rykker.pdf", File.ReadAllText(Directory.GetFiles(Path.Combine(maildir, "new")).Single()))
            w.Close()
        Finally
            smtp.Kill()
        End Try
    End Sub

    ' The last fee is reversed once; a second click finds no fee to reverse.
    <Fact>
    Public Sub Medlem_reverses_the_last_reminder_fee_once()
        Klub()
        Gebyr()
        funcKasseKladde.OpkrevRykkerGebyr(1)
        Dim w = Vindue()
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        w.ButtonTilbageGebyr.PerformClick()
        Assert.Empty(texts)
        w.ButtonTilbageGebyr.PerformClick()
        UiHelper.StopWatching()
        Assert.Equal("Der er intet rykkergebyr at tilbageføre.", texts.Single())
        Assert.Equal(New String() {"2 5 0 50", "2 1 50 0", "3 5 50 0", "3 1 0 50"}, GebyrLinier())
        w.Close()
    End Sub

    ' An invoice draft for the chosen member, a credit note for the chosen invoice only.
    <Fact>
    Public Sub Medlem_opens_an_invoice_draft_and_a_credit_note_for_an_invoice()
        Klub()
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, PosteringType, BilagNummer, [BogførDato], LangPosteringText, Debet, DebetMoms, KreditMoms) VALUES (1, 1, 1, 1, 'F', 7, @p0, 'Faktura', 250, 0, 0)", Today)
        Dim w = Vindue()
        Dim vist As New List(Of String)
        UiHelper.OnDialog(Of FakturaKladdeEdit)(Sub(f)
                                                     vist.Add("Kladde " & f.parmMedlemIdent)
                                                     f.Close()
                                                 End Sub)
        w.btnFakturakladde.PerformClick()
        UiHelper.OnDialog(Of KreditNota)(Sub(f)
                                             vist.Add("Kreditnota " & f.FakturaNummer)
                                             f.Close()
                                         End Sub)
        For Each r As DataGridViewRow In w.DataGridView1.Rows
            w.DataGridView1.ClearSelection()
            r.Selected = True
            w.btnKreditNota.PerformClick()
        Next
        UiHelper.StopWatching()
        Assert.Equal(New String() {"Kladde 1", "Kreditnota 7"}, vist.ToArray())
        w.Close()
    End Sub

End Class
