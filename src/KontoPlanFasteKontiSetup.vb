''' <summary>
''' Edits the fixed-account setup for one annual accounting, chosen by parmArsRegnskab, which the
''' caller must set before the form loads. Load fills two lookup tables and the setup table into one
''' dataset. Save writes back only the setup table, while cancel closes without writing.
''' </summary>
Public Class KontoPlanFasteKontiSetup
    ''' <summary>
    ''' Filters the account plan and setup fills and supplies the window title's accounting name.
    ''' </summary>
    Public parmArsRegnskab As Integer
    Private Sub btnFortryd_Click(sender As System.Object, e As System.EventArgs) Handles btnFortryd.Click

        Me.Close()

    End Sub

    Private Sub btnGem_Click(sender As System.Object, e As System.EventArgs) Handles btnGem.Click

        Me.Validate()
        ' Validate and EndEdit push the pending cell edit into the row, so Update also sees the
        ' last edited value.
        Me.FasteKontiSetupBindingSource.EndEdit()

        ' Errors here are not caught, so a failed write stops the form from closing.
        Me.FasteKontiSetupTableAdapter.Update(Me.KontoPlanFasteKonti.FasteKontiSetup)


        Me.Close()

    End Sub

    Private Sub KontoPlanEditKontoSetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' On any failure the form stays open with whatever was filled.
        Try
            Me.Text = "Faste konti - " & funcArsRegnskab.getRegnskabNavn(parmArsRegnskab)
            Me.FasteKontiTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            Me.KontoPlanTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

            Me.FasteKontiSetupTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

            Me.FasteKontiTableAdapter.Fill(Me.KontoPlanFasteKonti.FasteKonti)
            Me.KontoPlanTableAdapter.Fill(Me.KontoPlanFasteKonti.KontoPlan, parmArsRegnskab)
            Me.FasteKontiSetupTableAdapter.Fill(Me.KontoPlanFasteKonti.FasteKontiSetup, parmArsRegnskab)
            GridKombo.Tilmeld(Me.FasteKontiDataGridView)

        Catch ex As Exception
            MessageBox.Show("KontoPlanFasteKontiSetup_Load:" & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub FasteKontiDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles FasteKontiDataGridView.DataError


        Select Case e.ColumnIndex
            ' Hvis det ikke lykked at få vist den fremmede kontoident ud fra nr. så undlad at vise fejl

            Case 1

            ' Errors in column 1 are silently ignored, and every other column shows a generic
            ' message.
            Case Else
                MsgBox("KontoPlanFasteKontiSetup.FasteKontiDataGridView_DataError: " & vbLf & "Datafejl", MsgBoxStyle.OkOnly, evtaNor.Settings.constPROGRAMNAVN)

        End Select

    End Sub
End Class
