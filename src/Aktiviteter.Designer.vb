<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aktiviteter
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DsAktiviteter = New IxdeRix.dsAktiviteter()
        Me.AktiviteterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AktiviteterTableAdapter = New IxdeRix.dsAktiviteterTableAdapters.AktiviteterTableAdapter()
        Me.AktivitetIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AktivitetNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnGem = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAktiviteter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AktiviteterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AktivitetIDDataGridViewTextBoxColumn, Me.AktivitetNavnDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.AktiviteterBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(266, 427)
        Me.DataGridView1.TabIndex = 0
        '
        'DsAktiviteter
        '
        Me.DsAktiviteter.DataSetName = "dsAktiviteter"
        Me.DsAktiviteter.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AktiviteterBindingSource
        '
        Me.AktiviteterBindingSource.DataMember = "Aktiviteter"
        Me.AktiviteterBindingSource.DataSource = Me.DsAktiviteter
        '
        'AktiviteterTableAdapter
        '
        Me.AktiviteterTableAdapter.ClearBeforeFill = True
        '
        'AktivitetIDDataGridViewTextBoxColumn
        '
        Me.AktivitetIDDataGridViewTextBoxColumn.DataPropertyName = "AktivitetID"
        Me.AktivitetIDDataGridViewTextBoxColumn.HeaderText = "AktivitetID"
        Me.AktivitetIDDataGridViewTextBoxColumn.Name = "AktivitetIDDataGridViewTextBoxColumn"
        Me.AktivitetIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.AktivitetIDDataGridViewTextBoxColumn.Visible = False
        '
        'AktivitetNavnDataGridViewTextBoxColumn
        '
        Me.AktivitetNavnDataGridViewTextBoxColumn.DataPropertyName = "AktivitetNavn"
        Me.AktivitetNavnDataGridViewTextBoxColumn.HeaderText = "AktivitetNavn"
        Me.AktivitetNavnDataGridViewTextBoxColumn.Name = "AktivitetNavnDataGridViewTextBoxColumn"
        Me.AktivitetNavnDataGridViewTextBoxColumn.Width = 200
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.Location = New System.Drawing.Point(103, 454)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(85, 23)
        Me.btnGem.TabIndex = 1
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.Location = New System.Drawing.Point(194, 454)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(85, 23)
        Me.btnFortryd.TabIndex = 2
        Me.btnFortryd.Text = "Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'Aktiviteter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 489)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnGem)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Aktiviteter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aktiviteter"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAktiviteter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AktiviteterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DsAktiviteter As IxdeRix.dsAktiviteter
    Friend WithEvents AktiviteterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AktiviteterTableAdapter As IxdeRix.dsAktiviteterTableAdapters.AktiviteterTableAdapter
    Friend WithEvents AktivitetIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AktivitetNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
End Class
