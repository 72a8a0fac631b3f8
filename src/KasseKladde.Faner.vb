' Runs the KasseKladde form's three working tabs: vouchers, invoice drafts and incoming payments.
' Each button either calls a routine declared outside this file (BogforBilag,
' FakturerAbonnementer, BogForFakturaKladde, BogforIndbetaling and others) or opens a modal
' dialog, and then refills the affected grid from its table adapter so the grid shows what is now
' in the database. Rows the user has selected in a grid form the batch that posting, reversing and
' deleting act on. On the payment tab the member number combo is the hub: the two search boxes,
' the name combo and the address combo all set its SelectedValue, and its SelectedIndexChanged
' handler brings the other combos into line and proposes an amount from the member's balance.
' Loading the form points every grid adapter at rdConnStr before any click handler can fill one.
Imports System.Data.SqlClient
Imports IxdeRix.dsKontoTableAdapters
Imports IxdeRix.dsKasseKladdeTableAdapters
Imports IxdeRix.dsDebitorTableAdapters
Imports IxdeRix.evtaNor.Settings
Imports Microsoft.Reporting.WinForms

Partial Public Class KasseKladde
    Inherits System.Windows.Forms.Form

#Region "Controls"

    ''' <summary>
    ''' Prepares the form once when it opens: hides two tabs, sets the default dates and posting
    ''' text, sends the grid adapters to the chosen database and starts the payment entry with no
    ''' member chosen.
    ''' </summary>
    Private Sub KasseKladde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor
        '
        ' Fjern ubrugte tabs
        '
        TabControl1.TabPages.Remove(TabPage4)
        ' The pages are only taken out of the tab collection, so their controls are never shown
        ' while the form is open.
        TabControl1.TabPages.Remove(TabPage5)
        '
        ' Initier opgørelsesperiode
        '
        AbonnementOpgorDato.Value = Dato.SidsteDagIMaaned(Today)
        ' These dates are only defaults; the user can change them before invoicing subscriptions
        ' or posting invoice drafts.
        FakturaForfaldDato.Value = Dato.CalcForfaldsDato(Today)
        FakturaBogforDato.Value = Today
        dtpIndbetalingBogforDato.Value = Today
        tbIndbetalingPosteringsTekst.Text = "Indbetaling"
        '
        ' Initier Connection for at vælge dbase (LOCAL eller CLOUD) iflg setting
        '
        PosteringOversigtTableAdapter.Connection.ConnectionString = rdConnStr
        ' All grid adapters get the same connection string, so every tab reads and writes one
        ' database. An adapter added to this form must also be set here, or it keeps the
        ' connection string it was created with.
        FakturaKladdeTableAdapter.Connection.ConnectionString = rdConnStr
        FakturaKladdeOversigtTableAdapter.Connection.ConnectionString = rdConnStr
        IndbetalingTableAdapter.Connection.ConnectionString = rdConnStr
        SkyldigeMedlemmerTableAdapter.Connection.ConnectionString = rdConnStr
        SkyldigeMedlemmerNavnTableAdapter.Connection.ConnectionString = rdConnStr
        SkyldigeMedlemmerAdresseTableAdapter.Connection.ConnectionString = rdConnStr
        '
        ' Initier Bogføringskontrol
        '
        ComboBoxMedlemNavn.SelectedIndex = -1
        cbIndbetalingMedlemAdresse.SelectedValue = 0
        tbIndbetalingBelob.Text = ""
        tbDebitorSaldo.Text = ""
        ComboBoxMedlemNummer.SelectedIndex = -1
        ' Focus starts on the member number combo, the box that all other member boxes feed into.
        ComboBoxMedlemNummer.Focus()

    End Sub

    ''' <summary>
    ''' Runs for every cell that is painted; only cells in the dgwBalance column can change the look
    ''' of a row.
    ''' </summary>
    Private Sub gwPosteringOversigt_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles gwPosteringOversigt.CellFormatting
        '
        ' Skift baggrundsfarven på rækkerne for ubalancerede bilag.
        '
        If gwPosteringOversigt.Columns(e.ColumnIndex).Name.Equals("dgwBalance") Then
            ' Any non-zero balance, positive or negative, colours the whole row through its
            ' DefaultCellStyle, not only the balance cell. Example: debit 100.00 and credit 90.00
            ' give a balance of 10 and a yellow row.
            If CDec(e.Value) <> 0 Then
                With gwPosteringOversigt.Rows(e.RowIndex).DefaultCellStyle
                    .BackColor = Color.Yellow
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Serves both the edit button and a double-click on the grid. The dialog gets the shared
    ''' PosteringOversigt table and its adapter; once it closes, the table is refilled for
    ''' currRegnskab so the edits show. Any exception, for instance from converting the cell value,
    ''' is shown in a message box and the form stays open.
    ''' </summary>
    Private Sub btnRedigerPostering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedigerPostering.Click, gwPosteringOversigt.DoubleClick

        ' Only the first selected row is opened, even when several rows are selected.
        If gwPosteringOversigt.SelectedRows.Count > 0 Then
            Try
                Dim PosteringEditForm = New Postering_edit() With _
                    {.tmpBilagNummer = CType(gwPosteringOversigt.SelectedRows.Item(0).Cells("dgwTmpBilagNummer").Value, Integer),
                     .PosteringOversigt = Me.DsKasseKladde.PosteringOversigt,
                     .PosteringOversigtTA = Me.PosteringOversigtTableAdapter}
                PosteringEditForm.ShowDialog()
                Me.PosteringOversigtTableAdapter.Fill(Me.DsKasseKladde.PosteringOversigt, My.Settings.currRegnskab)
            Catch ex As Exception
                MessageBox.Show(ex.Message, constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub

    Private Sub btnNyPostering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNyPostering.Click

        ' Passes 0 as tmpBilagNummer, where the edit handler passes the selected row's number.
        Dim PosteringEditForm = New Postering_edit() With _
                    {.tmpBilagNummer = 0,
                     .PosteringOversigt = Me.DsKasseKladde.PosteringOversigt,
                     .PosteringOversigtTA = Me.PosteringOversigtTableAdapter}
        PosteringEditForm.ShowDialog()
        ' The grid is refilled however the dialog was closed.
        Me.PosteringOversigtTableAdapter.Fill(Me.DsKasseKladde.PosteringOversigt, My.Settings.currRegnskab)
    End Sub

    Private Sub btnSletPostering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSletPostering.Click

        If gwPosteringOversigt.SelectedRows.Count > 0 Then
            If MessageBox.Show("Vil du slette bilaget ?", constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Deletes by the temporary voucher number (dgwTmpBilagNummer), the same cell the
                ' edit handler reads.
                SletBilag(CType(gwPosteringOversigt.SelectedRows.Item(0).Cells("dgwTmpBilagNummer").Value, Integer))
            End If
            ' Refills even when the user answered No, as long as a row was selected.
            Me.PosteringOversigtTableAdapter.Fill(Me.DsKasseKladde.PosteringOversigt, My.Settings.currRegnskab)
        End If

    End Sub

#End Region

#Region "Kassekladdefane"

#Region "Postering"

    ''' <summary>
    ''' Checks each selected voucher on its own: a voucher that does not balance, or whose posting
    ''' date lies outside currRegnskab, gets its own message and is skipped, and the rest are
    ''' posted. The grid is refilled once, after the loop. Posting uses dgwBilagNummer, not the
    ''' temporary number used by edit and delete.
    ''' </summary>
    Private Sub btnBogforBilag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBogforBilag.Click
        If MessageBox.Show("Vil du bogføre de markérede bilag ?", constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            For Each r As DataGridViewRow In gwPosteringOversigt.SelectedRows
                ' Example: a balance of 0.00 passes, while 0.01 or -0.01 stops that voucher.
                If CDbl(r.Cells("dgwBalance").Value) <> 0 Then
                    MessageBox.Show("Bilag " & r.Cells("dgwBilagNummer").Value.ToString & " balancerer ikke, det kan ikke bogføres.", constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf Not DatoIRegnskab(r.Cells("dgwBogforDato").Value, My.Settings.currRegnskab) Then
                    MessageBox.Show("Bogførdato for bilag " & r.Cells("dgwBilagNummer").Value.ToString & " er uden for regnskabets periode, det kan ikke bogføres.", constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' Every voucher posted from this tab passes "P" as the third argument.
                    BogforBilag(CType(r.Cells("dgwBilagNummer").Value, Integer), My.Settings.currRegnskab, "P")
                End If
            Next
            Me.PosteringOversigtTableAdapter.Fill(Me.DsKasseKladde.PosteringOversigt, My.Settings.currRegnskab)
        End If
    End Sub

    Private Sub btnMarkerAllePosteringer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkerAllePosteringer.Click
        ' The rows selected here are the batch that btnBogforBilag_Click posts.
        For Each r As DataGridViewRow In gwPosteringOversigt.Rows
            r.Selected = True
        Next
    End Sub

    Private Sub btnMarkerIngenPosteringer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkerIngenPosteringer.Click
        For Each r As DataGridViewRow In gwPosteringOversigt.Rows
            r.Selected = False
        Next
    End Sub

#End Region

#Region "FakturaKladde"
    ''' <summary>
    ''' Subscriptions are invoiced only when the settlement date lies inside currRegnskab.
    ''' FakturerAbonnementer gets the date worked out by Dato.CalcStopDato, not the picker value
    ''' itself.
    ''' </summary>
    Private Sub btnFakturerAftaler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFakturerAftaler.Click
        If DatoIRegnskab(AbonnementOpgorDato.Value, My.Settings.currRegnskab) Then
            Me.Cursor = Cursors.WaitCursor
            FakturerAbonnementer(Dato.CalcStopDato(AbonnementOpgorDato.Value))
            ' The draft overview is filtered by currAfdeling, while the voucher and payment grids
            ' are filtered by currRegnskab.
            Me.FakturaKladdeOversigtTableAdapter.Fill(Me.DsKasseKladde.FakturaKladdeOversigt, My.Settings.currAfdeling)
            Me.Cursor = Cursors.Default
        Else
            MsgBox("Opgørelsesdato ligger uden for det aktuelle regnskab.", MsgBoxStyle.Information, My.Settings.ProgramNavn)
        End If
    End Sub

    Private Sub btnTilbageForKladde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTilbageForKladde.Click
        If MessageBox.Show("Vil du tilbageføre markerede fakturakladder ?", constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            For Each r As DataGridViewRow In gwFakturaKladdeOversigt.SelectedRows
                ' Each selected draft is reversed by its MedlemIdent cell value.
                TilbageForFakturaKladde(r.Cells("MedlemIdent").Value)
            Next
            Me.FakturaKladdeOversigtTableAdapter.Fill(Me.DsKasseKladde.FakturaKladdeOversigt, My.Settings.currAfdeling)
        End If
    End Sub

    Private Sub btnNyFakturaKladde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNyFakturaKladde.Click
        Dim fakturaKladdeEditForm = New FakturaKladdeEdit() With _
                            {.parmMedlemIdent = 0}
        fakturaKladdeEditForm.ShowDialog()
        Me.FakturaKladdeOversigtTableAdapter.Fill(Me.DsKasseKladde.FakturaKladdeOversigt, My.Settings.currAfdeling)
    End Sub

    Private Sub btnRedigerFakturaKladde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedigerFakturaKladde.Click, gwFakturaKladdeOversigt.DoubleClick
        If gwFakturaKladdeOversigt.SelectedRows.Count > 0 Then
            Dim FakturaKladdeEditForm = New FakturaKladdeEdit() With _
                                {.parmMedlemIdent = gwFakturaKladdeOversigt.SelectedRows.Item(0).Cells("MedlemIdent").Value}
            FakturaKladdeEditForm.ShowDialog()
            Me.FakturaKladdeOversigtTableAdapter.Fill(Me.DsKasseKladde.FakturaKladdeOversigt, My.Settings.currAfdeling)
        End If
    End Sub

    ''' <summary>
    ''' Checks run in this order: the posting date must lie in currRegnskab, the user must confirm,
    ''' and the accounting must have a debtor account. Only then are invoice numbers handed out, one
    ''' per selected row in sequence. Example: getFakturaNummer returns 1001 and three rows are
    ''' selected; they get 1001, 1002 and 1003, and 1004 is stored as the next number.
    ''' </summary>
    Private Sub btnFakturaKladdeBogfor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFakturaKladdeBogfor.Click
        If DatoIRegnskab(FakturaBogforDato.Value, My.Settings.currRegnskab) Then
            If MessageBox.Show("Vil du bogføre de markerede fakturakladder ?", constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                '
                ' Der skal være angivet en debitorkonto
                '
                Dim debitorKonto As Integer = getDebitorKonto(My.Settings.currRegnskab)
                ' A debtor account of 0 stops the whole run before the cursor changes or any
                ' invoice number is read.
                If debitorKonto = 0 Then
                    MessageBox.Show("Der er ikke angivet Debitorkonto i Regnskabet," & vbLf & "der kan ikke bogføres fakturaer.", constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                Me.Cursor = Cursors.WaitCursor
                Dim fakturaNr As Integer = getFakturaNummer()
                For Each r As DataGridViewRow In gwFakturaKladdeOversigt.SelectedRows
                    BogForFakturaKladde(r.Cells("MedlemIdent").Value, FakturaBogforDato.Value, FakturaForfaldDato.Value, fakturaNr, debitorKonto)
                    fakturaNr += 1
                Next
                ' Stores the number after the last one used. With no rows selected, the number
                ' read at the start is written back unchanged.
                setFakturaNummer(fakturaNr)
                Me.FakturaKladdeOversigtTableAdapter.Fill(Me.DsKasseKladde.FakturaKladdeOversigt, My.Settings.currAfdeling)
                Me.Cursor = Cursors.Default
            End If
        Else
            MessageBox.Show("Bogføringsdatoen ligger uden for det aktive regnskab", constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnMarkerAlleFakturKladder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkerAlleFakturKladder.Click
        For Each r As DataGridViewRow In gwFakturaKladdeOversigt.Rows
            r.Selected = True
        Next
    End Sub

    Private Sub btnMarkerIngenFakturaKladder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkerIngenFakturaKladder.Click
        For Each r As DataGridViewRow In gwFakturaKladdeOversigt.Rows
            r.Selected = False
        Next
    End Sub

    Private Sub btnUdskriv_Click(sender As Object, e As EventArgs) Handles btnUdskriv.Click

        ' The report form is shown modally and is not given any data from this form.
        Dim rep As New repFakturaKladde
        rep.ShowDialog()

    End Sub

#End Region

#Region "Indbetalingskladden"

    Private Sub TextBoxFakturaNummerSoeg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxFakturaNummerSoeg.KeyPress
        ' Accepts digits, backspace (8), '$' (36), '#' (35) and '.' (46). Text that does not
        ' convert to Integer is treated as an unknown number when the field is left.
        If Not IsNumeric(e.KeyChar) And Not Asc(e.KeyChar) = 8 _
                                    And Not Asc(e.KeyChar) = 36 _
                                    And Not Asc(e.KeyChar) = 35 _
                                    And Not Asc(e.KeyChar) = 46 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Uses the same key filter as the invoice search box, but also lets ',' (44) through so
    ''' amounts can be typed with a decimal comma.
    ''' </summary>
    Private Sub tbIndbetalingBelob_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbIndbetalingBelob.KeyPress
        If Not IsNumeric(e.KeyChar) And Not Asc(e.KeyChar) = 8 _
                                    And Not Asc(e.KeyChar) = 36 _
                                    And Not Asc(e.KeyChar) = 35 _
                                    And Not Asc(e.KeyChar) = 44 _
                                    And Not Asc(e.KeyChar) = 46 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Uses the same accepted keys as the invoice number search box.
    ''' </summary>
    Private Sub TextBoxMedlemNummerSoeg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxMedlemNummerSoeg.KeyPress
        If Not IsNumeric(e.KeyChar) And Not Asc(e.KeyChar) = 8 _
                                    And Not Asc(e.KeyChar) = 36 _
                                    And Not Asc(e.KeyChar) = 35 _
                                    And Not Asc(e.KeyChar) = 46 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' On leaving the box, looks up the payer of the typed invoice number within currAfdeling
    ''' through an adapter made just for this lookup. It is a match only when a payer row exists and
    ''' that member is also in DslookupMedlem.SkyldigeMedlemmer. On a match the member is chosen and
    ''' the invoice amount proposed; otherwise the member boxes are cleared and the text is selected
    ''' for correction.
    ''' </summary>
    Private Sub TextBoxFakturaNummerSoeg_Leave(sender As Object, e As EventArgs) Handles TextBoxFakturaNummerSoeg.Leave
        '
        ' Find medlemsnummer ud fra fakturanummer
        '
        If TextBoxFakturaNummerSoeg.Text.Length > 0 Then
            Dim tbl As New dsKasseKladde.getFakturaBetalerDataTable
            Dim ta As New dsKasseKladdeTableAdapters.getFakturaBetalerTableAdapter
            ta.Connection.ConnectionString = rdConnStr
            ' Text that is not numeric skips the fill, so the table stays empty and the no-match
            ' branch runs.
            If IsNumeric(TextBoxFakturaNummerSoeg.Text) Then ta.Fill(tbl, CType(TextBoxFakturaNummerSoeg.Text, Integer), My.Settings.currAfdeling)

            Dim flag As Integer
            ' The member is looked up in SkyldigeMedlemmer twice: here to check that it is in the
            ' list, and again when choosing it. A payer missing from that list counts as no match.
            If tbl.Rows.Count > 0 AndAlso Not DslookupMedlem.SkyldigeMedlemmer.FindByMedlemIdent(CType(tbl.Rows(0)("MedlemIdent"), Integer)) Is Nothing _
                Then flag = 1 Else flag = 0

            If flag Then
                ' Setting the number combo fires its SelectedIndexChanged handler, which sets name
                ' and address and writes the negated balance into the amount box. The line after
                ' it then replaces that amount with the invoice's Debet, so the order matters.
                ComboBoxMedlemNummer.SelectedValue = CType(DslookupMedlem.SkyldigeMedlemmer.FindByMedlemIdent(CType(tbl.Rows(0)("MedlemIdent"), Integer))("MedlemIdent"), Integer)
                TextBoxFakturaNummerSoeg.Text = ""
                ' Example: the member's balance is -500.00 and the invoice has Debet 300; the box
                ' ends at 300.00 in the "Standard" format (two decimals, group separators of the
                ' current culture).
                tbIndbetalingBelob.Text = Format(tbl.Rows(0)("Debet"), "Standard")
                tbIndbetalingBelob.Focus()
            Else
                Console.Beep()
                MedlemBokseTomme()
                TextBoxFakturaNummerSoeg.SelectionStart = 0
                TextBoxFakturaNummerSoeg.SelectionLength = TextBoxFakturaNummerSoeg.Text.Length
                tbIndbetalingBelob.Text = ""
                tbDebitorSaldo.Text = ""
                TextBoxFakturaNummerSoeg.Focus()
            End If
            ' The table and adapter are made for each lookup and disposed of after either branch.
            tbl.Dispose()
            ta.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Works like the invoice search, but fills by the typed number without a currAfdeling filter.
    ''' On a match the amount box keeps the balance proposal written by the number combo's handler.
    ''' </summary>
    Private Sub TextBoxMedlemNummerSoeg_Leave(sender As Object, e As EventArgs) Handles TextBoxMedlemNummerSoeg.Leave
        '
        ' Find medlemsnummer ud fra MedlemIdent
        '
        If TextBoxMedlemNummerSoeg.Text.Length > 0 Then
            Dim tbl As New dsKasseKladde.getMedlemIdentDataTable
            Dim ta As New dsKasseKladdeTableAdapters.getMedlemIdentTableAdapter
            ta.Connection.ConnectionString = rdConnStr
            ' Non-numeric text leaves the table empty and leads to the no-match branch.
            If IsNumeric(TextBoxMedlemNummerSoeg.Text) Then ta.Fill(tbl, CType(TextBoxMedlemNummerSoeg.Text, Integer))

            Dim flag As Integer
            If tbl.Rows.Count > 0 AndAlso Not DslookupMedlem.SkyldigeMedlemmer.FindByMedlemIdent(CType(tbl.Rows(0)("MedlemIdent"), Integer)) Is Nothing _
                Then flag = 1 Else flag = 0

            If flag Then
                ComboBoxMedlemNummer.SelectedValue = CType(DslookupMedlem.SkyldigeMedlemmer.FindByMedlemIdent(CType(tbl.Rows(0)("MedlemIdent"), Integer))("MedlemIdent"), Integer)
                TextBoxMedlemNummerSoeg.Text = ""
                ' Under Mono the invoice box keeps the focus that its Leave takes back after a number
                ' that finds no member, and as the focus moves on it searches that number again and
                ' clears the member found here: the member number replaces the invoice search.
                TextBoxFakturaNummerSoeg.Text = ""
                tbIndbetalingBelob.Focus()
            Else
                Console.Beep()
                MedlemBokseTomme()
                TextBoxMedlemNummerSoeg.SelectionStart = 0
                TextBoxMedlemNummerSoeg.SelectionLength = TextBoxMedlemNummerSoeg.Text.Length
                tbIndbetalingBelob.Text = ""
                tbDebitorSaldo.Text = ""
                TextBoxMedlemNummerSoeg.Focus()
            End If
            tbl.Dispose()
            ta.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Handles SelectionChangeCommitted, which fires only on user selection. Setting this combo
    ''' from code at the number combo's handler therefore does not call back into the number combo.
    ''' Under Mono it fires only for a pick with the mouse: a pick with the keys is taken as the key is let go.
    ''' </summary>
    Private Sub ComboBoxMedlemNavn_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBoxMedlemNavn.SelectionChangeCommitted, ComboBoxMedlemNavn.KeyUp
        If Not ComboBoxMedlemNavn.SelectedValue Is Nothing Then
            ' Any member change is routed through the number combo, whose handler updates the
            ' address box and the amounts.
            ComboBoxMedlemNummer.SelectedValue = ComboBoxMedlemNavn.SelectedValue
        End If
    End Sub

    ''' <summary>
    ''' Only SelectionChangeCommitted is handled here, not KeyUp as on the name combo; the chosen
    ''' value is passed to the number combo in the same way.
    ''' </summary>
    Private Sub cbIndbetalingMedlemAdresse_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbIndbetalingMedlemAdresse.SelectionChangeCommitted
        If Not cbIndbetalingMedlemAdresse.SelectedValue Is Nothing Then
            ComboBoxMedlemNummer.SelectedValue = cbIndbetalingMedlemAdresse.SelectedValue
        End If
    End Sub
    ' Under Mono, SelectedIndex = -1 on a combo bound to a list moves it to the list's first member (the
    ' list's position cannot be -1), and the number combo's handler proposes that member's balance; only a
    ' second -1 clears it. The three member boxes are cleared twice, and with them that proposal.
    Private Sub MedlemBokseTomme()
        For i As Integer = 1 To 2
            ComboBoxMedlemNummer.SelectedIndex = -1
            ComboBoxMedlemNavn.SelectedIndex = -1
            cbIndbetalingMedlemAdresse.SelectedIndex = -1
        Next
        ' The amount and balance boxes are cleared only after both passes, so anything the number
        ' combo's handler wrote during them is removed.
        tbIndbetalingBelob.Text = ""
        tbDebitorSaldo.Text = ""
    End Sub

    ''' <summary>
    ''' Fires for every change of the number combo, including changes made from code by the search
    ''' boxes and the other combos. This is the one place where name, address and amounts are set
    ''' from the chosen member.
    ''' </summary>
    Private Sub ComboBoxMedlemNummer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMedlemNummer.SelectedIndexChanged
        ' When the combo is cleared (SelectedIndex -1), SelectedValue is Nothing and the other
        ' boxes keep their values; MedlemBokseTomme clears them itself.
        If Not ComboBoxMedlemNummer.SelectedValue Is Nothing Then
            '
            ' Initier Bogføringskontrol
            '
            ComboBoxMedlemNavn.SelectedValue = ComboBoxMedlemNummer.SelectedValue
            ' Under Mono the address box's binding follows only a move of the list's position: the member the
            ' emptied boxes still stand on (the first) left it empty.
            cbIndbetalingMedlemAdresse.SelectedValue = ComboBoxMedlemNummer.SelectedValue
            ' The balance is kept in DebitorSaldo, which is declared outside this method, so it
            ' holds the last chosen member's balance.
            DebitorSaldo = getMedlemKontoSaldo(ComboBoxMedlemNummer.SelectedValue)
            ' The amount proposed is the negated balance. Example: balance -250.00 gives an amount
            ' of 250.00 and a balance box showing -250.00.
            tbIndbetalingBelob.Text = Format(-DebitorSaldo, "Standard")
            tbDebitorSaldo.Text = Format(DebitorSaldo, "Standard")
        End If
    End Sub

    Private Sub btnIndlasPBS_Click(sender As Object, e As EventArgs) Handles btnIndlasPBS.Click
        ' Indlaes_PBS runs first; the payment grid is refilled afterwards so its result shows.
        Indlaes_PBS()
        Me.IndbetalingTableAdapter.Fill(Me.DsKasseKladde.Indbetaling, My.Settings.currRegnskab)
    End Sub
    Private Sub btnVisPbsAdvis_Click(sender As Object, e As EventArgs) Handles btnVisPbsAdvis.Click
        Dim frm = New formPbsAdvis
        frm.ShowDialog()
        ' After the dialog closes, both the payment grid and the voucher grid are refilled.
        Me.IndbetalingTableAdapter.Fill(Me.DsKasseKladde.Indbetaling, My.Settings.currRegnskab)
        Me.PosteringOversigtTableAdapter.Fill(Me.DsKasseKladde.PosteringOversigt, My.Settings.currRegnskab)
    End Sub


    Private Sub btnSletIndbetalinger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSletIndbetaling.Click
        If MessageBox.Show("Vil du slette de markerede indbetalingskladder ?", constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            For Each r As DataGridViewRow In gwIndbetalingsKladdeOversigt.SelectedRows
                ' Each selected payment draft is deleted by its PosteringIdent, and the grid is
                ' refilled once at the end.
                SletPostering(CType(r.Cells("PosteringIdent").Value, Integer))
            Next
            Me.IndbetalingTableAdapter.Fill(Me.DsKasseKladde.Indbetaling, My.Settings.currRegnskab)
        End If
    End Sub

    ''' <summary>
    ''' Every selected payment in one run is posted under the same voucher number, read from
    ''' TextBoxBilagNr. Payments whose PeriodeFra lies outside currRegnskab are skipped and reported
    ''' together in one message after the loop, not one message per row as on the voucher tab.
    ''' </summary>
    Private Sub btnBogforIndbetaling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBogforIndbetaling.Click

        If MessageBox.Show("Vil du bogføre de markerede indbetalingskladder ?", constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim Datofejl As Boolean = False
            Dim forstePostering As Date
            Dim bilagNummer As Integer = CType(TextBoxBilagNr.Text, Integer)

            For Each r As DataGridViewRow In gwIndbetalingsKladdeOversigt.SelectedRows
                ' The date check here gets PeriodeFra as a string, while the other tabs pass date
                ' values.
                If DatoIRegnskab(r.Cells("PeriodeFra").Value.ToString(), My.Settings.currRegnskab) Then
                    forstePostering = CType(r.Cells("PeriodeFra").Value.ToString, Date)

                    ' Every row posted in this loop shares bilagNummer; it is not increased per
                    ' row.
                    BogforIndbetaling(r.Cells("PosteringIdent").Value, bilagNummer)
                Else
                    Datofejl = True
                End If
            Next
            If Datofejl Then
                MsgBox("Der var indbetalinger, hvor bogføringsdatoen lå uden for den aktuelle regnskabsperiode" & vbNewLine & "Disse blev ikke bogført.", MsgBoxStyle.Information, My.Settings.ProgramNavn)
            End If
            Me.IndbetalingTableAdapter.Fill(Me.DsKasseKladde.Indbetaling, My.Settings.currRegnskab)
            ' The voucher number box is reloaded from getBilagNummer after every confirmed run,
            ' even when no row was posted.
            TextBoxBilagNr.Text = getBilagNummer.ToString
        End If
    End Sub


    Private Sub btnUdskrivIndbetalingListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivIndbetalingListe.Click
        Try
            Dim rep As New repIndbetalingsKladde
            rep.ShowDialog()
        Catch ex As Exception
            ' The message starts with the handler's name so a report error can be traced to this
            ' button.
            MessageBox.Show("KasseKladde.btnUdskrivIndbetalingListe_Click:" & ex.Message, constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#End Region

End Class
