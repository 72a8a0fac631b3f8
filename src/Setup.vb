Imports System.IO

Partial Public Class Setup
    Inherits System.Windows.Forms.Form

    Private Sub Setup_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated

    End Sub

    Private Sub Setup_Save(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate, Me.FormClosed

    End Sub

    Private Sub Setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Connection strings must be set before any Fill below. The user table reads through the
        ' login connection; every other adapter uses the main data connection.
        Me.UserTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdLoginConnStr
        Me.StamDataTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.AfdelingListeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.ArsRegnskabListeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.PrimoSaldiTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.BudgetTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.GebyrerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.KontoPlanTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.RykkerGebyrKontoTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Me.AfdelingListeTableAdapter.Fill(Me.DsSetup.AfdelingListe)
        Me.StamDataTableAdapter.Fill(Me.DsSetup.StamData)
        Me.ArsRegnskabListeTableAdapter.Fill(Me.DsSetup.ArsRegnskabListe)
        Me.GebyrerTableAdapter.Fill(Me.DsAfdeling.Gebyrer)
        Me.KontoPlanTableAdapter.Fill(Me.DsSetup.KontoPlan)
        Me.RykkerGebyrKontoTableAdapter.Fill(Me.DsSetup.RykkerGebyrKonto)
        ' Only users belonging to the association in the ForeningIdent setting are loaded.
        Me.UserTableAdapter.Fill(Me.DsSetup.User, My.Settings.ForeningIdent)

        ' Both boxes show names looked up from the ids saved in the settings, not the rows
        ' selected in the lists.
        TextBoxcurrAfdeling.Text = funcForening.getAfdelingNavn(My.Settings.currAfdeling)
        TextBoxcurrRegnskab.Text = funcArsRegnskab.getRegnskabNavn(My.Settings.currRegnskab)

        ' StamData must hold at least one row, because Rows(0) throws on an empty table. Only the
        ' first row is read. The DBNull test is needed because the flag is converted to a Boolean
        ' for Visible, and a null flag would fail that conversion. A null flag hides the text box.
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

        ' Find returns -1 when no department has the current id. In that case no saved department
        ' matches a row.
        AfdelingListeBindingSource.Position = AfdelingListeBindingSource.Find("AfdelingID", My.Settings.currAfdeling)

        ' The same applies to the fiscal year: a missing id gives -1 from Find.
        ArsRegnskabListeBindingSource.Position = ArsRegnskabListeBindingSource.Find("ArsRegnskabIdent", My.Settings.currRegnskab)

        ' DBNull.ToString returns an empty string, so the first test already catches a null logo.
        ' The second test never decides the outcome.
        If DsSetup.StamData.Rows(0).Item("Logo").ToString = String.Empty OrElse IsDBNull(DsSetup.StamData.Rows(0).Item("Logo")) Then
            LogoBilledePictureBox.Image = Nothing
        Else
            ' Only a missing file is ignored; the picture box then keeps no image. Any other
            ' failure raised by Image.FromFile, such as an unreadable image, propagates out of
            ' Load. Image.FromFile keeps the file locked while the image is in use.
            Try
                LogoBilledePictureBox.Image = Image.FromFile(DsSetup.StamData.Rows(0).Item("Logo").ToString)
            Catch ex As FileNotFoundException
            End Try
        End If

    End Sub

End Class
