' Manages two service catalogs on one form: subscriptions in DsKatalog.Katalog, shown through
' KatalogBindingSource and gwYdelse, and cash-sale items in KatalogKassesalg.Katalog, shown
' through KatalogBindingSource1, each filled for the current department and accounts from
' My.Settings. New and edit actions open Katalog_Edit, and delete actions call funcKatalog; each
' then refills the affected table, and where a dialog was used it moves back to the row with the
' same YdelseIdent. Load must set the connection string before Activated runs its fills, which
' refresh both lists each time the form is activated. The agreements list and the recipient report
' (printed, or saved as PDF or Excel) work from the row selected in gwYdelse.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Public Class Katalog

    Private Sub btnRedigerYdelse_Click(sender As Object, e As EventArgs) Handles btnRedigerYdelse.Click, gwYdelse.DoubleClick
        Try

            Dim katalogEdit = New Katalog_Edit
            ' The row is read from the table at the binding source position, which matches the
            ' grid only while the list is neither sorted nor filtered; with an empty list Position
            ' is -1, Rows(-1) throws IndexOutOfRangeException and the click does nothing.
            Dim currPos As Integer = DsKatalog.Katalog.Rows(KatalogBindingSource.Position).Item("YdelseIdent")
            ' Passing an existing ident puts the dialog in edit mode, where 0 starts a new
            ' subscription and -1 starts a new cash-sale item.
            katalogEdit.parmYdelseIdent = DsKatalog.Katalog.Rows(KatalogBindingSource.Position).Item("YdelseIdent")
            ' Only a Cancel result refills the table; the ident saved in currPos is then looked up
            ' again, so the selection returns to the same service even if the refill reorders
            ' rows.
            If katalogEdit.ShowDialog = (DialogResult.Cancel) Then
                KatalogTableAdapter.Fill(DsKatalog.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)
                KatalogBindingSource.Position = KatalogBindingSource.Find("YdelseIdent", currPos)
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            katalogEdit.Dispose()

        Catch rErr As IndexOutOfRangeException

        Catch eErr As Exception

        End Try
    End Sub

    Private Sub btnNyYdelse_Click(sender As Object, e As EventArgs) Handles btnNyYdelse.Click
        Dim katalogEdit = New Katalog_Edit
        Dim currPos As Integer
        ' With no rows there is no current ident to remember, so 0 is used, and Find then returns
        ' -1 unless some row has ident 0.
        If DsKatalog.Katalog.Count > 0 Then
            currPos = DsKatalog.Katalog.Rows(KatalogBindingSource.Position).Item("YdelseIdent")

        Else
            currPos = 0
        End If

        ' Ident 0 opens the dialog for a new subscription.
        katalogEdit.parmYdelseIdent = 0
        If katalogEdit.ShowDialog = (DialogResult.Cancel) Then
            KatalogTableAdapter.Fill(DsKatalog.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)
            KatalogBindingSource.Position = KatalogBindingSource.Find("YdelseIdent", currPos)
        End If
        katalogEdit.Dispose()

    End Sub

    Private Sub btnSletYdelse_Click(sender As Object, e As EventArgs) Handles btnSletYdelse.Click
        Try
            ' A subscription that still has agreements is refused before the confirmation question
            ' is even asked.
            If funcKatalog.YdelseHasAftale(DsKatalog.Katalog.Rows(KatalogBindingSource.Position).Item("YdelseIdent")) Then
                MessageBox.Show("Der er aftaler på abonnementet - det kan ikke slettes", "IxdeRix", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If (MessageBox.Show("Vil du slette abonnement " & DsKatalog.Katalog.Rows(KatalogBindingSource.Position).Item("YdelseNavn").ToString, "IxdeRix", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                funcKatalog.sletYdelse(DsKatalog.Katalog.Rows(KatalogBindingSource.Position).Item("YdelseIdent"))
                ' No position is restored after a delete, so the binding source chooses its own
                ' current row after the refill.
                KatalogTableAdapter.Fill(DsKatalog.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)
            End If

        Catch errOutOfIndex As IndexOutOfRangeException

        Catch errExcp As Exception
            ' Any other failure, for instance from the delete call, is shown to the user, while an
            ' empty list is passed over silently.
            MessageBox.Show(errExcp.Message, "IxdeRix", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub btnkNy_Click(sender As Object, e As EventArgs) Handles btnkNy.Click
        Dim katalogEdit = New Katalog_Edit
        Dim currPos As Integer
        ' Same fallback as for subscriptions, but read from the cash-sale table and its own
        ' binding source.
        If KatalogKassesalg.Katalog.Count > 0 Then
            currPos = KatalogKassesalg.Katalog.Rows(KatalogBindingSource1.Position).Item("YdelseIdent")
        Else
            currPos = 0
        End If

        ' Ident -1 opens the dialog for a new cash-sale item.
        katalogEdit.parmYdelseIdent = -1
        If katalogEdit.ShowDialog = (DialogResult.Cancel) Then
            KatalogTableAdapter1.Fill(KatalogKassesalg.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)
            KatalogBindingSource1.Position = KatalogBindingSource1.Find("YdelseIdent", currPos)
        End If
        katalogEdit.Dispose()
    End Sub

    Private Sub btnkRediger_Click(sender As Object, e As EventArgs) Handles btnkRediger.Click, gwKasseSalg.DoubleClick
        Try
            Dim katalogEdit = New Katalog_Edit
            ' Same position-to-row rule as the subscription edit; an empty cash-sale list ends in
            ' the silent IndexOutOfRangeException catch.
            Dim currPos As Integer = KatalogKassesalg.Katalog.Rows(KatalogBindingSource1.Position).Item("YdelseIdent")
            katalogEdit.parmYdelseIdent = KatalogKassesalg.Katalog.Rows(KatalogBindingSource1.Position).Item("YdelseIdent")
            If katalogEdit.ShowDialog = (DialogResult.Cancel) Then
                KatalogTableAdapter1.Fill(KatalogKassesalg.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)
                KatalogBindingSource1.Position = KatalogBindingSource1.Find("YdelseIdent", currPos)
            End If

        Catch rErr As IndexOutOfRangeException

        Catch eErr As Exception

        End Try
    End Sub

    Private Sub btnkSlet_Click(sender As Object, e As EventArgs) Handles btnkSlet.Click
        Try
            ' Cash-sale items are deleted after confirmation alone, without the agreement check
            ' made for subscriptions.
            If (MessageBox.Show("Vil du slette kassesalg " & KatalogKassesalg.Katalog.Rows(KatalogBindingSource1.Position).Item("YdelseNavn").ToString, "IxdeRix", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                funcKatalog.sletYdelse(KatalogKassesalg.Katalog.Rows(KatalogBindingSource1.Position).Item("YdelseIdent"))
                KatalogTableAdapter1.Fill(KatalogKassesalg.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)
            End If

        Catch errOutOfIndex As IndexOutOfRangeException

        Catch errExcp As Exception
            MessageBox.Show(errExcp.Message, "IxdeRix", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub Katalog_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated runs after Load and again every time the form is activated, so both lists are
        ' reloaded on each return to the form.
        KatalogTableAdapter.Fill(DsKatalog.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)
        ' Mono's grid binds its columns only when it binds, and before the items are filled the
        ' agreement list has no columns yet: bind the agreements grid again.
        AftaleMedlemmerDataGridView.DataSource = Nothing
        AftaleMedlemmerDataGridView.DataSource = AftaleMedlemmerBindingSource
        ' CurrentChanged writes the labels only while a row is current, so with an empty table
        ' they would keep the previous service's values; they are blanked here instead.
        If (DsKatalog.Katalog.Count = 0) Then
            lbPris.Text = ""
            lbMoms.Text = ""
            lbPrisPeriode.Text = ""
            lbKonto.Text = ""
            lbBetalingsFri.Text = ""
            lbForud.Text = ""
        End If
        KatalogTableAdapter1.Fill(KatalogKassesalg.Katalog, My.Settings.currAfdeling, My.Settings.currRegnskab)
        ' The cash-sale labels are blanked for the same reason.
        If (KatalogKassesalg.Katalog.Count = 0) Then
            lbkPris.Text = ""
            lbkMoms.Text = ""
        End If
    End Sub

    Private Sub Katalog_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Every adapter gets the connection string here, before the first Fill in Activated.
        KatalogTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        KatalogTableAdapter1.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        AftaleMedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Agreements are loaded once here and otherwise only after a new agreement is saved;
        ' Activated does not reload them.
        AftaleMedlemmerTableAdapter.Fill(DsKatalog.AftaleMedlemmer)
    End Sub

    Private Sub KatalogBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles KatalogBindingSource.CurrentChanged
        ' Position is -1 when the list is empty. The named format Standard gives digit grouping
        ' and two decimals in the current culture, so 1234.5 shows as 1,234.50 under an English
        ' culture.
        If (KatalogBindingSource.Position >= 0) Then
            lbPris.Text = Format(DsKatalog.Katalog.Rows(KatalogBindingSource.Position).Item("YdelsePris"), "Standard")
            lbMoms.Text = Format(DsKatalog.Katalog.Rows(KatalogBindingSource.Position).Item("YdelseMoms"), "Standard")
        End If

        ' The agreements grid loses its selection each time another service becomes current.
        AftaleMedlemmerDataGridView.ClearSelection()
    End Sub

    Private Sub KatalogBindingSource1_CurrentChanged(sender As Object, e As EventArgs) Handles KatalogBindingSource1.CurrentChanged
        If (KatalogBindingSource1.Position >= 0) Then
            lbkPris.Text = Format(KatalogKassesalg.Katalog.Rows(KatalogBindingSource1.Position).Item("YdelsePris"), "Standard")
            lbkMoms.Text = Format(KatalogKassesalg.Katalog.Rows(KatalogBindingSource1.Position).Item("YdelseMoms"), "Standard")
        End If

    End Sub

    Private Sub btnNyAftale_Click(sender As Object, e As EventArgs) Handles btnNyAftale.Click
        If gwYdelse.SelectedRows.Count = 0 Then Exit Sub
        Dim nyAftale = New AftaleEdit
        nyAftale.Funktion = 1
        nyAftale.parmAftaleIdent = 0
        nyAftale.parmMedlemIdent = 0
        ' This needs a selected service row. With MultiSelect off there is at most one, and with
        ' none the handler returns before this point.
        nyAftale.parmYdelseIdent = gwYdelse.SelectedRows.Item(0).Cells("dgwYdelseIdent").Value
        ' Only an OK result reloads the agreement table; a cancelled dialog leaves it as it was.
        If (nyAftale.ShowDialog = DialogResult.OK) Then
            AftaleMedlemmerTableAdapter.Fill(DsKatalog.AftaleMedlemmer)
        End If

    End Sub

    Private Sub ButtonPrintYdelseModtagere_Click(sender As Object, e As EventArgs) Handles ButtonPrintYdelseModtagere.Click
        If gwYdelse.SelectedRows.Count = 0 Then Exit Sub

        Dim lr As New LocalReport
        Dim ds As New dsYdelseModtagere.YdelseModtagereDataTable
        Dim dt As New dsYdelseModtagereTableAdapters.YdelseModtagereTableAdapter

        dt.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Recipients are fetched for today's date and for the service ident taken from the
        ' selected grid row, not from the binding source position.
        dt.Fill(ds, Today, gwYdelse.SelectedRows.Item(0).Cells("dgwYdelseIdent").Value)

        lr.ReportEmbeddedResource = "IxdeRix.repYdelseModtagere.rdlc"
        ' The name YdelseModtagere must match the dataset name in the embedded report definition,
        ' or rendering fails for want of a data source.
        lr.DataSources.Add(New ReportDataSource("YdelseModtagere", ds))

        Dim param As New ReportParameter("Dato")
        ' Dato is passed as text: two-digit day, two-digit month, then the four-digit year, joined
        ' by hyphens.
        param.Values.Add(Today.ToString("dd-MM-yyyy"))

        Dim params As New List(Of ReportParameter)
        ' getReportHeader fills the list with its header parameters first, Dato is appended after
        ' them, and SetParameters sends them all in one call.
        Report.getReportHeader(params)
        params.Add(param)
        lr.SetParameters(params)

        Report.UdskrivRapport(lr)

    End Sub

    Private Sub PDFbutton_Click(sender As Object, e As EventArgs) Handles PDFbutton.Click
        If gwYdelse.SelectedRows.Count = 0 Then Exit Sub
        ' The wait cursor covers both the database fetch and the rendering, which can take a while
        ' for many recipients.
        Me.Cursor = Cursors.WaitCursor
        Dim lr As New LocalReport
        Dim ds As New dsYdelseModtagere.YdelseModtagereDataTable
        Dim dt As New dsYdelseModtagereTableAdapters.YdelseModtagereTableAdapter
        Dim mybytes As Byte()
        Dim fs As Stream
        dt.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        dt.Fill(ds, Today, gwYdelse.SelectedRows.Item(0).Cells("dgwYdelseIdent").Value)

        lr.ReportEmbeddedResource = "IxdeRix.repYdelseModtagere.rdlc"
        lr.DataSources.Add(New ReportDataSource("YdelseModtagere", ds))

        Dim param As New ReportParameter("Dato")
        param.Values.Add(Today.ToString("dd-MM-yyyy"))

        Dim params As New List(Of ReportParameter)
        Report.getReportHeader(params)
        params.Add(param)
        lr.SetParameters(params)
        ' The whole PDF is rendered into memory before the save dialog opens, so it is produced
        ' even if the user then cancels.
        mybytes = lr.Render("PDF")

        ' The cursor is reset before the dialog, so the user does not see a wait cursor while
        ' choosing a file.
        Me.Cursor = Cursors.Default
        With SaveFileDialog
            .Filter = "PDF |*.pdf"
            .Title = "Gem liste som"
            ' The suggested file name combines a fixed prefix with the service name from the
            ' selected row.
            .FileName = "Ydelsesmodtagere " & gwYdelse.SelectedRows.Item(0).Cells("YdelseNavnDataGridViewTextBoxColumn").Value & ".pdf"
            If .ShowDialog() = DialogResult.OK Then
                ' FileMode.Create overwrites any existing file of that name without asking.
                fs = New FileStream(SaveFileDialog.FileName, FileMode.Create)
                fs.Write(mybytes, 0, mybytes.Length)
                fs.Close()
                fs.Dispose()
            End If
        End With

    End Sub

    Private Sub ExcelButton_Click(sender As Object, e As EventArgs) Handles ExcelButton.Click
        If gwYdelse.SelectedRows.Count = 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' Follows the same steps as the PDF export; only the render format, the file filter and
        ' the extension differ.
        Dim lr As New LocalReport
        Dim ds As New dsYdelseModtagere.YdelseModtagereDataTable
        Dim dt As New dsYdelseModtagereTableAdapters.YdelseModtagereTableAdapter
        Dim mybytes As Byte()
        Dim fs As Stream
        dt.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        dt.Fill(ds, Today, gwYdelse.SelectedRows.Item(0).Cells("dgwYdelseIdent").Value)

        lr.ReportEmbeddedResource = "IxdeRix.repYdelseModtagere.rdlc"
        lr.DataSources.Add(New ReportDataSource("YdelseModtagere", ds))

        Dim param As New ReportParameter("Dato")
        param.Values.Add(Today.ToString("dd-MM-yyyy"))

        Dim params As New List(Of ReportParameter)
        Report.getReportHeader(params)
        params.Add(param)
        lr.SetParameters(params)
        ' The rendered bytes are held in memory until the user picks a target file.
        mybytes = lr.Render("Excel")

        Me.Cursor = Cursors.Default
        With SaveFileDialog
            .Filter = "Excel |*.xls"
            .Title = "Gem liste som"
            .FileName = "Ydelsesmodtagere " & gwYdelse.SelectedRows.Item(0).Cells("YdelseNavnDataGridViewTextBoxColumn").Value & ".xls"
            If .ShowDialog() = DialogResult.OK Then
                ' As with the PDF, an existing file of the chosen name is replaced.
                fs = New FileStream(SaveFileDialog.FileName, FileMode.Create)
                fs.Write(mybytes, 0, mybytes.Length)
                fs.Close()
                fs.Dispose()
            End If
        End With


    End Sub
End Class
