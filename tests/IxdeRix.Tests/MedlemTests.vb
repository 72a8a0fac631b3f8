Imports System.IO

''' <summary>The Medlem window and its dialogs.</summary>
Partial Public Class MedlemTests

    ' A club behind the login: department 1, fiscal year 1 with debtor account 100, the association row.
    Private Sub Klub()
        ' Creates a new customer database, then settings behind the login for department 1 and
        ' fiscal year 1, the rows inserted next.
        TestDb.NewCustomerDb()
        TestDb.BehindLogin(1, 1)
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn, eMail_From, eMail_FromName) VALUES ('Klubben', 'klub@example.org', 'Klubben')")
        ' The fiscal year covers the current calendar year, so postings dated today fall inside
        ' it.
        TestDb.Exec("INSERT INTO ArsRegnskab (AfdelingID, ArsRegnskabNavn, FraDato, Tildato) VALUES (1, 'År', @p0, @p1)", New Date(Today.Year, 1, 1), New Date(Today.Year, 12, 31))
        ' Fixed account 1 of year 1 is account 100, the account that Postering books on.
        TestDb.Exec("INSERT INTO KontoPlanFastKontoOpsatning (ArsRegnskab, FastKonto, KontoIdent) VALUES (1, 1, 100)")
        ' MedlCheck1 is on with the text 'Frivillig' and MedlCheck2 is off, which the first test
        ' checks through the labels' visibility.
        TestDb.Exec("INSERT INTO [System] (LicensIdent, LicensNavn, MedlCheck1, MedlCheck1Tekst, MedlCheck2) VALUES ('T1', 'Roklubben', 1, 'Frivillig', 0)")
    End Sub

    ''' <summary>
    ''' Inserts a member whose address is the name plus "vej " plus the number; member 2 named 'Bo
    ''' Berg' gets 'Bo Bergvej 2'. It returns the generated MedlemIdent, looked up by number, so
    ''' numbers must be unique within a test.
    ''' </summary>
    Private Function Medlem(ByVal nr As Integer, ByVal navn As String, ByVal indmeldt As Date?, Optional ByVal udmeldt As Date? = Nothing, Optional ByVal email As String = "") As Integer
        TestDb.Exec("INSERT INTO Medlemmer (MedlemNummer, MedlemNavn, MedlemAdresse, MedlemIndmeldDato, MedlemUdmeldDato, Email, OpkrevningsMetode, FakturaMedlemIdent) " &
                    "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 1, 0)", nr, navn, navn & "vej " & nr, indmeldt, udmeldt, email)
        Return CInt(TestDb.Scalar("SELECT MedlemIdent FROM Medlemmer WHERE MedlemNummer = @p0", nr))
    End Function

    ''' <summary>
    ''' Books a debit for the member on account 100 of year 1, with voucher 7 dated today; the grid
    ''' and balance assertions rest on these values.
    ''' </summary>
    Private Sub Postering(ByVal medlem As Integer, ByVal debet As Decimal)
        TestDb.Exec("INSERT INTO Posteringer (ArsRegnskab, Konto, MedlemIdent, PosteringType, BilagNummer, BogførDato, Debet) VALUES (1, 100, @p0, 'F', 7, @p1, @p2)", medlem, Today, debet)
    End Sub

    ' Opens the window from the main window's Medlem menu item and raises Activated, as a window manager
    ' does when it comes to the front (Xvfb runs none). The main window closes with it.
    Friend Shared Function Vindue(Optional ByVal valgt As Integer = 0) As Medlem
        Dim hoved As formIxdeRix = TestDb.MainWindow()
        hoved.MedlemToolStripMenuItem.PerformClick()
        Dim w As Medlem = hoved.MdiChildren.OfType(Of Medlem).Single()
        ' Closing the member window also closes the main window, so a test only needs w.Close.
        AddHandler w.FormClosed, Sub() hoved.Close()
        ' Activated is raised through reflection so that whatever the window does on activation
        ' has run before the test goes on.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w, {EventArgs.Empty})
        ' Runs pending messages before the current row is set.
        Application.DoEvents()
        ' Find gives the member's row index, which becomes the current row; a valgt of 0 keeps the
        ' default position.
        If valgt <> 0 Then w.ViewMedlemBindingSource.Position = w.ViewMedlemBindingSource.Find("MedlemIdent", valgt)
        Return w
    End Function

    ' Runs the action once on the next visible form with the title (the report windows the code builds itself).
    Private Sub OnForm(ByVal titel As String, ByVal action As Action(Of Form))
        ' A WinForms timer ticks on the UI thread, so it can look for the report window every 50
        ' ms while that window's own message loop runs.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.Text = titel)
                               ' While no such form exists, the timer keeps ticking.
                               If f Is Nothing Then Exit Sub
                               ' Disposing before the action stops the timer, so the action runs
                               ' once even if it waits inside a message loop of its own.
                               t.Dispose()
                               action(f)
                           End Sub
        t.Start()
    End Sub

    ' Sets a bound control's value and writes it to its row, as leaving the control does.
    Private Sub Udfyld(ByVal c As Control, ByVal egenskab As String, ByVal værdi As Object)
        ' Sets the property named by egenskab through late binding, such as "Text" or
        ' "SelectedValue".
        CallByName(c, egenskab, CallType.Let, værdi)
        ' WriteValue pushes the value to the bound row at once, so Gem sees it without focus
        ' having to leave the control.
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Function Rapportdata(ByVal f As Form) As DataTable
        ' The report window holds exactly one ReportViewer; the value of its first data source is
        ' returned as the report's rows.
        Dim rv = f.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer).Single()
        Return CType(rv.LocalReport.DataSources(0).Value, DataTable)
    End Function

    <Fact>
    Public Sub Window_lists_filters_and_shows_the_account()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        Medlem(2, "Bo Berg", #1/1/2020#, #1/1/2021#)
        Postering(a, 250D)
        Dim w = Vindue(a)
        ' At first only current members show, and the second member has resigned.
        Assert.Equal(1, w.MedlemGridView.Rows.Count)
        w.RadioButtonAlle.Checked = True
        Assert.Equal(2, w.MedlemGridView.Rows.Count)
        ' The name filter ignores case: 'berg' finds the resigned member and makes him current,
        ' with a balance of 0.
        w.MedlemNavnFilter.Text = "berg"
        Assert.Equal("Bo Berg", w.MedlemNavnTextBox.Text)
        Assert.Equal(0D, CDec(w.TextBox1.Text))
        w.MedlemNavnFilter.Text = ""
        ' Number filter 1 leaves the first member, whose posting of 250 appears.
        w.MedlemNrFilter.Text = "1"
        Assert.Equal(1, w.MedlemGridView.Rows.Count)
        Assert.Equal(1, w.DataGridView1.Rows.Count)
        ' The posting shows in its grid.
        Assert.Equal(7, CInt(w.DataGridView1(1, 0).Value))
        Assert.Equal(250D, CDec(w.TextBox1.Text))
        Assert.True(w.MedlCheck1TekstLabel1.Visible)
        Assert.Equal("Frivillig", w.MedlCheck1TekstLabel1.Text)
        Assert.False(w.MedlCheck2TekstLabel1.Visible)
        ' An end date of yesterday leaves today's posting outside the period, so both the grid and
        ' the balance go empty.
        w.PeriodeSlutDateTimePicker.Value = Today.AddDays(-1)
        Assert.Equal(0, w.DataGridView1.Rows.Count)
        Assert.Equal(0D, CDec(w.TextBox1.Text))
        w.Close()
    End Sub

    <Fact>
    Public Sub New_member_gets_the_next_number_and_a_checked_mail()
        Klub()
        ' The highest number is 41, so the new member should get 42.
        Medlem(41, "Anna Hansen", #1/1/2020#)
        Dim w = Vindue()
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        UiHelper.OnDialog(Of MedlemEdit)(Sub(f)
                                             ' The first Gem runs without a mail address and must
                                             ' be refused with exactly one message; the second Gem
                                             ' runs after a valid address is set, and saves.
                                             Udfyld(f.MedlemNavnTextBox, "Text", "Carl")
                                             Udfyld(f.ComboBoxFaktureringsmetode, "SelectedValue", CShort(2))
                                             f.btnGem.PerformClick()
                                             Udfyld(f.EmailTextBox, "Text", "carl@example.org")
                                             f.btnGem.PerformClick()
                                         End Sub)
        w.btnNew.PerformClick()
        Assert.Equal("eMailadresse er ikke gyldig", texts.Single())
        Dim ny = TestDb.Table("SELECT MedlemNummer, OpkrevningsMetode, FakturaMedlemIdent FROM Medlemmer WHERE MedlemNavn = 'Carl'").Rows(0)
        Assert.Equal(42, CInt(ny("MedlemNummer")))
        ' The new member bills itself, so FakturaMedlemIdent stays 0.
        Assert.Equal(0, CInt(ny("FakturaMedlemIdent")))
        Assert.Equal(2, CInt(ny("OpkrevningsMetode")))
        ' After saving, the window shows the new member as current.
        Assert.Equal("Carl", w.MedlemNavnTextBox.Text)
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Edit_member_bills_through_another_member()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        Dim b = Medlem(2, "Bo Berg", #1/1/2020#)
        TestDb.Exec("UPDATE Medlemmer SET MedlCheck1 = NULL, MedlCheck2 = NULL") ' as the nullable flags may be
        Dim w = Vindue(b)
        Dim vist As String = Nothing
        UiHelper.OnDialog(Of MedlemEdit)(Sub(f)
                                             ' Captures the values the dialog opened with, proving
                                             ' it shows the current member and not the first one.
                                             vist = f.MedlemNavnTextBox.Text & ", " & f.MedlemAdresseTextBox.Text
                                             Udfyld(f.MedlemNavnTextBox, "Text", "Bo Berg-Hansen")
                                             ' Billing through another member stores that member's
                                             ' identity in FakturaMedlemIdent and sets
                                             ' OpkrevningsMetode to 0, as asserted below.
                                             f.CheckBoxFakturerHosAnden.Checked = True
                                             Udfyld(f.ComboBoxFakturaMedlem, "SelectedValue", a)
                                             f.btnGem.PerformClick()
                                         End Sub)
        w.btnRedgider.PerformClick()
        Assert.Equal("Bo Berg, Bo Bergvej 2", vist)
        Dim rettet = TestDb.Table("SELECT MedlemNavn, MedlemAdresse, FakturaMedlemIdent, OpkrevningsMetode FROM Medlemmer WHERE MedlemIdent = @p0", b).Rows(0)
        Assert.Equal("Bo Berg-Hansen", rettet("MedlemNavn"))
        ' The address was not touched, so it is kept.
        Assert.Equal("Bo Bergvej 2", rettet("MedlemAdresse"))
        Assert.Equal(a, CInt(rettet("FakturaMedlemIdent")))
        Assert.Equal(0, CInt(rettet("OpkrevningsMetode")))
        ' The window shows the name of the member who is billed instead.
        Assert.Equal("Anna Hansen", w.FakturaMedlemTextBox.Text)
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Delete_refuses_a_member_with_postings()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        Dim b = Medlem(2, "Bo Berg", #1/1/2020#)
        Postering(a, 100D)
        Dim w = Vindue(a)
        ' For the member with postings only the refusal appears; for the second member, Yes
        ' answers the delete question.
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        w.btnSlet.PerformClick()
        Assert.Equal("Medlemmet har posteringer og kan ikke slettes.", texts.Single())
        w.ViewMedlemBindingSource.Position = w.ViewMedlemBindingSource.Find("MedlemIdent", b)
        w.btnSlet.PerformClick()
        ' Only the member with postings remains.
        Assert.Equal(1, CInt(TestDb.Scalar("SELECT COUNT(*) FROM Medlemmer")))
        Assert.Equal(a, CInt(TestDb.Scalar("SELECT MedlemIdent FROM Medlemmer")))
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Resign_ends_the_agreements_and_reenrol_clears_the_date()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        TestDb.Exec("INSERT INTO Katalog (YdelseNavn, AfdelingID) VALUES ('Kontingent', 1)")
        ' One open agreement, billed up to 31 March 2024.
        TestDb.Exec("INSERT INTO Aftaler (MedlemIdent, YdelseIdent, StartDato, OpkrævetTilDato) VALUES (@p0, 1, @p1, @p2)", a, #1/1/2024#, #3/31/2024#)
        Dim w = Vindue(a)
        ' The caption follows the list shown: Udmeld for current members, Genindmeld for resigned
        ' ones.
        Assert.Equal("&Udmeld", w.ButtonUdmeld.Text)
        UiHelper.OnDialog(Of FormUdmeldMedlem)(Sub(f)
                                                   f.MedlemUdmeldDatoDateTimePicker.Value = #4/15/2024#
                                                   f.ButtonOk.PerformClick()
                                               End Sub)
        w.ButtonUdmeld.PerformClick()
        ' The resignation date of 15 April is later than the billed-to date of 31 March, so it
        ' becomes the agreement's end.
        Assert.Equal(#4/15/2024#, CDate(TestDb.Scalar("SELECT SlutDato FROM Aftaler")))
        Assert.Equal(#4/15/2024#, CDate(TestDb.Scalar("SELECT MedlemUdmeldDato FROM Medlemmer")))
        w.RadioButtonUdmeldte.Checked = True
        Assert.Equal("&Genindmeld", w.ButtonUdmeld.Text)
        UiHelper.OnDialog(Of FormGenindmeld)(Sub(f)
                                                 ' The dialog shows the earlier membership, from
                                                 ' enrolment to resignation, as dd-MM-yyyy.
                                                 Assert.Equal("01-01-2020  -  15-04-2024", f.Label5.Text)
                                                 f.ButtonOK.PerformClick()
                                             End Sub)
        w.ButtonUdmeld.PerformClick()
        Dim igen = TestDb.Table("SELECT MedlemIndmeldDato, MedlemUdmeldDato FROM Medlemmer").Rows(0)
        ' Re-enrolling sets the enrolment date to today and clears the resignation date.
        Assert.Equal(Today, CDate(igen("MedlemIndmeldDato")))
        Assert.True(IsDBNull(igen("MedlemUdmeldDato")))
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Activities_are_linked_and_a_duplicate_is_refused()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#), b = Medlem(2, "Bo Berg", #1/1/2020#)
        For Each navn In {"Roning", "Svømning", "Løb", "Cykling"}
            TestDb.Exec("INSERT INTO Aktiviteter (AktivitetNavn) VALUES (@p0)", navn)
        Next
        ' The first member starts with Roning (1) and Svømning (2).
        TestDb.Exec("INSERT INTO MedlemAktiviteter (MedlemID, AktivitetID) VALUES (@p0, 1), (@p0, 2)", a)
        Dim w = Vindue(a)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Dim vist As String = Nothing
        UiHelper.OnDialog(Of MedlemAktiviteter)(Sub(f)
                                                    Dim g = f.DataGridView1
                                                    ' Column 1 holds the activity name; the new-row line
                                                    ' adds the trailing empty entry.
                                                    vist = String.Join(", ", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).FormattedValue)))
                                                    ' As a user picks (row -1: the new-row line), clicks (0) and deletes: Løb and Cykling there with a click on the
                                                    ' first row between, Roning there (refused) and a click on the line, Svømning changed into Roning (refused), Roning's row deleted.
                                                    For Each valg In {New Integer() {-1, 3}, New Integer() {0, 0}, New Integer() {-1, 4}, New Integer() {-1, 1}, New Integer() {-1, 0}, New Integer() {1, 1}}
                                                        ' An index of 0 only moves the current cell, to the
                                                        ' new-row line when the row is negative; any other
                                                        ' index goes through UiHelper.Vaelg on column 1.
                                                        If valg(1) = 0 Then g.CurrentCell = g(1, If(valg(0) < 0, g.NewRowIndex, valg(0))) Else UiHelper.Vaelg(g, valg(0), 1, valg(1))
                                                    Next
                                                    ' Only row 0, Roning, is selected, so the Delete key
                                                    ' removes that row alone.
                                                    g.ClearSelection()
                                                    g.Rows(0).Selected = True
                                                    ' ProcessDeleteKey is called through reflection to
                                                    ' run the grid's own handling of the Delete key.
                                                    GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {Keys.Delete})
                                                    f.btnGem.PerformClick()
                                                End Sub)
        w.btnRedigerAktiviteter.PerformClick()
        Assert.Equal("Roning, Svømning, ", vist)
        ' Both refusals concern Roning: once as a new line, and once as Svømning's replacement.
        Assert.Equal({"Medlemmet er allerede knyttet til aktiviteten.", "Medlemmet er allerede knyttet til aktiviteten."}, texts)
        ' Roning is deleted and Svømning kept, while Løb and Cykling are added, giving 2, 3 and 4.
        Assert.Equal({2, 3, 4}, TestDb.Table("SELECT AktivitetID FROM MedlemAktiviteter ORDER BY AktivitetID").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        ' The member window's own grid shows the three links after the dialog closes.
        Assert.Equal(3, w.DataGridView3.Rows.Count)
        ' A member without activities: Løb picked with the keys and Enter in the new-row line, then changed into Cykling with the
        ' keys and Tab in its row, the keys going to the list each time; then a click on the grid and Alt+Down open the row's list.
        Dim fokus, aaben As Boolean
        w.ViewMedlemBindingSource.Position = w.ViewMedlemBindingSource.Find("MedlemIdent", b)
        UiHelper.OnDialog(Of MedlemAktiviteter)(Sub(f)
                                                    Dim g = f.DataGridView1
                                                    ' And, not AndAlso, so the second pick runs even
                                                    ' when the first returns False.
                                                    fokus = UiHelper.Vaelg(g, -1, 1, 3, Keys.Enter) And UiHelper.Vaelg(g, 0, 1, 4, Keys.Tab)
                                                    UiHelper.Klik(g, New Drawing.Point(g.Width - 5, g.Height - 5))
                                                    UiHelper.Xdotool("key alt+Down")
                                                    ' The list counts as open when row 0 is current and
                                                    ' its editing control has the focus.
                                                    aaben = g.CurrentCellAddress.Y = 0 AndAlso g.EditingControl IsNot Nothing AndAlso g.EditingControl.Focused
                                                    f.btnGem.PerformClick()
                                                End Sub)
        w.btnRedigerAktiviteter.PerformClick()
        Assert.True(fokus)
        Assert.True(aaben)
        ' The second dialog brings no new refusal, so the count stays at 2.
        Assert.Equal(2, texts.Count)
        ' The second member keeps only Cykling (4), because Løb was changed into it.
        Assert.Equal(4, CInt(TestDb.Scalar("SELECT AktivitetID FROM MedlemAktiviteter WHERE MedlemID = @p0", b)))
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub An_activity_is_added_with_the_mouse_alone_and_a_line_begun_without_a_pick_is_dropped_at_Gem()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        For Each navn In {"Roning", "Svømning", "Løb"}
            TestDb.Exec("INSERT INTO Aktiviteter (AktivitetNavn) VALUES (@p0)", navn)
        Next
        Dim w = Vindue(a)
        Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
        Dim aaben As Boolean
        ' Two clicks on the new-row line's cell open its list and a click on its first item picks Løb; then F2 on the new line and a click on Gem.
        UiHelper.OnDialog(Of MedlemAktiviteter)(Sub(f)
                                                    Dim g = f.DataGridView1
                                                    ' Aims at the centre of the activity cell in the
                                                    ' new-row line.
                                                    Dim celle = g.GetCellDisplayRectangle(1, g.NewRowIndex, False)
                                                    Dim midt As New Drawing.Point(celle.X + celle.Width \ 2, celle.Y + celle.Height \ 2)
                                                    UiHelper.Klik(g, midt)
                                                    UiHelper.Klik(g, midt)
                                                    Dim liste = TryCast(g.EditingControl, ComboBox)
                                                    aaben = liste IsNot Nothing AndAlso liste.DroppedDown
                                                    ' If the list did not open, the dialog is closed so
                                                    ' the test fails on aaben instead of waiting.
                                                    If Not aaben Then f.Close() : Return
                                                    ' Clicks just below the combo box, in the middle of
                                                    ' the dropped list's first item.
                                                    UiHelper.Klik(liste, New Drawing.Point(20, liste.Height + liste.ItemHeight \ 2))
                                                    g.CurrentCell = g(1, g.NewRowIndex)
                                                    ' Begins a line on the new row with nothing picked,
                                                    ' which Gem must drop without a message.
                                                    g.BeginEdit(True)
                                                    UiHelper.Klik(f.btnGem, New Drawing.Point(5, 5))
                                                    ' Closes the dialog only if Gem left it open.
                                                    If f.Visible Then f.Close()
                                                End Sub)
        w.btnRedigerAktiviteter.PerformClick()
        Assert.True(aaben)
        Assert.Empty(texts)
        ' Only Løb (3) is linked, because the empty line was dropped.
        Assert.Equal(3, CInt(TestDb.Scalar("SELECT AktivitetID FROM MedlemAktiviteter WHERE MedlemID = @p0", a)))
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Age_groups_show_and_a_band_typed_into_the_new_row_line_is_saved_before_the_open_band()
        Klub()
        Dim w = Vindue()
        w.TabControl1.SelectedTab = w.TabPage1
        Dim vist As String = Nothing
        UiHelper.OnDialog(Of FormEditAldersGruppering)(Sub(f)
                                                           Dim g = f.EditStatistikAldersGrupperDataGridView
                                                           ' Column 0 holds each band's upper age; the new-row
                                                           ' line adds the trailing empty entry.
                                                           vist = String.Join(" ", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).FormattedValue)))
                                                           ' Row 2's upper age changes from 24 to 29.
                                                           g.CurrentCell = g.Rows(2).Cells(0)
                                                           g.BeginEdit(True)
                                                           g.EditingControl.Text = "29"
                                                           g.EndEdit()
                                                           ' A band ending at 69 is typed into the new-row line
                                                           ' and left uncommitted; then row 0 becomes current
                                                           ' before Gem.
                                                           g.CurrentCell = g(0, g.NewRowIndex)
                                                           Application.DoEvents()
                                                           g.BeginEdit(True)
                                                           g.EditingControl.Text = "69"
                                                           g.CurrentCell = g(0, 0)
                                                           f.ButtonGem.PerformClick()
                                                       End Sub)
        w.ButtonRedigerAldersGruppering.PerformClick()
        Assert.Equal("12 17 24 59 ", vist)
        ' Each band starts one above the previous upper age, so 29 makes the next band start at
        ' 30. The first band has no lower age, and above the highest upper age, 69, comes the open
        ' band '70 -   '.
        Assert.Equal({"  - 12", "13 - 17", "18 - 29", "30 - 59", "60 - 69", "70 -   "}, TestDb.Table("SELECT Tekst FROM StatistikAldersGrupper ORDER BY FraAlder").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        ' The member window's statistics dataset shows the saved bands.
        Assert.Equal("  - 12", w.DsStatistik.viewStatistikAldersGrupper.Rows(0)("Tekst"))
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Membership_card_for_the_member_and_for_all()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        Medlem(2, "Bo Berg", #1/1/2020#)
        Medlem(3, "Cai Udmeldt", #1/1/2020#, #1/1/2021#)
        Dim w = Vindue(a)
        Dim kort As New List(Of DataTable)
        ' The first button prints the current member's card and the second prints cards for all
        ' current members.
        For Each knap In {w.btnUdskrivMedlemskort, w.ButtonPrintMedlemskort}
            ' Each button's tab page, two parents up, is selected first so the click takes effect.
            w.TabControl1.SelectedTab = CType(knap.Parent.Parent, TabPage)
            UiHelper.OnDialog(Of MedlemsKortGyldighed)(Sub(f)
                                                           f.TextBoxGyldighed.Text = "2025"
                                                           f.OK_Button.PerformClick()
                                                       End Sub)
            UiHelper.OnDialog(Of frmMedlemskort)(Sub(f)
                                                     ' The report rows are taken before the window is
                                                     ' closed.
                                                     kort.Add(Rapportdata(f))
                                                     f.Close()
                                                 End Sub)
            knap.PerformClick()
        Next
        Assert.Equal("Anna Hansen", kort(0).Rows.Cast(Of DataRow).Single()("MedlemNavn"))
        ' Card rows carry the licence name from System.
        Assert.Equal("Roklubben", kort(0).Rows(0)("LicensNavn"))
        ' The resigned third member gets no card.
        Assert.Equal(2, kort(1).Rows.Count)
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Record_card_is_printed()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        ' The card is expected as a new file in the PDF folder under the user profile; the count
        ' taken beforehand tells a new file apart from old ones.
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before As Integer = If(Directory.Exists(folder), Directory.GetFiles(folder).Length, 0)
        Dim w = Vindue(a)
        w.btnUdskrivStamkort.PerformClick()
        ' Waits up to about 10 seconds (100 × 100 ms) for the file to appear.
        For i As Integer = 1 To 100
            If Directory.Exists(folder) AndAlso Directory.GetFiles(folder).Length > before Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(Directory.GetFiles(folder).Length > before)
        w.Close()
    End Sub

    <Fact>
    Public Sub Member_list_at_a_date_or_for_the_year_and_mail_list()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#, email:="anna@example.org")
        Medlem(2, "Bo Berg", #1/1/2020#, #6/1/2021#, "bo@example.org")
        Dim w = Vindue(a)
        w.TabControl1.SelectedTab = w.TabPage1
        Dim lister As New List(Of DataTable)
        ' 1 July 2021 falls after the second member's resignation on 1 June 2021.
        w.DateTimePickerMedlemListe.Value = #7/1/2021#
        ' Without the period, the list shows members at the date, the first member alone; with the
        ' period, both members appear.
        For Each periode In {False, True}
            w.RadioButtonPeriode.Checked = periode
            OnForm("Medlemsliste", Sub(f)
                                       lister.Add(Rapportdata(f))
                                       f.Close()
                                   End Sub)
            w.ButtonVisMedlemListe.PerformClick()
        Next
        OnForm("Mailliste", Sub(f)
                                lister.Add(Rapportdata(f))
                                f.Close()
                            End Sub)
        w.ButtonMailList.PerformClick()
        Assert.Equal({"Anna Hansen"}, lister(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("MedlemNavn"))))
        Assert.Equal(2, lister(1).Rows.Count)
        ' The resigned member, though he has an address, is not on the mail list.
        Assert.Equal({"anna@example.org"}, lister(2).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Email"))))
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Collection_overview_shows_todays_members_and_saves_on_close()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        Medlem(2, "Bo Berg", #1/1/2020#, #1/1/2021#)
        Dim w = Vindue(a)
        w.TabControl1.SelectedTab = w.TabPage1
        Dim antal As Integer, vist As String = Nothing
        UiHelper.OnDialog(Of MedlemOpkrevningOversigt)(Sub(f)
                                                           antal = f.MedlemmerDataGridView.Rows.Count
                                                           ' Reads two cells through the dialog's column
                                                           ' objects; for the first member the expected text is
                                                           ' 'Faktura/', the second cell being empty.
                                                           vist = f.MedlemmerDataGridView(f.DataGridViewTextBoxColumn6.Index, 0).FormattedValue & "/" & f.MedlemmerDataGridView(f.DataGridViewTextBoxColumn2.Index, 0).FormattedValue
                                                           ' Changes the dataset row directly; closing the
                                                           ' dialog must save it to Medlemmer.
                                                           f.DsMedlemOpkrevningOversigt.Medlemmer.Rows(0)("OpkrevningsMetode") = CShort(3)
                                                           f.Close()
                                                       End Sub)
        w.ButtonVisOpkrOversigt.PerformClick()
        ' Only the current member is listed.
        Assert.Equal(1, antal)
        Assert.Equal("Faktura/", vist)
        Assert.Equal(3, CInt(TestDb.Scalar("SELECT OpkrevningsMetode FROM Medlemmer WHERE MedlemIdent = @p0", a)))
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Mass_mail_sends_one_mail_each_with_the_attachment_and_counts_failures()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#, email:="anna@example.org")
        Medlem(2, "Bo Berg", #1/1/2020#, email:="ikke en adresse")
        Medlem(3, "Cai Holm", #1/1/2020#, email:="cai@example.org")
        ' A fresh mail directory for each run; the mail server started below stores received mails
        ' in its 'new' subfolder, which is read at the end.
        Dim maildir As String = Path.Combine(Path.GetTempPath(), "ixderix-mail-" & Guid.NewGuid.ToString("N"))
        Dim bilag As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".pdf")
        File.WriteAllText(bilag, "Dagsorden for generalforsamlingen")
        Dim smtp = KontoUdtogTests.StartSmtp(maildir)
        Try
            Dim w = Vindue(a)
            w.TabControl1.SelectedTab = w.TabPage1
            Dim texts = UiHelper.AnswerMessageBoxes(DialogResult.OK)
            UiHelper.OnDialog(Of formMasseUdsendelse)(Sub(f)
                                                          ' Selects every recipient, including the member
                                                          ' whose address is not valid.
                                                          f.MailAdresserDataGridView.SelectAll()
                                                          f.TextBoxEmne.Text = "Generalforsamling"
                                                          f.TextBoxMailtekst.Text = "Kom og vær med"
                                                          f.DsMasseudsendelse.Attatchments.Rows.Add(bilag)
                                                          f.ButtonSendMail.PerformClick()
                                                          f.Close()
                                                      End Sub)
            w.ButtonSendMail.PerformClick()
            ' Two mails are sent and one fails on its address; vbLf separates the two lines.
            Assert.Equal("Mailen blev sendt til 2 modtagere." & vbLf & "Afsendelse til 1 modtagere fejlede pga fejl i adresse.", texts.Single())
            UiHelper.StopWatching()
            w.Close()
        Finally
            ' The mail server process is stopped even when an assertion fails.
            smtp.Kill()
        End Try
        Dim mails = Directory.GetFiles(Path.Combine(maildir, "new")).Select(Function(m) File.ReadAllText(m)).ToList()
        Assert.Equal(2, mails.Count)
        ' Each mail must contain the attachment's bytes in base64.
        Assert.All(mails, Sub(m) Assert.Contains(Convert.ToBase64String(File.ReadAllBytes(bilag)), m))
    End Sub

    ' Rules the jobs rest on.

    <Fact>
    Public Sub Resign_ends_each_open_agreement_at_the_later_of_paid_up_and_resignation_date()
        Klub()
        Dim a = Medlem(1, "Anna Hansen", #1/1/2020#)
        TestDb.Exec("INSERT INTO Katalog (YdelseNavn, AfdelingID) VALUES ('Kontingent', 1)")
        ' Three agreements: open and billed to 31 March 2024, open and billed to 30 June 2024, and
        ' one already ended on 31 December 2023.
        For Each aftale In {New Object() {#3/31/2024#, Nothing}, New Object() {#6/30/2024#, Nothing}, New Object() {#12/31/2023#, #12/31/2023#}}
            TestDb.Exec("INSERT INTO Aftaler (MedlemIdent, YdelseIdent, StartDato, OpkrævetTilDato, SlutDato) VALUES (@p0, 1, @p1, @p2, @p3)", a, #1/1/2023#, aftale(0), aftale(1))
        Next
        Dim w = Vindue(a)
        UiHelper.OnDialog(Of FormUdmeldMedlem)(Sub(f)
                                                   f.MedlemUdmeldDatoDateTimePicker.Value = #4/15/2024#
                                                   f.ButtonOk.PerformClick()
                                               End Sub)
        w.ButtonUdmeld.PerformClick()
        ' With resignation on 15 April 2024, the first agreement ends on 15 April (later than 31
        ' March), the second keeps 30 June (later than 15 April), and the ended one is not
        ' touched.
        Assert.Equal({#4/15/2024#, #6/30/2024#, #12/31/2023#}, TestDb.Table("SELECT SlutDato FROM Aftaler ORDER BY Aftaleident").Rows.Cast(Of DataRow).Select(Function(r) CDate(r(0))))
        UiHelper.StopWatching()
        w.Close()
    End Sub

    <Fact>
    Public Sub Filter_takes_quotes_brackets_and_wildcards_literally()
        Klub()
        Medlem(1, "Sean O'Brien", #1/1/2020#)
        Medlem(2, "Bo [junior]", #1/1/2020#)
        Medlem(3, "Cai 100%", #1/1/2020#)
        Dim w = Vindue()
        ' Each text holds a quote, a bracket or a percent sign, which a filter expression treats
        ' specially; each must match exactly one member, taken literally.
        For Each tekst In {"o'b", "[j", "0%"}
            w.MedlemNavnFilter.Text = tekst
            Assert.Equal(1, w.MedlemGridView.Rows.Count)
        Next
        w.Close()
    End Sub

End Class
