Public Class FormUdmeldMedlem

#Region "Medlem ID"
    ''' <summary>
    ''' Set this before showing the form. Load and OK both filter by it.
    ''' </summary>
    Public MedlemID As Int32
#End Region

#Region "FormUdmeldMedlem_Load"
    Private Sub FormUdmeldMedlem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Winform does not support dynamic connectionstrings in the designer
        ' so we set the connectionstring here manually
        Me.MedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlemmerTableAdapter.Fill(Me.DsUdmeldMedlem.Medlemmer, MedlemID)

    End Sub
#End Region

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        ' Find medlemmets aftaler og stop dem ved udmeldelsesdato

        Dim aftaler As New dsUdmeldMedlem.AftalerDataTable
        Dim aftalerTA As New dsUdmeldMedlemTableAdapters.AftalerTableAdapter

        ' Winform does not support dynamic connectionstrings in the designer
        ' so we set the connectionstring here manually
        aftalerTA.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        aftalerTA.Fill(aftaler, MedlemID)

        For Each aftale As dsUdmeldMedlem.AftalerRow In aftaler

            ' DateDiff counts calendar days from paid-up date to resignation date. Paid to 31-03
            ' and resigning 15-04 gives 15, so the agreement ends 15-04. On the same day or
            ' earlier, it ends at the paid-up date.
            If DateDiff(DateInterval.Day, aftale.OpkrævetTilDato, MedlemUdmeldDatoDateTimePicker.Value) > 0 Then
                ' Taking the date part drops the picker's time of day.
                aftale.SlutDato = MedlemUdmeldDatoDateTimePicker.Value.Date
            Else
                aftale.SlutDato = aftale.OpkrævetTilDato
            End If

        Next

        ' Agreements are saved before the member row, so if the member update fails they stay
        ' ended.
        aftalerTA.Update(aftaler)

        ' Opdater udmeldelsesdato
        Me.DsUdmeldMedlem.Medlemmer.Rows(0)("MedlemUdmeldDato") = MedlemUdmeldDatoDateTimePicker.Value.Date

        Me.MedlemmerBindingSource.EndEdit()

        Me.MedlemmerTableAdapter.Update(Me.DsUdmeldMedlem)

        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()

    End Sub

End Class
