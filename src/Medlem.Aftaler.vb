Partial Class Medlem

    ''' <summary>The chosen agreement's row of viewMedlemAftaler, or Nothing when the member has none.</summary>
    Private Function valgtAftale() As DataRowView
        Return CType(ViewMedlemviewMedlemAftalerBindingSource.Current, DataRowView)
    End Function

    ' A stopped agreement has a SlutDato.
    Private Function aftaleStoppet() As Boolean
        Return Not IsDBNull(valgtAftale()("SlutDato"))
    End Function

    Private Sub btnOpretAftale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpretAftale.Click
        If valgtMedlem() Is Nothing Then Exit Sub
        Dim frm As New AftaleEdit
        frm.Funktion = 1
        frm.parmMedlemIdent = CInt(valgtMedlem()("MedlemIdent"))
        If frm.ShowDialog() = DialogResult.OK Then
            Me.ViewMedlemAftalerTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAftaler)
        End If
    End Sub

    ' An open agreement is edited, a stopped one shown read-only.
    Private Sub btnRedigerAftale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedigerAftale.Click, gwAftaler.DoubleClick
        If valgtAftale() Is Nothing Then Exit Sub
        Dim frm As New AftaleEdit
        frm.Funktion = If(aftaleStoppet(), 3, 2)
        frm.parmAftaleIdent = CInt(valgtAftale()("Aftaleident"))
        If frm.ShowDialog() = DialogResult.OK Then
            Me.ViewMedlemAftalerTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAftaler)
        End If
    End Sub

    ' The same button stops an open agreement and restarts a stopped one as a new agreement.
    Private Sub btnStopStartAftale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopStartAftale.Click
        If valgtAftale() Is Nothing Then Exit Sub
        Dim svar As DialogResult
        If aftaleStoppet() Then
            Dim frm As New AftaleEdit
            frm.Funktion = 4
            frm.parmAftaleIdent = CInt(valgtAftale()("Aftaleident"))
            svar = frm.ShowDialog()
        Else
            Dim frm As New FormStopAftale
            frm.AftaleID = CInt(valgtAftale()("Aftaleident"))
            svar = frm.ShowDialog()
        End If
        If svar = DialogResult.OK Then
            Me.ViewMedlemAftalerTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAftaler)
        End If
    End Sub

    Private Sub btnSletAftale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSletAftale.Click
        If valgtAftale() Is Nothing Then Exit Sub
        If MessageBox.Show("Slet aftalen om " & valgtAftale()("YdelseNavn").ToString & "?", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            funcAftaler.sletAftale(CInt(valgtAftale()("Aftaleident")))
            Me.ViewMedlemAftalerTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAftaler)
        End If
    End Sub

    ' The agreement buttons act on the chosen agreement; Stop / Start names what it will do.
    Private Sub gwAftaler_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gwAftaler.SelectionChanged
        Dim valgt As Boolean = valgtAftale() IsNot Nothing
        btnRedigerAftale.Enabled = valgt
        btnStopStartAftale.Enabled = valgt
        btnSletAftale.Enabled = valgt
        btnStopStartAftale.Text = If(valgt AndAlso aftaleStoppet(), "Start", "Stop")
    End Sub

    ' Hidden and disabled in the designer: settles the chosen subscription to the date beside it.
    Private Sub ButtonOpgoerAbonnement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpgoerAbonnement.Click
        If valgtAftale() Is Nothing Then Exit Sub
        funcAftaler.AbonnementOpgjort(CInt(valgtAftale()("Aftaleident")), DateTimePickerOpgoerAbonnDato.Value.Date)
        Me.ViewMedlemAftalerTableAdapter.Fill(Me.DsviewMedlem.viewMedlemAftaler)
    End Sub
End Class
