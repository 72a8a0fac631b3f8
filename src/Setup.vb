' Runs the setup form: on load it points each table adapter at its configured connection string,
' fills the setup datasets and selects the department and fiscal year stored in My.Settings. The
' department list drives the year grid through the FK_ArsRegnskab_Afdeling relation. A change of
' selected year refills that year's opening balances and budget. Buttons open modal dialogs, each
' disposed on close, and refill only the tables named in their handler when the dialog returns OK.
' valgtAfdeling and valgtRegnskab read the current selections as ids and return 0 when there is
' none, which the selection-based actions check first.
Imports System.IO

Partial Public Class Setup
    Inherits System.Windows.Forms.Form

    Private Sub Setup_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated

    End Sub

    Private Sub Setup_Save(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate, Me.FormClosed

    End Sub

    ''' <summary>
    ''' The picture box's image is disposed and then cleared, so the box holds no reference to a
    ''' disposed bitmap.
    ''' </summary>
    Private Sub Setup_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If LogoBilledePictureBox.Image IsNot Nothing Then
            LogoBilledePictureBox.Image.Dispose()
            LogoBilledePictureBox.Image = Nothing
        End If
    End Sub

    Private Sub Setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The user table is read through the login connection string, while the other adapters use
        ' the regular one. These are set before any Fill, and they are set again whenever Load is
        ' re-run after the master-data dialog.
        Me.UserTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdLoginConnStr
        Me.StamDataTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.AfdelingListeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.ArsRegnskabListeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.PrimoSaldiTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.BudgetTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.GebyrerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.KontoPlanTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.RykkerGebyrKontoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        ' Mono's BindingSource drops a relation given as DataMember while the form is being built: set
        ' both again here, and bind the year grid anew once filled (on .NET this changes nothing).
        FKArsRegnskabAfdelingBindingSource.DataMember = "FK_ArsRegnskab_Afdeling"
        PortoKontoNavnBindingSource.DataMember = "PortoKontoNavn"
        Me.AfdelingListeTableAdapter.Fill(Me.DsSetup.AfdelingListe)
        Me.StamDataTableAdapter.Fill(Me.DsSetup.StamData)
        Me.ArsRegnskabListeTableAdapter.Fill(Me.DsSetup.ArsRegnskabListe)
        Me.GebyrerTableAdapter.Fill(Me.DsAfdeling.Gebyrer)
        Me.KontoPlanTableAdapter.Fill(Me.DsSetup.KontoPlan)
        Me.RykkerGebyrKontoTableAdapter.Fill(Me.DsSetup.RykkerGebyrKonto)
        ' The user list is filled for the ForeningIdent held in settings.
        Me.UserTableAdapter.Fill(Me.DsSetup.User, My.Settings.ForeningIdent)
        ArsRegnskabListeDataGridView.DataSource = Nothing
        ArsRegnskabListeDataGridView.DataSource = FKArsRegnskabAfdelingBindingSource

        ' These boxes show the department and year stored in My.Settings, which is not necessarily
        ' what is selected in the grids.
        TextBoxcurrAfdeling.Text = funcForening.getAfdelingNavn(My.Settings.currAfdeling)
        TextBoxcurrRegnskab.Text = funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab)

        ' StamData must hold at least one row, and only its first row is read. A DBNull flag hides
        ' the matching text box; otherwise the stored value sets Visible, so a stored True shows
        ' it.
        If Not IsDBNull(DsSetup.StamData.Rows(0).Item("MedlCheck1")) Then
            MedlCheck1TekstTextBox.Visible = DsSetup.StamData.Rows(0).Item("MedlCheck1")
        Else
            MedlCheck1TekstTextBox.Visible = False
        End If
        If Not IsDBNull(DsSetup.StamData.Rows(0).Item("MedlCheck2")) Then
            MedlCheck2TekstTextBox.Visible = DsSetup.StamData.Rows(0).Item("MedlCheck2")
        Else
            MedlCheck2TekstTextBox.Visible = False
        End If

        ' Selects the department stored in settings, and Find gives -1 for an id that is not in
        ' the list. This must come before the year is positioned, because the year source only
        ' lists the current department's years.
        AfdelingListeBindingSource.Position = AfdelingListeBindingSource.Find("AfdelingID", My.Settings.currAfdeling)

        ' The same applies to the fiscal year: a missing id gives -1 from Find.
        ' Mono does not move the year grid through ArsRegnskabListeBindingSource, which is chained onto
        ' the grid's own source: position the grid's source.
        FKArsRegnskabAfdelingBindingSource.Position = FKArsRegnskabAfdelingBindingSource.Find("ArsRegnskabIdent", My.Settings.currRegnskab)

        ' DBNull.ToString yields String.Empty, so both a null and an empty logo path clear the
        ' picture box.
        If DsSetup.StamData.Rows(0).Item("Logo").ToString = String.Empty OrElse IsDBNull(DsSetup.StamData.Rows(0).Item("Logo")) Then
            LogoBilledePictureBox.Image = Nothing
        Else
            ' Only a missing file is ignored; the picture box then keeps no image. Any other
            ' failure raised by Image.FromFile, such as an unreadable image, propagates out of
            ' Load. The image is copied, so the file is not kept locked.
            Try
                Using logo As Image = Image.FromFile(DsSetup.StamData.Rows(0).Item("Logo").ToString)
                    LogoBilledePictureBox.Image = New Bitmap(logo)
                End Using
            Catch ex As FileNotFoundException
            End Try
        End If

    End Sub

    ''' <summary>The department selected in the list; 0 when there is none.</summary>
    Private Function valgtAfdeling() As Integer
        ' Current is Nothing when the department list is empty; otherwise the id is read from the
        ' current row's DataRowView.
        If AfdelingListeBindingSource.Current Is Nothing Then Return 0
        Return CInt(CType(AfdelingListeBindingSource.Current, DataRowView)("AfdelingID"))
    End Function

    ''' <summary>The fiscal year selected in the selected department's list; 0 when there is none.</summary>
    Private Function valgtRegnskab() As Integer
        ' Current comes from the relation source, so it only covers the selected department's
        ' years; a department with no year gives 0.
        If FKArsRegnskabAfdelingBindingSource.Current Is Nothing Then Return 0
        Return CInt(CType(FKArsRegnskabAfdelingBindingSource.Current, DataRowView)("ArsRegnskabIdent"))
    End Function

    ''' <summary>
    ''' With department 3 selected the filter reads "AfdelingID = 3"; with none selected it becomes
    ''' "AfdelingID = 0".
    ''' </summary>
    Private Sub AfdelingListeDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles AfdelingListeDataGridView.SelectionChanged
        ' The reminder-fee account list holds every department's account; show the selected one's.
        RykkerGebyrKontoBindingSource.Filter = "AfdelingID = " & valgtAfdeling()
    End Sub

    Private Sub AfdelingListeDataGridView_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles AfdelingListeDataGridView.RowLeave
        ' Mono keeps the year position when the next department's list comes in, and a shorter list
        ' then throws (CurrencyManager.Current, DataGridView.MoveCurrentCell): start on its first year.
        FKArsRegnskabAfdelingBindingSource.Position = 0
    End Sub

    Private Sub ArsRegnskabListeDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles ArsRegnskabListeDataGridView.SelectionChanged
        ' The selected year's opening balances and budget; none when the department has no year.
        If valgtRegnskab() = 0 Then
            DsArsRegnskabEdit.PrimoSaldi.Clear()
            DsArsRegnskabEdit.Budget.Clear()
        Else
            ' Both tables are refilled for the same year, replacing the previous year's rows. The
            ' year buttons below call this handler directly to refresh after changing a year's
            ' data, and it ignores its arguments.
            PrimoSaldiTableAdapter.Fill(DsArsRegnskabEdit.PrimoSaldi, valgtRegnskab())
            BudgetTableAdapter.Fill(DsArsRegnskabEdit.Budget, valgtRegnskab())
        End If
    End Sub

    Private Sub ButtonRedigerStamData_Click(sender As Object, e As EventArgs) Handles ButtonRedigerStamData.Click
        ' Each dialog is disposed when it closes: under Mono one left to the finalizer ended the program
        ' (a GDI+ ArgumentException from Regnskab_Edit's finalizer).
        Using frm As New formSetupForening
            ' On OK the whole Load runs again, so connection strings, every table, the current
            ' names and the logo are all re-read.
            If frm.ShowDialog() = DialogResult.OK Then Setup_Load(sender, e)
        End Using
    End Sub

    Private Sub ButtonKommuner_Click(sender As Object, e As EventArgs) Handles ButtonKommuner.Click
        Using frm As New formSetupKommuner
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonPostnumre_Click(sender As Object, e As EventArgs) Handles ButtonPostnumre.Click
        Using frm As New formSetupPostBy
            ' After the postcode dialog returns OK, only StamData is refilled.
            If frm.ShowDialog() = DialogResult.OK Then StamDataTableAdapter.Fill(DsSetup.StamData)
        End Using
    End Sub

    Private Sub ButtonAktiviteter_Click(sender As Object, e As EventArgs) Handles ButtonAktiviteter.Click
        Using frm As New Aktiviteter
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonNyAfdeling_Click(sender As Object, e As EventArgs) Handles ButtonNyAfdeling.Click
        Using frm As New Afdeling_Edit
            ' Passes 0 as the department id, the same value valgtAfdeling returns for no
            ' selection.
            frm.parmAfdelingID = 0
            If frm.ShowDialog() = DialogResult.OK Then AfdelingListeTableAdapter.Fill(DsSetup.AfdelingListe)
        End Using
    End Sub

    Private Sub ButtonRedigerAfdeling_Click(sender As Object, e As EventArgs) Handles ButtonRedigerAfdeling.Click, AfdelingListeDataGridView.DoubleClick
        If valgtAfdeling() = 0 Then Exit Sub
        Using frm As New formSetupAfdeling
            frm.formSetupAfdelingAfdelingID = valgtAfdeling()
            ' The selected year is passed too, and it is 0 when the department has no year.
            frm.formSetupAfdelingRegnskabID = valgtRegnskab()
            ' The dialog's tabs come in the same order as the detail tabs here.
            frm.tabPageIndex = TabControl3.SelectedIndex
            If frm.ShowDialog() = DialogResult.OK Then
                ' The id is saved before the refill, since refilling the list can move the current
                ' row; Find then returns to the same department. The reminder-fee accounts are
                ' refilled as well, so the filtered view matches the edited department.
                Dim id As Integer = valgtAfdeling()
                AfdelingListeTableAdapter.Fill(DsSetup.AfdelingListe)
                RykkerGebyrKontoTableAdapter.Fill(DsSetup.RykkerGebyrKonto)
                AfdelingListeBindingSource.Position = AfdelingListeBindingSource.Find("AfdelingID", id)
            End If
        End Using
    End Sub

    Private Sub ButtonSletAfdeling_Click(sender As Object, e As EventArgs) Handles ButtonSletAfdeling.Click
        If valgtAfdeling() = 0 Then Exit Sub
        ' A department that has fiscal years is refused with a message. Only a department without
        ' any is offered for deletion, after a Yes/No question.
        If Afdeling_Regnskaber.AfdelingHasRegnskab(valgtAfdeling()) Then
            MsgBox("Afdelingen har regnskaber og kan ikke slettes", MsgBoxStyle.Information, evtaNor.Settings.constPROGRAMNAVN)
        ElseIf MsgBox("Slet afdelingen " & funcForening.getAfdelingNavn(valgtAfdeling()) & "?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, evtaNor.Settings.constPROGRAMNAVN) = MsgBoxResult.Yes Then
            ' The department's row is loaded into a table of its own, marked deleted and written
            ' back through the adapter's Update. The list is then refilled. Rows(0) requires the
            ' selected id to be found.
            Dim afd As New dsAfdeling_Edit.AfdelingDataTable
            Dim ta As New dsAfdeling_EditTableAdapters.AfdelingTableAdapter
            ta.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            ta.Fill(afd, valgtAfdeling())
            afd.Rows(0).Delete()
            ta.Update(afd)
            AfdelingListeTableAdapter.Fill(DsSetup.AfdelingListe)
        End If
    End Sub

    Private Sub ButtonNyRegnskab_Click(sender As Object, e As EventArgs) Handles ButtonNyRegnskab.Click
        ' New years are created under the selected department, so one must be selected first.
        If valgtAfdeling() = 0 Then Exit Sub
        Using frm As New Regnskab_Opret
            frm.parmAfdelingID = valgtAfdeling()
            If frm.ShowDialog() = DialogResult.OK Then ArsRegnskabListeTableAdapter.Fill(DsSetup.ArsRegnskabListe)
        End Using
    End Sub

    Private Sub ButtonRedigerRegnskab_Click(sender As Object, e As EventArgs) Handles ButtonRedigerRegnskab.Click, ArsRegnskabListeDataGridView.DoubleClick
        If valgtRegnskab() = 0 Then Exit Sub
        Using frm As New Regnskab_Edit
            frm.parmRegnskab = valgtRegnskab()
            If frm.ShowDialog() = DialogResult.OK Then ArsRegnskabListeTableAdapter.Fill(DsSetup.ArsRegnskabListe)
        End Using
    End Sub

    Private Sub ButtonSletRegnskab_Click(sender As Object, e As EventArgs) Handles ButtonSletRegnskab.Click
        If valgtRegnskab() = 0 Then Exit Sub
        If MsgBox("Slet regnskabet " & funcArsRegnskab.getRegnskabNavn(valgtRegnskab()) & " med kontoplan?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, evtaNor.Settings.constPROGRAMNAVN) = MsgBoxResult.Yes Then
            ' Deletion is left to SletRegnskab, and the prompt tells the user that the chart of
            ' accounts goes with the year. Afterwards the year list is refilled so the removed
            ' year disappears.
            Afdeling_Regnskaber.SletRegnskab(valgtRegnskab())
            ArsRegnskabListeTableAdapter.Fill(DsSetup.ArsRegnskabListe)
        End If
    End Sub

    Private Sub ButtonAfslutRegnskab_Click(sender As Object, e As EventArgs) Handles ButtonAfslutRegnskab.Click
        If valgtRegnskab() = 0 Then Exit Sub
        ' afslutDrift acts on the selected year. Calling the selection handler afterwards re-reads
        ' that year's opening balances and budget.
        funcArsRegnskab.afslutDrift(valgtRegnskab())
        ArsRegnskabListeDataGridView_SelectionChanged(sender, e)
    End Sub

    Private Sub ButtonKontoPlan_Click(sender As Object, e As EventArgs) Handles ButtonKontoPlan.Click
        If valgtRegnskab() = 0 Then Exit Sub
        Using frm As New KontoPlan
            frm.parmKontoPlanArsRegnskab = valgtRegnskab()
            frm.ShowDialog()
        End Using
        ' This reload runs whatever the dialog returns, unlike the budget button, which reloads
        ' only on OK.
        ArsRegnskabListeDataGridView_SelectionChanged(sender, e)
    End Sub

    Private Sub ButtonPrimo_Click(sender As Object, e As EventArgs) Handles ButtonPrimo.Click
        If valgtRegnskab() = 0 Then Exit Sub
        ' The view is reloaded only when getPrimoSaldo returns True.
        If funcArsRegnskab.getPrimoSaldo(valgtRegnskab()) Then ArsRegnskabListeDataGridView_SelectionChanged(sender, e)
    End Sub

    Private Sub ButtonBudget_Click(sender As Object, e As EventArgs) Handles ButtonBudget.Click
        If valgtRegnskab() = 0 Then Exit Sub
        Using frm As New formBudget
            frm.Regnskab = valgtRegnskab()
            If frm.ShowDialog() = DialogResult.OK Then ArsRegnskabListeDataGridView_SelectionChanged(sender, e)
        End Using
    End Sub

    Private Sub ButtonSkiftRegnskab_Click(sender As Object, e As EventArgs) Handles ButtonSkiftRegnskab.Click
        Using frm As New Afdeling
            ' On OK only the two name boxes are re-read from My.Settings; the grids and their
            ' selections stay as they were.
            If frm.ShowDialog() = DialogResult.OK Then
                TextBoxcurrAfdeling.Text = funcForening.getAfdelingNavn(My.Settings.currAfdeling)
                TextBoxcurrRegnskab.Text = funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab)
            End If
        End Using
    End Sub

End Class
