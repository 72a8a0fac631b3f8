<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KontoPlan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim PrimoSaldoLabel As System.Windows.Forms.Label
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.gbNode = New System.Windows.Forms.GroupBox()
        Me.gbKontoDetaljer = New System.Windows.Forms.GroupBox()
        Me.tbBudget = New System.Windows.Forms.MaskedTextBox()
        Me.KontoPlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontoPlanKonto = New IxdeRix.KontoPlanKonto()
        Me.tbPrimoSaldo = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButtonFinans = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrift = New System.Windows.Forms.RadioButton()
        Me.AutoAfloftMomsCheckBox = New System.Windows.Forms.CheckBox()
        Me.lbBelobTekst = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.KontoNavnTextBox = New System.Windows.Forms.TextBox()
        Me.KontoNummerTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonNyOverskrift = New System.Windows.Forms.Button()
        Me.btnNyKonto = New System.Windows.Forms.Button()
        Me.btnSletNode = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.gbFasteKonti = New System.Windows.Forms.GroupBox()
        Me.FasteKontiDataGridView = New System.Windows.Forms.DataGridView()
        Me.FastKontoNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FastKontoOpsatningBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnRedigerFastKonto = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KontoPlanTableAdapter = New IxdeRix.KontoPlanKontoTableAdapters.KontoPlanTableAdapter()
        Me.FastKontoOpsatningTableAdapter = New IxdeRix.KontoPlanKontoTableAdapters.FastKontoOpsatningTableAdapter()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        PrimoSaldoLabel = New System.Windows.Forms.Label()
        Me.gbNode.SuspendLayout()
        Me.gbKontoDetaljer.SuspendLayout()
        CType(Me.KontoPlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanKonto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFasteKonti.SuspendLayout()
        CType(Me.FasteKontiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FastKontoOpsatningBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(41, 60)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(41, 17)
        Label4.TabIndex = 21
        Label4.Text = "Navn"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(41, 28)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(61, 17)
        Label5.TabIndex = 19
        Label5.Text = "Nummer"
        '
        'PrimoSaldoLabel
        '
        PrimoSaldoLabel.AutoSize = True
        PrimoSaldoLabel.Location = New System.Drawing.Point(149, 105)
        PrimoSaldoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PrimoSaldoLabel.Name = "PrimoSaldoLabel"
        PrimoSaldoLabel.Size = New System.Drawing.Size(88, 17)
        PrimoSaldoLabel.TabIndex = 38
        PrimoSaldoLabel.Text = "Primo Saldo:"
        '
        'TreeView1
        '
        Me.TreeView1.AllowDrop = True
        Me.TreeView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(11, 23)
        Me.TreeView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(444, 600)
        Me.TreeView1.TabIndex = 0
        '
        'gbNode
        '
        Me.gbNode.Controls.Add(Me.gbKontoDetaljer)
        Me.gbNode.Controls.Add(Me.KontoNavnTextBox)
        Me.gbNode.Controls.Add(Me.KontoNummerTextBox)
        Me.gbNode.Controls.Add(Label4)
        Me.gbNode.Controls.Add(Label5)
        Me.gbNode.Location = New System.Drawing.Point(506, 292)
        Me.gbNode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbNode.Name = "gbNode"
        Me.gbNode.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbNode.Size = New System.Drawing.Size(557, 278)
        Me.gbNode.TabIndex = 3
        Me.gbNode.TabStop = False
        Me.gbNode.Text = "Konto"
        '
        'gbKontoDetaljer
        '
        Me.gbKontoDetaljer.Controls.Add(Me.tbBudget)
        Me.gbKontoDetaljer.Controls.Add(Me.tbPrimoSaldo)
        Me.gbKontoDetaljer.Controls.Add(PrimoSaldoLabel)
        Me.gbKontoDetaljer.Controls.Add(Me.RadioButtonFinans)
        Me.gbKontoDetaljer.Controls.Add(Me.RadioButtonDrift)
        Me.gbKontoDetaljer.Controls.Add(Me.AutoAfloftMomsCheckBox)
        Me.gbKontoDetaljer.Controls.Add(Me.lbBelobTekst)
        Me.gbKontoDetaljer.Controls.Add(Me.Label3)
        Me.gbKontoDetaljer.Controls.Add(Me.Label6)
        Me.gbKontoDetaljer.Location = New System.Drawing.Point(45, 89)
        Me.gbKontoDetaljer.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbKontoDetaljer.Name = "gbKontoDetaljer"
        Me.gbKontoDetaljer.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbKontoDetaljer.Size = New System.Drawing.Size(489, 177)
        Me.gbKontoDetaljer.TabIndex = 39
        Me.gbKontoDetaljer.TabStop = False
        '
        'tbBudget
        '
        Me.tbBudget.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KontoPlanBindingSource, "BudgetKredit", True))
        Me.tbBudget.Location = New System.Drawing.Point(245, 21)
        Me.tbBudget.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbBudget.Name = "tbBudget"
        Me.tbBudget.Size = New System.Drawing.Size(132, 22)
        Me.tbBudget.TabIndex = 1
        '
        'KontoPlanBindingSource
        '
        Me.KontoPlanBindingSource.DataMember = "KontoPlan"
        Me.KontoPlanBindingSource.DataSource = Me.KontoPlanKonto
        '
        'KontoPlanKonto
        '
        Me.KontoPlanKonto.DataSetName = "KontoPlanKonto"
        Me.KontoPlanKonto.EnforceConstraints = False
        Me.KontoPlanKonto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbPrimoSaldo
        '
        Me.tbPrimoSaldo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KontoPlanBindingSource, "PrimoSaldo", True))
        Me.tbPrimoSaldo.Location = New System.Drawing.Point(245, 101)
        Me.tbPrimoSaldo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbPrimoSaldo.Name = "tbPrimoSaldo"
        Me.tbPrimoSaldo.Size = New System.Drawing.Size(132, 22)
        Me.tbPrimoSaldo.TabIndex = 4
        '
        'RadioButtonFinans
        '
        Me.RadioButtonFinans.AutoSize = True
        Me.RadioButtonFinans.Location = New System.Drawing.Point(29, 102)
        Me.RadioButtonFinans.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButtonFinans.Name = "RadioButtonFinans"
        Me.RadioButtonFinans.Size = New System.Drawing.Size(71, 21)
        Me.RadioButtonFinans.TabIndex = 3
        Me.RadioButtonFinans.TabStop = True
        Me.RadioButtonFinans.Text = "Finans"
        Me.RadioButtonFinans.UseVisualStyleBackColor = True
        '
        'RadioButtonDrift
        '
        Me.RadioButtonDrift.AutoSize = True
        Me.RadioButtonDrift.Location = New System.Drawing.Point(29, 22)
        Me.RadioButtonDrift.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButtonDrift.Name = "RadioButtonDrift"
        Me.RadioButtonDrift.Size = New System.Drawing.Size(55, 21)
        Me.RadioButtonDrift.TabIndex = 0
        Me.RadioButtonDrift.TabStop = True
        Me.RadioButtonDrift.Text = "Drift"
        Me.RadioButtonDrift.UseVisualStyleBackColor = True
        '
        'AutoAfloftMomsCheckBox
        '
        Me.AutoAfloftMomsCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutoAfloftMomsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KontoPlanBindingSource, "AutoAfloftMoms", True))
        Me.AutoAfloftMomsCheckBox.Location = New System.Drawing.Point(153, 53)
        Me.AutoAfloftMomsCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AutoAfloftMomsCheckBox.Name = "AutoAfloftMomsCheckBox"
        Me.AutoAfloftMomsCheckBox.Size = New System.Drawing.Size(225, 30)
        Me.AutoAfloftMomsCheckBox.TabIndex = 2
        Me.AutoAfloftMomsCheckBox.Text = "Automatisk momsafløftning"
        Me.AutoAfloftMomsCheckBox.UseVisualStyleBackColor = True
        '
        'lbBelobTekst
        '
        Me.lbBelobTekst.AutoSize = True
        Me.lbBelobTekst.Location = New System.Drawing.Point(149, 25)
        Me.lbBelobTekst.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbBelobTekst.Name = "lbBelobTekst"
        Me.lbBelobTekst.Size = New System.Drawing.Size(53, 17)
        Me.lbBelobTekst.TabIndex = 26
        Me.lbBelobTekst.Text = "Budget"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(205, 137)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Kredit / Debet"
        Me.Label3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(337, 137)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 17)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Modpostering"
        Me.Label6.Visible = False
        '
        'KontoNavnTextBox
        '
        Me.KontoNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KontoPlanBindingSource, "KontoNavn", True))
        Me.KontoNavnTextBox.Location = New System.Drawing.Point(111, 57)
        Me.KontoNavnTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KontoNavnTextBox.Name = "KontoNavnTextBox"
        Me.KontoNavnTextBox.Size = New System.Drawing.Size(423, 22)
        Me.KontoNavnTextBox.TabIndex = 1
        '
        'KontoNummerTextBox
        '
        Me.KontoNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KontoPlanBindingSource, "KontoNummer", True))
        Me.KontoNummerTextBox.Location = New System.Drawing.Point(111, 25)
        Me.KontoNummerTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KontoNummerTextBox.Name = "KontoNummerTextBox"
        Me.KontoNummerTextBox.Size = New System.Drawing.Size(105, 22)
        Me.KontoNummerTextBox.TabIndex = 0
        '
        'ButtonNyOverskrift
        '
        Me.ButtonNyOverskrift.Location = New System.Drawing.Point(832, 578)
        Me.ButtonNyOverskrift.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonNyOverskrift.Name = "ButtonNyOverskrift"
        Me.ButtonNyOverskrift.Size = New System.Drawing.Size(100, 28)
        Me.ButtonNyOverskrift.TabIndex = 5
        Me.ButtonNyOverskrift.Text = "Ny &overskrift"
        Me.ButtonNyOverskrift.UseVisualStyleBackColor = True
        '
        'btnNyKonto
        '
        Me.btnNyKonto.Location = New System.Drawing.Point(940, 578)
        Me.btnNyKonto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnNyKonto.Name = "btnNyKonto"
        Me.btnNyKonto.Size = New System.Drawing.Size(100, 28)
        Me.btnNyKonto.TabIndex = 6
        Me.btnNyKonto.Text = "Ny &konto"
        Me.btnNyKonto.UseVisualStyleBackColor = True
        '
        'btnSletNode
        '
        Me.btnSletNode.Location = New System.Drawing.Point(505, 578)
        Me.btnSletNode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnSletNode.Name = "btnSletNode"
        Me.btnSletNode.Size = New System.Drawing.Size(100, 28)
        Me.btnSletNode.TabIndex = 4
        Me.btnSletNode.Text = "&Slet"
        Me.btnSletNode.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(963, 617)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 28)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "&Luk"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'gbFasteKonti
        '
        Me.gbFasteKonti.Controls.Add(Me.FasteKontiDataGridView)
        Me.gbFasteKonti.Controls.Add(Me.btnRedigerFastKonto)
        Me.gbFasteKonti.Location = New System.Drawing.Point(505, 14)
        Me.gbFasteKonti.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbFasteKonti.Name = "gbFasteKonti"
        Me.gbFasteKonti.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gbFasteKonti.Size = New System.Drawing.Size(557, 270)
        Me.gbFasteKonti.TabIndex = 2
        Me.gbFasteKonti.TabStop = False
        Me.gbFasteKonti.Text = "Faste Konti"
        '
        'FasteKontiDataGridView
        '
        Me.FasteKontiDataGridView.AllowUserToAddRows = False
        Me.FasteKontiDataGridView.AllowUserToDeleteRows = False
        Me.FasteKontiDataGridView.AllowUserToResizeColumns = False
        Me.FasteKontiDataGridView.AllowUserToResizeRows = False
        Me.FasteKontiDataGridView.AutoGenerateColumns = False
        Me.FasteKontiDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FasteKontiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FasteKontiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FasteKontiDataGridView.ColumnHeadersVisible = False
        Me.FasteKontiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FastKontoNavnDataGridViewTextBoxColumn, Me.KontoNummerDataGridViewTextBoxColumn, Me.KontoNavnDataGridViewTextBoxColumn})
        Me.FasteKontiDataGridView.DataSource = Me.FastKontoOpsatningBindingSource
        Me.FasteKontiDataGridView.Location = New System.Drawing.Point(20, 23)
        Me.FasteKontiDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FasteKontiDataGridView.MultiSelect = False
        Me.FasteKontiDataGridView.Name = "FasteKontiDataGridView"
        Me.FasteKontiDataGridView.ReadOnly = True
        Me.FasteKontiDataGridView.RowHeadersVisible = False
        Me.FasteKontiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FasteKontiDataGridView.ShowEditingIcon = False
        Me.FasteKontiDataGridView.Size = New System.Drawing.Size(515, 200)
        Me.FasteKontiDataGridView.TabIndex = 0
        Me.FasteKontiDataGridView.TabStop = False
        '
        'FastKontoNavnDataGridViewTextBoxColumn
        '
        Me.FastKontoNavnDataGridViewTextBoxColumn.DataPropertyName = "FastKontoNavn"
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FastKontoNavnDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.FastKontoNavnDataGridViewTextBoxColumn.HeaderText = "Fast konto"
        Me.FastKontoNavnDataGridViewTextBoxColumn.Name = "FastKontoNavnDataGridViewTextBoxColumn"
        Me.FastKontoNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.FastKontoNavnDataGridViewTextBoxColumn.Width = 150
        '
        'KontoNummerDataGridViewTextBoxColumn
        '
        Me.KontoNummerDataGridViewTextBoxColumn.DataPropertyName = "KontoNummer"
        Me.KontoNummerDataGridViewTextBoxColumn.HeaderText = "Kontonr"
        Me.KontoNummerDataGridViewTextBoxColumn.Name = "KontoNummerDataGridViewTextBoxColumn"
        Me.KontoNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KontoNummerDataGridViewTextBoxColumn.Width = 70
        '
        'KontoNavnDataGridViewTextBoxColumn
        '
        Me.KontoNavnDataGridViewTextBoxColumn.DataPropertyName = "KontoNavn"
        Me.KontoNavnDataGridViewTextBoxColumn.HeaderText = "Kontonavn"
        Me.KontoNavnDataGridViewTextBoxColumn.Name = "KontoNavnDataGridViewTextBoxColumn"
        Me.KontoNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.KontoNavnDataGridViewTextBoxColumn.Width = 150
        '
        'FastKontoOpsatningBindingSource
        '
        Me.FastKontoOpsatningBindingSource.DataMember = "FastKontoOpsatning"
        Me.FastKontoOpsatningBindingSource.DataSource = Me.KontoPlanKonto
        '
        'btnRedigerFastKonto
        '
        Me.btnRedigerFastKonto.Location = New System.Drawing.Point(434, 231)
        Me.btnRedigerFastKonto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnRedigerFastKonto.Name = "btnRedigerFastKonto"
        Me.btnRedigerFastKonto.Size = New System.Drawing.Size(100, 28)
        Me.btnRedigerFastKonto.TabIndex = 1
        Me.btnRedigerFastKonto.Text = "Redigér"
        Me.btnRedigerFastKonto.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TreeView1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 14)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(468, 631)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'KontoPlanTableAdapter
        '
        Me.KontoPlanTableAdapter.ClearBeforeFill = True
        '
        'FastKontoOpsatningTableAdapter
        '
        Me.FastKontoOpsatningTableAdapter.ClearBeforeFill = True
        '
        'KontoPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1081, 660)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbFasteKonti)
        Me.Controls.Add(Me.ButtonNyOverskrift)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gbNode)
        Me.Controls.Add(Me.btnNyKonto)
        Me.Controls.Add(Me.btnSletNode)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KontoPlan"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KontoPlan"
        Me.gbNode.ResumeLayout(False)
        Me.gbNode.PerformLayout()
        Me.gbKontoDetaljer.ResumeLayout(False)
        Me.gbKontoDetaljer.PerformLayout()
        CType(Me.KontoPlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanKonto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFasteKonti.ResumeLayout(False)
        CType(Me.FasteKontiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FastKontoOpsatningBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents gbNode As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSletNode As System.Windows.Forms.Button
    Friend WithEvents btnNyKonto As System.Windows.Forms.Button
    Friend WithEvents KontoPlanKonto As KontoPlanKonto
    Friend WithEvents KontoPlanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontoPlanTableAdapter As IxdeRix.KontoPlanKontoTableAdapters.KontoPlanTableAdapter
    Friend WithEvents gbFasteKonti As System.Windows.Forms.GroupBox
    Friend WithEvents btnRedigerFastKonto As System.Windows.Forms.Button
    Friend WithEvents FasteKontiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ArsRegnskabIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontoPlanIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FastKontoChainDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UdgaaetDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonNyOverskrift As System.Windows.Forms.Button
    Friend WithEvents KontoNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontoNummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents gbKontoDetaljer As System.Windows.Forms.GroupBox
    Friend WithEvents tbBudget As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tbPrimoSaldo As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RadioButtonFinans As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrift As System.Windows.Forms.RadioButton
    Friend WithEvents AutoAfloftMomsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lbBelobTekst As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FastKontoOpsatningBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FastKontoOpsatningTableAdapter As IxdeRix.KontoPlanKontoTableAdapters.FastKontoOpsatningTableAdapter
    Friend WithEvents ArsRegnskabDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FastKontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontoIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FastKontoNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontoNummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontoNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
