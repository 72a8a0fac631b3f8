''' <summary>The combo columns of a grid (DataGridViewComboBoxColumn on a BindingSource), as they work on .NET.</summary>
Public Module GridKombo

    ' Mono's combo cell shows the id and cannot turn a picked name back into it (it does not look in its
    ' DataSource): each combo column's name is shown here, and a pick is written to the grid's row itself
    ' (on .NET the cell does both, and this writes the same value). A pick that the row refuses is taken
    ' back and handed to fejl, as .NET's grid hands it to DataError.
    Public Sub Tilmeld(ByVal grid As DataGridView, Optional ByVal fejl As DataGridViewDataErrorEventHandler = Nothing)
        AddHandler grid.CellFormatting,
            Sub(sender As Object, e As DataGridViewCellFormattingEventArgs)
                Dim kolonne = TryCast(grid.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
                If kolonne Is Nothing OrElse e.Value Is Nothing OrElse IsDBNull(e.Value) Then Return
                Dim liste = CType(kolonne.DataSource, BindingSource)
                Dim i = liste.Find(kolonne.ValueMember, e.Value)
                e.Value = If(i < 0, "", CType(liste(i), DataRowView)(kolonne.DisplayMember))
                e.FormattingApplied = True
            End Sub
        Dim valgt As EventHandler =
            Sub(sender As Object, e As EventArgs)
                Dim celle = grid.CurrentCell
                Dim raekke = CType(celle.OwningRow.DataBoundItem, DataRowView)
                Dim kilde = CType(grid.DataSource, BindingSource)
                Dim vaerdi = CType(sender, ComboBox).SelectedValue
                Dim afvisning As Exception = Nothing
                ' Committed quietly, as GridNyRaekke does (Mono's DataView reports a committed new row as added a second time).
                kilde.RaiseListChangedEvents = False
                Try
                    ' Left without a pick (or with the same one), the cell keeps its value.
                    If vaerdi IsNot Nothing AndAlso Not vaerdi.Equals(celle.Value) Then
                        raekke(celle.OwningColumn.DataPropertyName) = vaerdi
                        raekke.EndEdit()
                    End If
                Catch ex As Exception When fejl IsNot Nothing
                    afvisning = ex
                Finally
                    kilde.RaiseListChangedEvents = True
                End Try
                ' Mono's CancelEdit leaves the focus in the hidden list, where the grid's keys would go.
                grid.CancelEdit()
                grid.Focus()
                ' A new row left without a value is dropped, as on .NET, before the grid or a Gem commits it.
                If afvisning Is Nothing AndAlso Not (raekke.IsNew AndAlso IsDBNull(raekke(celle.OwningColumn.DataPropertyName))) Then Return
                ' Taken back only now that the grid has left the cell: a refused new row is dropped from the grid too.
                raekke.CancelEdit()
                If afvisning IsNot Nothing Then fejl(grid, New DataGridViewDataErrorEventArgs(afvisning, celle.ColumnIndex, celle.RowIndex, DataGridViewDataErrorContexts.Commit))
            End Sub
        ' Mono moves a list bound to a source to its first item on the first SelectedIndex = -1 (see KasseKladde's
        ' MedlemBokseTomme): only a second one clears it.
        Dim ryd = Sub(liste As ComboBox)
                      liste.SelectedIndex = -1
                      liste.SelectedIndex = -1
                  End Sub
        ' Mono's list reports only a pick made with the mouse: one made with the keys is taken as the cell is left with Enter
        ' or Tab. Mono's grid cannot commit the list's name itself: an edit left with Escape, a click elsewhere or Gem ends here too.
        Dim tast As PreviewKeyDownEventHandler =
            Sub(sender As Object, e As PreviewKeyDownEventArgs)
                If e.KeyCode = Keys.Escape Then ryd(CType(sender, ComboBox))
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Escape Then valgt(sender, e)
            End Sub
        Dim forladt As EventHandler =
            Sub(sender As Object, e As EventArgs)
                If grid.IsCurrentCellInEditMode Then valgt(sender, e)
            End Sub
        ' Mono leaves the focus with the grid, which would take the list's keys as its own: the list takes it once shown.
        Dim vist As EventHandler =
            Sub(sender As Object, e As EventArgs)
                If CType(sender, ComboBox).Visible Then CType(sender, ComboBox).Focus()
            End Sub
        ' Mono's grid hands Alt+Down (Alt+Up), its key for opening a cell's list, to the list and then takes it as its own
        ' too: a move to the next row, whose commit of the list's name fails. The form sees the key first: the list opens as with F2.
        grid.FindForm().KeyPreview = True
        AddHandler grid.FindForm().KeyDown,
            Sub(sender As Object, e As KeyEventArgs)
                Dim celle = TryCast(grid.CurrentCell, DataGridViewComboBoxCell)
                If Not (grid.Focused AndAlso e.Alt AndAlso (e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Up) AndAlso celle IsNot Nothing AndAlso Not celle.ReadOnly) Then Return
                grid.BeginEdit(True)
                e.Handled = True
            End Sub
        AddHandler grid.EditingControlShowing,
            Sub(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
                Dim liste = TryCast(e.Control, ComboBox)
                If liste Is Nothing Then Return
                RemoveHandler liste.SelectionChangeCommitted, valgt
                AddHandler liste.SelectionChangeCommitted, valgt
                RemoveHandler liste.PreviewKeyDown, tast
                AddHandler liste.PreviewKeyDown, tast
                RemoveHandler liste.Leave, forladt
                AddHandler liste.Leave, forladt
                RemoveHandler liste.VisibleChanged, vist
                AddHandler liste.VisibleChanged, vist
                ' Mono's list opens on its source's current item (the first, or the last pick): it opens on the cell's value,
                ' or on none for a value no item holds (0 for none), which Mono's SelectedValue clears only once (see ryd).
                If Not IsDBNull(If(grid.CurrentCell.Value, DBNull.Value)) Then liste.SelectedValue = grid.CurrentCell.Value
                If Not Equals(liste.SelectedValue, grid.CurrentCell.Value) Then ryd(liste)
            End Sub
    End Sub

End Module
