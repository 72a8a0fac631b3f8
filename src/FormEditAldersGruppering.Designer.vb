<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEditAldersGruppering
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
        Me.EditStatistikAldersGrupperDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EditStatistikAldersGrupperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsStatistik = New IxdeRix.dsStatistik()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.EditStatistikAldersGrupperTableAdapter = New IxdeRix.dsStatistikTableAdapters.EditStatistikAldersGrupperTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.EditStatistikAldersGrupperDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditStatistikAldersGrupperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsStatistik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EditStatistikAldersGrupperDataGridView
        '
        Me.EditStatistikAldersGrupperDataGridView.AllowUserToResizeColumns = False
        Me.EditStatistikAldersGrupperDataGridView.AllowUserToResizeRows = False
        Me.EditStatistikAldersGrupperDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EditStatistikAldersGrupperDataGridView.AutoGenerateColumns = False
        Me.EditStatistikAldersGrupperDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EditStatistikAldersGrupperDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.EditStatistikAldersGrupperDataGridView.DataSource = Me.EditStatistikAldersGrupperBindingSource
        Me.EditStatistikAldersGrupperDataGridView.Location = New System.Drawing.Point(12, 41)
        Me.EditStatistikAldersGrupperDataGridView.MultiSelect = False
        Me.EditStatistikAldersGrupperDataGridView.Name = "EditStatistikAldersGrupperDataGridView"
        Me.EditStatistikAldersGrupperDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EditStatistikAldersGrupperDataGridView.Size = New System.Drawing.Size(156, 234)
        Me.EditStatistikAldersGrupperDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TilAlder"
        DataGridViewCellStyle1.Format = "N0"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Til og med"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'EditStatistikAldersGrupperBindingSource
        '
        Me.EditStatistikAldersGrupperBindingSource.DataMember = "EditStatistikAldersGrupper"
        Me.EditStatistikAldersGrupperBindingSource.DataSource = Me.DsStatistik
        '
        'DsStatistik
        '
        Me.DsStatistik.DataSetName = "dsStatistik"
        Me.DsStatistik.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(93, 281)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 2
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(12, 281)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 1
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'EditStatistikAldersGrupperTableAdapter
        '
        Me.EditStatistikAldersGrupperTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Angiv aldersgruppering"
        '
        'FormEditAldersGruppering
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(183, 316)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.EditStatistikAldersGrupperDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormEditAldersGruppering"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Redigér aldersgruppering"
        CType(Me.EditStatistikAldersGrupperDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditStatistikAldersGrupperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsStatistik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsStatistik As IxdeRix.dsStatistik
    Friend WithEvents EditStatistikAldersGrupperBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EditStatistikAldersGrupperTableAdapter As IxdeRix.dsStatistikTableAdapters.EditStatistikAldersGrupperTableAdapter
    Friend WithEvents EditStatistikAldersGrupperDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
