<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSetupKommuner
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
        Me.DslookupKommuner = New IxdeRix.dslookupKommuner()
        Me.KommunerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KommunerTableAdapter = New IxdeRix.dslookupKommunerTableAdapters.KommunerTableAdapter()
        Me.KommunerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        CType(Me.DslookupKommuner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KommunerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KommunerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DslookupKommuner
        '
        Me.DslookupKommuner.DataSetName = "dslookupKommuner"
        Me.DslookupKommuner.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KommunerBindingSource
        '
        Me.KommunerBindingSource.DataMember = "Kommuner"
        Me.KommunerBindingSource.DataSource = Me.DslookupKommuner
        '
        'KommunerTableAdapter
        '
        Me.KommunerTableAdapter.ClearBeforeFill = True
        '
        'KommunerDataGridView
        '
        Me.KommunerDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KommunerDataGridView.AutoGenerateColumns = False
        Me.KommunerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KommunerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
        Me.KommunerDataGridView.DataSource = Me.KommunerBindingSource
        Me.KommunerDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.KommunerDataGridView.Name = "KommunerDataGridView"
        Me.KommunerDataGridView.Size = New System.Drawing.Size(316, 599)
        Me.KommunerDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "KommuneNummer"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nummer"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "KommuneNavn"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonGem.Location = New System.Drawing.Point(142, 617)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(90, 23)
        Me.ButtonGem.TabIndex = 2
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(238, 617)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(90, 23)
        Me.ButtonFortryd.TabIndex = 3
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'formSetupKommuner
        '
        Me.AcceptButton = Me.ButtonGem
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFortryd
        Me.ClientSize = New System.Drawing.Size(340, 652)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(Me.KommunerDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formSetupKommuner"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kommuner"
        CType(Me.DslookupKommuner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KommunerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KommunerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DslookupKommuner As dslookupKommuner
    Friend WithEvents KommunerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KommunerTableAdapter As dslookupKommunerTableAdapters.KommunerTableAdapter
    Friend WithEvents KommunerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
End Class
