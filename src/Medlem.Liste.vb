' A member list window. Load points the data adapters at the login's customer database, fills the
' age groups and sets the posting period. Each activation refills the members with their
' agreements, activities, postings and balances, sets which optional controls show, and reapplies
' the filter from the yellow boxes and radio buttons. The buttons open modal dialogs to create,
' edit, delete, resign or re-enrol a member. After a confirmed change, visMedlem refills the
' window and moves back to that member by its ident.
Partial Class Medlem
    Inherits System.Windows.Forms.Form

    Private Sub Medlem_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MedlemCPRMaskedTextBox.Visible = My.Settings.VisCpr
        ' Postings are fetched for the period between the two pickers. Balances are fetched at the
        ' period's end date for currAfdeling.
        Me.PosteringerTableAdapter.Fill(Me.DsviewMedlem.Posteringer, Me.PeriodeStartDateTimePicker.Value, Me.PeriodeSlutDateTimePicker.Value)
        Me.ViewMedlemAftalerTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAftaler)
        Me.ViewMedlemTableAdapter.Fill(Me.DsviewMedlem.viewMedlem)
        Me.ViewMedlemAktiviteterTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAktiviteter)
        Me.SaldiTableAdapter.Fill(Me.DsviewMedlem.Saldi, Me.PeriodeSlutDateTimePicker.Value, My.Settings.currAfdeling)
        ' Mono's grid binds its columns only when it binds, and before the members are filled the lists of their
        ' activities, agreements and postings have no columns yet: bind the three grids again.
        For Each g As DataGridView In {DataGridView3, gwAftaler, DataGridView1}
            Dim kilde As Object = g.DataSource
            g.DataSource = Nothing
            g.DataSource = kilde
        Next
        ' A positive soegMedlem moves the list to that member, found by MedlemIdent.
        If soegMedlem > 0 Then
            Me.ViewMedlemBindingSource.Position = Me.ViewMedlemBindingSource.Find("MedlemIdent", soegMedlem)
        End If
        Me.TilskudKrevetKontoTableAdapter.Fill(Me.DsStatistik.TilskudKrevetKonto, My.Settings.currRegnskab)

        ' The account choice only holds a value while its checkbox is ticked, so an unticked box
        ' leaves no account selected.
        If CheckBoxKrevetFakturering.Checked = False Then
            ComboBoxKrevetKonto.SelectedIndex = -1
        End If
        ComboBoxKrevetKonto.Enabled = CheckBoxKrevetFakturering.Checked
        NumericUpDownKrevedeMaaneder.Enabled = CheckBoxKrevedeMaaneder.Checked
        ' The same rule applies to the months: unticked means 0 and a disabled box.
        If CheckBoxKrevedeMaaneder.Checked = False Then
            NumericUpDownKrevedeMaaneder.Value = 0
        End If

        Me.MedlCheckTableAdapter.Fill(Me.DsviewMedlem.MedlCheck)

        ' MedlCheck must return at least one row. A DBNull flag hides both the caption and its
        ' text box, just as False does.
        If Not IsDBNull(Me.DsviewMedlem.MedlCheck.Rows(0).Item("MedlCheck1")) Then
            MedlCheck1TekstLabel1.Visible = CBool(Me.DsviewMedlem.MedlCheck.Rows(0).Item("MedlCheck1"))
        Else
            MedlCheck1TekstLabel1.Visible = False
        End If
        MedlemCheck1TextBox.Visible = MedlCheck1TekstLabel1.Visible

        If Not IsDBNull(Me.DsviewMedlem.MedlCheck.Rows(0).Item("MedlCheck2")) Then
            MedlCheck2TekstLabel1.Visible = CBool(Me.DsviewMedlem.MedlCheck.Rows(0).Item("MedlCheck2"))
        Else
            MedlCheck2TekstLabel1.Visible = False
        End If
        MedlemCheck2TextBox.Visible = MedlCheck2TekstLabel1.Visible

        ' The refilled rows are unfiltered, so the current filter boxes are applied again.
        setFilter()
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Mono's BindingSource drops a relation given as DataMember while the form is being built: set
        ' them again before Show makes the handles and checks the bindings (on .NET this changes nothing).
        ViewMedlemviewMedlemAftalerBindingSource.DataMember = "viewMedlem_viewMedlemAftaler"
        ViewMedlemdsviewMedlemAktiviteterBindingSource.DataMember = "viewMedlem_dsviewMedlemAktiviteter"
        ViewMedlemPosteringerBindingSource.DataMember = "viewMedlem_Posteringer"
        ViewMedlemSaldiBindingSource.DataMember = "viewMedlem_Saldi"
    End Sub

    Private Sub Medlem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Every adapter uses the customer database of the login before the first Fill.
        For Each adapter As InitAdapterBase In New InitAdapterBase() {ViewMedlemTableAdapter, ViewMedlemAftalerTableAdapter, ViewMedlemAktiviteterTableAdapter,
                PosteringerTableAdapter, SaldiTableAdapter, MedlCheckTableAdapter}
            ' The six adapters share InitAdapterBase, so one loop covers them. The two DsStatistik
            ' adapters are set one by one below.
            adapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Next
        ViewStatistikAldersGrupperTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        TilskudKrevetKontoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Age groups are filled once per load, not on every activation.
        Me.ViewStatistikAldersGrupperTableAdapter.Fill(Me.DsStatistik.viewStatistikAldersGrupper)
        ' The account shows the last KontoVisDage days up to today.
        PeriodeSlutDateTimePicker.Value = Today
        ' With KontoVisDage = 30 on 15 March, the period runs from 13 February to 15 March. Each
        ' new picker value raises ValueChanged, so these two lines already refill postings and
        ' balances through Periode_ValueChanged.
        PeriodeStartDateTimePicker.Value = Today.AddDays(-My.Settings.KontoVisDage)
    End Sub

    ''' <summary>
    ''' Shows the members whose number starts with, and whose name and address hold, what is typed
    ''' in the yellow boxes: the enrolled (not resigned by today), the resigned, or all.
    ''' </summary>
    Private Sub setFilter()
        ' Each non-empty box adds one condition, and the conditions are joined with AND. An empty
        ' list gives an empty Filter, which shows every row.
        Dim filter As New List(Of String)
        If MedlemNrFilter.Text <> "" Then
            ' The number is compared as text so that a trailing % makes a prefix match: "12"
            ' matches 12, 120 and 1234.
            filter.Add("CONVERT(MedlemNummer, 'System.String') LIKE '" & likeTekst(MedlemNrFilter.Text) & "%'")
        End If
        If MedlemNavnFilter.Text <> "" Then
            ' Name and address match anywhere in the text, hence the % on both sides.
            filter.Add("MedlemNavn LIKE '%" & likeTekst(MedlemNavnFilter.Text) & "%'")
        End If
        If MedlemAdresseFilter.Text <> "" Then
            filter.Add("MedlemAdresse LIKE '%" & likeTekst(MedlemAdresseFilter.Text) & "%'")
        End If
        ' DataColumn expressions read date literals between # in month/day/year order. The escaped
        ' slashes and the invariant culture keep the local date separator out. The test is strict,
        ' so a resignation dated today already counts as resigned.
        Dim indmeldt As String = "(MedlemUdmeldDato IS NULL OR MedlemUdmeldDato > #" & Today.ToString("MM\/dd\/yyyy", Globalization.CultureInfo.InvariantCulture) & "#)"
        If RadioButtonIndmeldte.Checked Then
            filter.Add(indmeldt)
        ElseIf RadioButtonUdmeldte.Checked Then
            ' The negation selects members with a resignation date on or before today.
            ' RadioButtonAlle adds no condition.
            filter.Add("NOT " & indmeldt)
        End If
        ViewMedlemBindingSource.Filter = String.Join(" AND ", filter)
    End Sub

    ' Typed text in a LIKE pattern: quotes doubled, wildcard and bracket characters taken literally.
    Private Shared Function likeTekst(ByVal tekst As String) As String
        ' Quotes are doubled first, then each [ ] * % is wrapped in brackets. For example, "O'Hara
        ' 50%" becomes "O''Hara 50[%]", and "[" becomes "[[]".
        Return System.Text.RegularExpressions.Regex.Replace(tekst.Replace("'", "''"), "[\[\]*%]", "[$0]")
    End Function

    Private Sub Filter_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedlemNrFilter.TextChanged, MedlemNavnFilter.TextChanged, MedlemAdresseFilter.TextChanged,
            RadioButtonAlle.CheckedChanged, RadioButtonIndmeldte.CheckedChanged, RadioButtonUdmeldte.CheckedChanged
        ' The filter is reapplied on every keystroke. A radio switch raises CheckedChanged on both
        ' buttons, so it is applied twice, with the same result.
        setFilter()
    End Sub

    Private Sub Periode_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PeriodeStartDateTimePicker.ValueChanged, PeriodeSlutDateTimePicker.ValueChanged
        ' Either picker changing refetches postings for the new period and balances at the new end
        ' date.
        Me.PosteringerTableAdapter.Fill(Me.DsviewMedlem.Posteringer, Me.PeriodeStartDateTimePicker.Value, Me.PeriodeSlutDateTimePicker.Value)
        Me.SaldiTableAdapter.Fill(Me.DsviewMedlem.Saldi, Me.PeriodeSlutDateTimePicker.Value, My.Settings.currAfdeling)
    End Sub

    ''' <summary>The chosen member's row of viewMedlem, or Nothing when the list is empty.</summary>
    Private Function valgtMedlem() As DataRowView
        ' Current is Nothing when no member passes the filter, which is why every button handler
        ' checks for it first.
        Return CType(ViewMedlemBindingSource.Current, DataRowView)
    End Function

    ''' <summary>Reloads the window, as on activation, and moves to the member.</summary>
    Private Sub visMedlem(ByVal MedlemIdent As Integer)
        ' A full refresh shows the dialog's changes. The member is then found by ident rather than
        ' by old position, since refilling and filtering can move rows.
        Medlem_Activated(Me, EventArgs.Empty)
        Me.ViewMedlemBindingSource.Position = Me.ViewMedlemBindingSource.Find("MedlemIdent", MedlemIdent)
    End Sub

    ' Never enrolled or already resigned: the member is enrolled again rather than resigned.
    Private Function skalGenindmeldes(ByVal medlem As DataRowView) As Boolean
        ' Example: an enrolment date with a null resignation date gives False, so the member is
        ' resigned. A null enrolment date, or any resignation date, gives True.
        Return IsDBNull(medlem("MedlemIndmeldDato")) OrElse Not IsDBNull(medlem("MedlemUdmeldDato"))
    End Function

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Using frm As New MedlemEdit
            ' An ident of -1 opens the editor for a new member. After OK, the new ident is read
            ' from the first row of the dialog's Medlemmer table.
            frm.parmMedlemIdent = -1
            If frm.ShowDialog() = DialogResult.OK Then
                visMedlem(CInt(frm.DsMedlem.Medlemmer.Rows(0)("MedlemIdent")))
            End If
        End Using
    End Sub

    ''' <summary>
    ''' A double-click in the member grid opens the same editor as the button.
    ''' </summary>
    Private Sub btnRedgider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedgider.Click, MedlemGridView.DoubleClick
        If valgtMedlem() Is Nothing Then Exit Sub
        Using frm As New MedlemEdit
            frm.parmMedlemIdent = CInt(valgtMedlem()("MedlemIdent"))
            If frm.ShowDialog() = DialogResult.OK Then
                visMedlem(frm.parmMedlemIdent)
            End If
        End Using
    End Sub

    Private Sub MedlemGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedlemGridView.SelectionChanged
        ' The same button resigns an enrolled member and enrols a resigned one again.
        If valgtMedlem() IsNot Nothing AndAlso skalGenindmeldes(valgtMedlem()) Then
            ' & marks the access key in both captions.
            ButtonUdmeld.Text = "&Genindmeld"
        Else
            ButtonUdmeld.Text = "&Udmeld"
        End If
    End Sub

    Private Sub btnSlet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSlet.Click
        If valgtMedlem() Is Nothing Then Exit Sub
        Dim MedlemIdent As Integer = CInt(valgtMedlem()("MedlemIdent"))
        Try
            ' A member with postings is refused before any confirmation is asked. Errors from the
            ' check or from the deletion are shown with the handler's name in front.
            If funcMedlem.isMedlemPosteringer(MedlemIdent) Then
                MessageBox.Show("Medlemmet har posteringer og kan ikke slettes.", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf MessageBox.Show("Slet " & valgtMedlem()("MedlemNavn").ToString & "?", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                funcMedlem.sletMedlem(MedlemIdent)
                Medlem_Activated(Me, EventArgs.Empty)
            End If
        Catch ex As Exception
            MessageBox.Show("Medlem.btnSlet_Click: " & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonUdmeld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUdmeld.Click
        If valgtMedlem() Is Nothing Then Exit Sub
        Dim MedlemIdent As Integer = CInt(valgtMedlem()("MedlemIdent"))
        Dim svar As DialogResult
        ' This is the same test that sets the button caption, so the dialog opened matches the
        ' caption shown.
        If skalGenindmeldes(valgtMedlem()) Then
            Using frm As New FormGenindmeld
                frm.MedlemID = MedlemIdent
                ' The result is kept before Using disposes the dialog. Only OK leads to a reload.
                svar = frm.ShowDialog()
            End Using
        Else
            Using frm As New FormUdmeldMedlem
                frm.MedlemID = MedlemIdent
                svar = frm.ShowDialog()
            End Using
        End If
        If svar = DialogResult.OK Then
            visMedlem(MedlemIdent)
        End If
    End Sub

    Private Sub btnRedigerAktiviteter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedigerAktiviteter.Click
        If valgtMedlem() Is Nothing Then Exit Sub
        Using frm As New MedlemAktiviteter
            frm.parmMedlemID = CInt(valgtMedlem()("MedlemIdent"))
            frm.ShowDialog()
        End Using
        ' Whatever the dialog returns, only the activities are refilled. The member list and its
        ' position stay as they were.
        Me.ViewMedlemAktiviteterTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAktiviteter)
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' A voucher is shown or printed for the chosen posting, so only with one chosen.
        gbBilag.Enabled = DataGridView1.SelectedRows.Count > 0
    End Sub

    Private Sub ButtonSendMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSendMail.Click
        ' Nothing is refilled after the mass mailing dialog.
        Using frm As New formMasseUdsendelse
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonVisOpkrOversigt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisOpkrOversigt.Click
        Using frm As New MedlemOpkrevningOversigt
            frm.ShowDialog()
        End Using
        ' The collection overview can change member data, so the whole window is refilled
        ' afterwards, whatever the dialog returns.
        Medlem_Activated(Me, EventArgs.Empty)
    End Sub

End Class
