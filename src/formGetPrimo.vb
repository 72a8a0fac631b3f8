''' <summary>
''' Edits the opening balances (PrimoSaldo) of the account rows for Regnskab, and can compute them
''' from the parent accounting. On load, the rows are filled and the parent is looked up. The fetch
''' button is enabled only when a parent exists and RegnskabAfsluttet returns true for it. Saving
''' commits the rows and closes the form with OK.
''' </summary>
Public Class formGetPrimo
    ''' <summary>
    ''' Must be set before the form is shown, since Load uses it for the title and the fill.
    ''' </summary>
    Public Regnskab As Integer
    Dim taRegnskabParent As New dsFunctionRegnskabTableAdapters.ArsRegnskabTableAdapter
    Dim rParent As Integer

    Private Sub formGetPrimo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text &= " " & funcArsRegnskab.getRegnskabNavn(Regnskab)

        PrimoKontiTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taRegnskabParent.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Me.PrimoKontiTableAdapter.Fill(Me.DsFunctionRegnskab.PrimoKonti, Regnskab)

        ' A result of 0 means no parent is set.
        rParent = taRegnskabParent.qGetParent(Regnskab)
        If rParent = 0 Then
            Me.LabelHentFraRegnskab.Text = "Ikke angivet"
            Me.ButtonHentSaldi.Enabled = False
        Else
            If Not funcArsRegnskab.RegnskabAfsluttet(rParent) Then
                Me.LabelHentFraRegnskab.Text = funcArsRegnskab.getRegnskabNavn(rParent) & " drift ej afsluttet"
                Me.ButtonHentSaldi.Enabled = False
            Else
                Me.LabelHentFraRegnskab.Text = funcArsRegnskab.getRegnskabNavn(rParent)
                Me.ButtonHentSaldi.Enabled = True
            End If
        End If

    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' Commits any pending grid edit so Update writes it too.
        Me.PrimoKontiBindingSource.EndEdit()
        Me.PrimoKontiTableAdapter.Update(Me.DsFunctionRegnskab.PrimoKonti)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonHentSaldi_Click(sender As Object, e As EventArgs) Handles ButtonHentSaldi.Click
        Dim rdStart As Date
        Dim rdSlut As Date
        rdStart = funcArsRegnskab.getRegnskabStartDato(rParent)
        rdSlut = funcArsRegnskab.getRegnskabSlutDato(rParent)

        Dim taRegnskab As New dsFunctionRegnskabTableAdapters.ArsRegnskabTableAdapter
        taRegnskab.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        For Each row As dsFunctionRegnskab.PrimoKontiRow In Me.DsFunctionRegnskab.PrimoKonti
            ' Parent primo 100 plus movement 250 between its start and end dates gives 350. These
            ' values stay in memory until ButtonGem saves them.
            row.PrimoSaldo = CDec(taRegnskab.qGetPrimo(rParent, row.KontoIdent)) + CDec(taRegnskab.qGetSaldo(rParent, row.KontoIdent, rdStart, rdSlut))
        Next

        taRegnskab.Dispose()
    End Sub

End Class
