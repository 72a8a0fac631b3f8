<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Afdeling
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.AfdelingDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAktivtRegnskabID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAfdelingID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfdelingBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSelectAktive = New IxdeRix.dsSelectAktive()
        Me.ArsRegnskabDataGridView = New System.Windows.Forms.DataGridView()
        Me.ArsRegnskabNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FraDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TildatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfsluttetDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfdelingIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKArsRegnskabAfdelingBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.AfdelingTableAdapter1 = New IxdeRix.dsSelectAktiveTableAdapters.AfdelingTableAdapter()
        Me.ArsRegnskabTableAdapter = New IxdeRix.dsSelectAktiveTableAdapters.ArsRegnskabTableAdapter()
        CType(Me.AfdelingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AfdelingBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSelectAktive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArsRegnskabDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKArsRegnskabAfdelingBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(350, 380)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 0
        Me.btnSelect.Text = "&Vælg"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'AfdelingDataGridView
        '
        Me.AfdelingDataGridView.AllowUserToAddRows = False
        Me.AfdelingDataGridView.AllowUserToDeleteRows = False
        Me.AfdelingDataGridView.AllowUserToResizeColumns = False
        Me.AfdelingDataGridView.AllowUserToResizeRows = False
        Me.AfdelingDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AfdelingDataGridView.AutoGenerateColumns = False
        Me.AfdelingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AfdelingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.colAktivtRegnskabID, Me.colAfdelingID})
        Me.AfdelingDataGridView.DataSource = Me.AfdelingBindingSource1
        Me.AfdelingDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.AfdelingDataGridView.MultiSelect = False
        Me.AfdelingDataGridView.Name = "AfdelingDataGridView"
        Me.AfdelingDataGridView.ReadOnly = True
        Me.AfdelingDataGridView.RowHeadersVisible = False
        Me.AfdelingDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AfdelingDataGridView.Size = New System.Drawing.Size(413, 130)
        Me.AfdelingDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AfdelingNavn"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Afdeling"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'colAktivtRegnskabID
        '
        Me.colAktivtRegnskabID.DataPropertyName = "AktivtRegnskabID"
        Me.colAktivtRegnskabID.HeaderText = "AktivtRegnskabID"
        Me.colAktivtRegnskabID.Name = "colAktivtRegnskabID"
        Me.colAktivtRegnskabID.ReadOnly = True
        Me.colAktivtRegnskabID.Visible = False
        '
        'colAfdelingID
        '
        Me.colAfdelingID.DataPropertyName = "AfdelingID"
        Me.colAfdelingID.HeaderText = "AfdelingID"
        Me.colAfdelingID.Name = "colAfdelingID"
        Me.colAfdelingID.ReadOnly = True
        Me.colAfdelingID.Visible = False
        '
        'AfdelingBindingSource1
        '
        Me.AfdelingBindingSource1.DataMember = "Afdeling"
        Me.AfdelingBindingSource1.DataSource = Me.DsSelectAktive
        '
        'DsSelectAktive
        '
        Me.DsSelectAktive.DataSetName = "dsSelectAktive"
        Me.DsSelectAktive.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArsRegnskabDataGridView
        '
        Me.ArsRegnskabDataGridView.AllowUserToAddRows = False
        Me.ArsRegnskabDataGridView.AllowUserToDeleteRows = False
        Me.ArsRegnskabDataGridView.AllowUserToResizeColumns = False
        Me.ArsRegnskabDataGridView.AllowUserToResizeRows = False
        Me.ArsRegnskabDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArsRegnskabDataGridView.AutoGenerateColumns = False
        Me.ArsRegnskabDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArsRegnskabDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ArsRegnskabNavnDataGridViewTextBoxColumn, Me.FraDatoDataGridViewTextBoxColumn, Me.TildatoDataGridViewTextBoxColumn, Me.AfsluttetDataGridViewCheckBoxColumn, Me.ArsRegnskabIdentDataGridViewTextBoxColumn, Me.AfdelingIDDataGridViewTextBoxColumn})
        Me.ArsRegnskabDataGridView.DataSource = Me.FKArsRegnskabAfdelingBindingSource1
        Me.ArsRegnskabDataGridView.Location = New System.Drawing.Point(12, 148)
        Me.ArsRegnskabDataGridView.MultiSelect = False
        Me.ArsRegnskabDataGridView.Name = "ArsRegnskabDataGridView"
        Me.ArsRegnskabDataGridView.ReadOnly = True
        Me.ArsRegnskabDataGridView.RowHeadersVisible = False
        Me.ArsRegnskabDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ArsRegnskabDataGridView.Size = New System.Drawing.Size(413, 219)
        Me.ArsRegnskabDataGridView.TabIndex = 2
        '
        'ArsRegnskabNavnDataGridViewTextBoxColumn
        '
        Me.ArsRegnskabNavnDataGridViewTextBoxColumn.DataPropertyName = "ArsRegnskabNavn"
        Me.ArsRegnskabNavnDataGridViewTextBoxColumn.HeaderText = "Regnskab"
        Me.ArsRegnskabNavnDataGridViewTextBoxColumn.Name = "ArsRegnskabNavnDataGridViewTextBoxColumn"
        Me.ArsRegnskabNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArsRegnskabNavnDataGridViewTextBoxColumn.Width = 150
        '
        'FraDatoDataGridViewTextBoxColumn
        '
        Me.FraDatoDataGridViewTextBoxColumn.DataPropertyName = "FraDato"
        DataGridViewCellStyle3.Format = "d"
        Me.FraDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.FraDatoDataGridViewTextBoxColumn.HeaderText = "Fra"
        Me.FraDatoDataGridViewTextBoxColumn.Name = "FraDatoDataGridViewTextBoxColumn"
        Me.FraDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.FraDatoDataGridViewTextBoxColumn.Width = 80
        '
        'TildatoDataGridViewTextBoxColumn
        '
        Me.TildatoDataGridViewTextBoxColumn.DataPropertyName = "Tildato"
        DataGridViewCellStyle4.Format = "d"
        Me.TildatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.TildatoDataGridViewTextBoxColumn.HeaderText = "Til"
        Me.TildatoDataGridViewTextBoxColumn.Name = "TildatoDataGridViewTextBoxColumn"
        Me.TildatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TildatoDataGridViewTextBoxColumn.Width = 80
        '
        'AfsluttetDataGridViewCheckBoxColumn
        '
        Me.AfsluttetDataGridViewCheckBoxColumn.DataPropertyName = "Afsluttet"
        Me.AfsluttetDataGridViewCheckBoxColumn.HeaderText = "Afsluttet"
        Me.AfsluttetDataGridViewCheckBoxColumn.Name = "AfsluttetDataGridViewCheckBoxColumn"
        Me.AfsluttetDataGridViewCheckBoxColumn.ReadOnly = True
        Me.AfsluttetDataGridViewCheckBoxColumn.Width = 80
        '
        'ArsRegnskabIdentDataGridViewTextBoxColumn
        '
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.DataPropertyName = "ArsRegnskabIdent"
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.HeaderText = "ArsRegnskabIdent"
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.Name = "ArsRegnskabIdentDataGridViewTextBoxColumn"
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.Visible = False
        '
        'AfdelingIDDataGridViewTextBoxColumn
        '
        Me.AfdelingIDDataGridViewTextBoxColumn.DataPropertyName = "AfdelingID"
        Me.AfdelingIDDataGridViewTextBoxColumn.HeaderText = "AfdelingID"
        Me.AfdelingIDDataGridViewTextBoxColumn.Name = "AfdelingIDDataGridViewTextBoxColumn"
        Me.AfdelingIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.AfdelingIDDataGridViewTextBoxColumn.Visible = False
        '
        'FKArsRegnskabAfdelingBindingSource1
        '
        Me.FKArsRegnskabAfdelingBindingSource1.DataMember = "FK_ArsRegnskab_Afdeling"
        Me.FKArsRegnskabAfdelingBindingSource1.DataSource = Me.AfdelingBindingSource1
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFortryd.Location = New System.Drawing.Point(269, 380)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(75, 23)
        Me.btnFortryd.TabIndex = 3
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'AfdelingTableAdapter1
        '
        Me.AfdelingTableAdapter1.ClearBeforeFill = True
        '
        'ArsRegnskabTableAdapter
        '
        Me.ArsRegnskabTableAdapter.ClearBeforeFill = True
        '
        'Afdeling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFortryd
        Me.ClientSize = New System.Drawing.Size(437, 415)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.ArsRegnskabDataGridView)
        Me.Controls.Add(Me.AfdelingDataGridView)
        Me.Controls.Add(Me.btnSelect)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Afdeling"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Vælg Afdeling og Regnskab"
        CType(Me.AfdelingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AfdelingBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSelectAktive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArsRegnskabDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKArsRegnskabAfdelingBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents AfdelingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ArsRegnskabDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents ArsRegnskabNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FraDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TildatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfsluttetDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ArsRegnskabIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfdelingIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsSelectAktive As IxdeRix.dsSelectAktive
    Friend WithEvents AfdelingBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents AfdelingTableAdapter1 As IxdeRix.dsSelectAktiveTableAdapters.AfdelingTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAktivtRegnskabID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAfdelingID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKArsRegnskabAfdelingBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ArsRegnskabTableAdapter As IxdeRix.dsSelectAktiveTableAdapters.ArsRegnskabTableAdapter
End Class
