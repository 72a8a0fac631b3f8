''' <summary>The agreement buttons of the Medlem window.</summary>
Partial Public Class MedlemTests

    <Fact>
    Public Sub Agreement_buttons_stop_restart_create_and_delete()
        Klub()
        ' Two subscription items get identities 1 and 2: the existing agreement uses item 1, and
        ' the one created later uses item 2.
        TestDb.Exec("INSERT INTO Katalog (YdelseNavn, AfdelingID, Abonnement) VALUES ('Kontingent', 1, 1), ('Bådplads', 1, 1)")
        Dim ann As Integer = Medlem(7, "Ann", #1/1/2020#)
        ' One open agreement, billed up to 1 May 2026.
        TestDb.Exec("INSERT INTO Aftaler (MedlemIdent, YdelseIdent, StartDato, [OpkrævetTilDato]) VALUES (@p0, 1, @p1, @p2)", ann, #2/1/2026#, #5/1/2026#)
        Dim w = Vindue(ann)
        Dim aftaler = w.ViewMedlemviewMedlemAftalerBindingSource
        Assert.Equal(1, aftaler.Count)
        ' Mono clicks no button on a tab page that is not showing.
        Dim side As Control = w.btnStopStartAftale
        ' Walks up the parents to the tab page holding the agreement buttons, so it can be
        ' selected.
        Do Until TypeOf side Is TabPage
            side = side.Parent
        Loop
        CType(side.Parent, TabControl).SelectedTab = CType(side, TabPage)

        UiHelper.OnDialog(Of FormStopAftale)(Sub(f) f.ButtonOK.PerformClick())
        w.btnStopStartAftale.PerformClick()
        ' Stopping with the dialog's defaults ends the agreement the day before its billed-to
        ' date: 1 May 2026 gives 30 April.
        Assert.Equal(#4/30/2026#, CDate(TestDb.Scalar("SELECT SlutDato FROM Aftaler WHERE Aftaleident = 1")))

        UiHelper.OnDialog(Of AftaleEdit)(Sub(f)
                                             Assert.Equal(4S, f.Funktion)
                                             f.btnGem.PerformClick()
                                         End Sub)
        ' On the now stopped agreement, the same button restarts it through AftaleEdit in mode 4,
        ' which adds a second agreement.
        w.btnStopStartAftale.PerformClick()
        Assert.Equal(2, aftaler.Count)

        UiHelper.OnDialog(Of AftaleEdit)(Sub(f)
                                             Assert.Equal(1S, f.Funktion)
                                             Assert.Equal("", f.cbYdelse.Text)
                                             f.cbYdelse.SelectedValue = 2
                                             f.btnGem.Focus()
                                             f.btnGem.PerformClick()
                                         End Sub)
        ' Opret aftale opens the dialog in mode 1 with no item picked.
        w.btnOpretAftale.PerformClick()
        Assert.Equal(3, aftaler.Count)
        Assert.Equal(ann, CInt(TestDb.Scalar("SELECT MedlemIdent FROM Aftaler WHERE YdelseIdent = 2")))

        ' Answers the delete confirmation with Yes.
        Dim svar = UiHelper.AnswerMessageBoxes(DialogResult.Yes)
        w.btnSletAftale.PerformClick()
        ' The deletion shows both in the bound list and in the table.
        Assert.Equal(2, aftaler.Count)
        Assert.Equal(2, CInt(TestDb.Scalar("SELECT COUNT(*) FROM Aftaler")))
        UiHelper.StopWatching()
        w.Close()
    End Sub

End Class
