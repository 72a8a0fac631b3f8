Imports System.IO

''' <summary>Statements and reminders in the Medlem window: the statement, the reminder view and the vouchers
''' (src/Medlem.Kontoudtog.vb).</summary>
Partial Public Class KontoUdtogTests

    ''' <summary>The Medlem window on member 1, opened from the main window's menu, and its account tab (a
    ''' button clicks only when shown); the postings listed from the beginning of the year.</summary>
    Private Function Vindue() As Medlem
        Dim w = MedlemTests.Vindue(1)
        w.TabControl1.SelectedTab = w.tabKonto
        w.PeriodeStartDateTimePicker.Value = New Date(Today.Year, 1, 1)
        Return w
    End Function

    ' In the Medlem window, Vis udskrift for the statement and for the reminder.
    <Fact>
    Public Sub Medlem_shows_the_statement_and_the_reminder_of_the_chosen_member()
        Klub()
        Dim w = Vindue()
        Dim vist As New List(Of String)
        UiHelper.OnDialog(Of KontoUdtogRapport)(Sub(f)
                                                     vist.Add(f.Medlem & " " & f.Text)
                                                     f.Close()
                                                 End Sub)
        w.ButtonVisKontoudtog.PerformClick()
        UiHelper.OnDialog(Of KontoUdtogRapport)(Sub(f)
                                                     vist.Add(f.Medlem & " " & f.Text)
                                                     f.Close()
                                                 End Sub)
        w.btnVisUdskriftRykker.PerformClick()
        UiHelper.StopWatching()
        Assert.Equal(New String() {"1 Kontoudtog", "1 Rykker"}, vist.ToArray())
        w.Close()
    End Sub

    ' In the Medlem window, Udskriv prints on paper, or mails to a member who pays by mail.
    <Fact>
    Public Sub Medlem_prints_the_statement_or_mails_it()
        Klub()
        Dim w = Vindue()
        Dim foer = PdfFiler()
        w.btnUdskrivKontoUdtog.PerformClick()
        VentPaaPdf(foer)
        w.Close()

        TestDb.Exec("UPDATE Medlemmer SET OpkrevningsMetode = 2")
        Dim maildir As String = Path.Combine(Path.GetTempPath(), "ixderix-mail-" & Guid.NewGuid.ToString("N"))
        Dim smtp = StartSmtp(maildir)
        Try
            w = Vindue()
            Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
            w.btnUdskrivKontoUdtog.PerformClick()
            ' Send mail, hidden by the designer, mails it too.
            w.ButtonMailKontoudtog.Visible = True
            w.ButtonMailKontoudtog.PerformClick()
            UiHelper.StopWatching()
            Assert.Equal({"Der er sendt Kontoudtog til Ole Hansen", "Der er sendt Kontoudtog til Ole Hansen"}, texts)
            Dim mails = Directory.GetFiles(Path.Combine(maildir, "new"))
            Assert.Equal(2, mails.Length)
            Assert.All(mails, Sub(m) Assert.Contains("Kontoudtog.pdf", File.ReadAllText(m)))
            w.Close()
        Finally
            smtp.Kill()
        End Try
    End Sub

    ' The chosen posting's voucher shown in the Faktura window, and printed.
    <Fact>
    Public Sub Medlem_shows_and_prints_the_voucher_of_the_chosen_posting()
        Klub()
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, PosteringType, BilagNummer, [BogførDato], PeriodeTil, LangPosteringText, Debet, DebetMoms, KreditMoms) VALUES (1, 1, 1, 1, 'F', 7, @p0, @p0, 'Faktura', 250, 0, 0)", Today)
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, PosteringType, BilagNummer, [BogførDato], LangPosteringText, Kredit, DebetMoms, KreditMoms) VALUES (1, 2, 1, 1, 'L', 7, @p0, 'Bådleje', 250, 0, 0)", Today)
        Dim w = Vindue()
        Dim i = w.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) "7".Equals(r.Cells("BilagNummer").FormattedValue)).Index
        w.DataGridView1.ClearSelection()
        w.DataGridView1.Rows(i).Selected = True
        Dim vist As String = Nothing
        UiHelper.OnDialog(Of Faktura)(Sub(f)
                                          vist = f.parmFakturaNr & " " & f.parmFakturaDato.ToString("dd-MM-yyyy") & " " & Tekst(f.ReportViewer1.LocalReport)
                                          f.Close()
                                      End Sub)
        w.btnVisBilag.PerformClick()
        UiHelper.StopWatching()
        Assert.StartsWith("7 " & Today.ToString("dd-MM-yyyy"), vist)
        Assert.Contains("Bådleje", vist)
        Dim foer = PdfFiler()
        w.ButtonUdskrivBilag.PerformClick()
        VentPaaPdf(foer)
        w.Close()
    End Sub

End Class
