<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formBudget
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
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.BudgetDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.colSidsteResultat = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.colBudget = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BudgetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsBudget = New IxdeRix.dsBudget()
    Me.ButtonGem = New System.Windows.Forms.Button()
    Me.ButtonFortryd = New System.Windows.Forms.Button()
    Me.BudgetTableAdapter = New IxdeRix.dsBudgetTableAdapters.BudgetTableAdapter()
    Me.LabelStatus = New System.Windows.Forms.Label()
    CType(Me.BudgetDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BudgetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsBudget, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'BudgetDataGridView
    '
    Me.BudgetDataGridView.AllowUserToAddRows = False
    Me.BudgetDataGridView.AllowUserToDeleteRows = False
    Me.BudgetDataGridView.AllowUserToResizeRows = False
    Me.BudgetDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.BudgetDataGridView.AutoGenerateColumns = False
    Me.BudgetDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.BudgetDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.colSidsteResultat, Me.colBudget, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
    Me.BudgetDataGridView.DataSource = Me.BudgetBindingSource
    Me.BudgetDataGridView.Location = New System.Drawing.Point(12, 37)
    Me.BudgetDataGridView.MultiSelect = False
    Me.BudgetDataGridView.Name = "BudgetDataGridView"
    Me.BudgetDataGridView.RowHeadersVisible = False
    Me.BudgetDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
    Me.BudgetDataGridView.Size = New System.Drawing.Size(600, 581)
    Me.BudgetDataGridView.TabIndex = 2
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.DataPropertyName = "KontoNummer"
    Me.DataGridViewTextBoxColumn4.HeaderText = "Konto"
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    Me.DataGridViewTextBoxColumn4.ReadOnly = True
    Me.DataGridViewTextBoxColumn4.Width = 80
    '
    'DataGridViewTextBoxColumn5
    '
    Me.DataGridViewTextBoxColumn5.DataPropertyName = "KontoNavn"
    Me.DataGridViewTextBoxColumn5.HeaderText = ""
    Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
    Me.DataGridViewTextBoxColumn5.ReadOnly = True
    Me.DataGridViewTextBoxColumn5.Width = 200
    '
    'colSidsteResultat
    '
    Me.colSidsteResultat.DataPropertyName = "SidsteResultat"
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle1.Format = "N2"
    DataGridViewCellStyle1.NullValue = Nothing
    Me.colSidsteResultat.DefaultCellStyle = DataGridViewCellStyle1
    Me.colSidsteResultat.HeaderText = "SidsteResultat"
    Me.colSidsteResultat.Name = "colSidsteResultat"
    Me.colSidsteResultat.ReadOnly = True
    Me.colSidsteResultat.Width = 150
    '
    'colBudget
    '
    Me.colBudget.DataPropertyName = "BudgetKredit"
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle2.Format = "N2"
    DataGridViewCellStyle2.NullValue = Nothing
    Me.colBudget.DefaultCellStyle = DataGridViewCellStyle2
    Me.colBudget.HeaderText = "Budget"
    Me.colBudget.Name = "colBudget"
    Me.colBudget.Width = 150
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.DataPropertyName = "DriftFinans"
    Me.DataGridViewTextBoxColumn3.HeaderText = "DriftFinans"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.Visible = False
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "KontoIdent"
    Me.DataGridViewTextBoxColumn2.HeaderText = "KontoIdent"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.Visible = False
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.DataPropertyName = "KontoPlanIdent"
    Me.DataGridViewTextBoxColumn1.HeaderText = "KontoPlanIdent"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    Me.DataGridViewTextBoxColumn1.ReadOnly = True
    Me.DataGridViewTextBoxColumn1.Visible = False
    '
    'BudgetBindingSource
    '
    Me.BudgetBindingSource.DataMember = "Budget"
    Me.BudgetBindingSource.DataSource = Me.DsBudget
    '
    'DsBudget
    '
    Me.DsBudget.DataSetName = "dsBudget"
    Me.DsBudget.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'ButtonGem
    '
    Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonGem.Location = New System.Drawing.Point(456, 624)
    Me.ButtonGem.Name = "ButtonGem"
    Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
    Me.ButtonGem.TabIndex = 3
    Me.ButtonGem.Text = "&Gem"
    Me.ButtonGem.UseVisualStyleBackColor = True
    '
    'ButtonFortryd
    '
    Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.ButtonFortryd.Location = New System.Drawing.Point(537, 624)
    Me.ButtonFortryd.Name = "ButtonFortryd"
    Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
    Me.ButtonFortryd.TabIndex = 4
    Me.ButtonFortryd.Text = "&Fortryd"
    Me.ButtonFortryd.UseVisualStyleBackColor = True
    '
    'BudgetTableAdapter
    '
    Me.BudgetTableAdapter.ClearBeforeFill = True
    '
    'LabelStatus
    '
    Me.LabelStatus.AutoSize = True
    Me.LabelStatus.ForeColor = System.Drawing.Color.Red
    Me.LabelStatus.Location = New System.Drawing.Point(12, 9)
    Me.LabelStatus.Name = "LabelStatus"
    Me.LabelStatus.Size = New System.Drawing.Size(39, 13)
    Me.LabelStatus.TabIndex = 5
    Me.LabelStatus.Text = "Label1"
    '
    'formBudget
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.ButtonFortryd
    Me.ClientSize = New System.Drawing.Size(624, 659)
    Me.ControlBox = False
    Me.Controls.Add(Me.LabelStatus)
    Me.Controls.Add(Me.ButtonFortryd)
    Me.Controls.Add(Me.ButtonGem)
    Me.Controls.Add(Me.BudgetDataGridView)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Name = "formBudget"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Budget"
    CType(Me.BudgetDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BudgetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsBudget, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents DsBudget As IxdeRix.dsBudget
  Friend WithEvents BudgetBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents BudgetTableAdapter As IxdeRix.dsBudgetTableAdapters.BudgetTableAdapter
  Friend WithEvents BudgetDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents ButtonGem As System.Windows.Forms.Button
  Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
  Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents colSidsteResultat As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents colBudget As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents LabelStatus As System.Windows.Forms.Label
End Class
