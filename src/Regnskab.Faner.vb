' Handles the tab pages of the accounting form. Its buttons copy the period pickers and option
' checkboxes into report dialogs, open account cards, print or mail account statements and
' reminders, and drive invoice collection. The start and end date pickers and
' My.Settings.currRegnskab are the shared state passed into the reports and the table refills. The
' invoice grid is filtered on the client through its BindingSource by setFilter, which every
' invoice filter textbox and radio button calls. The grid is reloaded from FakturaerTableAdapter1
' after collection or a medium change. CellFormatting handlers highlight rows whose key column is
' null, and the column checkboxes keep grid columns in step with the report options.
Partial Public Class Regnskab
    Inherits System.Windows.Forms.Form

#Region "Form Designer Events"

    ''' <summary>
    ''' Copies all seven column checkboxes of the operations grid into the report. These are the
    ''' same boxes that setDriftRegnskabKolonneFilter uses for column visibility, so the report
    ''' options match the columns shown on screen. visArsRegnskab is False here and True in
    ''' ButtonArsRegnskab_Click, which opens the same report form.
    ''' </summary>
    Private Sub btnUdskrivDriftRegnskab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivDriftRegnskab.Click
        Dim rapport As New DriftRegnskabRapport
        rapport.visArsRegnskab = False
        rapport.FraDato = dtpStartDato.Value
        rapport.TilDato = dtpSlutDato.Value
        rapport.SidsteAarBudget = CheckBoxLastBudget.Checked
        rapport.SidsteAarResultat = CheckBoxLastResultat.Checked
        rapport.DetteAarBudget = CheckBoxThisBudget.Checked
        rapport.DetteAarIndtaegt = CheckBoxThisIndtaegt.Checked
        rapport.DetteAarUdgift = CheckBoxThisUdgifter.Checked
        rapport.DetteAarResultat = CheckBoxThisResultat.Checked
        rapport.NaesteAarBudget = CheckBoxNextBudget.Checked
        rapport.ShowDialog()
    End Sub

    ''' <summary>
    ''' Uses a separate set of checkboxes from btnUdskrivDriftRegnskab_Click. Last year's budget and
    ''' this year's income and expense are forced off, so only four column options reach the report
    ''' from this button.
    ''' </summary>
    Private Sub ButtonArsRegnskab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonArsRegnskab.Click
        Dim rapport As New DriftRegnskabRapport
        rapport.visArsRegnskab = True
        rapport.FraDato = dtpStartDato.Value
        rapport.TilDato = dtpSlutDato.Value
        rapport.SidsteAarBudget = False
        rapport.SidsteAarResultat = CheckBoxSidsteAarResultat.Checked
        rapport.DetteAarBudget = CheckBoxDettAarBudget.Checked
        rapport.DetteAarIndtaegt = False
        rapport.DetteAarUdgift = False
        rapport.DetteAarResultat = CheckBoxDetteAarResultat.Checked
        rapport.NaesteAarBudget = CheckBoxNaesteAarBudget.Checked
        rapport.ShowDialog()
    End Sub

    Private Sub ButtonAfslutRegnskab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAfslutRegnskab.Click

        ' The finance grid is reloaded only after afslutDrift returns for the current accounting,
        ' so the grid reflects the state after that call rather than before it.
        funcArsRegnskab.afslutDrift(My.Settings.currRegnskab)
        fillFinansRegnskab()

    End Sub

#End Region

#Region "Rapport Funktioner"

    ''' <summary>
    ''' Each visibility flag mirrors a checkbox that also toggles the matching finance grid column
    ''' through setFinansRegnskabKolonneFilter.
    ''' </summary>
    Private Sub btnUdskrivRegnskabFinans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivRegnskabFinans.Click
        Dim rapport As New FinansRegnskabRapport
        rapport.FraDato = dtpStartDato.Value
        rapport.TilDato = dtpSlutDato.Value
        rapport.visPrimo = CheckBoxVisPrimo.Checked
        rapport.visPassiver = CheckBoxVisPassiver.Checked
        rapport.visAktiver = CheckBoxVisAktiver.Checked
        rapport.visUltimo = CheckBoxVisUltimo.Checked
        rapport.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shared by the button and the grid double-click. The guard skips an empty selection and a row
    ''' whose account ident is DBNull, because CInt on DBNull would throw. The one-letter
    ''' DriftFinans code "F" is what separates this call from btnVisKontoKortDrift_Click.
    ''' </summary>
    Private Sub btnVisKontoKortFinans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisKontoKortFinans.Click, FinansRegnskabDataGridView.DoubleClick
        If FinansRegnskabDataGridView.SelectedRows.Count > 0 AndAlso Not IsDBNull(FinansRegnskabDataGridView.SelectedRows(0).Cells("finansKontoIdent").Value) Then
            Dim rapport As New KontoKort
            rapport.Konto = CInt(FinansRegnskabDataGridView.SelectedRows(0).Cells("finansKontoIdent").Value)
            rapport.StartDato = dtpStartDato.Value
            rapport.SlutDato = dtpSlutDato.Value
            rapport.Regnskab = My.Settings.currRegnskab
            rapport.DriftFinans = "F"
            rapport.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of btnVisKontoKortFinans_Click for the operations grid. It reads the ident from a
    ''' differently named column and passes "D" as the code.
    ''' </summary>
    Private Sub btnVisKontoKortDrift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisKontoKortDrift.Click, DriftRegnskabDataGridView.DoubleClick
        If DriftRegnskabDataGridView.SelectedRows.Count > 0 AndAlso Not IsDBNull(DriftRegnskabDataGridView.SelectedRows(0).Cells("KontoIdentDataGridViewTextBoxColumn").Value) Then
            Dim rapport As New KontoKort
            rapport.Konto = CInt(DriftRegnskabDataGridView.SelectedRows(0).Cells("KontoIdentDataGridViewTextBoxColumn").Value)
            rapport.StartDato = dtpStartDato.Value
            rapport.SlutDato = dtpSlutDato.Value
            rapport.Regnskab = My.Settings.currRegnskab
            rapport.DriftFinans = "D"
            rapport.ShowDialog()
        End If
    End Sub

    Private Sub btnUdskrivDebitorListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivDebitorListe.Click
        ' An ArgumentOutOfRangeException ends the handler without a message. Any other exception
        ' is shown in a message box prefixed with the form and handler name.
        Try
            Dim rapport As New DebitorListeRapport
            ' Taking the date part drops the time of day. For example, a value of 31-12 14:30
            ' becomes 31-12 00:00.
            rapport.Dato = dtpSlutDato.Value.Date
            rapport.ShowDialog()
        Catch ex As ArgumentOutOfRangeException
        Catch ex As Exception
            MessageBox.Show("Regnskab.btnUdskrivDebitorListe_Click: " & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnUdskrivKontoUdtog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivKontoUdtog.Click
        ' Same exception pattern as btnUdskrivDebitorListe_Click: ArgumentOutOfRangeException is
        ' silent and anything else is shown with the handler name.
        Try
            If DebitorerDataGridView.SelectedRows.Count > 0 Then
                ' A fresh LocalReport is loaded from an embedded report definition and handed to
                ' createKontoUdtog. That call fills the report for the selected member before it
                ' is mailed or printed.
                Dim lr As New Microsoft.Reporting.WinForms.LocalReport
                lr.ReportEmbeddedResource = "IxdeRix.KontoUdtog.rdlc"

                funcKontoUdtog.createKontoUdtog(CInt(DebitorerDataGridView.SelectedRows(0).Cells("dgwMedlemIdent").Value), lr)
                ' An OpkrevningsMetode of 2 sends the statement by mail to the row's Email address
                ' using the member name; any other value prints it. A DBNull method value makes
                ' CInt throw, which lands in the general catch.
                If CInt(DebitorerDataGridView.SelectedRows(0).Cells("OpkrevningsMetode").Value) = 2 Then
                    Opkrevning.mailBilag("KontoUdtog", lr, DebitorerDataGridView.SelectedRows(0).Cells("MedlemNavnDataGridViewTextBoxColumn").Value.ToString, DebitorerDataGridView.SelectedRows(0).Cells("Email").Value.ToString)
                    MsgBox("Der er sendt Kontoudtog til " & DebitorerDataGridView.SelectedRows(0).Cells("MedlemNavnDataGridViewTextBoxColumn").Value.ToString, MsgBoxStyle.Information, My.Settings.ProgramNavn)
                Else
                    Report.UdskrivRapport(lr)
                End If
            End If
        Catch ex As ArgumentOutOfRangeException
        Catch ex As Exception
            MessageBox.Show("Regnskab:btnUdskrivKontoUdtog_Click: " & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonVisKontoudtog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisKontoudtog.Click
        If DebitorerDataGridView.SelectedRows.Count > 0 Then
            Dim rapport As New KontoUdtogRapport
            rapport.Medlem = CInt(DebitorerDataGridView.SelectedRows(0).Cells("dgwMedlemIdent").Value)
            rapport.ShowDialog()
        End If
    End Sub

    Private Sub btnUdskrivRykker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivRykker.Click
        Try
            If DebitorerDataGridView.SelectedRows.Count > 0 Then
                ' The fee is booked before the reminder is built, and only when today falls inside
                ' the current accounting period. Otherwise the message names the accounting that
                ' holds today for My.Settings.currAfdeling. The box is then cleared and the
                ' handler exits without producing a reminder.
                If ckOpkrevRykkerGebyr.Checked Then
                    If Dato.DatoIRegnskab(Today, My.Settings.currRegnskab) Then
                        funcKasseKladde.OpkrevRykkerGebyr(CInt(DebitorerDataGridView.SelectedRows(0).Cells("dgwMedlemIdent").Value))
                    Else
                        MsgBox("Dags dato ligger uden for det aktuelle regnskabs periode." & vbCrLf &
                               "Skift regnskab til " & funcArsRegnskab.getRegnskabNavn(funcArsRegnskab.getRegnskabTilhoerendeDato(Today, My.Settings.currAfdeling)) & " for at bogføre rykkergebyr.",
                               MsgBoxStyle.Information, My.Settings.ProgramNavn)
                        ckOpkrevRykkerGebyr.Checked = False
                        Exit Sub
                    End If
                End If

                Dim lr As New Microsoft.Reporting.WinForms.LocalReport
                lr.ReportEmbeddedResource = "IxdeRix.Rykker.rdlc"

                funcRykker.createRykker(CInt(DebitorerDataGridView.SelectedRows(0).Cells("dgwMedlemIdent").Value), lr)
                ' Same delivery rule as the account statement: method 2 mails the reminder,
                ' anything else prints it.
                If CInt(DebitorerDataGridView.SelectedRows(0).Cells("OpkrevningsMetode").Value) = 2 Then
                    Opkrevning.mailBilag("Rykker", lr, DebitorerDataGridView.SelectedRows(0).Cells("MedlemNavnDataGridViewTextBoxColumn").Value.ToString, DebitorerDataGridView.SelectedRows(0).Cells("Email").Value.ToString)
                    MsgBox("Der er sendt Rykker til " & DebitorerDataGridView.SelectedRows(0).Cells("MedlemNavnDataGridViewTextBoxColumn").Value.ToString, MsgBoxStyle.Information, My.Settings.ProgramNavn)
                Else
                    Report.UdskrivRapport(lr)
                End If

                ' Cleared after every completed reminder, so the next reminder does not book
                ' another fee unless the user checks the box again.
                ckOpkrevRykkerGebyr.Checked = False
            End If
        Catch ex As ArgumentOutOfRangeException
        Catch ex As Exception
            MessageBox.Show("Regnskab:btnUdskrivRykker_Click: " & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the button and the grid double-click. It opens the invoice form with the bilag
    ''' number and booking date of the first selected row.
    ''' </summary>
    Private Sub btnVisFaktura_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles FakturaerDataGridView.DoubleClick, btnVisFaktura.Click
        If FakturaerDataGridView.SelectedRows.Count > 0 Then
            Dim frm As New Faktura
            frm.parmFakturaNr = CInt(FakturaerDataGridView.SelectedRows(0).Cells("BilagNummer").Value)
            frm.parmFakturaDato = CDate(FakturaerDataGridView.SelectedRows(0).Cells("BogførDatoDataGridViewTextBoxColumn").Value)
            frm.ShowDialog()
        End If
    End Sub

    Private Sub ButtonOpkrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpkrev.Click

        ' Holding Ctrl while clicking takes this branch. After a confirmation, the selected
        ' invoices are stamped with today's date through FupOpkrev, and no collection dialog is
        ' shown.
        If Control.ModifierKeys = Keys.Control Then
            'Registrer som betalt uden at klikke OK
            If MessageBox.Show("Markerede fakturaer registreres som opkrævede uden at blive opkrævet. I orden ?", "FupOpkrevning", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                For Each row As DataGridViewRow In FakturaerDataGridView.SelectedRows
                    ' A row qualifies only when its posting type is "F" and either it has no
                    ' collection date yet or CheckBoxGenopkrev allows collecting it again.
                    If (IsDBNull(row.Cells("OpkrevetDatoDataGridViewTextBoxColumn").Value) Or CheckBoxGenopkrev.Checked) And row.Cells("colPosteringType").Value.ToString = "F" Then
                        FinansRapportTableAdapter.FupOpkrev(Today, CInt(row.Cells("PosteringIdentDataGridViewTextBoxColumn").Value))
                    End If
                Next
            End If
        Else
            'vis opkrevnings dialog
            For Each row As DataGridViewRow In FakturaerDataGridView.SelectedRows
                If (IsDBNull(row.Cells("OpkrevetDatoDataGridViewTextBoxColumn").Value) Or CheckBoxGenopkrev.Checked) And row.Cells("colPosteringType").Value.ToString = "F" Then
                    ' Uses the same qualification rule as the Ctrl branch. All qualifying rows are
                    ' marked first, and formOpkrevFakturaer opens only after the loop.
                    Opkrevning.setOpkrevningMarkering(CInt(row.Cells("PosteringIdentDataGridViewTextBoxColumn").Value))
                End If
            Next

            Dim frm As New formOpkrevFakturaer
            frm.ShowDialog()
        End If
        ' Runs after both branches, including a cancelled confirmation. It reloads invoices for
        ' the current accounting and date range so that changed collection dates show in the grid.
        FakturaerTableAdapter1.Fill(DsRegnskabView1.Fakturaer, My.Settings.currRegnskab, dtpStartDato.Value, dtpSlutDato.Value)

    End Sub

    Private Sub ButtonSkiftMedie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSkiftMedie.Click
        If FakturaerDataGridView.SelectedRows.Count > 0 Then
            Dim Frm As New formSkiftMedie
            Frm.PosteringIdent = CInt(FakturaerDataGridView.SelectedRows(0).Cells("PosteringIdentDataGridViewTextBoxColumn").Value)
            ' The ident is kept in a local before the dialog because the refill replaces the
            ' grid's rows. It is then used to move the BindingSource back to the same posting.
            Dim PosteringIdent As Integer = CInt(FakturaerDataGridView.SelectedRows(0).Cells("PosteringIdentDataGridViewTextBoxColumn").Value)
            If Frm.ShowDialog() = DialogResult.OK Then
                FakturaerTableAdapter1.Fill(DsRegnskabView1.Fakturaer, My.Settings.currRegnskab, dtpStartDato.Value, dtpSlutDato.Value)
                FakturaerBindingSource1.Position = FakturaerBindingSource1.Find("PosteringIdent", PosteringIdent)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching radio buttons raises CheckedChanged for both the box being unchecked and the one
    ''' being checked, so setFilter runs twice. Both runs rebuild the filter from the current state,
    ''' so the result is the same.
    ''' </summary>
    Private Sub setFakturaFilter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAlle.CheckedChanged, RadioButtonOpkrevne.CheckedChanged, RadioButtonIkkeOpkrevet.CheckedChanged
        setFilter()
    End Sub

    Private Sub FakturaNummerFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FakturaNummerFilter.TextChanged
        ' Typing in one of the three text filters clears the other two, so at most one text
        ' condition is active. Clearing them raises their own TextChanged, but with empty text
        ' they clear nothing and only call setFilter again.
        If FakturaNummerFilter.Text.Length > 0 Then
            MedlemNummerFilter.Text = ""
            MedlemNavnFilter.Text = ""
        End If
        setFilter()
    End Sub

    Private Sub MedlemNummerFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedlemNummerFilter.TextChanged
        If MedlemNummerFilter.Text.Length > 0 Then
            FakturaNummerFilter.Text = ""
            MedlemNavnFilter.Text = ""
        End If
        setFilter()
    End Sub

    Private Sub MedlemNavnFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedlemNavnFilter.TextChanged
        If MedlemNavnFilter.Text.Length > 0 Then
            FakturaNummerFilter.Text = ""
            MedlemNummerFilter.Text = ""
        End If
        setFilter()
    End Sub

    Private Sub setFilter()

        ' Builds a BindingSource filter expression in which every fragment ends with " AND ". The
        ' last five characters are trimmed at the end.
        Dim SQLTekst As String = ""

        If FakturaNummerFilter.Text.Length > 0 Then
            ' Single quotes are doubled so the text stays inside the quoted LIKE pattern; for
            ' example, a'b becomes '*a''b*'. The asterisk on each side matches the text anywhere
            ' in the column.
            SQLTekst = "BilagNummer LIKE '*" & FakturaNummerFilter.Text.Replace("'", "''") & "*' AND "
        ElseIf MedlemNummerFilter.Text.Length > 0 Then
            SQLTekst = "MedlemNummer LIKE '*" & MedlemNummerFilter.Text.Replace("'", "''") & "*' AND "
        ElseIf MedlemNavnFilter.Text.Length > 0 Then
            SQLTekst = "MedlemNavn LIKE '*" & MedlemNavnFilter.Text.Replace("'", "''") & "*' AND "
        End If

        If RadioButtonIkkeOpkrevet.Checked Then
            SQLTekst = SQLTekst & "OpkrevetDato IS NULL AND "
        ElseIf RadioButtonOpkrevne.Checked Then
            SQLTekst = SQLTekst & "OpkrevetDato IS NOT NULL AND "
        ElseIf RadioButtonAlle.Checked Then
            SQLTekst = SQLTekst & ""
        End If

        ' For example, invoice text 12 with RadioButtonIkkeOpkrevet checked gives "BilagNummer
        ' LIKE '*12*' AND OpkrevetDato IS NULL AND ". Trimming five characters leaves "BilagNummer
        ' LIKE '*12*' AND OpkrevetDato IS NULL". With no text and RadioButtonAlle checked, the
        ' string is empty and the filter is cleared.
        If SQLTekst.Length > 5 Then
            FakturaerBindingSource1.Filter = Mid(SQLTekst, 1, SQLTekst.Length - 5)
        Else
            FakturaerBindingSource1.Filter = ""
        End If
    End Sub

#End Region

#Region "DataGridView Float Format Events"

    ''' <summary>
    ''' One bold font is shared by all four CellFormatting handlers, so no new Font is created on
    ''' each formatting event, which fires repeatedly while a grid draws.
    ''' </summary>
    Private Shared ReadOnly boldFont As New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold)

    'Hvis cellens Value er Nothing, skal cellen farves og fonten sættes til bold.
    Private Sub DriftRegnskabDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DriftRegnskabDataGridView.CellFormatting
        ' Only the key column's value is tested. When it is DBNull, the whole row, not just that
        ' cell, gets the light blue background and bold font. The other three handlers apply the
        ' same rule with their own key column.
        If DriftRegnskabDataGridView.Columns(e.ColumnIndex).Name.Equals("KontoNummerDataGridViewTextBoxColumn") Then
            If IsDBNull(e.Value) Then
                For Each cell As DataGridViewCell In DriftRegnskabDataGridView.Rows(e.RowIndex).Cells
                    cell.Style.BackColor = Color.LightBlue
                    cell.Style.Font = boldFont
                Next
            End If
        End If
    End Sub

    'Hvis cellens Value er Nothing, skal cellen farves og fonten sættes til bold.
    Private Sub FinansRegnskabDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FinansRegnskabDataGridView.CellFormatting
        If FinansRegnskabDataGridView.Columns(e.ColumnIndex).Name.Equals("DataGridViewTextBoxColumn9") Then
            If IsDBNull(e.Value) Then
                For Each cell As DataGridViewCell In FinansRegnskabDataGridView.Rows(e.RowIndex).Cells
                    cell.Style.BackColor = Color.LightBlue
                    cell.Style.Font = boldFont
                Next
            End If
        End If
    End Sub

    'Hvis cellens Value er Nothing, skal cellen farves og fonten sættes til bold.
    Private Sub DebitorerDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DebitorerDataGridView.CellFormatting
        If DebitorerDataGridView.Columns(e.ColumnIndex).Name.Equals("MedlemNummerDataGridViewTextBoxColumn") Then
            If IsDBNull(e.Value) Then
                For Each cell As DataGridViewCell In DebitorerDataGridView.Rows(e.RowIndex).Cells
                    cell.Style.BackColor = Color.LightBlue
                    cell.Style.Font = boldFont
                Next
            End If
        End If
    End Sub

    'Hvis cellens Value er Nothing, skal cellen farves og fonten sættes til bold.
    Private Sub KreditorerDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles KreditorerDataGridView.CellFormatting
        If KreditorerDataGridView.Columns(e.ColumnIndex).Name.Equals("KreditorNummerDataGridViewTextBoxColumn") Then
            If IsDBNull(e.Value) Then
                For Each cell As DataGridViewCell In KreditorerDataGridView.Rows(e.RowIndex).Cells
                    cell.Style.BackColor = Color.LightBlue
                    cell.Style.Font = boldFont
                Next
            End If
        End If
    End Sub

#End Region

#Region "DataGridView Kolonne Visible Events"
    'Vis og skjul kolonner i drift regnskabs rapporten.
    Private Sub DriftRegnskabKolonneFilterChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxNextBudget.CheckedChanged, CheckBoxThisBudget.CheckedChanged, CheckBoxThisResultat.CheckedChanged, CheckBoxThisUdgifter.CheckedChanged, CheckBoxThisIndtaegt.CheckedChanged, CheckBoxLastResultat.CheckedChanged, CheckBoxLastBudget.CheckedChanged
        ' Any of the seven checkboxes re-applies all seven visibility settings, not only the one
        ' that changed.
        setDriftRegnskabKolonneFilter()
    End Sub
    ''' <summary>
    ''' A column lookup by name returns Nothing when the column is absent, and setting Visible on it
    ''' then throws. The catch swallows that, and any columns after the failing line keep their
    ''' previous visibility.
    ''' </summary>
    Private Sub setDriftRegnskabKolonneFilter()
        Try
            DriftRegnskabDataGridView.Columns("LastBudgetDataGridViewTextBoxColumn").Visible = CheckBoxLastBudget.Checked
            DriftRegnskabDataGridView.Columns("LastResultatDataGridViewTextBoxColumn").Visible = CheckBoxLastResultat.Checked
            DriftRegnskabDataGridView.Columns("IndtægtDataGridViewTextBoxColumn").Visible = CheckBoxThisIndtaegt.Checked
            DriftRegnskabDataGridView.Columns("UdgiftDataGridViewTextBoxColumn").Visible = CheckBoxThisUdgifter.Checked
            DriftRegnskabDataGridView.Columns("DetteResultatDataGridViewTextBoxColumn").Visible = CheckBoxThisResultat.Checked
            DriftRegnskabDataGridView.Columns("DetteBudgetDataGridViewTextBoxColumn").Visible = CheckBoxThisBudget.Checked
            DriftRegnskabDataGridView.Columns("NextBudgetDataGridViewTextBoxColumn").Visible = CheckBoxNextBudget.Checked
        Catch NREx As NullReferenceException
            'Ignorer disse fejl, da de skose når der skiftes regnskab.
        End Try
    End Sub

    'Vis og skjul kolonner i regnskabs rapporten.
    Private Sub CheckBoxVisPrimo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxVisUltimo.CheckedChanged, CheckBoxVisAktiver.CheckedChanged, CheckBoxVisPassiver.CheckedChanged, CheckBoxVisPrimo.CheckedChanged
        ' Any of the four checkboxes re-applies all four finance column settings.
        setFinansRegnskabKolonneFilter()
    End Sub
    ''' <summary>
    ''' Same pattern for the finance grid. Its designer-named columns are mapped to the primo,
    ''' passiver, aktiver and ultimo checkboxes in that order.
    ''' </summary>
    Private Sub setFinansRegnskabKolonneFilter()
        Try
            FinansRegnskabDataGridView.Columns("DataGridViewTextBoxColumn14").Visible = CheckBoxVisPrimo.Checked
            FinansRegnskabDataGridView.Columns("DataGridViewTextBoxColumn17").Visible = CheckBoxVisPassiver.Checked
            FinansRegnskabDataGridView.Columns("DataGridViewTextBoxColumn15").Visible = CheckBoxVisAktiver.Checked
            FinansRegnskabDataGridView.Columns("DataGridViewTextBoxColumn18").Visible = CheckBoxVisUltimo.Checked
        Catch NREx As NullReferenceException
            'Ignorer disse fejl, da de skose når der skiftes regnskab.
        End Try
    End Sub

#End Region

End Class
