Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KontoPlanFasteKontiSetup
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
        Me.btnGem = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.FasteKontiDataGridView = New System.Windows.Forms.DataGridView()
        Me.FastKontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FasteKontiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontoPlanFasteKonti = New IxdeRix.KontoPlanFasteKonti()
        Me.KontoIdentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.KontoPlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArsRegnskabDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FasteKontiSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FasteKontiTableAdapter = New IxdeRix.KontoPlanFasteKontiTableAdapters.FasteKontiTableAdapter()
        Me.FasteKontiSetupTableAdapter = New IxdeRix.KontoPlanFasteKontiTableAdapters.FasteKontiSetupTableAdapter()
        Me.KontoPlanTableAdapter = New IxdeRix.KontoPlanFasteKontiTableAdapters.KontoPlanTableAdapter()
        CType(Me.FasteKontiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FasteKontiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanFasteKonti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FasteKontiSetupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGem
        '
        Me.btnGem.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnGem.Location = New System.Drawing.Point(206, 257)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(75, 23)
        Me.btnGem.TabIndex = 0
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFortryd.Location = New System.Drawing.Point(287, 257)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(75, 23)
        Me.btnFortryd.TabIndex = 1
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'FasteKontiDataGridView
        '
        Me.FasteKontiDataGridView.AllowUserToAddRows = False
        Me.FasteKontiDataGridView.AllowUserToDeleteRows = False
        Me.FasteKontiDataGridView.AllowUserToResizeColumns = False
        Me.FasteKontiDataGridView.AllowUserToResizeRows = False
        Me.FasteKontiDataGridView.AutoGenerateColumns = False
        Me.FasteKontiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FasteKontiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FastKontoDataGridViewTextBoxColumn, Me.KontoIdentDataGridViewTextBoxColumn, Me.ArsRegnskabDataGridViewTextBoxColumn})
        Me.FasteKontiDataGridView.DataSource = Me.FasteKontiSetupBindingSource
        Me.FasteKontiDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.FasteKontiDataGridView.MultiSelect = False
        Me.FasteKontiDataGridView.Name = "FasteKontiDataGridView"
        Me.FasteKontiDataGridView.RowHeadersVisible = False
        Me.FasteKontiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.FasteKontiDataGridView.Size = New System.Drawing.Size(354, 227)
        Me.FasteKontiDataGridView.TabIndex = 5
        '
        'FastKontoDataGridViewTextBoxColumn
        '
        Me.FastKontoDataGridViewTextBoxColumn.DataPropertyName = "FastKonto"
        Me.FastKontoDataGridViewTextBoxColumn.DataSource = Me.FasteKontiBindingSource
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.FastKontoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.FastKontoDataGridViewTextBoxColumn.DisplayMember = "FastKontoNavn"
        Me.FastKontoDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.FastKontoDataGridViewTextBoxColumn.HeaderText = "Fast konto"
        Me.FastKontoDataGridViewTextBoxColumn.Name = "FastKontoDataGridViewTextBoxColumn"
        Me.FastKontoDataGridViewTextBoxColumn.ReadOnly = True
        Me.FastKontoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FastKontoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.FastKontoDataGridViewTextBoxColumn.ValueMember = "FastKontoID"
        Me.FastKontoDataGridViewTextBoxColumn.Width = 175
        '
        'FasteKontiBindingSource
        '
        Me.FasteKontiBindingSource.DataMember = "FasteKonti"
        Me.FasteKontiBindingSource.DataSource = Me.KontoPlanFasteKonti
        '
        'KontoPlanFasteKonti
        '
        Me.KontoPlanFasteKonti.DataSetName = "KontoPlanFasteKonti"
        Me.KontoPlanFasteKonti.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KontoIdentDataGridViewTextBoxColumn
        '
        Me.KontoIdentDataGridViewTextBoxColumn.DataPropertyName = "KontoIdent"
        Me.KontoIdentDataGridViewTextBoxColumn.DataSource = Me.KontoPlanBindingSource
        Me.KontoIdentDataGridViewTextBoxColumn.DisplayMember = "KontoNavn"
        Me.KontoIdentDataGridViewTextBoxColumn.HeaderText = "Konto"
        Me.KontoIdentDataGridViewTextBoxColumn.Name = "KontoIdentDataGridViewTextBoxColumn"
        Me.KontoIdentDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KontoIdentDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.KontoIdentDataGridViewTextBoxColumn.ValueMember = "KontoIdent"
        Me.KontoIdentDataGridViewTextBoxColumn.Width = 175
        '
        'KontoPlanBindingSource
        '
        Me.KontoPlanBindingSource.DataMember = "KontoPlan"
        Me.KontoPlanBindingSource.DataSource = Me.KontoPlanFasteKonti
        '
        'ArsRegnskabDataGridViewTextBoxColumn
        '
        Me.ArsRegnskabDataGridViewTextBoxColumn.DataPropertyName = "ArsRegnskab"
        Me.ArsRegnskabDataGridViewTextBoxColumn.HeaderText = "ArsRegnskab"
        Me.ArsRegnskabDataGridViewTextBoxColumn.Name = "ArsRegnskabDataGridViewTextBoxColumn"
        Me.ArsRegnskabDataGridViewTextBoxColumn.Visible = False
        '
        'FasteKontiSetupBindingSource
        '
        Me.FasteKontiSetupBindingSource.DataMember = "FasteKontiSetup"
        Me.FasteKontiSetupBindingSource.DataSource = Me.KontoPlanFasteKonti
        '
        'FasteKontiTableAdapter
        '
        Me.FasteKontiTableAdapter.ClearBeforeFill = True
        '
        'FasteKontiSetupTableAdapter
        '
        Me.FasteKontiSetupTableAdapter.ClearBeforeFill = True
        '
        'KontoPlanTableAdapter
        '
        Me.KontoPlanTableAdapter.ClearBeforeFill = True
        '
        'KontoPlanFasteKontiSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 292)
        Me.ControlBox = False
        Me.Controls.Add(Me.FasteKontiDataGridView)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KontoPlanFasteKontiSetup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KontoOpsætning"
        CType(Me.FasteKontiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FasteKontiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanFasteKonti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FasteKontiSetupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents KontoPlanFasteKonti As IxdeRix.KontoPlanFasteKonti
    Friend WithEvents FasteKontiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FasteKontiTableAdapter As IxdeRix.KontoPlanFasteKontiTableAdapters.FasteKontiTableAdapter
    Friend WithEvents FasteKontiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FasteKontiSetupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FasteKontiSetupTableAdapter As IxdeRix.KontoPlanFasteKontiTableAdapters.FasteKontiSetupTableAdapter
    Friend WithEvents KontoPlanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontoPlanTableAdapter As IxdeRix.KontoPlanFasteKontiTableAdapters.KontoPlanTableAdapter
    Friend WithEvents FastKontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents KontoIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ArsRegnskabDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
