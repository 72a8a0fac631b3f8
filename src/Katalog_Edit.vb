''' <summary>
''' parmYdelseIdent selects the mode: -1 creates a cash sale, 0 creates a subscription, and any
''' other value loads that existing item.
''' </summary>
Public Class Katalog_Edit
    '
    ' Hvis denne variable er 0, opret en ny ydelse (start med tom record). 
    ' Hvis >0 rediger ydelsen med denne ID
    Public parmYdelseIdent As Integer
    '
    Private Sub btnGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGem.Click
        ' Vi skal tjekke om brugeren har indtastet en bogføringskonto.
        '  Hvis der mangler brugerinput afvises opdateringen og brugeren gør opmærksom på, at dette skal udfyldes.
        '
        If CInt(KatalogEdit.Katalog.Rows(0)("KontoIdent")) <= 0 Then
            ' The checks read row 0 directly, so a new item must already have its row added in
            ' Load.
            MessageBox.Show("Du skal angive en bogføringskonto.", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
            BogforKontoComboBox.Focus()
            Return
        End If

        ' Der skal indtastes fakturatekster
        If IsDBNull(KatalogEdit.Katalog.Rows(0)("FakturaTextKort")) OrElse KatalogEdit.Katalog.Rows(0)("FakturaTextKort").ToString = String.Empty Then
            MessageBox.Show("Du skal angive kort fakturatekst.", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
            FakturaTextKortTextBox.Focus()
            Return
        End If
        If IsDBNull(KatalogEdit.Katalog.Rows(0)("FakturaTextLang")) OrElse KatalogEdit.Katalog.Rows(0)("FakturaTextLang").ToString = String.Empty Then
            MessageBox.Show("Du skal angive lang fakturatekst.", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
            FakturaTextLangTextBox.Focus()
            Return
        End If

        ' EndEdit commits the control values still pending in the current row, so UpdateAll sees
        ' them.
        KatalogBindingSource.EndEdit()
        ' UpdateAll inserts a new row or updates an edited one in a single call.
        TableAdapterManager.UpdateAll(KatalogEdit)
        Me.Close()
    End Sub

    Private Sub btnFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFortryd.Click
        ' btnFortryd has DialogResult Ignore, so the caller can tell a cancel from a save, which
        ' closes with Cancel.
        Me.Close()
    End Sub

    Private Sub Katalog_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Initialiser TableAdapters
            '
            KatalogTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            ' Every adapter gets the connection string before its first Fill.
            LookupBetalingsfriTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            LookupPrisPeriodeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            KontoPlanDriftTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

            ' The lookup tables are filled before the item row exists, so the SelectedValue
            ' bindings find matching entries.
            LookupBetalingsfriTableAdapter.Fill(DslookupBetalingsfri.lookupBetalingsfri)
            LookupPrisPeriodeTableAdapter.Fill(DslookupPrisPeriode.lookupPrisPeriode)

            ' Indlæs kontoplan drift
            KontoPlanDriftTableAdapter.Fill(KontoPlanDriftKonti.KontoPlanDrift, My.Settings.currRegnskab)

            Select Case parmYdelseIdent
                Case -1
                    ' Tilføj ny kassesalgs ydelse
                    Me.Text = ("Opret ny ydelse - Kassesalg")
                    Dim NyYdelse As KatalogEdit.KatalogRow = KatalogEdit.Katalog.NewKatalogRow()
                    NyYdelse.Item("AfdelingID") = My.Settings.currAfdeling
                    NyYdelse.Item("Abonnement") = False
                    NyYdelse.Item("ydelseNavn") = "--- Ny Kassesalg ---"
                    ' A cash sale has no price period, payment-free period or prepayment.
                    PrisPeriodeComboBox.Enabled = False
                    BetalingsFriComboBox.Enabled = False
                    ForudBetalingCheckBox.Enabled = False
                    ' The row is added only after its defaults are set, and it becomes the current
                    ' row of KatalogBindingSource.
                    KatalogEdit.Katalog.AddKatalogRow(NyYdelse)

                Case 0
                    Me.Text = "Opret ny ydelse - Abonnement"
                    Dim NyYdelse As KatalogEdit.KatalogRow = KatalogEdit.Katalog.NewKatalogRow()
                    NyYdelse.Item("AfdelingID") = My.Settings.currAfdeling
                    NyYdelse.Item("Abonnement") = True
                    NyYdelse.Item("ydelseNavn") = "--- Ny Abonnement ---"
                    KatalogEdit.Katalog.AddKatalogRow(NyYdelse)

                Case Else
                    ' Rediger eksisterende ydelse
                    KatalogTableAdapter.Fill(KatalogEdit.Katalog, parmYdelseIdent)
                    ' If Fill returns no row, Rows(0) throws, and the Catch below reports it.
                    If CBool(KatalogEdit.Katalog.Rows(0)("Abonnement")) Then
                        Text = ("Redigér ydelse - Abonnement")
                        ' Betalingsfri label kun enabled ved 3 genbetalinger
                        If CShort(KatalogEdit.Katalog.Rows(0)("PrisPeriode")) <> 3 Then
                            BetalingsFriComboBox.Enabled = False
                        End If
                    Else
                        Text = "Redigér ydelse - Kassesalg"
                        PrisPeriodeComboBox.Enabled = False
                        BetalingsFriComboBox.Enabled = False
                        ForudBetalingCheckBox.Enabled = False
                    End If
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PrisPeriodeComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrisPeriodeComboBox.SelectionChangeCommitted
        '' Betalingsfri label kun enabled ved 3 genbetalinger
        Dim nPrisPeriode As Integer = CInt(PrisPeriodeComboBox.SelectedValue)
        ' The payment-free period applies only to price period 3, the same rule Load uses.
        If nPrisPeriode = 3 Then
            BetalingsFriComboBox.Enabled = True
        Else
            BetalingsFriComboBox.Enabled = False
            ' When any other period is chosen, the payment-free value is reset to 0.
            BetalingsFriComboBox.SelectedValue = 0
            ' The box is disabled and never validated, and Mono's EndEdit does not read the
            ' controls: write the 0 to the row here. Mono matches SelectedValue only to a smallint
            ' of the lookup, so the Integer 0 may leave the box empty: the row gets the 0 itself,
            ' and the box shows it from the row.
            CType(KatalogBindingSource.Current, DataRowView)("BetalingsFri") = 0
            BetalingsFriComboBox.DataBindings("SelectedValue").ReadValue()
        End If
    End Sub

End Class
