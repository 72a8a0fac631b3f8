<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStopAftale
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
        Dim MedlemIdentLabel As System.Windows.Forms.Label
        Dim YdelseIdentLabel As System.Windows.Forms.Label
        Dim StartDatoLabel As System.Windows.Forms.Label
        Dim SlutDatoLabel As System.Windows.Forms.Label
        Dim OpkrævetTilDatoLabel As System.Windows.Forms.Label
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.DsAftaleEdit = New IxdeRix.dsAftaleEdit()
        Me.AftalerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AftalerTableAdapter = New IxdeRix.dsAftaleEditTableAdapters.AftalerTableAdapter()
        Me.MedlemIdentComboBox = New System.Windows.Forms.ComboBox()
        Me.MedlemmerNavnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupMedlem = New IxdeRix.dslookupMedlem()
        Me.YdelseIdentComboBox = New System.Windows.Forms.ComboBox()
        Me.KatalogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupYdelse = New IxdeRix.dslookupYdelse()
        Me.StartDatoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.SlutDatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.OpkrævetTilDatoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemmerNavnTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.MedlemmerNavnTableAdapter()
        Me.KatalogTableAdapter = New IxdeRix.dslookupYdelseTableAdapters.KatalogTableAdapter()
        MedlemIdentLabel = New System.Windows.Forms.Label()
        YdelseIdentLabel = New System.Windows.Forms.Label()
        StartDatoLabel = New System.Windows.Forms.Label()
        SlutDatoLabel = New System.Windows.Forms.Label()
        OpkrævetTilDatoLabel = New System.Windows.Forms.Label()
        CType(Me.DsAftaleEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AftalerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerNavnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupYdelse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MedlemIdentLabel
        '
        MedlemIdentLabel.AutoSize = True
        MedlemIdentLabel.Location = New System.Drawing.Point(12, 15)
        MedlemIdentLabel.Name = "MedlemIdentLabel"
        MedlemIdentLabel.Size = New System.Drawing.Size(44, 13)
        MedlemIdentLabel.TabIndex = 5
        MedlemIdentLabel.Text = "Medlem"
        '
        'YdelseIdentLabel
        '
        YdelseIdentLabel.AutoSize = True
        YdelseIdentLabel.Location = New System.Drawing.Point(12, 42)
        YdelseIdentLabel.Name = "YdelseIdentLabel"
        YdelseIdentLabel.Size = New System.Drawing.Size(67, 13)
        YdelseIdentLabel.TabIndex = 6
        YdelseIdentLabel.Text = "Abonnement"
        '
        'StartDatoLabel
        '
        StartDatoLabel.AutoSize = True
        StartDatoLabel.Location = New System.Drawing.Point(12, 69)
        StartDatoLabel.Name = "StartDatoLabel"
        StartDatoLabel.Size = New System.Drawing.Size(50, 13)
        StartDatoLabel.TabIndex = 8
        StartDatoLabel.Text = "Startdato"
        '
        'SlutDatoLabel
        '
        SlutDatoLabel.AutoSize = True
        SlutDatoLabel.Location = New System.Drawing.Point(12, 149)
        SlutDatoLabel.Name = "SlutDatoLabel"
        SlutDatoLabel.Size = New System.Drawing.Size(50, 13)
        SlutDatoLabel.TabIndex = 9
        SlutDatoLabel.Text = "Stopdato"
        '
        'OpkrævetTilDatoLabel
        '
        OpkrævetTilDatoLabel.AutoSize = True
        OpkrævetTilDatoLabel.Location = New System.Drawing.Point(12, 95)
        OpkrævetTilDatoLabel.Name = "OpkrævetTilDatoLabel"
        OpkrævetTilDatoLabel.Size = New System.Drawing.Size(41, 13)
        OpkrævetTilDatoLabel.TabIndex = 10
        OpkrævetTilDatoLabel.Text = "Opgjort"
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(277, 204)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 0
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOK.Location = New System.Drawing.Point(196, 204)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "&OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'DsAftaleEdit
        '
        Me.DsAftaleEdit.DataSetName = "dsAftaleEdit"
        Me.DsAftaleEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AftalerBindingSource
        '
        Me.AftalerBindingSource.DataMember = "Aftaler"
        Me.AftalerBindingSource.DataSource = Me.DsAftaleEdit
        '
        'AftalerTableAdapter
        '
        Me.AftalerTableAdapter.ClearBeforeFill = True
        '
        'MedlemIdentComboBox
        '
        Me.MedlemIdentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AftalerBindingSource, "MedlemIdent", True))
        Me.MedlemIdentComboBox.DataSource = Me.MedlemmerNavnBindingSource
        Me.MedlemIdentComboBox.DisplayMember = "MedlemNavn"
        Me.MedlemIdentComboBox.Enabled = False
        Me.MedlemIdentComboBox.FormattingEnabled = True
        Me.MedlemIdentComboBox.Location = New System.Drawing.Point(85, 12)
        Me.MedlemIdentComboBox.Name = "MedlemIdentComboBox"
        Me.MedlemIdentComboBox.Size = New System.Drawing.Size(259, 21)
        Me.MedlemIdentComboBox.TabIndex = 6
        Me.MedlemIdentComboBox.ValueMember = "MedlemIdent"
        '
        'MedlemmerNavnBindingSource
        '
        Me.MedlemmerNavnBindingSource.DataMember = "MedlemmerNavn"
        Me.MedlemmerNavnBindingSource.DataSource = Me.DslookupMedlem
        '
        'DslookupMedlem
        '
        Me.DslookupMedlem.DataSetName = "dslookupMedlem"
        Me.DslookupMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YdelseIdentComboBox
        '
        Me.YdelseIdentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AftalerBindingSource, "YdelseIdent", True))
        Me.YdelseIdentComboBox.DataSource = Me.KatalogBindingSource
        Me.YdelseIdentComboBox.DisplayMember = "YdelseNavn"
        Me.YdelseIdentComboBox.Enabled = False
        Me.YdelseIdentComboBox.FormattingEnabled = True
        Me.YdelseIdentComboBox.Location = New System.Drawing.Point(85, 39)
        Me.YdelseIdentComboBox.Name = "YdelseIdentComboBox"
        Me.YdelseIdentComboBox.Size = New System.Drawing.Size(259, 21)
        Me.YdelseIdentComboBox.TabIndex = 7
        Me.YdelseIdentComboBox.ValueMember = "YdelseIdent"
        '
        'KatalogBindingSource
        '
        Me.KatalogBindingSource.DataMember = "Katalog"
        Me.KatalogBindingSource.DataSource = Me.DslookupYdelse
        '
        'DslookupYdelse
        '
        Me.DslookupYdelse.DataSetName = "dslookupYdelse"
        Me.DslookupYdelse.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StartDatoMaskedTextBox
        '
        Me.StartDatoMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AftalerBindingSource, "StartDato", True))
        Me.StartDatoMaskedTextBox.Enabled = False
        Me.StartDatoMaskedTextBox.Location = New System.Drawing.Point(85, 66)
        Me.StartDatoMaskedTextBox.Mask = "00/00/0000"
        Me.StartDatoMaskedTextBox.Name = "StartDatoMaskedTextBox"
        Me.StartDatoMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StartDatoMaskedTextBox.TabIndex = 9
        Me.StartDatoMaskedTextBox.ValidatingType = GetType(Date)
        '
        'SlutDatoDateTimePicker
        '
        Me.SlutDatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SlutDatoDateTimePicker.Location = New System.Drawing.Point(85, 145)
        Me.SlutDatoDateTimePicker.Name = "SlutDatoDateTimePicker"
        Me.SlutDatoDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.SlutDatoDateTimePicker.TabIndex = 10
        '
        'OpkrævetTilDatoMaskedTextBox
        '
        Me.OpkrævetTilDatoMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AftalerBindingSource, "OpkrævetTilDato", True))
        Me.OpkrævetTilDatoMaskedTextBox.Enabled = False
        Me.OpkrævetTilDatoMaskedTextBox.Location = New System.Drawing.Point(85, 92)
        Me.OpkrævetTilDatoMaskedTextBox.Mask = "00/00/0000"
        Me.OpkrævetTilDatoMaskedTextBox.Name = "OpkrævetTilDatoMaskedTextBox"
        Me.OpkrævetTilDatoMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OpkrævetTilDatoMaskedTextBox.TabIndex = 11
        '
        'MedlemmerNavnTableAdapter
        '
        Me.MedlemmerNavnTableAdapter.ClearBeforeFill = True
        '
        'KatalogTableAdapter
        '
        Me.KatalogTableAdapter.ClearBeforeFill = True
        '
        'FormStopAftale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFortryd
        Me.ClientSize = New System.Drawing.Size(364, 239)
        Me.ControlBox = False
        Me.Controls.Add(OpkrævetTilDatoLabel)
        Me.Controls.Add(Me.OpkrævetTilDatoMaskedTextBox)
        Me.Controls.Add(SlutDatoLabel)
        Me.Controls.Add(Me.SlutDatoDateTimePicker)
        Me.Controls.Add(StartDatoLabel)
        Me.Controls.Add(Me.StartDatoMaskedTextBox)
        Me.Controls.Add(YdelseIdentLabel)
        Me.Controls.Add(Me.YdelseIdentComboBox)
        Me.Controls.Add(MedlemIdentLabel)
        Me.Controls.Add(Me.MedlemIdentComboBox)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormStopAftale"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stop aftale"
        CType(Me.DsAftaleEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AftalerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerNavnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupYdelse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents DsAftaleEdit As IxdeRix.dsAftaleEdit
    Friend WithEvents AftalerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AftalerTableAdapter As IxdeRix.dsAftaleEditTableAdapters.AftalerTableAdapter
    Friend WithEvents MedlemIdentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents YdelseIdentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StartDatoMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SlutDatoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OpkrævetTilDatoMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DslookupMedlem As IxdeRix.dslookupMedlem
    Friend WithEvents MedlemmerNavnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemmerNavnTableAdapter As IxdeRix.dslookupMedlemTableAdapters.MedlemmerNavnTableAdapter
    Friend WithEvents DslookupYdelse As IxdeRix.dslookupYdelse
    Friend WithEvents KatalogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KatalogTableAdapter As IxdeRix.dslookupYdelseTableAdapters.KatalogTableAdapter

End Class
