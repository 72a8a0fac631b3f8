<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class formSetupPostBy
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DsSetupPostBy = New IxdeRix.dsForeningStamData()
        Me.PostbyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostbyTableAdapter = New IxdeRix.dsForeningStamDataTableAdapters.PostbyTableAdapter()
        Me.PostbyDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        CType(Me.DsSetupPostBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostbyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostbyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsSetupPostBy
        '
        Me.DsSetupPostBy.DataSetName = "dsSetupPostBy"
        Me.DsSetupPostBy.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PostbyBindingSource
        '
        Me.PostbyBindingSource.DataMember = "Postby"
        Me.PostbyBindingSource.DataSource = Me.DsSetupPostBy
        '
        'PostbyTableAdapter
        '
        Me.PostbyTableAdapter.ClearBeforeFill = True
        '
        'PostbyDataGridView
        '
        Me.PostbyDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PostbyDataGridView.AutoGenerateColumns = False
        Me.PostbyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PostbyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.PostbyDataGridView.DataSource = Me.PostbyBindingSource
        Me.PostbyDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.PostbyDataGridView.Name = "PostbyDataGridView"
        Me.PostbyDataGridView.Size = New System.Drawing.Size(324, 619)
        Me.PostbyDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Postnummer"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Postnummer"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "By"
        Me.DataGridViewTextBoxColumn2.HeaderText = "By"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'ButtonGem
        '
        Me.ButtonGem.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonGem.Location = New System.Drawing.Point(150, 637)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(90, 23)
        Me.ButtonGem.TabIndex = 2
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(246, 637)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(90, 23)
        Me.ButtonFortryd.TabIndex = 3
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'formSetupPostBy
        '
        Me.AcceptButton = Me.ButtonGem
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFortryd
        Me.ClientSize = New System.Drawing.Size(353, 672)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(Me.PostbyDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formSetupPostBy"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Postnumre"
        CType(Me.DsSetupPostBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostbyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostbyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsSetupPostBy As dsForeningStamData
    Friend WithEvents PostbyBindingSource As BindingSource
    Friend WithEvents PostbyTableAdapter As dsForeningStamDataTableAdapters.PostbyTableAdapter
    Friend WithEvents PostbyDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ButtonGem As Button
    Friend WithEvents ButtonFortryd As Button
End Class
