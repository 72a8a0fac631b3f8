<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formGetPrimo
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
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrimoKontiDataGridView = New System.Windows.Forms.DataGridView()
        Me.ButtonHentSaldi = New System.Windows.Forms.Button()
        Me.LabelHentFraRegnskab = New System.Windows.Forms.Label()
        Me.PrimoKontiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFunctionRegnskab = New IxdeRix.dsFunctionRegnskab()
        Me.PrimoKontiTableAdapter = New IxdeRix.dsFunctionRegnskabTableAdapters.PrimoKontiTableAdapter()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PrimoKontiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimoKontiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFunctionRegnskab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(363, 505)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 0
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(282, 505)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 1
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Hent fra regnskab"
        '
        'PrimoKontiDataGridView
        '
        Me.PrimoKontiDataGridView.AllowUserToAddRows = False
        Me.PrimoKontiDataGridView.AllowUserToDeleteRows = False
        Me.PrimoKontiDataGridView.AllowUserToResizeRows = False
        Me.PrimoKontiDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrimoKontiDataGridView.AutoGenerateColumns = False
        Me.PrimoKontiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrimoKontiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5})
        Me.PrimoKontiDataGridView.DataSource = Me.PrimoKontiBindingSource
        Me.PrimoKontiDataGridView.Location = New System.Drawing.Point(12, 55)
        Me.PrimoKontiDataGridView.MultiSelect = False
        Me.PrimoKontiDataGridView.Name = "PrimoKontiDataGridView"
        Me.PrimoKontiDataGridView.RowHeadersVisible = False
        Me.PrimoKontiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PrimoKontiDataGridView.Size = New System.Drawing.Size(426, 444)
        Me.PrimoKontiDataGridView.TabIndex = 6
        '
        'ButtonHentSaldi
        '
        Me.ButtonHentSaldi.Location = New System.Drawing.Point(363, 4)
        Me.ButtonHentSaldi.Name = "ButtonHentSaldi"
        Me.ButtonHentSaldi.Size = New System.Drawing.Size(75, 23)
        Me.ButtonHentSaldi.TabIndex = 7
        Me.ButtonHentSaldi.Text = "Hent saldi"
        Me.ButtonHentSaldi.UseVisualStyleBackColor = True
        '
        'LabelHentFraRegnskab
        '
        Me.LabelHentFraRegnskab.AutoSize = True
        Me.LabelHentFraRegnskab.ForeColor = System.Drawing.Color.Blue
        Me.LabelHentFraRegnskab.Location = New System.Drawing.Point(110, 9)
        Me.LabelHentFraRegnskab.Name = "LabelHentFraRegnskab"
        Me.LabelHentFraRegnskab.Size = New System.Drawing.Size(39, 13)
        Me.LabelHentFraRegnskab.TabIndex = 8
        Me.LabelHentFraRegnskab.Text = "Label2"
        '
        'PrimoKontiBindingSource
        '
        Me.PrimoKontiBindingSource.DataMember = "PrimoKonti"
        Me.PrimoKontiBindingSource.DataSource = Me.DsFunctionRegnskab
        '
        'DsFunctionRegnskab
        '
        Me.DsFunctionRegnskab.DataSetName = "dsFunctionRegnskab"
        Me.DsFunctionRegnskab.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrimoKontiTableAdapter
        '
        Me.PrimoKontiTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "KontoNummer"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nummer"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "KontoNavn"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PrimoSaldo"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Primo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "KontoIdent"
        Me.DataGridViewTextBoxColumn1.HeaderText = "KontoIdent"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "KontoPlanIdent"
        Me.DataGridViewTextBoxColumn5.HeaderText = "KontoPlanIdent"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'formGetPrimo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFortryd
        Me.ClientSize = New System.Drawing.Size(450, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelHentFraRegnskab)
        Me.Controls.Add(Me.ButtonHentSaldi)
        Me.Controls.Add(Me.PrimoKontiDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Name = "formGetPrimo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Primo saldi"
        CType(Me.PrimoKontiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimoKontiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFunctionRegnskab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsFunctionRegnskab As IxdeRix.dsFunctionRegnskab
    Friend WithEvents PrimoKontiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrimoKontiTableAdapter As IxdeRix.dsFunctionRegnskabTableAdapters.PrimoKontiTableAdapter
    Friend WithEvents PrimoKontiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonHentSaldi As System.Windows.Forms.Button
    Friend WithEvents LabelHentFraRegnskab As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
