''' <summary>
''' Loads the budget rows for the accounting in Regnskab. When that accounting has a parent, it
''' fills each row's last result with the parent's operating result between the parent's start and
''' end dates. It warns in the status label while the parent's operation is not closed. Saving
''' writes the table back and closes with OK.
''' </summary>
Public Class formBudget

  ''' <summary>
  ''' The caller must set this before the form loads, because Load fills the rows and looks up the
  ''' parent by it.
  ''' </summary>
  Public Regnskab As Integer

  Private Sub formBudget_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Me.Cursor = Cursors.WaitCursor

    BudgetTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
    BudgetTableAdapter.Fill(DsBudget.Budget, Regnskab)

    Dim ARegnskabsAdapter As New dsFunctionRegnskabTableAdapters.ArsRegnskabTableAdapter
    ARegnskabsAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
    Dim ParentIdent As Integer = ARegnskabsAdapter.qGetParent(Regnskab)
    ' A parent ident of zero or less means there is no parent, so the result column only gets a
    ' note.
    If ParentIdent > 0 Then

      If (funcArsRegnskab.RegnskabAfsluttet(ParentIdent)) Then
        LabelStatus.Text = ""
      Else
        LabelStatus.Text = "Resultatet for " + funcArsRegnskab.getRegnskabNavn(ParentIdent) + " er foreløbigt, da driften ikke er afsluttet"
      End If

      Dim dStart As Date = funcArsRegnskab.getRegnskabStartDato(ParentIdent)
      Dim dSlut As Date = funcArsRegnskab.getRegnskabSlutDato(ParentIdent)

      For Each r As dsBudget.BudgetRow In DsBudget.Budget
        r.SidsteResultat = ARegnskabsAdapter.qGetDriftResultat(r.KontoIdent, dStart, dSlut)
      Next

      BudgetDataGridView.Columns("colSidsteResultat").HeaderText = "Resultat " + funcArsRegnskab.getRegnskabNavn(ParentIdent)
    Else
      BudgetDataGridView.Columns("colSidsteResultat").HeaderText = "Resultat kan ikke vises"
    End If
    BudgetDataGridView.Columns("colBudget").HeaderText = "Budget " + funcArsRegnskab.getRegnskabNavn(Regnskab)

    Me.Cursor = Cursors.Default
  End Sub

  Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click

    ' This commits the cell being edited so that Update also saves it.
    BudgetBindingSource.EndEdit()

    BudgetTableAdapter.Update(DsBudget.Budget)

    Me.DialogResult = DialogResult.OK
    Me.Close()
  End Sub

End Class
