' Each time the form is activated, it shows or hides two tabs depending on whether
' funcArsRegnskab.RegnskabAfsluttet returns true for the current regnskab. It then reloads every
' dataset from the current regnskab and afdeling settings and prepares the fields on the selected
' tab. Pressing Enter moves focus forward like Tab.
Partial Public Class KasseKladde
    Inherits System.Windows.Forms.Form

    Private Sub KasseKladde_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        If (funcArsRegnskab.RegnskabAfsluttet(My.Settings.currRegnskab)) Then
            ' The Contains checks let this run on every activation without removing a missing page
            ' or adding a page twice. Re-added pages go to the end of the tab collection.
            If TabControl1.Contains(TabPage2) Then
                TabControl1.TabPages.Remove(TabPage2)
            End If
            If TabControl1.Contains(TabPage3) Then
                TabControl1.TabPages.Remove(TabPage3)
            End If
        Else
            If Not TabControl1.Contains(TabPage2) Then
                TabControl1.TabPages.Add(TabPage2)
            End If
            If Not TabControl1.Contains(TabPage3) Then
                TabControl1.TabPages.Add(TabPage3)
            End If
        End If

        Me.Cursor = Cursors.WaitCursor

        DebitorKonto = FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab)

        ' Reloading on every activation means changes made in other forms appear when the user
        ' returns here.
        PosteringOversigtTableAdapter.Fill(DsKasseKladde.PosteringOversigt, My.Settings.currRegnskab)
        FakturaKladdeTableAdapter.Fill(DsKasseKladde.FakturaKladde, My.Settings.currAfdeling)
        FakturaKladdeOversigtTableAdapter.Fill(DsKasseKladde.FakturaKladdeOversigt, My.Settings.currAfdeling)
        IndbetalingTableAdapter.Fill(DsKasseKladde.Indbetaling, My.Settings.currRegnskab)

        ' Each lookup gets today's date, the debitor account and the afdeling, and fetches that
        ' account again rather than reusing DebitorKonto.
        SkyldigeMedlemmerTableAdapter.Fill(DslookupMedlem.SkyldigeMedlemmer, Today(), FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab), My.Settings.currAfdeling)
        SkyldigeMedlemmerNavnTableAdapter.Fill(DslookupMedlem.SkyldigeMedlemmerNavn, Today(), FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab), My.Settings.currAfdeling)
        SkyldigeMedlemmerAdresseTableAdapter.Fill(DslookupMedlem.SkyldigeMedlemmerAdresse, Today(), FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab), My.Settings.currAfdeling)

        ' Only index 2 does any work. The other cases are empty.
        Select Case TabControl1.SelectedIndex
            Case 0
            Case 1
            Case 2
                ' A bilag number is fetched each time that tab is active when the form is
                ' activated.
                TextBoxBilagNr.Text = funcKasseKladde.getBilagNummer().ToString

                'nulstil koteringsalg
                MedlemBokseTomme()
                TextBoxFakturaNummerSoeg.Focus()
            Case 3
            Case 4
        End Select
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub KasseKladde_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If (e.KeyChar = Chr(Keys.Enter)) Then
            ' The arguments move forward through tab-stop controls only, including nested ones,
            ' and wrap from the last control to the first.
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

End Class
