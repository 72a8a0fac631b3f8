''' <summary>The new-row line of a grid bound through a BindingSource to a DataTable, as it works on .NET.</summary>
Public Module GridNyRaekke

    ' Mono's grid adds a row to the list as soon as its current cell reaches the new-row line. When a
    ' cell edit in that row ends, it takes the row as done without committing it, moves on to a new
    ' line of its own and there cancels the list's pending row: the typed row is gone, and the grid's
    ' current cell is left on a row it removed (ArgumentException from OnLostFocus, the program ends).
    ' Here the new-row line adds its row only when the user types into it, and each cell edit is
    ' committed at once, quietly (Mono's DataView reports a committed new row as added a second time).
    Public Sub Tilmeld(ByVal grid As DataGridView, ByVal kilde As BindingSource)
        Dim afvist As Object = Nothing
        AddHandler grid.CellEnter,
            Sub(sender As Object, e As DataGridViewCellEventArgs)
                If grid.Rows(e.RowIndex).DataBoundItem IsNot Nothing Then Return
                ' Mono adds the row once the cell is entered, if the list allows new rows: it does not
                ' now, only from the next message on. Mono may have moved the current cell up to the
                ' list's last row meanwhile (its position cannot reach the line): it goes back.
                kilde.RaiseListChangedEvents = False
                kilde.AllowNew = False
                kilde.RaiseListChangedEvents = True
                grid.BeginInvoke(New MethodInvoker(AddressOf kilde.ResetAllowNew))
                If grid.CurrentCell.RowIndex <> e.RowIndex Then grid.CurrentCell = grid(e.ColumnIndex, e.RowIndex)
            End Sub
        AddHandler grid.CellBeginEdit,
            Sub(sender As Object, e As DataGridViewCellCancelEventArgs)
                If grid.Rows(e.RowIndex).DataBoundItem IsNot Nothing Then Return
                ' A click on the line only selects it; a key adds the row and edits its cell. A click on a combo cell
                ' adds the row too and opens the cell's list, as on .NET (Mono opens it only for an edit of its own).
                e.Cancel = True
                Dim klik = Control.MouseButtons <> MouseButtons.None
                If klik AndAlso Not TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then Return
                kilde.ResetAllowNew()
                kilde.AddNew()
                grid.CurrentCell = grid(e.ColumnIndex, e.RowIndex)
                grid.BeginEdit(True)
                ' Mono leaves the focus with the grid, which would take the next keys (a list's arrows) as its own.
                grid.EditingControl.Focus()
                If klik Then CType(grid.EditingControl, ComboBox).DroppedDown = True
            End Sub
        AddHandler grid.RowLeave,
            Sub(sender As Object, e As DataGridViewCellEventArgs)
                ' A row begun there and left without a value (Escape) is dropped, as on .NET. One whose value
                ' the table refused stays to be mended: Mono raises RowLeave on every move, Tab too.
                Dim raekke = TryCast(grid.Rows(e.RowIndex).DataBoundItem, DataRowView)
                If raekke IsNot Nothing AndAlso raekke.IsNew AndAlso raekke IsNot afvist Then kilde.CancelEdit()
            End Sub
        AddHandler grid.CellEndEdit,
            Sub()
                kilde.RaiseListChangedEvents = False
                ' A value the table refuses (a key already there) is shown, as .NET's grid shows it, and the
                ' grid goes on with the list's change events raised again.
                Try
                    kilde.EndEdit()
                Catch ex As Exception
                    afvist = kilde.Current
                    MessageBox.Show(ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    kilde.RaiseListChangedEvents = True
                End Try
            End Sub
    End Sub

End Module
