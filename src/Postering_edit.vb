' Lets the user enter, edit and delete the posting rows of one bilag, held in the Posteringer
' table of DsKasseKladdePosteringEdit, with lookups for accounts, members and creditors. Load
' fills the lookups and either loads the postings of tmpBilagNummer or fetches new numbers.
' GemPostering adds rows, RedigerPostering loads one row back into the controls for replacement,
' and deletion, date change, renumbering, finishing and closing write the table through
' PosteringerTableAdapter. The caller must set tmpBilagNummer, PosteringOversigt and
' PosteringOversigtTA before showing the form, because Load and the save handlers read them.
Imports IxdeRix.evtaNor.Settings

Public Class Postering_edit
    ''' <summary>
    ''' Read by Load: above zero it names the existing bilag to load; otherwise Load and
    ''' AfslutPostering replace it with getTmpBilagNummer. Each new row copies it into
    ''' TmpBilagNummer.
    ''' </summary>
    Public tmpBilagNummer As Integer
    ''' <summary>
    ''' Refilled for currRegnskab after every save in this form, so it must not be Nothing when
    ''' those handlers run.
    ''' </summary>
    Public PosteringOversigt As dsKasseKladde.PosteringOversigtDataTable
    Public PosteringOversigtTA As dsKasseKladdeTableAdapters.PosteringOversigtTableAdapter
    ''' <summary>
    ''' Set by RedigerPostering and consumed by GemPostering, which deletes it only after its
    ''' replacement row is added; Nothing means the next registration just adds a row.
    ''' </summary>
    Private rowBeingEdited As dsKasseKladdePosteringEdit.PosteringerRow
    ''' <summary>
    ''' Last date accepted for the current accounting year; dtpBogforDato_CloseUp restores it when a
    ''' new date is rejected.
    ''' </summary>
    Private sidsteBogforDato As Date

    Private Sub Postering_edit_KeyPress( _
                 ByVal sender As Object, _
                 ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                 Handles Me.KeyPress
        ' Makes Return act like Tab: moves forward in tab order, tab stops only, into nested
        ' controls, wrapping at the end.
        If e.KeyChar = ChrW(Keys.Return) Then
            SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub
    Private Sub KasseKladdeDataGridView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles KasseKladdeDataGridView.Enter
        ' Guards the empty grid, where Rows(0) would throw.
        If KasseKladdeDataGridView.Rows.Count > 0 Then
            KasseKladdeDataGridView.Rows(0).Selected = True
        End If
    End Sub

    Private Sub KasseKladdeDataGridView_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KasseKladdeDataGridView.LostFocus
        KasseKladdeDataGridView.ClearSelection()
    End Sub

    Private Sub Postering_edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Maus ur
        Me.Cursor = Cursors.WaitCursor

        'sæt forbindelsesstreng
        LookupKreditDebetTableAdapter.Connection.ConnectionString = rdConnStr
        ' Every adapter gets rdConnStr before any Fill below runs.
        KontoPlanNummerTableAdapter.Connection.ConnectionString = rdConnStr
        KontoPlanNavnTableAdapter.Connection.ConnectionString = rdConnStr
        KontoPlanTableAdapter.Connection.ConnectionString = rdConnStr
        PosteringerTableAdapter.Connection.ConnectionString = rdConnStr
        SkyldigeMedlemmerTableAdapter.Connection.ConnectionString = rdConnStr
        KreditorerTableAdapter.Connection.ConnectionString = rdConnStr

        'Debit/kredit
        LookupKreditDebetTableAdapter.Fill(DsKasseKladdePosteringEdit.lookupKreditDebet)

        'Medlemmer (debitor)
        SkyldigeMedlemmerTableAdapter.Fill(DslookupMedlem.SkyldigeMedlemmer, dtpBogforDato.Value.Date, getDebitorKonto(My.MySettings.Default.currRegnskab), My.MySettings.Default.currAfdeling)

        'Kreditorer
        KreditorerTableAdapter.Fill(DsKasseKladdePosteringEdit.Kreditorer)

        'Konti
        If RegnskabAfsluttet(My.MySettings.Default.currRegnskab) Then
            ' The last Fill argument is 1 when RegnskabAfsluttet is true for currRegnskab and 0
            ' otherwise; the number and name lookups always get the same value.
            KontoPlanNummerTableAdapter.Fill(DslookupKonti.KontoPlanNummer, My.MySettings.Default.currRegnskab, 1)
            KontoPlanNavnTableAdapter.Fill(DslookupKonti.KontoPlanNavn, My.MySettings.Default.currRegnskab, 1)
        Else
            KontoPlanNummerTableAdapter.Fill(DslookupKonti.KontoPlanNummer, My.MySettings.Default.currRegnskab, 0)
            KontoPlanNavnTableAdapter.Fill(DslookupKonti.KontoPlanNavn, My.MySettings.Default.currRegnskab, 0)
        End If

        'Generel Kontoplan
        KontoPlanTableAdapter.Fill(DslookupKonti.KontoPlan, My.MySettings.Default.currRegnskab)
        GridKombo.Tilmeld(KasseKladdeDataGridView)

        'Posteringer
        If tmpBilagNummer > 0 Then
            'Redigér postering
            PosteringerTableAdapter.Fill(Me.DsKasseKladdePosteringEdit.Posteringer, tmpBilagNummer)
            ' Assumes Fill returned at least one row for tmpBilagNummer; with none, Rows(0)
            ' throws. Number and date are taken from the first row.
            tbBilagNummer.Text = DsKasseKladdePosteringEdit.Posteringer.Rows(0).Item("BilagNummer").ToString()
            dtpBogforDato.Value = DsKasseKladdePosteringEdit.Posteringer.Rows(0).Item("PeriodeFra")
        Else
            ' New bilag: both the temporary and the visible number are fetched fresh.
            tmpBilagNummer = getTmpBilagNummer()
            tbBilagNummer.Text = getBilagNummer().ToString()
        End If

        'Clear controls

        Me.ComboBoxKontoNr.SelectedValue = 0
        Me.ComboBoxKontoNavn.SelectedValue = 0
        Me.cbMedlem.SelectedValue = 0
        Me.cbKreditor.SelectedValue = 0

        Me.tbPosteringsTekst.Text = ""
        Me.tbBelob.Text = "0,00"
        Me.tbMoms.Text = "0,00"

        ' CInt of a missing selection gives 0, so the member combo is enabled only if the debitor
        ' account itself is 0; the same holds for creditors below.
        cbMedlem.Enabled = (CInt(ComboBoxKontoNr.SelectedValue) = getDebitorKonto(My.MySettings.Default.currRegnskab))
        cbKreditor.Enabled = (CInt(ComboBoxKontoNr.SelectedValue) = getKreditorKonto(My.MySettings.Default.currRegnskab))

        'Deselect grid
        KasseKladdeDataGridView.ClearSelection()

        'Calculate balance
        Me.Labelbalance.Text = DsKasseKladdePosteringEdit.Posteringer.Compute("sum(Debet) - sum(Kredit) + sum(DebetMoms) - sum(KreditMoms)", "").ToString()

        'check bogfordato inden for aktuelt regnskabsår
        If Not DatoIRegnskab(dtpBogforDato.Value.Date, My.MySettings.Default.currRegnskab) Then
            ' A date outside currRegnskab is moved to the year's end date rather than rejected.
            dtpBogforDato.Value = getRegnskabSlutDato(My.MySettings.Default.currRegnskab)
        End If
        ' Baseline for dtpBogforDato_CloseUp to fall back to.
        sidsteBogforDato = dtpBogforDato.Value

        'Maus normal
        Me.Cursor = Cursors.Default

        'focus
        ComboBoxKontoNr.Focus()

    End Sub

    ''' <summary>
    ''' Validates the inputs in a fixed order, splits the amount into net and moms by account type,
    ''' builds a new row and adds it to the table. New rows stay in memory until some handler calls
    ''' Update; only the replacement of an edited row is written at once.
    ''' </summary>
    Private Sub GemPostering(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrer.Click

        'Check for tal
        Dim tmpBelob As Decimal
        Dim tmpNetto, tmpMoms As Decimal

        ' The first failing check shows a message, focuses its control and exits with nothing
        ' changed.
        If IsDBNull(ComboBoxKontoNr.SelectedValue) Or ComboBoxKontoNr.SelectedValue Is Nothing Then
            MessageBox.Show("Du skal angive konto", constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            ComboBoxKontoNr.Focus()
            Exit Sub
        ElseIf cbMedlem.Enabled And cbMedlem.SelectedValue Is Nothing Then
            MessageBox.Show("Du skal angive debitor ved bogføring på debitorkonto", constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            cbMedlem.Focus()
            Exit Sub
        ElseIf cbKreditor.Enabled And cbKreditor.SelectedValue Is Nothing Then
            MessageBox.Show("Du skal angive kreditor ved bogføring på kreditorkonto", constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            cbKreditor.Focus()
            Exit Sub
        ElseIf IsDBNull(tbPosteringsTekst.Text) Or tbPosteringsTekst.Text = "" Then
            MessageBox.Show("Du skal angive posteringstekst", constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            tbPosteringsTekst.Focus()
            Exit Sub
        ElseIf cbKreditDebet.SelectedIndex = 0 Then
            MessageBox.Show("Du skal angive Kredit/Debet", constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            cbKreditDebet.Focus()
            Exit Sub
        ElseIf IsNumeric(tbBelob.Text) Then
            tmpBelob = CDec(tbBelob.Text)
        Else
            MessageBox.Show("Beløb skal være tal forskelligt fra nul", constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            tbBelob.Focus()
            Exit Sub
        End If

        'Check Moms
        If CInt(DslookupKonti.KontoPlanNummer.Rows(ComboBoxKontoNr.SelectedIndex).Item("DriftFinans")) = 1 And Not CBool(DslookupKonti.KontoPlanNummer.Rows(ComboBoxKontoNr.SelectedIndex).Item("AutoAfloftMoms")) Then
            If Not IsNumeric(tbMoms.Text) Then
                MessageBox.Show("Moms skal udfyldes med tal.", constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                tbMoms.Focus()
                Exit Sub
            End If
        End If

        'Calculate moms, if momskonto
        If CInt(DslookupKonti.KontoPlanNummer.Rows(ComboBoxKontoNr.SelectedIndex).Item("DriftFinans")) = 1 Then
            If CBool(DslookupKonti.KontoPlanNummer.Rows(ComboBoxKontoNr.SelectedIndex).Item("AutoAfloftMoms")) Then

                ' The amount is gross: with getMomsPct 25 and amount 125, tmpNetto = 100 / 125 *
                ' 125 = 100 and tmpMoms = 25.
                tmpNetto = 100 / (100 + CDec(getMomsPct())) * tmpBelob
                tmpMoms = tmpBelob - tmpNetto

            Else

                ' Manual moms is kept separate: the typed amount is the net amount and tbMoms is
                ' the moms on top.
                tmpNetto = tmpBelob
                tmpMoms = CDec(tbMoms.Text)

            End If
        Else

            ' Accounts whose DriftFinans is not 1 carry no moms.
            tmpNetto = tmpBelob
            tmpMoms = 0

        End If

        'Opret ny postering record
        Dim PosteringerRow As dsKasseKladdePosteringEdit.PosteringerRow
        ' The new row stays detached until AddPosteringerRow.
        PosteringerRow = DsKasseKladdePosteringEdit.Posteringer.NewPosteringerRow()

        With PosteringerRow
            .ArsRegnskab = My.MySettings.Default.currRegnskab
            .Konto = CInt(ComboBoxKontoNr.SelectedValue)
            ' The selected member fills both the member and the paying member field.
            .MedlemIdent = CInt(cbMedlem.SelectedValue)
            .BetalerMedlemIdent = CInt(cbMedlem.SelectedValue)
            .KreditorIdent = CInt(cbKreditor.SelectedValue)
            .HestIdent = 0
            .AftaleIdent = 0
            .PosteringType = "P"
            ' Val reads only leading digits, so "12a" gives 12 and an empty box gives 0.
            .BilagNummer = CInt(Val(tbBilagNummer.Text))
            .TmpBilagNummer = tmpBilagNummer
            ' Taking the date part drops the time of day, so stored dates only
            ' hold the day.
            .PeriodeFra = dtpBogforDato.Value.Date
            ' PeriodeFra holds the chosen date; PeriodeTil always gets the day of entry.
            .PeriodeTil = Today
            ' Keeps at most the first 25 characters; the full text goes to LangPosteringText.
            .KortPosteringText = Mid(tbPosteringsTekst.Text, 1, 25)
            .LangPosteringText = tbPosteringsTekst.Text

            ' Index 1 fills only the credit side and 2 only the debit side. With tmpNetto 100 and
            ' tmpMoms 25 on index 2, Debet = 100, DebetMoms = 25, both credit fields 0.
            Select Case cbKreditDebet.SelectedIndex
                Case 0
                    .Kredit = 0
                    .Debet = 0
                    .KreditMoms = 0
                    .DebetMoms = 0
                Case 1 ' Kredit
                    .Kredit = tmpNetto
                    .Debet = 0
                    .KreditMoms = tmpMoms
                    .DebetMoms = 0
                Case 2 ' Debet
                    .Kredit = 0
                    .Debet = tmpNetto
                    .KreditMoms = 0
                    .DebetMoms = tmpMoms
            End Select
            .MomsKonto = 0
            .Flag = 0
            .OpkrevMedie = 0
        End With

        'Add record
        DsKasseKladdePosteringEdit.Posteringer.AddPosteringerRow(PosteringerRow)
        ' The old row is deleted only after its replacement is in the table; Update then writes
        ' the new row, the deletion and any other pending rows together. Detached rows are skipped
        ' because they cannot be deleted.
        If rowBeingEdited IsNot Nothing AndAlso rowBeingEdited.RowState <> DataRowState.Detached Then
            rowBeingEdited.Delete()
            PosteringerTableAdapter.Update(DsKasseKladdePosteringEdit.Posteringer)
        End If
        ' Cleared so that the next registration adds instead of replacing.
        rowBeingEdited = Nothing

        'Calculate balance
        Me.Labelbalance.Text = DsKasseKladdePosteringEdit.Posteringer.Compute("sum(Debet) - sum(Kredit) + sum(DebetMoms) - sum(KreditMoms)", "").ToString()

        'Clear controls
        Me.ComboBoxKontoNr.SelectedValue = 0
        Me.ComboBoxKontoNavn.SelectedValue = 0
        Me.cbMedlem.SelectedValue = 0
        Me.cbKreditor.SelectedValue = 0
        Me.cbKreditDebet.SelectedValue = 0
        Me.tbPosteringsTekst.Text = tbPosteringsTekst.Text
        Me.tbBelob.Text = "0,00"
        Me.tbMoms.Text = "0,00"

        'Focus
        ComboBoxKontoNr.Focus()

    End Sub

    ''' <summary>
    ''' Copies the double-clicked row back into the controls; the row stays in the table until
    ''' GemPostering adds its replacement and deletes it.
    ''' </summary>
    Private Sub RedigerPostering(ByVal sender As Object, ByVal e As System.EventArgs) Handles KasseKladdeDataGridView.DoubleClick

        If KasseKladdeDataGridView.SelectedRows.Count > 0 Then
            Dim rowToModify As dsKasseKladdePosteringEdit.PosteringerRow = _
                                DsKasseKladdePosteringEdit.Posteringer.FindByPosteringIdent( _
                                CInt(KasseKladdeDataGridView.SelectedRows(0).Cells("dgwPosteringident").Value))

            'Get modified values
            tbPosteringsTekst.Text = rowToModify.LangPosteringText
            ' Setting the account fires ComboBoxKontoNr_SelectedIndexChanged, which resets tbMoms,
            ' so tbMoms is written only after this line.
            ComboBoxKontoNr.SelectedValue = rowToModify.Konto
            ' SelectedIndex of -1 means the account is not in the lookup; it then counts as not
            ' auto moms.
            Dim autoMoms As Boolean = ComboBoxKontoNr.SelectedIndex >= 0 AndAlso _
                CInt(DslookupKonti.KontoPlanNummer.Rows(ComboBoxKontoNr.SelectedIndex).Item("DriftFinans")) = 1 AndAlso _
                CBool(DslookupKonti.KontoPlanNummer.Rows(ComboBoxKontoNr.SelectedIndex).Item("AutoAfloftMoms"))
            ' Auto-moms accounts show the gross amount so GemPostering can split it again: Kredit
            ' 100 with KreditMoms 25 shows 125, which splits back to 100 and 25 at the same
            ' percentage. A row with Kredit 0 counts as a debit row.
            If rowToModify.Kredit > 0 Then
                tbBelob.Text = (rowToModify.Kredit + If(autoMoms, rowToModify.KreditMoms, 0D)).ToString()
                If Not autoMoms Then tbMoms.Text = rowToModify.KreditMoms.ToString()
                cbKreditDebet.SelectedValue = 1
            Else
                tbBelob.Text = (rowToModify.Debet + If(autoMoms, rowToModify.DebetMoms, 0D)).ToString()
                If Not autoMoms Then tbMoms.Text = rowToModify.DebetMoms.ToString()
                cbKreditDebet.SelectedValue = 2
            End If
            ' Enabled is set before SelectedValue because disabling clears the selection in the
            ' EnabledChanged handler, which would wipe a value set earlier.
            cbMedlem.Enabled = (CInt(ComboBoxKontoNr.SelectedValue) = getDebitorKonto(My.MySettings.Default.currRegnskab))
            cbMedlem.SelectedValue = rowToModify.MedlemIdent
            cbKreditor.Enabled = (CInt(ComboBoxKontoNr.SelectedValue) = getKreditorKonto(My.MySettings.Default.currRegnskab))
            cbKreditor.SelectedValue = rowToModify.KreditorIdent

            'Rediger postering (den gamle slettes ved registrering)
            rowBeingEdited = rowToModify

            'Calculate balance
            Me.Labelbalance.Text = DsKasseKladdePosteringEdit.Posteringer.Compute("sum(Debet) - sum(Kredit) + sum(DebetMoms) - sum(KreditMoms)", "").ToString()

            'Focus
            ComboBoxKontoNr.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The grid has already removed the row from the bound table; Update writes that deletion along
    ''' with any other pending rows. The balance label shows sum(Debet) - sum(Kredit) +
    ''' sum(DebetMoms) - sum(KreditMoms): Debet 100 and DebetMoms 25 against Kredit 125 give 0.
    ''' </summary>
    Private Sub SletPostering(sender As Object, e As EventArgs) Handles KasseKladdeDataGridView.UserDeletedRow
        'Update data
        PosteringerTableAdapter.Update(DsKasseKladdePosteringEdit.Posteringer)

        'Calculate balance
        Me.Labelbalance.Text = DsKasseKladdePosteringEdit.Posteringer.Compute("sum(Debet) - sum(Kredit) + sum(DebetMoms) - sum(KreditMoms)", "").ToString()
    End Sub

    ''' <summary>
    ''' Saves the whole bilag, empties the table, refreshes the overview and starts a new bilag with
    ''' fresh numbers and cleared controls.
    ''' </summary>
    Private Sub AfslutPostering(sender As Object, e As EventArgs) Handles btnAfslutPostering.Click
        'Update data
        PosteringerTableAdapter.Update(DsKasseKladdePosteringEdit.Posteringer)
        ' Cleared only after Update, so if Update throws, the rows stay in the table.
        DsKasseKladdePosteringEdit.Posteringer.Clear()

        'Opdatering posteringsoversigt
        PosteringOversigtTA.Fill(PosteringOversigt, My.Settings.currRegnskab)


        'Nyt bilagsnummer
        tmpBilagNummer = getTmpBilagNummer()
        Me.tbBilagNummer.Text = getBilagNummer.ToString()

        'Clear controls
        Me.ComboBoxKontoNr.SelectedValue = 0
        Me.ComboBoxKontoNavn.SelectedValue = 0
        Me.cbMedlem.SelectedValue = 0
        Me.cbKreditor.SelectedValue = 0

        Me.tbPosteringsTekst.Text = ""
        Me.tbBelob.Text = "0,00"
        Me.tbMoms.Text = "0,00"

        'Calculate balance
        Me.Labelbalance.Text = _
            DsKasseKladdePosteringEdit.Posteringer.Compute( _
            "sum(Debet) - sum(Kredit) + sum(DebetMoms) - sum(KreditMoms)", "").ToString()

        'Focus
        ComboBoxKontoNr.Focus()

    End Sub

    ''' <summary>
    ''' Asks whether to save when any row is added, modified or deleted; answering No closes without
    ''' saving.
    ''' </summary>
    Private Sub btnLuk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLuk.Click
        Dim changed As Boolean = False

        ' Deleted rows remain in the table until Update, so deletions also count as changes.
        For Each row As dsKasseKladdePosteringEdit.PosteringerRow In DsKasseKladdePosteringEdit.Posteringer
            changed = changed Or (row.RowState <> DataRowState.Unchanged)
        Next

        If changed Then
            If MessageBox.Show("Det aktuelle bilag er ændret." + vbLf + "Vil du gemme ændringerne ?", _
                               constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                PosteringerTableAdapter.Update(DsKasseKladdePosteringEdit.Posteringer)
            End If
        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' When the typed number differs from the number on the loaded rows, checks that it is an
    ''' integer not yet used in currRegnskab, renumbers every row and saves at once.
    ''' </summary>
    Private Sub tbBilagNummer_Leave(sender As Object, e As EventArgs) Handles tbBilagNummer.Leave

        Dim BilagUafsluttet As Integer
        ' An empty table always takes the checking path.
        If DsKasseKladdePosteringEdit.Posteringer.Rows.Count > 0 Then
            ' Compared as text, so "007" against "7" counts as different and is checked against
            ' the database.
            BilagUafsluttet = CInt(IIf(DsKasseKladdePosteringEdit.Posteringer.Rows(0).Item("Bilagnummer").ToString() = tbBilagNummer.Text, 1, 0))
        Else
            BilagUafsluttet = 0
        End If

        'Check if uafsluttet bilag ellers check in table...
        If BilagUafsluttet <> 0 Then

        Else

            'Check for existing bilag
            Dim BilagExists As New dsKasseKladdePosteringEdit.BilagExistsDataTable
            Dim BilagExistsTA As New dsKasseKladdePosteringEditTableAdapters.BilagExistsTableAdapter

            ' The local adapter needs the connection string before its Fill.
            BilagExistsTA.Connection.ConnectionString = rdConnStr
            Dim nytBilagNummer As Integer
            ' TryParse rejects empty and non-integer text before any database lookup.
            If Not Integer.TryParse(tbBilagNummer.Text, nytBilagNummer) Then
                MessageBox.Show("Bilagnummer skal være et tal", constPROGRAMNAVN, _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                tbBilagNummer.Focus()
                Exit Sub
            End If
            BilagExistsTA.Fill(BilagExists, nytBilagNummer, My.MySettings.Default.currRegnskab)

            ' Any returned row means the number is taken in currRegnskab; the rows keep their old
            ' number.
            If BilagExists.Rows.Count > 0 Then
                MessageBox.Show("Bilagnummeret er brugt", constPROGRAMNAVN, _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                tbBilagNummer.Focus()
                Exit Sub
            Else
                ' Every row is renumbered, including rows loaded unchanged from the database, so
                ' Update writes them all.
                For Each row As dsKasseKladdePosteringEdit.PosteringerRow In DsKasseKladdePosteringEdit.Posteringer
                    row.BilagNummer = nytBilagNummer
                Next
            End If

            'Save changes
            PosteringerTableAdapter.Update(DsKasseKladdePosteringEdit.Posteringer)

            'Opdatering posteringsoversigt
            PosteringOversigtTA.Fill(PosteringOversigt, My.Settings.currRegnskab)
        End If

    End Sub

    ''' <summary>
    ''' Runs only when the drop-down closes, so a date typed into the picker does not reach this
    ''' check.
    ''' </summary>
    Private Sub dtpBogforDato_CloseUp(sender As Object, e As EventArgs) Handles dtpBogforDato.CloseUp

        'check bogfordato inden for aktuelt regnskabsår
        If Not DatoIRegnskab(dtpBogforDato.Value.Date, My.MySettings.Default.currRegnskab) Then
            MessageBox.Show("Datoen ligger uden for den aktuelle regnskabsperiode", constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Reverting to the last accepted date keeps the picker in step with the rows, which
            ' were not changed.
            dtpBogforDato.Value = sidsteBogforDato
            dtpBogforDato.Focus()
            ' The picker is set back to the previous date, which the rows still hold.
            Exit Sub
        End If
        sidsteBogforDato = dtpBogforDato.Value

        'Find dato
        For Each row As dsKasseKladdePosteringEdit.PosteringerRow In DsKasseKladdePosteringEdit.Posteringer
            ' Every row of the bilag moves to the new date, and the change is saved at once.
            row.PeriodeFra = dtpBogforDato.Value.Date
        Next

        'Save changes
        PosteringerTableAdapter.Update(DsKasseKladdePosteringEdit.Posteringer)

        'Opdatering posteringsoversigt
        PosteringOversigtTA.Fill(PosteringOversigt, My.Settings.currRegnskab)

        'Opdatering af debitorliste
        SkyldigeMedlemmerTableAdapter.Fill(DslookupMedlem.SkyldigeMedlemmer, dtpBogforDato.Value.Date, getDebitorKonto(My.MySettings.Default.currRegnskab), My.MySettings.Default.currAfdeling)
        ' The member list depends on the date, so it is refilled and the selection reset.
        Me.cbMedlem.SelectedValue = 0

    End Sub


    ''' <summary>
    ''' Keeps the name combo in step, enables the member or creditor combo only for the debitor or
    ''' creditor account, and sets the moms box for the account type.
    ''' </summary>
    Private Sub ComboBoxKontoNr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxKontoNr.SelectedIndexChanged

        If ComboBoxKontoNr.SelectedValue IsNot Nothing Then

            ' The name combo's handler sets the same value back here; an unchanged value fires no
            ' further event, so the pair does not loop.
            ComboBoxKontoNavn.SelectedValue = ComboBoxKontoNr.SelectedValue
            cbMedlem.Enabled = (CInt(ComboBoxKontoNr.SelectedValue) = getDebitorKonto(My.MySettings.Default.currRegnskab))
            cbKreditor.Enabled = (CInt(ComboBoxKontoNr.SelectedValue) = getKreditorKonto(My.MySettings.Default.currRegnskab))

            If CInt(DslookupKonti.KontoPlanNummer.Rows(ComboBoxKontoNr.SelectedIndex).Item("DriftFinans")) = 1 Then
                If CBool(DslookupKonti.KontoPlanNummer.Rows(ComboBoxKontoNr.SelectedIndex).Item("AutoAfloftMoms")) Then
                    tbMoms.Enabled = False
                    ' This text is not a number, but GemPostering never parses tbMoms for
                    ' auto-moms accounts.
                    tbMoms.Text = "Auto " & getMomsPct().ToString() & " %"
                Else
                    tbMoms.Enabled = True
                    tbMoms.Text = "0,00"
                End If
            Else
                ' Accounts whose DriftFinans is not 1 get no moms input.
                tbMoms.Enabled = False
                tbMoms.Text = "0,00"
            End If

        End If

    End Sub

    Private Sub ComboBoxKontoNavn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxKontoNavn.SelectedIndexChanged
        ' Mirror of the number combo's sync; the two handlers keep the pair on the same account.
        If ComboBoxKontoNavn.SelectedValue IsNot Nothing Then
            ComboBoxKontoNr.SelectedValue = ComboBoxKontoNavn.SelectedValue
        End If
    End Sub

    Private Sub cbMedlem_EnabledChanged(sender As Object, e As EventArgs) Handles cbMedlem.EnabledChanged
        Try
            ' Disabling clears the selection; any exception from setting DBNull is shown instead
            ' of thrown.
            If Not cbMedlem.Enabled Then cbMedlem.SelectedValue = DBNull.Value
        Catch ex As Exception
            MessageBox.Show(ex.Message, constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cbKreditor_EnabledChanged(sender As Object, e As EventArgs) Handles cbKreditor.EnabledChanged

        Try
            ' Same clearing rule as for cbMedlem, applied to the creditor combo.
            If Not cbKreditor.Enabled Then cbKreditor.SelectedValue = DBNull.Value
        Catch ex As Exception
            MessageBox.Show(ex.Message, constPROGRAMNAVN, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub tbBelob_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbBelob.KeyPress
        ' Lets through digits and five listed character codes, among them backspace, period and
        ' comma; any other key is swallowed by setting Handled.
        If Not (IsNumeric(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 36 Or Asc(e.KeyChar) = 35 _
                                    Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 44) Then
            e.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub tbMoms_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbMoms.KeyPress
        ' The same character filter as tbBelob, so both boxes accept the same input.
        If Not (IsNumeric(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 36 Or Asc(e.KeyChar) = 35 _
                                    Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 44) Then
            e.Handled = True
            Exit Sub
        End If
    End Sub

End Class
