''' <summary>
''' Lets a user view and edit one member's open invoice lines ("L" postings) for the current
''' department. The lines can be added from a sales catalogue item or as free text, and can be
''' deleted or reversed. Load points every table adapter at the shared connection string, fills the
''' lookup lists and picks the member, either fixed from parmMedlemIdent or chosen by the user.
''' Every change goes through the funcKasseKladde or KasseKladdeBogforing helpers and then refills
''' Posteringer for the selected member, so the grid always shows the stored rows. The
''' account-number and account-name combos mirror each other, and the amount fields accept only
''' number-like keys.
''' </summary>
Public Class FakturaKladdeEdit
    Public parmMedlemIdent As Integer

    Private Sub btnLuk_Click(sender As Object, e As EventArgs) Handles btnLuk.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Enter (character 13) moves focus to the next control in tab order, wrapping at the end, so
    ''' the form can be filled in by keyboard.
    ''' </summary>
    Private Sub FakturaKladdeEdit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = Chr(13) Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

    End Sub

    Private Sub FakturaKladdeEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim medieGebyr As Double

        ' Each adapter gets its connection string before any Fill runs, because every Fill below
        ' opens that connection.
        Me.Cursor = Cursors.WaitCursor
        Me.MedlemmerAlleTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.KatalogTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.PosteringerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.KontoPlanNummerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.KontoPlanNavnTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Me.MedlemmerAlleTableAdapter.Fill(Me.DslookupMedlem.MedlemmerAlle)
        ' The member list is filled with Today as a parameter, while MedlemmerAlle gets no date
        ' argument.
        Me.MedlemmerTableAdapter.Fill(Me.DslookupMedlem.Medlemmer, Today)
        GridKombo.Tilmeld(Me.PosteringerDataGridView)
        Me.KatalogTableAdapter.Fill(Me.KatalogKassesalg.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)

        ' Account lookups are filtered by the current accounting year, plus a 0 argument that the
        ' name list shares, so both combos hold the same keys.
        Me.KontoPlanNummerTableAdapter.Fill(Me.DslookupKonti.KontoPlanNummer, My.Settings.currRegnskab, 0)
        Me.KontoPlanNavnTableAdapter.Fill(Me.DslookupKonti.KontoPlanNavn, My.Settings.currRegnskab, 0)

        ' A positive parmMedlemIdent means the caller fixed the member, so all three member combos
        ' are locked. Otherwise the selection is cleared and the user must pick a member.
        If Me.parmMedlemIdent > 0 Then
            Me.FakturaMedlem.SelectedValue = Me.parmMedlemIdent
            Me.FakturaMedlem.Enabled = False
            Me.FakturaMedlemNavn.Enabled = False
            Me.FakturaMedlemAdresse.Enabled = False
        Else
            Me.FakturaMedlem.SelectedValue = DBNull.Value
            Me.FakturaMedlemNavn.SelectedValue = DBNull.Value
            Me.FakturaMedlemAdresse.SelectedValue = DBNull.Value
            Me.FakturaMedlem.Enabled = True
        End If

        Me.cbKonto.SelectedValue = DBNull.Value
        Me.cbKontonavn.SelectedValue = DBNull.Value
        Me.cbKasseSalg.SelectedValue = DBNull.Value
        Me.tbMoms.Text = "0,00"

        ' Loads the existing lines for whichever member is now selected, limited to the current
        ' department.
        Me.PosteringerTableAdapter.Fill(Me.DsKasseKladdeFakturaKladdeEdit.Posteringer, CInt(Me.FakturaMedlem.SelectedValue), My.Settings.currAfdeling)

        ' Looks up the member's medium with getMedie, then that medium's fee with getGebyr, and
        ' shows the fee in local currency format.
        medieGebyr = funcKasseKladde.getGebyr(funcKasseKladde.getMedie(CInt(Me.FakturaMedlem.SelectedValue)))
        Me.Label8.Text = medieGebyr.ToString("C")

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The reverse button is enabled only when the selected line has a nonzero AftaleIdent. With no
    ''' selected row, SelectedRows(0) throws ArgumentOutOfRangeException, which just disables the
    ''' button.
    ''' </summary>
    Private Sub PosteringerDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles PosteringerDataGridView.SelectionChanged
        Try
            If CInt(Me.PosteringerDataGridView.SelectedRows(0).Cells("AftaleIdent").Value) <> 0 Then
                Me.btnTilbageførFakturaLinie.Enabled = True
            Else
                Me.btnTilbageførFakturaLinie.Enabled = False
            End If

        Catch ex As ArgumentOutOfRangeException 'Ingen rækker
            Me.btnTilbageførFakturaLinie.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a credit posting from the chosen catalogue item times the unit count. The item row is
    ''' read from Katalog.Rows at the combo's SelectedIndex, so the combo must list the rows in
    ''' table order.
    ''' </summary>
    Private Sub btnTilfojKasseSalg_Click(sender As Object, e As EventArgs) Handles btnTilfojKasseSalg.Click
        Dim newPostering As typePostering
        Dim antal As Decimal
        Dim fakturaText(4) As String

        If Me.FakturaMedlem.SelectedValue Is Nothing Then
            MessageBox.Show("Medlem skal angives", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.FakturaMedlem.Focus()
            Exit Sub

        End If
        If Me.cbKasseSalg.SelectedValue Is Nothing Then
            MessageBox.Show("Du skal angive vare.", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.cbKasseSalg.Focus()
            Exit Sub

        End If

        newPostering.PosteringType = "L" 'Faktura
        newPostering.BilagNummer = 0
        newPostering.Bogførdato = DBNull.Value
        newPostering.HestIdent = 0
        newPostering.AftaleIdent = 0
        newPostering.PeriodeFra = Today
        newPostering.PeriodeTil = DBNull.Value
        antal = Me.AntalEnheder.Value
        ' Short text is the count plus at most the first 20 characters of FakturaTextKort. With
        ' count 3 and item text "Hay", the result is "3 x Hay".
        newPostering.KortPosteringText = antal.ToString & " x " & Me.KatalogKassesalg.Katalog.Rows(Me.cbKasseSalg.SelectedIndex)("FakturaTextKort").ToString.Substring(0, Math.Min(20, Me.KatalogKassesalg.Katalog.Rows(Me.cbKasseSalg.SelectedIndex)("FakturaTextKort").ToString.Length))

        fakturaText(0) = Me.AntalEnheder.Value.ToString
        fakturaText(1) = " x "
        fakturaText(2) = Me.KatalogKassesalg.Katalog.Rows(Me.cbKasseSalg.SelectedIndex)("FakturaTextLang").ToString
        fakturaText(3) = " á "
        fakturaText(4) = Me.KatalogKassesalg.Katalog.Rows(Me.cbKasseSalg.SelectedIndex)("YdelsePris").ToString


        ' Long text is count, " x ", long item text, " á " and unit price, cut to 43 characters by
        ' Mid. Count 3, text "Hay" and price 125 give "3 x Hay á 125".
        newPostering.LangPosteringText = Mid(String.Concat(fakturaText), 1, 43)

        newPostering.Konto = CInt(Me.KatalogKassesalg.Katalog.Rows(Me.cbKasseSalg.SelectedIndex)("KontoIdent"))
        newPostering.MedlemIdent = CInt(Me.FakturaMedlem.SelectedValue)
        ' The payer can differ from the member and is resolved by funcMedlem.getFakturaMedlem.
        newPostering.BetalerMedlemIdent = funcMedlem.getFakturaMedlem(CInt(Me.FakturaMedlem.SelectedValue))
        ' Kredit is count times unit price, so 3 × 125 = 375. KreditMoms uses the same count times
        ' YdelseMoms.
        newPostering.Kredit = Convert.ToDouble(Me.AntalEnheder.Value) * CDbl(Me.KatalogKassesalg.Katalog.Rows(Me.cbKasseSalg.SelectedIndex)("YdelsePris"))
        newPostering.Debet = 0
        newPostering.MomsKonto = 0
        newPostering.KreditMoms = Convert.ToDouble(Me.AntalEnheder.Value) * CDbl(Me.KatalogKassesalg.Katalog.Rows(Me.cbKasseSalg.SelectedIndex)("YdelseMoms"))
        newPostering.DebetMoms = 0
        newPostering.Flag = 0
        newPostering.MomsAfregningsDato = DBNull.Value
        newPostering.KreditorIdent = 0
        newPostering.ArsRegnskab = My.Settings.currRegnskab
        newPostering.OpkrevMedie = 0
        newPostering.swSpecial = DBNull.Value.ToString

        ' Clearing the item selection here does not affect the insert, because newPostering
        ' already holds every value it needs.
        Me.cbKasseSalg.SelectedValue = DBNull.Value
        funcKasseKladde.insertPostering(newPostering)

        Me.PosteringerTableAdapter.Fill(Me.DsKasseKladdeFakturaKladdeEdit.Posteringer, CInt(Me.FakturaMedlem.SelectedValue), My.Settings.currAfdeling)

    End Sub

    ''' <summary>
    ''' Adds a free-text invoice line. Text, a numeric amount, a numeric VAT and an account must all
    ''' be present, and each failed check focuses the offending field.
    ''' </summary>
    Private Sub btnTilfojFakturaLinie_Click(sender As Object, e As EventArgs) Handles btnTilfojFakturaLinie.Click
        Dim newPostering As typePostering

        If Me.FakturaMedlem.SelectedValue Is Nothing Then
            MessageBox.Show("Medlem skal angives", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.FakturaMedlem.Focus()
            Exit Sub

        End If
        If IsDBNull(Me.tbFakturaTekst.Text) Or Me.tbFakturaTekst.Text = "" Then
            MessageBox.Show("Fakturatekst skal udfyldes", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.tbFakturaTekst.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Me.tbBelob.Text) Then
            MessageBox.Show("Beløb skal udfyldes med et tal", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.tbBelob.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Me.tbMoms.Text) Then
            MessageBox.Show("Moms skal udfyldes med et tal", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.tbMoms.Focus()
            Exit Sub
        End If

        If Me.cbKonto.SelectedValue Is Nothing Then
            MessageBox.Show("Konto skal angives.", My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.cbKonto.Focus()
            Exit Sub

        End If

        newPostering.PosteringType = "L" 'Faktura
        newPostering.BilagNummer = 0
        newPostering.Bogførdato = DBNull.Value
        newPostering.HestIdent = 0
        newPostering.AftaleIdent = 0
        newPostering.PeriodeFra = Today
        newPostering.PeriodeTil = DBNull.Value
        ' Short text is the first 25 characters of the entered text. Long text keeps the whole
        ' string.
        newPostering.KortPosteringText = Me.tbFakturaTekst.Text.Substring(0, Math.Min(25, Me.tbFakturaTekst.Text.Length))
        newPostering.LangPosteringText = Me.tbFakturaTekst.Text
        newPostering.Konto = CInt(Me.cbKonto.SelectedValue)
        newPostering.MedlemIdent = CInt(Me.FakturaMedlem.SelectedValue)
        newPostering.BetalerMedlemIdent = funcMedlem.getFakturaMedlem(CInt(Me.FakturaMedlem.SelectedValue))
        ' Amount and VAT are parsed with CDbl under the current culture, so "12,50" reads as 12.5
        ' where comma is the decimal separator.
        newPostering.Kredit = CDbl(Me.tbBelob.Text)
        newPostering.Debet = 0
        newPostering.MomsKonto = 0
        newPostering.KreditMoms = CDbl(Me.tbMoms.Text)
        newPostering.DebetMoms = 0
        newPostering.Flag = 0
        newPostering.MomsAfregningsDato = DBNull.Value
        newPostering.KreditorIdent = 0
        newPostering.ArsRegnskab = My.Settings.currRegnskab
        newPostering.OpkrevMedie = 0
        newPostering.swSpecial = DBNull.Value.ToString

        funcKasseKladde.insertPostering(newPostering)

        Me.PosteringerTableAdapter.Fill(Me.DsKasseKladdeFakturaKladdeEdit.Posteringer, CInt(Me.FakturaMedlem.SelectedValue), My.Settings.currAfdeling)

        'Ryd og fortsæt
        Me.tbFakturaTekst.Text = ""
        Me.cbKonto.SelectedValue = DBNull.Value
        Me.cbKontonavn.SelectedValue = DBNull.Value
        Me.tbBelob.Text = ""
        Me.tbMoms.Text = ""

    End Sub

    ''' <summary>
    ''' Deletes the first selected line by its PosteringIdent after a Yes/No confirmation, then
    ''' reloads the grid.
    ''' </summary>
    Private Sub btnSletFakturaLinie_Click(sender As Object, e As EventArgs) Handles btnSletFakturaLinie.Click
        If Me.PosteringerDataGridView.SelectedRows.Count > 0 Then
            If MessageBox.Show("Vil du slette den markerede fakturalinie ?", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                funcKasseKladde.SletPostering(CInt(Me.PosteringerDataGridView.SelectedRows(0).Cells("PosteringIdent").Value))

                Me.PosteringerTableAdapter.Fill(Me.DsKasseKladdeFakturaKladdeEdit.Posteringer, CInt(Me.FakturaMedlem.SelectedValue), My.Settings.currAfdeling)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Hands the selected line's PosteringIdent to TilbageForFakturaKladdePostering, which the
    ''' prompt describes as reversing and deleting it. The button is only enabled for lines with an
    ''' AftaleIdent.
    ''' </summary>
    Private Sub btnTilbageførFakturaLinie_Click(sender As Object, e As EventArgs) Handles btnTilbageførFakturaLinie.Click
        If Me.PosteringerDataGridView.SelectedRows.Count > 0 Then
            If MessageBox.Show("Vil du tilbageføre og slette den markerede fakturalinie ?", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                KasseKladdeBogforing.TilbageForFakturaKladdePostering(CInt(Me.PosteringerDataGridView.SelectedRows(0).Cells("PosteringIdent").Value))

                Me.PosteringerTableAdapter.Fill(Me.DsKasseKladdeFakturaKladdeEdit.Posteringer, CInt(Me.FakturaMedlem.SelectedValue), My.Settings.currAfdeling)
            End If
        End If


    End Sub

    ''' <summary>
    ''' On a member change, the fee label and the grid are both recomputed for the new member, with
    ''' the same calls Load makes.
    ''' </summary>
    Private Sub FakturaMedlem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FakturaMedlem.SelectedIndexChanged
        Me.Label8.Text = funcKasseKladde.getGebyr(funcKasseKladde.getMedie(CInt(Me.FakturaMedlem.SelectedValue))).ToString("C")
        Me.PosteringerTableAdapter.Fill(Me.DsKasseKladdeFakturaKladdeEdit.Posteringer, CInt(Me.FakturaMedlem.SelectedValue), My.Settings.currAfdeling)
    End Sub


    ''' <summary>
    ''' Mirrors the chosen account into the number combo. The IsNot Nothing check keeps a cleared
    ''' selection from spreading, and the echo from the other combo sets back the same value.
    ''' </summary>
    Private Sub cbKontonavn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbKontonavn.SelectedIndexChanged

        If Me.cbKontonavn.SelectedValue IsNot Nothing Then Me.cbKonto.SelectedValue = Me.cbKontonavn.SelectedValue

    End Sub

    Private Sub cbKonto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbKonto.SelectedIndexChanged

        If Me.cbKonto.SelectedValue IsNot Nothing Then Me.cbKontonavn.SelectedValue = Me.cbKonto.SelectedValue

    End Sub


    ''' <summary>
    ''' Shared by amount and VAT. It drops any key that is not a digit or one of the listed
    ''' character codes: backspace (8), comma (44), minus (45), period (46), and codes 35 and 36.
    ''' Pasted text is not filtered here, so the IsNumeric checks on save still apply.
    ''' </summary>
    Private Sub tbBelob_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbBelob.KeyPress, tbMoms.KeyPress
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 36 And Asc(e.KeyChar) <> 35 And Asc(e.KeyChar) <> 46 And Asc(e.KeyChar) <> 44 And Asc(e.KeyChar) <> 45 Then
            e.Handled = True
        End If
    End Sub


End Class
