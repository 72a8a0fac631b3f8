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
                Dim afvisning As Exception = Nothing
                ' Committed quietly, as GridNyRaekke does (Mono's DataView reports a committed new row as added a second time).
                kilde.RaiseListChangedEvents = False
                Try
                    raekke(celle.OwningColumn.DataPropertyName) = CType(sender, ComboBox).SelectedValue
                    raekke.EndEdit()
                Catch ex As Exception When fejl IsNot Nothing
                    afvisning = ex
                Finally
                    kilde.RaiseListChangedEvents = True
                End Try
                ' Mono's CancelEdit leaves the focus in the hidden list, where the grid's keys would go.
                grid.CancelEdit()
                grid.Focus()
                If afvisning Is Nothing Then Return
                ' Taken back only now that the grid has left the cell: a refused new row is dropped from the grid too.
                raekke.CancelEdit()
                fejl(grid, New DataGridViewDataErrorEventArgs(afvisning, celle.ColumnIndex, celle.RowIndex, DataGridViewDataErrorContexts.Commit))
            End Sub
        ' Mono's list reports only a pick made with the mouse: one made with the keys is taken as the cell is left with Enter or Tab.
        Dim tast As PreviewKeyDownEventHandler =
            Sub(sender As Object, e As PreviewKeyDownEventArgs)
                If (e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab) AndAlso CType(sender, ComboBox).SelectedValue IsNot Nothing Then valgt(sender, e)
            End Sub
        AddHandler grid.EditingControlShowing,
            Sub(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
                Dim liste = TryCast(e.Control, ComboBox)
                If liste Is Nothing Then Return
                RemoveHandler liste.SelectionChangeCommitted, valgt
                AddHandler liste.SelectionChangeCommitted, valgt
                RemoveHandler liste.PreviewKeyDown, tast
                AddHandler liste.PreviewKeyDown, tast
            End Sub
    End Sub

End Module
