''' <summary>
''' A Windows Forms editor for the chart of accounts of one annual accounting, chosen by
''' parmKontoPlanArsRegnskab. Load fills the KontoPlan and FastKontoOpsatning tables and builds a
''' tree. In the tree, headings (DriftFinans 0) can hold accounts and subheadings, and each node's
''' ImageIndex carries its row's KontoPlanIdent. Selecting a node moves KontoPlanBindingSource to
''' that row, which is the row the bound fields, delete, radio-button and drag handlers then act on.
''' Rows are added, deleted or re-parented in the dataset and written with
''' KontoPlanTableAdapter.Update when adding, closing, deactivating or opening the fixed-account
''' setup.
''' </summary>
Public Class KontoPlan
    ''' <summary>
    ''' The annual accounting key that every Fill filters by and new rows are stamped with; it must
    ''' be set before the form loads.
    ''' </summary>
    Public parmKontoPlanArsRegnskab As Integer

    Private Sub createKontoTree()

        ' A separate adapter whose Fill takes a parent ident and the accounting, so it returns one
        ' level of children at a time.
        Dim Adapter = New IxdeRix.KontoPlanKontoTableAdapters.KontoPlanNodesTableAdapter
        Adapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Dim KontoplanNoder As KontoPlanKonto.KontoPlanNodesDataTable = New KontoPlanKonto.KontoPlanNodesDataTable
        Me.Cursor = Cursors.WaitCursor
        Me.TreeView1.BeginUpdate()
        Me.TreeView1.Nodes.Clear()

        Dim RootNode As New TreeNode
        ' The root has no row of its own and shows the accounting's name.
        RootNode.Text = getRegnskabNavn(parmKontoPlanArsRegnskab)
        RootNode.Name = "Root"
        RootNode.ForeColor = Color.Black
        ' ImageIndex 0 is the root's ident, and rows whose Parent is 0 are the top level.
        RootNode.ImageIndex = 0
        TreeView1.Nodes.Add(RootNode)

        ' Parent 0 loads the top-level rows, from which FillKontoTree descends.
        Adapter.Fill(KontoplanNoder, 0, parmKontoPlanArsRegnskab)

        FillKontoTree(Adapter, KontoplanNoder, RootNode)

        TreeView1.EndUpdate()
        ' Expansion runs after EndUpdate, so the full tree is shown open once it is built.
        TreeView1.ExpandAll()
        TreeView1.Select()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds the tree depth-first, with one Fill query per node, accounts included. An empty
    ''' result ends the recursion for that branch.
    ''' </summary>
    Private Sub FillKontoTree(ByRef Adapter As IxdeRix.KontoPlanKontoTableAdapters.KontoPlanNodesTableAdapter, ByRef KontoplanNoder As KontoPlanKonto.KontoPlanNodesDataTable, ByRef ParentNode As TreeNode)


        For Each nodeRow As KontoPlanKonto.KontoPlanNodesRow In KontoplanNoder
            Dim newnode As New TreeNode
            newnode.Text = nodeRow.KontoNummer.ToString & " - " & nodeRow.KontoNavn.ToString
            ' DriftFinans 0 marks a heading, and any other value marks an account. The node Name
            ' is the kind that AfterSelect, the add buttons and DragOver switch on.
            If nodeRow.DriftFinans = 0 Then
                newnode.ForeColor = Color.Blue
                newnode.Name = "Overskrift"
            Else
                newnode.ForeColor = Color.Green
                newnode.Name = "Konto"
            End If
            ' Every handler reads this back as the row key, for lookups and for new rows' Parent.
            newnode.ImageIndex = nodeRow.KontoPlanIdent
            ParentNode.Nodes.Add(newnode)
            ' A fresh table per child level, since the current table is still being enumerated by
            ' the outer loop.
            Dim SubNode As KontoPlanKonto.KontoPlanNodesDataTable = New KontoPlanKonto.KontoPlanNodesDataTable
            Adapter.Fill(SubNode, nodeRow.KontoPlanIdent, parmKontoPlanArsRegnskab)
            FillKontoTree(Adapter, SubNode, newnode)

        Next
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Try
            ' Keeps the binding position on the selected node's row, so that the bound text boxes,
            ' delete and the radio buttons work on that row.
            Me.KontoPlanBindingSource.Position = Me.KontoPlanBindingSource.Find("KontoPlanIdent", TreeView1.SelectedNode.ImageIndex)

            Select Case TreeView1.SelectedNode.Name
                Case "Root"
                    Me.gbNode.Text = getRegnskabNavn(parmKontoPlanArsRegnskab)
                    Me.KontoNummerTextBox.Enabled = False
                    Me.KontoNavnTextBox.Enabled = False
                    Me.ButtonNyOverskrift.Enabled = True
                    Me.btnNyKonto.Enabled = True
                    Me.btnSletNode.Enabled = False
                    Me.gbKontoDetaljer.Enabled = False

                Case "Overskrift"
                    Me.gbNode.Text = TreeView1.SelectedNode.Text
                    Me.KontoNummerTextBox.Enabled = True
                    Me.KontoNavnTextBox.Enabled = True
                    ' Heading depth is capped: a heading at level 2 (root 0, top heading 1) gets
                    ' no subheading, matching the drop rule in DragOver.
                    Me.ButtonNyOverskrift.Enabled = Not (TreeView1.SelectedNode.Level = 2)
                    Me.btnNyKonto.Enabled = True
                    ' A heading can only be deleted while it has no child nodes.
                    Me.btnSletNode.Enabled = (TreeView1.SelectedNode.FirstNode Is Nothing)
                    Me.gbKontoDetaljer.Enabled = False

                Case "Konto"
                    Me.gbNode.Text = TreeView1.SelectedNode.Text
                    Me.KontoNummerTextBox.Enabled = True
                    Me.KontoNavnTextBox.Enabled = True
                    Me.ButtonNyOverskrift.Enabled = False
                    Me.btnNyKonto.Enabled = True
                    Me.btnSletNode.Enabled = True
                    Me.gbKontoDetaljer.Enabled = True
                    ' Setting Checked raises DriftFinans_Changed, which writes DriftFinans back to
                    ' the row and enables budget or opening balance to match.
                    ' The binding source's current row: after a delete its position skips the deleted
                    ' row, which Rows still holds.
                    If CInt(CType(KontoPlanBindingSource.Current, DataRowView).Row("DriftFinans")) = 1 Then
                        Me.RadioButtonDrift.Checked = True
                    Else
                        Me.RadioButtonFinans.Checked = True
                    End If

            End Select
        Catch ex As Exception
            ' Errors are shown and swallowed, leaving the controls as far as they were set.
            MsgBox("Kontoplan.TreeView1_AfterSelect: " & vbLf & ex.Message, , evtaNor.Settings.constPROGRAMNAVN)
            Return
        End Try
    End Sub

  
    ''' <summary>
    ''' Saves pending edits whenever the form loses activation.
    ''' </summary>
    Private Sub KontoPlan_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        KontoPlanBindingSource.EndEdit()
        KontoPlanTableAdapter.Update(Me.KontoPlanKonto.KontoPlan)
    End Sub

    ''' <summary>
    ''' The dataset tables are filled before the tree, because selecting nodes looks rows up through
    ''' the binding source.
    ''' </summary>
    Private Sub KontoPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            KontoPlanTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            KontoPlanTableAdapter.Fill(Me.KontoPlanKonto.KontoPlan, parmKontoPlanArsRegnskab)
            FastKontoOpsatningTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            FastKontoOpsatningTableAdapter.Fill(Me.KontoPlanKonto.FastKontoOpsatning, parmKontoPlanArsRegnskab)

            Me.Text = "Kontoplan - " & getRegnskabNavn(parmKontoPlanArsRegnskab)
            createKontoTree()
        Catch ex As Exception
            MessageBox.Show("KontoPlan.Load:" & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' A Yes answer and the no-warning path both save and close. A No answer leaves the form
        ' open with nothing saved.
        If MissingFastKonto(parmKontoPlanArsRegnskab) Then
            If MessageBox.Show("Alle faste konti skal sættes op, før regnskabet kan aktivéres" & vbLf & _
                               "Vil du lukke alligevel?", _
                                My.Settings.ProgramNavn, MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, _
                                MessageBoxOptions.ServiceNotification) = Windows.Forms.DialogResult.Yes Then
                ' EndEdit commits the current row's pending edits so that Update includes them.
                KontoPlanBindingSource.EndEdit()
                KontoPlanTableAdapter.Update(Me.KontoPlanKonto.KontoPlan)
                Me.Close()
            End If
        Else
            KontoPlanBindingSource.EndEdit()
            KontoPlanTableAdapter.Update(Me.KontoPlanKonto.KontoPlan)
            Me.Close()
        End If
    End Sub


    Private Sub btnSletNode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSletNode.Click
        ' Taken before any removal, because the selected node itself may be removed below.
        Dim ParentNode As TreeNode = TreeView1.SelectedNode.Parent

        ' Headings skip the postings check; the button is only enabled for a heading with no
        ' children.
        If CInt(CType(KontoPlanBindingSource.Current, DataRowView).Row("DriftFinans")) = 0 Then
            If MessageBox.Show("Vil du slette overskrift " & CType(KontoPlanBindingSource.Current, DataRowView).Row("KontoNummer").ToString() & " - " & _
                               CType(KontoPlanBindingSource.Current, DataRowView).Row("KontoNavn").ToString() & " ?", _
                               evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Delete only marks the row; the database row goes at the next Update (new node,
                ' close, deactivate or setup).
                CType(KontoPlanBindingSource.Current, DataRowView).Row.Delete()
                TreeView1.SelectedNode.Remove()
            End If
        Else
            ' An account with postings is kept, and only a message is shown.
            If KontoHasPosteringer(CLng(CType(KontoPlanBindingSource.Current, DataRowView).Row("KontoIdent"))) Then
                MessageBox.Show("Der er registreret posteringer på konto " & vbLf & _
                                 CType(KontoPlanBindingSource.Current, DataRowView).Row("KontoNummer").ToString() & " - " & _
                                 CType(KontoPlanBindingSource.Current, DataRowView).Row("KontoNavn").ToString() & vbLf & _
                               "kontoen kan ikke slettes", _
                               evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, _
                               MessageBoxIcon.Information)
            Else
                If MessageBox.Show("Vil du slette konto " & CType(KontoPlanBindingSource.Current, DataRowView).Row("KontoNummer").ToString() & " - " & _
                                   CType(KontoPlanBindingSource.Current, DataRowView).Row("KontoNavn").ToString() & " ?", _
                                   evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    CType(KontoPlanBindingSource.Current, DataRowView).Row.Delete()
                    TreeView1.SelectedNode.Remove()
                End If
            End If
        End If
        ' Mono selects no other node when the selected one is removed, while the buttons stay
        ' enabled for it: the parent is selected, as Windows selects another node.
        If TreeView1.SelectedNode Is Nothing Then TreeView1.SelectedNode = ParentNode
    End Sub

    ''' <summary>
    ''' Adds an account under the selected root or heading, or beside a selected account under that
    ''' account's parent, and saves it at once.
    ''' </summary>
    Private Sub btnNyKonto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNyKonto.Click
        Dim KontoplanRow As KontoPlanKonto.KontoPlanRow = Me.KontoPlanKonto.KontoPlan.NewKontoPlanRow

        KontoplanRow.ArsRegnskab = parmKontoPlanArsRegnskab

        ' A selected root or heading becomes the parent. For a selected account, the account's own
        ' parent is used.
        Select Case TreeView1.SelectedNode.Name
            Case "Root", "Overskrift"
                KontoplanRow.Parent = TreeView1.SelectedNode.ImageIndex
            Case Else
                KontoplanRow.Parent = TreeView1.SelectedNode.Parent.ImageIndex
        End Select

        KontoplanRow.NodeLevel = 0
        ' Accounts get a KontoIdent from getKontoChain, while headings are stored with 0.
        KontoplanRow.KontoIdent = getKontoChain()
        KontoplanRow.GruppeKonto = 0
        KontoplanRow.SamleKonto = 0
        ' A new account starts as Drift (1), so the Drift radio button is checked when it is
        ' selected.
        KontoplanRow.DriftFinans = 1
        KontoplanRow.KontoNummer = 0
        KontoplanRow.KontoNavn = "Ny konto"
        KontoplanRow.BudgetKredit = 0
        KontoplanRow.PrimoSaldo = 0
        KontoplanRow.AutoAfloftMoms = False
        KontoplanRow.KreditDebet = 0
        KontoplanRow.Modpostering = 0

        Me.KontoPlanKonto.KontoPlan.AddKontoPlanRow(KontoplanRow)
        KontoPlanBindingSource.EndEdit()
        ' The row is written before its KontoPlanIdent is read for the node below.
        KontoPlanTableAdapter.Update(Me.KontoPlanKonto.KontoPlan)

        Dim newNode As New TreeNode
        newNode.Text = KontoplanRow.KontoNummer.ToString() & " - " & KontoplanRow.KontoNavn.ToString()
        newNode.ForeColor = System.Drawing.Color.Green
        newNode.Name = "Konto"
        ' The ident is read only after Update has run.
        newNode.ImageIndex = KontoplanRow.KontoPlanIdent

        Select Case TreeView1.SelectedNode.Name
            Case "Root", "Overskrift"
                TreeView1.SelectedNode.Nodes.Add(newNode)
            Case Else
                TreeView1.SelectedNode.Parent.Nodes.Add(newNode)
        End Select

        ' Selecting the node raises AfterSelect, which moves the binding position to the new row
        ' and enables its fields.
        TreeView1.SelectedNode = newNode

        KontoNummerTextBox.Focus()

    End Sub

    Private Sub btnRedigerFastKonto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedigerFastKonto.Click
        Try
            KontoPlanBindingSource.EndEdit()
            KontoPlanTableAdapter.Update(Me.KontoPlanKonto.KontoPlan)
            Dim newSetupForm As KontoPlanFasteKontiSetup = New KontoPlanFasteKontiSetup
            newSetupForm.parmArsRegnskab = parmKontoPlanArsRegnskab

            If newSetupForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FastKontoOpsatningTableAdapter.Fill(Me.KontoPlanKonto.FastKontoOpsatning, parmKontoPlanArsRegnskab)
            End If
        Catch ex As Exception
            MsgBox("KontoPlan.btnRedigerFastKonto_Click: " & vbLf & ex.Message, , evtaNor.Settings.constPROGRAMNAVN)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as btnNyKonto, but for a heading: DriftFinans 0, KontoIdent 0 and a blue
    ''' "Overskrift" node.
    ''' </summary>
    Private Sub ButtonNyOverskrift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNyOverskrift.Click
        Dim KontoplanRow As KontoPlanKonto.KontoPlanRow = Me.KontoPlanKonto.KontoPlan.NewKontoPlanRow

        KontoplanRow.ArsRegnskab = parmKontoPlanArsRegnskab

        Select Case TreeView1.SelectedNode.Name
            Case "Root", "Overskrift"
                KontoplanRow.Parent = TreeView1.SelectedNode.ImageIndex
            Case Else
                KontoplanRow.Parent = TreeView1.SelectedNode.Parent.ImageIndex
        End Select

        KontoplanRow.NodeLevel = 0
        KontoplanRow.KontoIdent = 0
        KontoplanRow.GruppeKonto = 0
        KontoplanRow.SamleKonto = 0
        ' 0 is the heading marker that FillKontoTree, AfterSelect and btnSletNode test for.
        KontoplanRow.DriftFinans = 0
        KontoplanRow.KontoNummer = 0
        KontoplanRow.KontoNavn = "Ny overskrift"
        KontoplanRow.BudgetKredit = 0
        KontoplanRow.PrimoSaldo = 0
        KontoplanRow.AutoAfloftMoms = False
        KontoplanRow.KreditDebet = 0
        KontoplanRow.Modpostering = 0

        Me.KontoPlanKonto.KontoPlan.AddKontoPlanRow(KontoplanRow)
        KontoPlanBindingSource.EndEdit()
        KontoPlanTableAdapter.Update(Me.KontoPlanKonto.KontoPlan)

        Dim newNode As New TreeNode
        newNode.Text = KontoplanRow.KontoNummer.ToString() & " - " & KontoplanRow.KontoNavn.ToString()
        newNode.ForeColor = System.Drawing.Color.Blue
        newNode.Name = "Overskrift"
        newNode.ImageIndex = KontoplanRow.KontoPlanIdent

        Select Case TreeView1.SelectedNode.Name
            Case "Root", "Overskrift"
                TreeView1.SelectedNode.Nodes.Add(newNode)
            Case Else
                TreeView1.SelectedNode.Parent.Nodes.Add(newNode)
        End Select

        ' Raises AfterSelect, so the binding position follows the new heading's row.
        TreeView1.SelectedNode = newNode

        KontoNummerTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Both radio buttons' CheckedChanged events land here, and the outcome is decided by
    ''' RadioButtonDrift alone. A switch therefore runs the same branch twice. Drift writes 1 and
    ''' enables budget and VAT, while Finans writes 2 and enables the opening balance.
    ''' </summary>
    Private Sub DriftFinans_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonDrift.CheckedChanged, RadioButtonFinans.CheckedChanged
        If Me.RadioButtonDrift.Checked Then
            Me.tbBudget.Enabled = True
            Me.tbPrimoSaldo.Enabled = False
            Me.AutoAfloftMomsCheckBox.Enabled = True
            CType(KontoPlanBindingSource.Current, DataRowView).Row("DriftFinans") = 1
        Else
            Me.tbBudget.Enabled = False
            Me.tbPrimoSaldo.Enabled = True
            Me.AutoAfloftMomsCheckBox.Enabled = False
            CType(KontoPlanBindingSource.Current, DataRowView).Row("DriftFinans") = 2
        End If
    End Sub

    ''' <summary>
    ''' Runs on Leave and rebuilds the node text from the text boxes in the same "number - name"
    ''' form FillKontoTree uses.
    ''' </summary>
    Private Sub NodeText_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontoNummerTextBox.Leave, KontoNavnTextBox.Leave
        TreeView1.SelectedNode.Text = KontoNummerTextBox.Text & " - " & KontoNavnTextBox.Text

    End Sub

    ''' <summary>
    ''' Only raised when DragOver left an effect other than None. The move is applied to the tree
    ''' and to the row's Parent, which is saved at the next Update.
    ''' </summary>
    Private Sub TreeView1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragDrop
        Dim senderTreeView As TreeView = CType(sender, TreeView)
        Dim TargetPoint As Point = senderTreeView.PointToClient(New Point(e.X, e.Y))
        Dim TargetNode As TreeNode = senderTreeView.GetNodeAt(TargetPoint)
        ' The dragged TreeNode itself, passed as data by ItemDrag.
        Dim DraggedNode As TreeNode = e.Data.GetData(GetType(TreeNode))

        If TargetNode Is Nothing Then
            Return
        End If

        ' Dropping a node onto itself or onto one of its own descendants would cut the branch off
        ' from the tree.
        If Not (DraggedNode.Equals(TargetNode)) AndAlso _
                Not ContainsNode(DraggedNode, TargetNode) Then

            ' DragOver moved the position to whichever node was under the cursor, so it is set
            ' back to the dragged node's row first.
            KontoPlanBindingSource.Position = KontoPlanBindingSource.Find("KontoPlanIdent", DraggedNode.ImageIndex)
            ' Dropping on the root writes 0, the same parent value that createKontoTree loads the
            ' top level with.
            CType(KontoPlanBindingSource.Current, DataRowView).Row("Parent") = TargetNode.ImageIndex
            DraggedNode.Remove()
            TargetNode.Nodes.Add(DraggedNode)
            TargetNode.Expand()
            TreeView1.SelectedNode = DraggedNode
        End If
    End Sub
    ''' <summary>
    ''' Returns True when Draggednode is an ancestor of Targetnode, by walking up Targetnode's
    ''' parents.
    ''' </summary>
    Private Function ContainsNode(ByVal Draggednode As TreeNode, _
                             ByVal Targetnode As TreeNode) As Boolean
        ' Check the parent node of the target node-
        ' it needs to be checked recursivley until the
        ' rootnode is reached or if the parent node
        ' is the same as the dragged node
        If Targetnode.Parent Is Nothing Then
            Return False
        ElseIf Targetnode.Parent.Equals(Draggednode) Then
            Return True
        Else
            ' Example: for heading A above heading B above account C, dragging A onto C checks C's
            ' parent B, then B's parent A, and returns True.
            Return ContainsNode(Draggednode, Targetnode.Parent)
        End If
    End Function

    ''' <summary>
    ''' Sets the drop effect from the dragged node's kind and the node under the cursor, keeping the
    ''' same structure rules as the add buttons.
    ''' </summary>
    Private Sub TreeView1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragOver

        Dim senderTreeView As TreeView = CType(sender, TreeView)
        Dim TargetPoint As Point = senderTreeView.PointToClient(New Point(e.X, e.Y))
        Dim selectedNode As TreeNode = senderTreeView.GetNodeAt(TargetPoint)
        ' Selecting the node under the cursor gives drop feedback. It also raises AfterSelect,
        ' which moves the binding position. Over an empty area the selection stays, as the
        ' buttons that AfterSelect enabled act on it.
        If selectedNode IsNot Nothing Then TreeView1.SelectedNode = selectedNode

        If selectedNode Is Nothing Then
            e.Effect = DragDropEffects.None
            Return
        End If

        Dim DraggedNode As TreeNode = e.Data.GetData(GetType(TreeNode))
        ' The root never moves. A heading may not land on an account, or on a level-2 heading,
        ' where it would become a third heading level. An account may not land on another account,
        ' or on its current parent, where nothing would change.
        Select Case DraggedNode.Name
            Case "Root"
                e.Effect = DragDropEffects.None
            Case "Overskrift"
                If (TreeView1.SelectedNode.Name = "Konto") Or _
                   (TreeView1.SelectedNode.Name = "Overskrift" And TreeView1.SelectedNode.Level = 2) Then
                    e.Effect = DragDropEffects.None
                Else
                    e.Effect = DragDropEffects.Move
                End If
            Case "Konto"
                If (TreeView1.SelectedNode.Name = "Konto") Or _
                    TreeView1.SelectedNode.Equals(DraggedNode.Parent) Then
                    e.Effect = DragDropEffects.None
                Else
                    e.Effect = DragDropEffects.Move
                End If
        End Select
    End Sub

    Private Sub TreeView1_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeView1.ItemDrag
        ' Only a left-button drag starts a move, with the node itself as the data that DragDrop
        ' reads.
        If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
            DoDragDrop(e.Item, DragDropEffects.Move)
        End If
    End Sub

End Class
