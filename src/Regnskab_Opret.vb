''' <summary>
''' Dialog form til opret regnskab.
''' </summary>
Public Class Regnskab_Opret
    ''' <summary>
    ''' Set by the caller before the dialog opens; it feeds the source-list query and becomes the
    ''' AfdelingID of the new regnskab.
    ''' </summary>
    Public parmAfdelingID As Integer

    ''' <summary>
    ''' Tilknyt datakilde connection ved load
    ''' </summary>
    Private Sub Regnskab_Opret_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Both adapters use the same configured connection string, set here before any Fill or
        ' Update runs.
        Me.SourceRegnskabTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.ArsRegnskabTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
    End Sub
    ''' <summary>
    ''' Hvis cbKopierKontoPlan True og når KopierKontoPlanFra ComboBox popules og 
    ''' enables, ellers clear og disable KopierKontoPlanFra,
    ''' </summary>
    Private Sub cbKopierKontoplan_CheckedChanged(sender As Object, e As System.EventArgs) Handles cbKopierKontoplan.CheckedChanged
        If cbKopierKontoplan.Checked Then
            KopierKontoplanFra.Enabled = True
            ' Loads the selectable source regnskaber, passing parmAfdelingID as the query
            ' parameter, into the table the combo box is bound to.
            Me.SourceRegnskabTableAdapter.Fill(Me.DsArsRegnskabEdit.SourceRegnskab, parmAfdelingID)
        Else
            KopierKontoplanFra.Enabled = False
            ' Emptying the list when copying is switched off means no earlier choice stays
            ' selectable.
            Me.DsArsRegnskabEdit.SourceRegnskab.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Hent dataparms og opret nyt regnskab. Kopier eksisterende kontoplan eller opret faste konti
    ''' </summary>
    Private Sub btnOpret_Click(sender As System.Object, e As System.EventArgs) Handles btnOpret.Click
        Dim NyArsRegnskab As dsArsRegnskabEdit.ArsRegnskabRow
        Dim NyKontoTarget As dsArsRegnskabEdit.TargetFasteKontiRow
        Dim XSAdapter As dsArsRegnskabEditTableAdapters.SourceFasteKontiTableAdapter
        Dim XSTable As dsArsRegnskabEdit.SourceFasteKontiDataTable
        Dim XSRow As dsArsRegnskabEdit.SourceFasteKontiRow
        Dim XTAdapter As dsArsRegnskabEditTableAdapters.TargetFasteKontiTableAdapter
        Dim XTTable As dsArsRegnskabEdit.TargetFasteKontiDataTable

        If ArsRegnskabNavnTextBox.Text = "" Then
            MsgBox("Regnskabsnavn skal udfyldes", MsgBoxStyle.Information, evtaNor.Settings.constPROGRAMNAVN)
            ArsRegnskabNavnTextBox.Focus()
            Exit Sub
        End If
        ' Equal values are rejected as well, because the test is greater than or equal.
        If FraDatoDateTimePicker.Value >= TildatoDateTimePicker.Value Then
            MsgBox("Fradato skal være mindre end Tildato", MsgBoxStyle.Information, evtaNor.Settings.constPROGRAMNAVN)
            FraDatoDateTimePicker.Focus()
            Exit Sub
        End If
        ' OrElse short-circuits, so CDbl only runs on text that IsNumeric accepts; zero passes.
        If (Not IsNumeric(TextBoxMomsPct.Text)) OrElse (CDbl(TextBoxMomsPct.Text) < 0) Then
            MsgBox("Momsprocent skal være positivt tal", MsgBoxStyle.Information, evtaNor.Settings.constPROGRAMNAVN)
            TextBoxMomsPct.Focus()
            Exit Sub
        End If
        If cbKopierKontoplan.Checked Then
            ' When nothing has been picked, SelectedValue can be DBNull or Nothing, so both are
            ' checked.
            If IsDBNull(KopierKontoplanFra.SelectedValue) OrElse KopierKontoplanFra.SelectedValue Is Nothing Then
                MsgBox("Kopier Fra skal vælges", MsgBoxStyle.Information, evtaNor.Settings.constPROGRAMNAVN)
                KopierKontoplanFra.Focus()
                Exit Sub
            End If
        End If
        Cursor = Cursors.WaitCursor
        ' Everything below runs only after all four checks pass; any failure above leaves the form
        ' open with focus on the faulty field.
        NyArsRegnskab = DsArsRegnskabEdit.ArsRegnskab.NewArsRegnskabRow
        NyArsRegnskab.AfdelingID = parmAfdelingID
        NyArsRegnskab.ArsRegnskabNavn = ArsRegnskabNavnTextBox.Text
        ' Taking the Date part keeps only the date, dropping the time of day the picker
        ' carries.
        NyArsRegnskab.FraDato = FraDatoDateTimePicker.Value.Date
        NyArsRegnskab.Tildato = TildatoDateTimePicker.Value.Date
        NyArsRegnskab.Afsluttet = False
        NyArsRegnskab.MomsPct = CDec(TextBoxMomsPct.Text)
        If cbKopierKontoplan.Checked Then
            ' Parent holds the source regnskab's key when copying, or 0 when fixed accounts are
            ' created instead.
            NyArsRegnskab.Parent = CInt(KopierKontoplanFra.SelectedValue)
        Else
            NyArsRegnskab.Parent = 0
        End If
        Me.DsArsRegnskabEdit.ArsRegnskab.AddArsRegnskabRow(NyArsRegnskab)
        ' The row is written before any accounts are made, because both branches below read
        ' ArsRegnskabIdent from it.
        Me.ArsRegnskabTableAdapter.Update(Me.DsArsRegnskabEdit.ArsRegnskab)
        If cbKopierKontoplan.Checked Then
            NyArsRegnskab.Parent = CInt(KopierKontoplanFra.SelectedValue)
            ' Copies the chosen regnskab's chart of accounts into the regnskab just saved.
            funcKontoPlan.KopierKontoPlan(CInt(KopierKontoplanFra.SelectedValue), NyArsRegnskab.ArsRegnskabIdent)
        Else

            ' opret regnskab fra Wizard, fast konti
            XSAdapter = New dsArsRegnskabEditTableAdapters.SourceFasteKontiTableAdapter
            ' These adapters are made locally and need the same connection string as the designer
            ' adapters.
            XSAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            XSTable = New dsArsRegnskabEdit.SourceFasteKontiDataTable
            XSAdapter.Fill(XSTable)

            XTAdapter = New dsArsRegnskabEditTableAdapters.TargetFasteKontiTableAdapter
            XTAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            XTTable = New dsArsRegnskabEdit.TargetFasteKontiDataTable

            ' Makes one target row per fixed-account template row, tied to the new regnskab and
            ' with KontoIdent 0. For example, 12 template rows give 12 new rows.
            For Each XSRow In XSTable
                NyKontoTarget = XTTable.NewTargetFasteKontiRow
                NyKontoTarget.ArsRegnskab = CInt(NyArsRegnskab.Item("ArsregnskabIdent"))
                NyKontoTarget.FastKonto = XSRow.FastKontoID
                NyKontoTarget.KontoIdent = 0

                XTTable.AddTargetFasteKontiRow(NyKontoTarget)
            Next

            ' One Update call saves all the rows added in the loop.
            XTAdapter.Update(XTTable)
        End If
        Cursor = Cursors.Default
        ' Setting DialogResult to OK lets the caller tell a saved regnskab from a cancelled
        ' dialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
End Class
