' Builds an accounting report form that shows balance, operating result, debtor, creditor and
' invoice views for a date range picked within the current accounting period. Each fill method
' loads a typed table through its table adapter and then appends one summary row, whose cells are
' DataTable.Compute sums over the rows just loaded. Load sets every adapter's connection string
' before any picker value is assigned, so the refills that picker changes trigger already use that
' connection. Activated and DatoSkiftet rerun the fills whenever the form regains focus or either
' date changes.
Partial Public Class Regnskab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The adapter gets two periods: the primo period and the chosen range. The Balance row sums
    ''' the same four columns for all account rows.
    ''' </summary>
    Private Sub fillFinansRegnskab()
        ' Primo balance is taken from the fiscal year start up to the day before the chosen start.
        ' A range starting 01-03 gives a primo period ending 28-02, or 29-02 in a leap year. Taking
        ' the date part drops the time of day from the pickers.
        Me.FinansRapportTableAdapter.Fill(Me.DsRegnskabView1.FinansRapport _
                                         , My.Settings.currRegnskab _
                                         , funcArsRegnskab.getRegnskabStartDato(My.Settings.currRegnskab) _
                                         , DateAdd(DateInterval.Day, -1, dtpStartDato.Value.Date) _
                                         , dtpStartDato.Value.Date _
                                         , dtpSlutDato.Value.Date _
                                         )

        ' tilføj balance (positive og negative)
        Dim column1, column2, column3, column4 As DataColumn
        Dim row As dsRegnskabView.FinansRapportRow

        column1 = Me.DsRegnskabView1.FinansRapport.PrimosaldoColumn
        column2 = Me.DsRegnskabView1.FinansRapport.PassiverColumn
        column3 = Me.DsRegnskabView1.FinansRapport.AktiverColumn
        column4 = Me.DsRegnskabView1.FinansRapport.UltimoSaldoColumn

        ' The new row stays outside the table until AddFinansRapportRow, so the Compute calls
        ' below sum only the loaded account rows and do not count the Balance row.
        row = Me.DsRegnskabView1.FinansRapport.NewFinansRapportRow

        ' Compute with a Nothing filter sums the column over every row. For example, Primosaldo
        ' values of 100 and -40 give 60.
        row(column1.ColumnName) = Me.DsRegnskabView1.FinansRapport.Compute("SUM(" & column1.ColumnName & ")", Nothing)
        row(column2.ColumnName) = Me.DsRegnskabView1.FinansRapport.Compute("SUM(" & column2.ColumnName & ")", Nothing)
        row(column3.ColumnName) = Me.DsRegnskabView1.FinansRapport.Compute("SUM(" & column3.ColumnName & ")", Nothing)
        row(column4.ColumnName) = Me.DsRegnskabView1.FinansRapport.Compute("SUM(" & column4.ColumnName & ")", Nothing)
        row.KontoNavn = "Balance"
        ' A null KontoNummer leaves the Balance row with no account number, unlike the loaded
        ' account rows.
        row.SetKontoNummerNull()
        Me.DsRegnskabView1.FinansRapport.AddFinansRapportRow(row)


        ' This runs last, once the table holds both the account rows and the Balance row.
        setFinansRegnskabKolonneFilter()
    End Sub

    ''' <summary>
    ''' Unlike the balance report, this gets only the chosen range. Totals cover seven columns: the
    ''' parent period's result and budget, this period's income, expenses, result and budget, and
    ''' the child period's budget.
    ''' </summary>
    Private Sub fillDriftRegnskab()

        Me.DriftRapportTableAdapter.Fill(Me.DsRegnskabView1.DriftRapport _
                                             , My.Settings.currRegnskab _
                                             , dtpStartDato.Value.Date _
                                             , dtpSlutDato.Value.Date _
                                             )


        ' tilføj totaler

        Dim column1, column2, column3, column4, column5, column6, column7 As DataColumn
        Dim row As dsRegnskabView.DriftRapportRow


        column1 = Me.DsRegnskabView1.DriftRapport.LastBudgetColumn
        column2 = Me.DsRegnskabView1.DriftRapport.LastResultatColumn
        column3 = Me.DsRegnskabView1.DriftRapport.IndtægtColumn
        ' column7 is declared last but assigned here. Each column is paired with its own Compute
        ' line, so the order does not change the totals.
        column7 = Me.DsRegnskabView1.DriftRapport.UdgiftColumn
        column4 = Me.DsRegnskabView1.DriftRapport.DetteResultatColumn
        column5 = Me.DsRegnskabView1.DriftRapport.DetteBudgetColumn
        column6 = Me.DsRegnskabView1.DriftRapport.NextBudgetColumn

        row = Me.DsRegnskabView1.DriftRapport.NewDriftRapportRow

        row(column1.ColumnName) = Me.DsRegnskabView1.DriftRapport.Compute("SUM(" & column1.ColumnName & ")", Nothing)
        row(column2.ColumnName) = Me.DsRegnskabView1.DriftRapport.Compute("SUM(" & column2.ColumnName & ")", Nothing)
        row(column3.ColumnName) = Me.DsRegnskabView1.DriftRapport.Compute("SUM(" & column3.ColumnName & ")", Nothing)
        row(column7.ColumnName) = Me.DsRegnskabView1.DriftRapport.Compute("SUM(" & column7.ColumnName & ")", Nothing)
        row(column4.ColumnName) = Me.DsRegnskabView1.DriftRapport.Compute("SUM(" & column4.ColumnName & ")", Nothing)
        row(column5.ColumnName) = Me.DsRegnskabView1.DriftRapport.Compute("SUM(" & column5.ColumnName & ")", Nothing)
        row(column6.ColumnName) = Me.DsRegnskabView1.DriftRapport.Compute("SUM(" & column6.ColumnName & ")", Nothing)


        row.KontoNavn = "Totaler"
        row.SetKontoNummerNull()
        Me.DsRegnskabView1.DriftRapport.AddDriftRapportRow(row)

        ' Indsæt kolonnenavne
        Me.DriftRegnskabDataGridView.Columns("LastResultatDataGridViewTextBoxColumn").HeaderText = "Resultat " & funcArsRegnskab.getRegnskabSlutDato(funcArsRegnskab.getRegnskabParent(My.Settings.currRegnskab)).ToString("yyyy")
        Me.DriftRegnskabDataGridView.Columns("LastBudgetDataGridViewTextBoxColumn").HeaderText = "Budget " & funcArsRegnskab.getRegnskabSlutDato(funcArsRegnskab.getRegnskabParent(My.Settings.currRegnskab)).ToString("yyyy")
        Me.DriftRegnskabDataGridView.Columns("IndtægtDataGridViewTextBoxColumn").HeaderText = "Indtægter " & funcArsRegnskab.getRegnskabSlutDato(My.Settings.currRegnskab).ToString("yyyy")
        Me.DriftRegnskabDataGridView.Columns("UdgiftDataGridViewTextBoxColumn").HeaderText = "Udgifter " & funcArsRegnskab.getRegnskabSlutDato(My.Settings.currRegnskab).ToString("yyyy")
        Me.DriftRegnskabDataGridView.Columns("DetteResultatDataGridViewTextBoxColumn").HeaderText = "Resultat " & funcArsRegnskab.getRegnskabSlutDato(My.Settings.currRegnskab).ToString("yyyy")
        Me.DriftRegnskabDataGridView.Columns("DetteBudgetDataGridViewTextBoxColumn").HeaderText = "Budget " & funcArsRegnskab.getRegnskabSlutDato(My.Settings.currRegnskab).ToString("yyyy")

        Me.DriftRegnskabDataGridView.Columns("NextBudgetDataGridViewTextBoxColumn").HeaderText = "Budget " & funcArsRegnskab.getRegnskabSlutDato(funcArsRegnskab.getRegnskabChild(My.Settings.currRegnskab)).ToString("yyyy")

        ' kun aktiver knappe hvis regnskabsparent eksisterer:
        CheckBoxLastBudget.Enabled = funcArsRegnskab.getRegnskabParent(My.Settings.currRegnskab) <> 0
        If Not CheckBoxLastBudget.Enabled Then
            CheckBoxLastBudget.Checked = False
        End If
        CheckBoxLastResultat.Enabled = funcArsRegnskab.getRegnskabParent(My.Settings.currRegnskab) <> 0
        If Not CheckBoxLastResultat.Enabled Then
            CheckBoxLastResultat.Checked = False
        End If
        CheckBoxNextBudget.Enabled = funcArsRegnskab.getRegnskabChild(My.Settings.currRegnskab) <> 0
        If Not CheckBoxNextBudget.Enabled Then
            CheckBoxNextBudget.Checked = False
        End If

        setDriftRegnskabKolonneFilter()
    End Sub
    ''' <summary>
    ''' Debtor balances use only the end date, plus the debtor account of the current period and the
    ''' current department. The total row gets OpkrevningsMetode 0, which the selection handler
    ''' treats as the case that blanks and disables the statement and reminder buttons.
    ''' </summary>
    Private Sub fillDebitorer()
        Me.DebitorerTableAdapter1.Fill(Me.DsRegnskabView2.Debitorer, dtpSlutDato.Value.Date, FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab), My.Settings.currAfdeling)
        ' tilføj sum af kunde saldoer
        Dim col As DataColumn = Me.DsRegnskabView2.Debitorer.SaldoColumn
        Dim newRow As dsRegnskabView.DebitorerRow = Me.DsRegnskabView2.Debitorer.NewDebitorerRow

        newRow(col.ColumnName) = Me.DsRegnskabView2.Debitorer.Compute("SUM([" & col.ColumnName & "])", Nothing)
        newRow.OpkrevningsMetode = 0
        newRow.MedlemNavn = "Mellemværende Total"
        Me.DsRegnskabView2.Debitorer.AddDebitorerRow(newRow)
    End Sub

    ''' <summary>
    ''' Creditors are loaded by department alone, so neither picker affects this table.
    ''' </summary>
    Private Sub fillKreditorer()
        KreditorerTableAdapter1.Fill(Me.DsRegnskabView1.Kreditorer, My.Settings.currAfdeling)
        ' tilføj sum af kunde saldoer
        Dim col As DataColumn = Me.DsRegnskabView1.Kreditorer.SaldoColumn
        Dim newRow As dsRegnskabView.KreditorerRow = Me.DsRegnskabView1.Kreditorer.NewKreditorerRow

        newRow(col.ColumnName) = Me.DsRegnskabView1.Kreditorer.Compute("SUM(" & col.ColumnName & ")", Nothing)
        newRow.KreditorNavn = "Mellemværende Total"
        Me.DsRegnskabView1.Kreditorer.AddKreditorerRow(newRow)
    End Sub

    ''' <summary>
    ''' Each date is checked on its own. An end date outside the period resets to the period end and
    ''' a start date outside resets to the period start. Either reset raises ValueChanged, which
    ''' runs DatoSkiftet and its refills before the fills below run again.
    ''' </summary>
    Private Sub Regnskab_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' kontroller start og slut dato er inden for aktuelle regnskabsperiode
        If Not Dato.DatoIRegnskab(dtpSlutDato.Value, My.Settings.currRegnskab) Then dtpSlutDato.Value = funcArsRegnskab.getRegnskabSlutDato(My.Settings.currRegnskab)
        If Not Dato.DatoIRegnskab(dtpStartDato.Value, My.Settings.currRegnskab) Then dtpStartDato.Value = funcArsRegnskab.getRegnskabStartDato(My.Settings.currRegnskab)

        fillFinansRegnskab()
        fillDebitorer()
        fillKreditorer()

        ' Unlike the other fills, the invoice fill gets the picker values with their time of day.
        ' The form and these event args are passed straight on to setFakturaFilter.
        Me.FakturaerTableAdapter1.Fill(Me.DsRegnskabView1.Fakturaer, My.Settings.currRegnskab, dtpStartDato.Value, dtpSlutDato.Value)
        setFakturaFilter(Me, e)

        fillDriftRegnskab()

    End Sub
    Private Sub Regnskab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The wait cursor stays on while the date assignments below trigger report refills through
        ' DatoSkiftet.
        Me.Cursor = Cursors.WaitCursor

        ' set connstring
        Me.DriftRapportTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.FinansRapportTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.DebitorerTableAdapter1.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.KreditorerTableAdapter1.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Me.FakturaerTableAdapter1.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' These assignments come after the connection strings, so the fills they trigger through
        ' ValueChanged use rdConnStr.
        dtpStartDato.Value = funcArsRegnskab.getRegnskabStartDato(My.Settings.currRegnskab)
        dtpSlutDato.Value = funcArsRegnskab.getRegnskabSlutDato(My.Settings.currRegnskab)
        ' Format "D" writes today as a long date in the current culture.
        TextBoxDagsDato.Text = Format(Today, "D")

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Both pickers share this handler, so changing either date refills every view, though it does
    ''' not call setFakturaFilter.
    ''' </summary>
    Private Sub DatoSkiftet(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpStartDato.ValueChanged, dtpSlutDato.ValueChanged

        ' startdato efter slutdato: sæt startdato en måned før slutdato
        If DateDiff(DateInterval.Day, dtpStartDato.Value, dtpSlutDato.Value) < 0 Then
            dtpStartDato.Value = DateAdd(DateInterval.Month, -1, dtpSlutDato.Value)
        End If

        fillFinansRegnskab()
        fillDriftRegnskab()
        fillDebitorer()
        fillKreditorer()

        Me.FakturaerTableAdapter1.Fill(Me.DsRegnskabView1.Fakturaer, My.Settings.currRegnskab, dtpStartDato.Value, dtpSlutDato.Value)


    End Sub
    ''' <summary>
    ''' The first selected row's collection method sets the button labels. Methods 1 and 3 both show
    ''' "Udskriv" and method 2 shows "Send mail". Any value outside 0 to 3 leaves the buttons as
    ''' they were.
    ''' </summary>
    Private Sub DebitorerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DebitorerDataGridView.SelectionChanged
        'DebitorerDataGridView, MedlemNavn, opkrevningsmetode

        If DebitorerDataGridView.SelectedRows.Count > 0 Then
            Select Case CType(DebitorerDataGridView.SelectedRows(0).Cells("OpkrevningsMetode").Value, Integer)
                ' Method 0 is the value given to the debtor total row, so selecting the total
                ' disables all three buttons.
                Case 0
                    btnUdskrivKontoUdtog.Text = ""
                    btnUdskrivRykker.Text = ""
                    ButtonVisKontoudtog.Text = String.Empty
                    btnUdskrivKontoUdtog.Enabled = False
                    btnUdskrivRykker.Enabled = False
                    ButtonVisKontoudtog.Enabled = False
                Case 1
                    btnUdskrivKontoUdtog.Text = "Udskriv"
                    btnUdskrivRykker.Text = "Udskriv"
                    ButtonVisKontoudtog.Text = "Vis"
                    btnUdskrivKontoUdtog.Enabled = True
                    btnUdskrivRykker.Enabled = True
                    ButtonVisKontoudtog.Enabled = True
                Case 2
                    btnUdskrivKontoUdtog.Text = "Send mail"
                    btnUdskrivRykker.Text = "Send mail"
                    ButtonVisKontoudtog.Text = "Vis"
                    btnUdskrivKontoUdtog.Enabled = True
                    btnUdskrivRykker.Enabled = True
                    ButtonVisKontoudtog.Enabled = True
                Case 3
                    btnUdskrivKontoUdtog.Text = "Udskriv"
                    btnUdskrivRykker.Text = "Udskriv"
                    ButtonVisKontoudtog.Text = "Vis"
                    btnUdskrivKontoUdtog.Enabled = True
                    btnUdskrivRykker.Enabled = True
                    ButtonVisKontoudtog.Enabled = True
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Tabs 2 and 3 disable both pickers and tabs 0, 1 and 4 enable them. Any other index leaves
    ''' the pickers as they were.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click

        Select Case TabControl1.SelectedIndex
            Case 0
                dtpStartDato.Enabled = True
                dtpSlutDato.Enabled = True
            Case 1
                dtpStartDato.Enabled = True
                dtpSlutDato.Enabled = True
            Case 2
                dtpStartDato.Enabled = False
                dtpSlutDato.Enabled = False
            Case 3
                dtpStartDato.Enabled = False
                dtpSlutDato.Enabled = False
            Case 4
                dtpStartDato.Enabled = True
                dtpSlutDato.Enabled = True
        End Select
    End Sub
End Class
