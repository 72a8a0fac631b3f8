''' <summary>
''' Re-enrols a member: on load it fills the member row for MedlemID and shows the earlier enrolment
''' period when both dates exist. On OK it sets the chosen date as enrol date, clears the leave
''' date, saves through the table adapter and closes with OK. MedlemID must be set before the form
''' loads.
''' </summary>
Public Class FormGenindmeld
    Public MedlemID As Integer

    Private Sub FormGenindmeld_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection must be set before Fill so the query uses the configured database.
        MedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlemmerTableAdapter.Fill(Me.DsGenindmeld.Medlemmer, Me.MedlemID)


        ' Check ob det er gamle medlemsdata eller nyt medlem. Gamle medlemsdata skal være udfyldt og udmeldt skal være udfyldt
        If Not IsDBNull(DsGenindmeld.Medlemmer.Rows(0).Item("MedlemIndmeldDato")) And Not IsDBNull(DsGenindmeld.Medlemmer.Rows(0).Item("MedlemudmeldDato")) Then
            'Gammelt Medlem
            Label5.Text = Format(DsGenindmeld.Medlemmer.Rows(0).Item("MedlemIndmeldDato"), "dd-MM-yyyy") & "  -  " & Format(DsGenindmeld.Medlemmer.Rows(0).Item("MedlemUdmeldDato"), "dd-MM-yyyy")
        Else
            'Nyt medlem
            Label5.Text = "Ikke tidligere indmeldt."
        End If

    End Sub


    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click


        DsGenindmeld.Medlemmer.Rows(0).Item("MedlemIndmeldDato") = DateTimePicker1.Value
        ' A cleared leave date makes the member count as enrolled again.
        DsGenindmeld.Medlemmer.Rows(0).Item("MedlemUdmeldDato") = DBNull.Value

        ' Commits pending bound edits so Update sees them.
        MedlemmerBindingSource.EndEdit()

        MedlemmerTableAdapter.Update(DsGenindmeld)

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
End Class
