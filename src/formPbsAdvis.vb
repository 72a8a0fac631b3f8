''' <summary>
''' Shows the PBS advis rows for the department in My.Settings.currAfdeling in a grid, and lets the
''' user delete an advis or, for an advis of type 4, turn it into a pair of balancing postings. On
''' load, both table adapters get the same connection string, and the advis table and member lookup
''' table are filled. Deleting an advis, by button or after posting, only marks the row in the
''' dataset. Those deletions and any grid edits reach the database when the form closes. The
''' postings, by contrast, are written at once through their own adapter.
''' </summary>
Public Class formPbsAdvis

    Private Sub formPbsAdvis_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Commits an edit still open in the grid to its row; without this, that change would be
        ' missing from the update below.
        PBS_AdvisBindingSource.EndEdit()
        ' Sends every pending change in the advis table to the database, including rows marked
        ' deleted by the delete and posting buttons.
        PBS_AdvisTableAdapter.Update(DsKasseKladdePosteringEdit.PBS_Advis)

    End Sub

    Private Sub formPbsAdvis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MedlemmerAlleTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        PBS_AdvisTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        PBS_AdvisTableAdapter.Fill(DsKasseKladdePosteringEdit.PBS_Advis, My.Settings.currAfdeling)

        MedlemmerAlleTableAdapter.Fill(DslookupMedlem.MedlemmerAlle)
        GridKombo.Tilmeld(PBS_AdvisDataGridView)

    End Sub

    Private Sub PBS_AdvisDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles PBS_AdvisDataGridView.SelectionChanged

        'Låser adgang hhv. til at dan postering og slette
        'Det er kun tilladt at dane postering på tilbageførsel ved at indsætte og slette indbetalingen, afregningen og medlemsbidraget.

        If PBS_AdvisDataGridView.SelectedRows.Count > 0 Then

            ' The button state changes only when a row is selected; with none selected it keeps
            ' its previous state.
            Dim iAdvisType As Integer = CInt(PBS_AdvisDataGridView.SelectedRows(0).Cells("colAdvisType").Value)

            If iAdvisType = 4 Then  'Kun tilbageførsler må postere
                ButtonDanPostering.Enabled = True

            Else
                ButtonDanPostering.Enabled = False

            End If

        End If

    End Sub

    Private Sub ButtonSletAdvis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSletAdvis.Click

        If PBS_AdvisDataGridView.SelectedRows.Count > 0 Then

            Dim iPbsAdvisIdent As Integer = CInt(PBS_AdvisDataGridView.SelectedRows(0).Cells("colPbsAdvisIdent").Value)

            ' Delete only marks the row as deleted in the dataset; the database row is removed
            ' when the form closes.
            DsKasseKladdePosteringEdit.PBS_Advis.FindByPBSAdvisIdent(iPbsAdvisIdent).Delete()

        End If

    End Sub

    Private Sub ButtonDanPostering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDanPostering.Click

        If PBS_AdvisDataGridView.SelectedRows.Count > 0 Then

            Dim PbsAdvisRow As dsKasseKladdePosteringEdit.PBS_AdvisRow

            'Indsættelse af ny postering
            Dim insPosteringerDataTable As New dsKasseKladdePosteringEdit.insPosteringerDataTable
            Dim insPosteringerRow As dsKasseKladdePosteringEdit.insPosteringerRow
            Dim insPosteringerTableAdapter As dsKasseKladdePosteringEditTableAdapters.insPosteringerTableAdapter
            insPosteringerTableAdapter = New dsKasseKladdePosteringEditTableAdapters.insPosteringerTableAdapter
            insPosteringerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

            ' Both rows built below get these same two numbers.
            Dim tmpBilagNummer As Integer = funcKasseKladde.getTmpBilagNummer
            Dim bilagNummer As Integer = funcKasseKladde.getBilagNummer

            Dim iPbsAdvisIdent As Integer = CInt(PBS_AdvisDataGridView.SelectedRows(0).Cells("colPbsAdvisIdent").Value)
            PbsAdvisRow = DsKasseKladdePosteringEdit.PBS_Advis.FindByPBSAdvisIdent(iPbsAdvisIdent)

            ' Two rows of equal amount are built. The first credits the account from
            ' getDebitorIndbetalingKonto without a member. The second debits the account from
            ' getDebitorKonto for the advis member. For an advis with Debet 250, the first row
            ' gets Kredit 250 and the second Debet 250, so the pair balances.
            insPosteringerRow = insPosteringerDataTable.NewinsPosteringerRow

            With insPosteringerRow
                .PosteringType = "P" 'Postering ikke en overførsel
                .BilagNummer = bilagNummer
                .TmpBilagNummer = tmpBilagNummer
                .HestIdent = 0
                .AftaleIdent = 0
                ' Both period fields take the advis PeriodeTil.
                .PeriodeFra = PbsAdvisRow.PeriodeTil
                .PeriodeTil = PbsAdvisRow.PeriodeTil
                ' Mid keeps at most 25 characters; this 20-character text fits unchanged.
                .KortPosteringText = Mid("Tilbageført betaling", 1, 25)
                ' The prefix uses 21 of the 46 characters, leaving 25 for the member name before
                ' it is cut off.
                .LangPosteringText = Mid("Tilbageført Betaling " & funcMedlem.getMedlemNavn(PbsAdvisRow.MedlemIdent), 1, 46)
                .Konto = FastKontoOpslag.getDebitorIndbetalingKonto(My.Settings.currRegnskab)
                .MedlemIdent = 0
                .BetalerMedlemIdent = 0
                .Kredit = PbsAdvisRow.Debet
                .Debet = 0
                .MomsKonto = 0
                .KreditMoms = 0
                .DebetMoms = 0
                .Flag = 0
                .KreditorIdent = 0
                .ArsRegnskab = My.Settings.currRegnskab
                .OpkrevMedie = 0
            End With

            insPosteringerDataTable.AddinsPosteringerRow(insPosteringerRow)

            insPosteringerRow = insPosteringerDataTable.NewinsPosteringerRow

            With insPosteringerRow
                .PosteringType = "P" 'Postering ikke en overførsel
                .BilagNummer = bilagNummer
                .TmpBilagNummer = tmpBilagNummer
                .HestIdent = 0
                .AftaleIdent = 0
                .PeriodeFra = PbsAdvisRow.PeriodeTil
                .PeriodeTil = PbsAdvisRow.PeriodeTil
                .KortPosteringText = "Tilbageført betaling"
                .LangPosteringText = "Tilbageført betaling"
                .Konto = FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab)
                .MedlemIdent = PbsAdvisRow.MedlemIdent
                .BetalerMedlemIdent = PbsAdvisRow.MedlemIdent
                .Kredit = 0
                .Debet = PbsAdvisRow.Debet
                .MomsKonto = 0
                .KreditMoms = 0
                .DebetMoms = 0
                .Flag = 0
                .KreditorIdent = 0
                .ArsRegnskab = My.Settings.currRegnskab
                .OpkrevMedie = 0
            End With

            insPosteringerDataTable.AddinsPosteringerRow(insPosteringerRow)

            ' Inserts both rows in the database. The advis row is marked deleted only after this,
            ' so if the call throws, the advis stays in the grid.
            insPosteringerTableAdapter.Update(insPosteringerDataTable)

            'Sletning af fra PBS-advis
            PbsAdvisRow.Delete()

            'Tabeller ryddes
            insPosteringerDataTable.Dispose()
            ' The table and adapter exist only for this click and are released once the insert is
            ' done.
            insPosteringerTableAdapter.Dispose()

        End If

    End Sub

End Class
