Public Class FormEditAldersGruppering

  Private Sub FormEditAldersGruppering_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    EditStatistikAldersGrupperTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
    EditStatistikAldersGrupperTableAdapter.Fill(DsStatistik.EditStatistikAldersGrupper)

    ' The stored final band is the open-ended one that saving re-adds, so it is marked Deleted:
    ' hidden from the grid, and removed from the database by Update.
    If DsStatistik.EditStatistikAldersGrupper.Rows.Count > 0 Then
      'Remove last row
      DsStatistik.EditStatistikAldersGrupper.Last.Delete()
    End If
    ' Mono's grid, bound while the list was empty, has begun an empty band as its new row and shows
    ' none of the filled ones: drop that band and bind the grid anew (on .NET this changes nothing).
    EditStatistikAldersGrupperBindingSource.CancelEdit()
    EditStatistikAldersGrupperDataGridView.DataSource = Nothing
    EditStatistikAldersGrupperDataGridView.DataSource = EditStatistikAldersGrupperBindingSource
    ' Mono's new-row line loses the band typed into it and leaves an empty one: see GridNyRaekke.
    GridNyRaekke.Tilmeld(EditStatistikAldersGrupperDataGridView, EditStatistikAldersGrupperBindingSource)
  End Sub

  Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
    Dim FraAlder As Integer = 0

    Dim Raekker() As DataRow = DsStatistik.EditStatistikAldersGrupper.Select("", "TilAlder ASC")
    For i As Integer = 0 To Raekker.Length - 1
      ' Fields of deleted rows cannot be read, and those rows take no part in the chain.
      If Raekker(i).RowState <> DataRowState.Deleted Then
        Raekker(i).Item("FraAlder") = FraAlder
        Raekker(i).Item("Tekst") = (IIf(CInt(Raekker(i).Item("FraAlder")) = 0, " ", Raekker(i).Item("FraAlder")).ToString & " - " & Raekker(i).Item("TilAlder").ToString)
        ' Each band starts one above the previous upper age: TilAlder 17 gives " - 17", then "18 -
        ' 29".
        FraAlder = CInt(Raekker(i).Item("TilAlder")) + 1
      End If
    Next


    If DsStatistik.EditStatistikAldersGrupper.Rows.Count > 0 Then
      'Add last row
      Dim MyRow As dsStatistik.EditStatistikAldersGrupperRow
      MyRow = Me.DsStatistik.EditStatistikAldersGrupper.NewEditStatistikAldersGrupperRow
      MyRow.FraAlder = FraAlder
      ' 999 stands as the upper age of the open-ended final band.
      MyRow.TilAlder = 999
      MyRow.Tekst = MyRow.FraAlder.ToString & " -   "
      Me.DsStatistik.EditStatistikAldersGrupper.AddEditStatistikAldersGrupperRow(MyRow)

    End If


    Me.EditStatistikAldersGrupperBindingSource.EndEdit()
    'Save
    Me.EditStatistikAldersGrupperTableAdapter.Update(Me.DsStatistik.EditStatistikAldersGrupper)

    DialogResult = DialogResult.OK
    Me.Close()

  End Sub
End Class
