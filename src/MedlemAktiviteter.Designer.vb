<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MedlemAktiviteter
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
        Me.btnGem = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.AktiviteterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAktiviteter = New IxdeRix.dsAktiviteter()
        Me.FKMedlemAktiviteterMedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMedlemAktiviteter = New IxdeRix.dsMedlemAktiviteter()
        Me.lbMedlemNavn = New System.Windows.Forms.Label()
        Me.MedlemmerTableAdapter = New IxdeRix.dsMedlemAktiviteterTableAdapters.MedlemmerTableAdapter()
        Me.MedlemAktiviteterTableAdapter = New IxdeRix.dsMedlemAktiviteterTableAdapters.MedlemAktiviteterTableAdapter()
        Me.AktiviteterTableAdapter = New IxdeRix.dsAktiviteterTableAdapters.AktiviteterTableAdapter()
        Me.MedlemIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AktivitetIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AktiviteterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAktiviteter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKMedlemAktiviteterMedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedlemAktiviteter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnGem.Location = New System.Drawing.Point(101, 457)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(85, 23)
        Me.btnGem.TabIndex = 0
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.Location = New System.Drawing.Point(192, 457)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(85, 23)
        Me.btnFortryd.TabIndex = 1
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MedlemIDDataGridViewTextBoxColumn, Me.AktivitetIDDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.FKMedlemAktiviteterMedlemmerBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(14, 30)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(263, 412)
        Me.DataGridView1.TabIndex = 2
        '
        'AktiviteterBindingSource
        '
        Me.AktiviteterBindingSource.DataMember = "Aktiviteter"
        Me.AktiviteterBindingSource.DataSource = Me.DsAktiviteter
        '
        'DsAktiviteter
        '
        Me.DsAktiviteter.DataSetName = "dsAktiviteter"
        Me.DsAktiviteter.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FKMedlemAktiviteterMedlemmerBindingSource
        '
        Me.FKMedlemAktiviteterMedlemmerBindingSource.DataMember = "FK_MedlemAktiviteter_Medlemmer"
        Me.FKMedlemAktiviteterMedlemmerBindingSource.DataSource = Me.MedlemmerBindingSource
        '
        'MedlemmerBindingSource
        '
        Me.MedlemmerBindingSource.DataMember = "Medlemmer"
        Me.MedlemmerBindingSource.DataSource = Me.DsMedlemAktiviteter
        '
        'DsMedlemAktiviteter
        '
        Me.DsMedlemAktiviteter.DataSetName = "dsMedlemAktiviteter"
        Me.DsMedlemAktiviteter.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lbMedlemNavn
        '
        Me.lbMedlemNavn.AutoSize = True
        Me.lbMedlemNavn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemNavn", True))
        Me.lbMedlemNavn.ForeColor = System.Drawing.Color.Blue
        Me.lbMedlemNavn.Location = New System.Drawing.Point(12, 9)
        Me.lbMedlemNavn.Name = "lbMedlemNavn"
        Me.lbMedlemNavn.Size = New System.Drawing.Size(39, 13)
        Me.lbMedlemNavn.TabIndex = 3
        Me.lbMedlemNavn.Text = "Label1"
        '
        'MedlemmerTableAdapter
        '
        Me.MedlemmerTableAdapter.ClearBeforeFill = True
        '
        'MedlemAktiviteterTableAdapter
        '
        Me.MedlemAktiviteterTableAdapter.ClearBeforeFill = True
        '
        'AktiviteterTableAdapter
        '
        Me.AktiviteterTableAdapter.ClearBeforeFill = True
        '
        'MedlemIDDataGridViewTextBoxColumn
        '
        Me.MedlemIDDataGridViewTextBoxColumn.DataPropertyName = "MedlemID"
        Me.MedlemIDDataGridViewTextBoxColumn.HeaderText = "MedlemID"
        Me.MedlemIDDataGridViewTextBoxColumn.Name = "MedlemIDDataGridViewTextBoxColumn"
        Me.MedlemIDDataGridViewTextBoxColumn.Visible = False
        '
        'AktivitetIDDataGridViewTextBoxColumn
        '
        Me.AktivitetIDDataGridViewTextBoxColumn.DataPropertyName = "AktivitetID"
        Me.AktivitetIDDataGridViewTextBoxColumn.DataSource = Me.AktiviteterBindingSource
        Me.AktivitetIDDataGridViewTextBoxColumn.DisplayMember = "AktivitetNavn"
        Me.AktivitetIDDataGridViewTextBoxColumn.HeaderText = "Aktiviteter"
        Me.AktivitetIDDataGridViewTextBoxColumn.MaxDropDownItems = 18
        Me.AktivitetIDDataGridViewTextBoxColumn.Name = "AktivitetIDDataGridViewTextBoxColumn"
        Me.AktivitetIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AktivitetIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AktivitetIDDataGridViewTextBoxColumn.ValueMember = "AktivitetID"
        Me.AktivitetIDDataGridViewTextBoxColumn.Width = 200
        '
        'MedlemAktiviteter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 492)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbMedlemNavn)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MedlemAktiviteter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medlemsaktiviteter"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AktiviteterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAktiviteter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKMedlemAktiviteterMedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedlemAktiviteter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents lbMedlemNavn As System.Windows.Forms.Label
    Friend WithEvents MedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMedlemAktiviteter As IxdeRix.dsMedlemAktiviteter
    Friend WithEvents MedlemmerTableAdapter As IxdeRix.dsMedlemAktiviteterTableAdapters.MedlemmerTableAdapter
    Friend WithEvents FKMedlemAktiviteterMedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemAktiviteterTableAdapter As IxdeRix.dsMedlemAktiviteterTableAdapters.MedlemAktiviteterTableAdapter
    Friend WithEvents DsAktiviteter As IxdeRix.dsAktiviteter
    Friend WithEvents AktiviteterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AktiviteterTableAdapter As IxdeRix.dsAktiviteterTableAdapters.AktiviteterTableAdapter
    Friend WithEvents MedlemIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AktivitetIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
