<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MedlemOpkrevningOversigt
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
        Me.MedlemmerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.OpkrevningsMetodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMedlemOpkrevningOversigt = New IxdeRix.dsMedlemOpkrevningOversigt()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.BetalereBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlemmerTableAdapter = New IxdeRix.dsMedlemOpkrevningOversigtTableAdapters.MedlemmerTableAdapter()
        Me.BetalereTableAdapter = New IxdeRix.dsMedlemOpkrevningOversigtTableAdapters.BetalereTableAdapter()
        Me.OpkrevningsMetodeTableAdapter = New IxdeRix.dsMedlemOpkrevningOversigtTableAdapters.OpkrevningsMetodeTableAdapter()
        CType(Me.MedlemmerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpkrevningsMetodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedlemOpkrevningOversigt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetalereBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MedlemmerDataGridView
        '
        Me.MedlemmerDataGridView.AllowUserToAddRows = False
        Me.MedlemmerDataGridView.AllowUserToDeleteRows = False
        Me.MedlemmerDataGridView.AllowUserToResizeRows = False
        Me.MedlemmerDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedlemmerDataGridView.AutoGenerateColumns = False
        Me.MedlemmerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MedlemmerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
        Me.MedlemmerDataGridView.DataSource = Me.MedlemmerBindingSource
        Me.MedlemmerDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.MedlemmerDataGridView.MultiSelect = False
        Me.MedlemmerDataGridView.Name = "MedlemmerDataGridView"
        Me.MedlemmerDataGridView.ReadOnly = True
        Me.MedlemmerDataGridView.RowHeadersVisible = False
        Me.MedlemmerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MedlemmerDataGridView.Size = New System.Drawing.Size(634, 661)
        Me.MedlemmerDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MedlemNummer"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nummer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MedlemNavn"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OpkrevningsMetode"
        Me.DataGridViewTextBoxColumn6.DataSource = Me.OpkrevningsMetodeBindingSource
        Me.DataGridViewTextBoxColumn6.DisplayMember = "OpkrevningsMetodeText"
        Me.DataGridViewTextBoxColumn6.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn6.HeaderText = "Opkrævning"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn6.ValueMember = "Opkrevningsmetode"
        '
        'OpkrevningsMetodeBindingSource
        '
        Me.OpkrevningsMetodeBindingSource.DataMember = "OpkrevningsMetode"
        Me.OpkrevningsMetodeBindingSource.DataSource = Me.DsMedlemOpkrevningOversigt
        '
        'DsMedlemOpkrevningOversigt
        '
        Me.DsMedlemOpkrevningOversigt.DataSetName = "dsMedlemOpkrevningOversigt"
        Me.DsMedlemOpkrevningOversigt.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "FakturaMedlemIdent"
        Me.DataGridViewTextBoxColumn2.DataSource = Me.BetalereBindingSource
        Me.DataGridViewTextBoxColumn2.DisplayMember = "MedlemNavn"
        Me.DataGridViewTextBoxColumn2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn2.HeaderText = "Samlefaktura"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn2.ValueMember = "MedlemIdent"
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'BetalereBindingSource
        '
        Me.BetalereBindingSource.DataMember = "Betalere"
        Me.BetalereBindingSource.DataSource = Me.DsMedlemOpkrevningOversigt
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MedlemIdent"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MedlemIdent"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'MedlemmerBindingSource
        '
        Me.MedlemmerBindingSource.DataMember = "Medlemmer"
        Me.MedlemmerBindingSource.DataSource = Me.DsMedlemOpkrevningOversigt
        '
        'MedlemmerTableAdapter
        '
        Me.MedlemmerTableAdapter.ClearBeforeFill = True
        '
        'BetalereTableAdapter
        '
        Me.BetalereTableAdapter.ClearBeforeFill = True
        '
        'OpkrevningsMetodeTableAdapter
        '
        Me.OpkrevningsMetodeTableAdapter.ClearBeforeFill = True
        '
        'MedlemOpkrevningOversigt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 685)
        Me.Controls.Add(Me.MedlemmerDataGridView)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MedlemOpkrevningOversigt"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opkrævningoversigt"
        CType(Me.MedlemmerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpkrevningsMetodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedlemOpkrevningOversigt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetalereBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsMedlemOpkrevningOversigt As IxdeRix.dsMedlemOpkrevningOversigt
    Friend WithEvents MedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemmerTableAdapter As IxdeRix.dsMedlemOpkrevningOversigtTableAdapters.MedlemmerTableAdapter
    Friend WithEvents MedlemmerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BetalereBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BetalereTableAdapter As IxdeRix.dsMedlemOpkrevningOversigtTableAdapters.BetalereTableAdapter
    Friend WithEvents OpkrevningsMetodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpkrevningsMetodeTableAdapter As IxdeRix.dsMedlemOpkrevningOversigtTableAdapters.OpkrevningsMetodeTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
