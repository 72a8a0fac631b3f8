<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formPbsAdvis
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
        Me.ButtonLuk = New System.Windows.Forms.Button()
        Me.ButtonSletAdvis = New System.Windows.Forms.Button()
        Me.ButtonDanPostering = New System.Windows.Forms.Button()
        Me.PBS_AdvisDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MedlemmerAlleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupMedlem = New IxdeRix.dslookupMedlem()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAdvisType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPbsAdvisIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PBS_AdvisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKasseKladdePosteringEdit = New IxdeRix.dsKasseKladdePosteringEdit()
        Me.PBS_AdvisTableAdapter = New IxdeRix.dsKasseKladdePosteringEditTableAdapters.PBS_AdvisTableAdapter()
        Me.MedlemmerAlleTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.MedlemmerAlleTableAdapter()
        CType(Me.PBS_AdvisDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerAlleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS_AdvisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKasseKladdePosteringEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonLuk
        '
        Me.ButtonLuk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLuk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonLuk.Location = New System.Drawing.Point(568, 474)
        Me.ButtonLuk.Name = "ButtonLuk"
        Me.ButtonLuk.Size = New System.Drawing.Size(85, 23)
        Me.ButtonLuk.TabIndex = 1
        Me.ButtonLuk.Text = "&Luk"
        Me.ButtonLuk.UseVisualStyleBackColor = True
        '
        'ButtonSletAdvis
        '
        Me.ButtonSletAdvis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSletAdvis.Location = New System.Drawing.Point(568, 445)
        Me.ButtonSletAdvis.Name = "ButtonSletAdvis"
        Me.ButtonSletAdvis.Size = New System.Drawing.Size(85, 23)
        Me.ButtonSletAdvis.TabIndex = 5
        Me.ButtonSletAdvis.Text = "&Slet advis"
        Me.ButtonSletAdvis.UseVisualStyleBackColor = True
        '
        'ButtonDanPostering
        '
        Me.ButtonDanPostering.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDanPostering.Location = New System.Drawing.Point(568, 416)
        Me.ButtonDanPostering.Name = "ButtonDanPostering"
        Me.ButtonDanPostering.Size = New System.Drawing.Size(85, 23)
        Me.ButtonDanPostering.TabIndex = 6
        Me.ButtonDanPostering.Text = "&Dan postering"
        Me.ButtonDanPostering.UseVisualStyleBackColor = True
        '
        'PBS_AdvisDataGridView
        '
        Me.PBS_AdvisDataGridView.AllowUserToAddRows = False
        Me.PBS_AdvisDataGridView.AllowUserToDeleteRows = False
        Me.PBS_AdvisDataGridView.AllowUserToResizeRows = False
        Me.PBS_AdvisDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBS_AdvisDataGridView.AutoGenerateColumns = False
        Me.PBS_AdvisDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PBS_AdvisDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn14, Me.colAdvisType, Me.colPbsAdvisIdent})
        Me.PBS_AdvisDataGridView.DataSource = Me.PBS_AdvisBindingSource
        Me.PBS_AdvisDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.PBS_AdvisDataGridView.MultiSelect = False
        Me.PBS_AdvisDataGridView.Name = "PBS_AdvisDataGridView"
        Me.PBS_AdvisDataGridView.ReadOnly = True
        Me.PBS_AdvisDataGridView.RowHeadersVisible = False
        Me.PBS_AdvisDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PBS_AdvisDataGridView.Size = New System.Drawing.Size(550, 456)
        Me.PBS_AdvisDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PeriodeTil"
        DataGridViewCellStyle1.Format = "d"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn8.HeaderText = "Reg. dato"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "AdvisText"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Advis"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 150
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Konto"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Konto"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "MedlemIdent"
        Me.DataGridViewTextBoxColumn12.DataSource = Me.MedlemmerAlleBindingSource
        Me.DataGridViewTextBoxColumn12.DisplayMember = "MedlemNavn"
        Me.DataGridViewTextBoxColumn12.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn12.HeaderText = "Medlem"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn12.ValueMember = "MedlemIdent"
        Me.DataGridViewTextBoxColumn12.Width = 200
        '
        'MedlemmerAlleBindingSource
        '
        Me.MedlemmerAlleBindingSource.DataMember = "MedlemmerAlle"
        Me.MedlemmerAlleBindingSource.DataSource = Me.DslookupMedlem
        '
        'DslookupMedlem
        '
        Me.DslookupMedlem.DataSetName = "dslookupMedlem"
        Me.DslookupMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Debet"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn14.HeaderText = "Beløb"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'colAdvisType
        '
        Me.colAdvisType.DataPropertyName = "AdvisType"
        Me.colAdvisType.HeaderText = "AdvisType"
        Me.colAdvisType.Name = "colAdvisType"
        Me.colAdvisType.ReadOnly = True
        Me.colAdvisType.Visible = False
        '
        'colPbsAdvisIdent
        '
        Me.colPbsAdvisIdent.DataPropertyName = "PBSAdvisIdent"
        Me.colPbsAdvisIdent.HeaderText = "PBSAdvisIdent"
        Me.colPbsAdvisIdent.Name = "colPbsAdvisIdent"
        Me.colPbsAdvisIdent.ReadOnly = True
        Me.colPbsAdvisIdent.Visible = False
        '
        'PBS_AdvisBindingSource
        '
        Me.PBS_AdvisBindingSource.DataMember = "PBS_Advis"
        Me.PBS_AdvisBindingSource.DataSource = Me.DsKasseKladdePosteringEdit
        '
        'DsKasseKladdePosteringEdit
        '
        Me.DsKasseKladdePosteringEdit.DataSetName = "dsKasseKladdePosteringEdit"
        Me.DsKasseKladdePosteringEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PBS_AdvisTableAdapter
        '
        Me.PBS_AdvisTableAdapter.ClearBeforeFill = True
        '
        'MedlemmerAlleTableAdapter
        '
        Me.MedlemmerAlleTableAdapter.ClearBeforeFill = True
        '
        'formPbsAdvis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonLuk
        Me.ClientSize = New System.Drawing.Size(665, 509)
        Me.ControlBox = False
        Me.Controls.Add(Me.PBS_AdvisDataGridView)
        Me.Controls.Add(Me.ButtonDanPostering)
        Me.Controls.Add(Me.ButtonSletAdvis)
        Me.Controls.Add(Me.ButtonLuk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formPbsAdvis"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Advis - PBS"
        CType(Me.PBS_AdvisDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerAlleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS_AdvisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKasseKladdePosteringEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonLuk As System.Windows.Forms.Button
    Friend WithEvents ButtonSletAdvis As System.Windows.Forms.Button
    Friend WithEvents ButtonDanPostering As System.Windows.Forms.Button
    Friend WithEvents DsKasseKladdePosteringEdit As IxdeRix.dsKasseKladdePosteringEdit
    Friend WithEvents PBS_AdvisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PBS_AdvisTableAdapter As IxdeRix.dsKasseKladdePosteringEditTableAdapters.PBS_AdvisTableAdapter
    Friend WithEvents PBS_AdvisDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DslookupMedlem As IxdeRix.dslookupMedlem
    Friend WithEvents MedlemmerAlleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemmerAlleTableAdapter As IxdeRix.dslookupMedlemTableAdapters.MedlemmerAlleTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAdvisType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPbsAdvisIdent As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
