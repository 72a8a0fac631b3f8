<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AftaleEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AftaleEdit))
        Dim AftaleidentLabel As System.Windows.Forms.Label
        Dim MedlemIdentLabel As System.Windows.Forms.Label
        Dim YdelseIdentLabel As System.Windows.Forms.Label
        Dim StartDatoLabel As System.Windows.Forms.Label
        Dim EngangsBetalingLabel As System.Windows.Forms.Label
        Dim EngangsMomsLabel As System.Windows.Forms.Label
        Dim BemærkningLabel As System.Windows.Forms.Label
        Me.lbSlutDato = New System.Windows.Forms.Label()
        Me.lbOpgjortTilDato = New System.Windows.Forms.Label()
        Me.AftaleidentTextBox = New System.Windows.Forms.TextBox()
        Me.AftalerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAftaleEdit = New IxdeRix.dsAftaleEdit()
        Me.cbYdelse = New System.Windows.Forms.ComboBox()
        Me.KatalogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupYdelse = New IxdeRix.dslookupYdelse()
        Me.EngangsBetalingMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.EngangsMomsMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.BemærkningTextBox = New System.Windows.Forms.TextBox()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.btnGem = New System.Windows.Forms.Button()
        Me.AftalerTableAdapter = New IxdeRix.dsAftaleEditTableAdapters.AftalerTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsAftaleEditTableAdapters.TableAdapterManager()
        Me.MedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupMedlem = New IxdeRix.dslookupMedlem()
        Me.KatalogTableAdapter = New IxdeRix.dslookupYdelseTableAdapters.KatalogTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.StartDatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.OpkrævetTilDatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MedlemmerNavnTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.MedlemmerNavnTableAdapter()
        Me.mccbMedlem = New Edneeis.Controls.MultiColumnComboBox()
        AftaleidentLabel = New System.Windows.Forms.Label()
        MedlemIdentLabel = New System.Windows.Forms.Label()
        YdelseIdentLabel = New System.Windows.Forms.Label()
        StartDatoLabel = New System.Windows.Forms.Label()
        EngangsBetalingLabel = New System.Windows.Forms.Label()
        EngangsMomsLabel = New System.Windows.Forms.Label()
        BemærkningLabel = New System.Windows.Forms.Label()
        CType(Me.AftalerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAftaleEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupYdelse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AftaleidentLabel
        '
        AftaleidentLabel.AutoSize = True
        AftaleidentLabel.Enabled = False
        AftaleidentLabel.Location = New System.Drawing.Point(18, 390)
        AftaleidentLabel.Name = "AftaleidentLabel"
        AftaleidentLabel.Size = New System.Drawing.Size(60, 13)
        AftaleidentLabel.TabIndex = 2
        AftaleidentLabel.Text = "Aftaleident:"
        AftaleidentLabel.Visible = False
        '
        'MedlemIdentLabel
        '
        MedlemIdentLabel.AutoSize = True
        MedlemIdentLabel.Location = New System.Drawing.Point(18, 41)
        MedlemIdentLabel.Name = "MedlemIdentLabel"
        MedlemIdentLabel.Size = New System.Drawing.Size(47, 13)
        MedlemIdentLabel.TabIndex = 0
        MedlemIdentLabel.Text = "Medlem:"
        '
        'YdelseIdentLabel
        '
        YdelseIdentLabel.AutoSize = True
        YdelseIdentLabel.Location = New System.Drawing.Point(18, 67)
        YdelseIdentLabel.Name = "YdelseIdentLabel"
        YdelseIdentLabel.Size = New System.Drawing.Size(70, 13)
        YdelseIdentLabel.TabIndex = 1
        YdelseIdentLabel.Text = "Abonnement:"
        '
        'StartDatoLabel
        '
        StartDatoLabel.AutoSize = True
        StartDatoLabel.Location = New System.Drawing.Point(18, 120)
        StartDatoLabel.Name = "StartDatoLabel"
        StartDatoLabel.Size = New System.Drawing.Size(58, 13)
        StartDatoLabel.TabIndex = 2
        StartDatoLabel.Text = "Start Dato:"
        '
        'EngangsBetalingLabel
        '
        EngangsBetalingLabel.AutoSize = True
        EngangsBetalingLabel.Location = New System.Drawing.Point(30, 22)
        EngangsBetalingLabel.Name = "EngangsBetalingLabel"
        EngangsBetalingLabel.Size = New System.Drawing.Size(37, 13)
        EngangsBetalingLabel.TabIndex = 14
        EngangsBetalingLabel.Text = "Beløb:"
        '
        'EngangsMomsLabel
        '
        EngangsMomsLabel.AutoSize = True
        EngangsMomsLabel.Location = New System.Drawing.Point(205, 22)
        EngangsMomsLabel.Name = "EngangsMomsLabel"
        EngangsMomsLabel.Size = New System.Drawing.Size(38, 13)
        EngangsMomsLabel.TabIndex = 16
        EngangsMomsLabel.Text = "Moms:"
        '
        'BemærkningLabel
        '
        BemærkningLabel.AutoSize = True
        BemærkningLabel.Location = New System.Drawing.Point(18, 260)
        BemærkningLabel.Name = "BemærkningLabel"
        BemærkningLabel.Size = New System.Drawing.Size(70, 13)
        BemærkningLabel.TabIndex = 6
        BemærkningLabel.Text = "Bemærkning:"
        '
        'lbSlutDato
        '
        Me.lbSlutDato.AutoSize = True
        Me.lbSlutDato.Location = New System.Drawing.Point(221, 120)
        Me.lbSlutDato.Name = "lbSlutDato"
        Me.lbSlutDato.Size = New System.Drawing.Size(54, 13)
        Me.lbSlutDato.TabIndex = 3
        Me.lbSlutDato.Text = "Slut Dato:"
        '
        'lbOpgjortTilDato
        '
        Me.lbOpgjortTilDato.AutoSize = True
        Me.lbOpgjortTilDato.Location = New System.Drawing.Point(18, 147)
        Me.lbOpgjortTilDato.Name = "lbOpgjortTilDato"
        Me.lbOpgjortTilDato.Size = New System.Drawing.Size(44, 13)
        Me.lbOpgjortTilDato.TabIndex = 4
        Me.lbOpgjortTilDato.Text = "Opgjort:"
        '
        'AftaleidentTextBox
        '
        Me.AftaleidentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AftalerBindingSource, "Aftaleident", True))
        Me.AftaleidentTextBox.Enabled = False
        Me.AftaleidentTextBox.Location = New System.Drawing.Point(84, 387)
        Me.AftaleidentTextBox.Name = "AftaleidentTextBox"
        Me.AftaleidentTextBox.Size = New System.Drawing.Size(37, 20)
        Me.AftaleidentTextBox.TabIndex = 3
        Me.AftaleidentTextBox.Visible = False
        '
        'AftalerBindingSource
        '
        Me.AftalerBindingSource.DataMember = "Aftaler"
        Me.AftalerBindingSource.DataSource = Me.DsAftaleEdit
        '
        'DsAftaleEdit
        '
        Me.DsAftaleEdit.DataSetName = "dsAftaleEdit"
        Me.DsAftaleEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbYdelse
        '
        Me.cbYdelse.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AftalerBindingSource, "YdelseIdent", True))
        Me.cbYdelse.DataSource = Me.KatalogBindingSource
        Me.cbYdelse.DisplayMember = "YdelseNavn"
        Me.cbYdelse.FormattingEnabled = True
        Me.ErrorProvider1.SetIconPadding(Me.cbYdelse, 5)
        Me.cbYdelse.Location = New System.Drawing.Point(94, 64)
        Me.cbYdelse.Name = "cbYdelse"
        Me.cbYdelse.Size = New System.Drawing.Size(287, 21)
        Me.cbYdelse.TabIndex = 1
        Me.cbYdelse.ValueMember = "YdelseIdent"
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
        'EngangsBetalingMaskedTextBox
        '
        Me.EngangsBetalingMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AftalerBindingSource, "EngangsBetaling", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.EngangsBetalingMaskedTextBox.Location = New System.Drawing.Point(73, 19)
        Me.EngangsBetalingMaskedTextBox.Name = "EngangsBetalingMaskedTextBox"
        Me.EngangsBetalingMaskedTextBox.Size = New System.Drawing.Size(95, 20)
        Me.EngangsBetalingMaskedTextBox.TabIndex = 0
        '
        'EngangsMomsMaskedTextBox
        '
        Me.EngangsMomsMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AftalerBindingSource, "EngangsMoms", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.EngangsMomsMaskedTextBox.Location = New System.Drawing.Point(249, 19)
        Me.EngangsMomsMaskedTextBox.Name = "EngangsMomsMaskedTextBox"
        Me.EngangsMomsMaskedTextBox.Size = New System.Drawing.Size(95, 20)
        Me.EngangsMomsMaskedTextBox.TabIndex = 1
        '
        'BemærkningTextBox
        '
        Me.BemærkningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AftalerBindingSource, "Bemærkning", True))
        Me.BemærkningTextBox.Location = New System.Drawing.Point(94, 257)
        Me.BemærkningTextBox.Multiline = True
        Me.BemærkningTextBox.Name = "BemærkningTextBox"
        Me.BemærkningTextBox.Size = New System.Drawing.Size(287, 117)
        Me.BemærkningTextBox.TabIndex = 6
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFortryd.Location = New System.Drawing.Point(295, 407)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(85, 23)
        Me.btnFortryd.TabIndex = 8
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.Location = New System.Drawing.Point(204, 407)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(85, 23)
        Me.btnGem.TabIndex = 7
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'AftalerTableAdapter
        '
        Me.AftalerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AftalerTableAdapter = Me.AftalerTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsAftaleEditTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MedlemmerBindingSource
        '
        Me.MedlemmerBindingSource.DataMember = "MedlemmerNavn"
        Me.MedlemmerBindingSource.DataSource = Me.DslookupMedlem
        '
        'DslookupMedlem
        '
        Me.DslookupMedlem.DataSetName = "dslookupMedlem"
        Me.DslookupMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KatalogTableAdapter
        '
        Me.KatalogTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EngangsBetalingMaskedTextBox)
        Me.GroupBox1.Controls.Add(Me.EngangsMomsMaskedTextBox)
        Me.GroupBox1.Controls.Add(EngangsMomsLabel)
        Me.GroupBox1.Controls.Add(EngangsBetalingLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 181)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 53)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Regulering ved næste fakturering"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'StartDatoDateTimePicker
        '
        Me.StartDatoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AftalerBindingSource, "StartDato", True))
        Me.StartDatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatoDateTimePicker.Location = New System.Drawing.Point(94, 116)
        Me.StartDatoDateTimePicker.Name = "StartDatoDateTimePicker"
        Me.StartDatoDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.StartDatoDateTimePicker.TabIndex = 9
        '
        'OpkrævetTilDatoDateTimePicker
        '
        Me.OpkrævetTilDatoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AftalerBindingSource, "OpkrævetTilDato", True))
        Me.OpkrævetTilDatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpkrævetTilDatoDateTimePicker.Location = New System.Drawing.Point(94, 143)
        Me.OpkrævetTilDatoDateTimePicker.Name = "OpkrævetTilDatoDateTimePicker"
        Me.OpkrævetTilDatoDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.OpkrævetTilDatoDateTimePicker.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AftalerBindingSource, "SlutDato", True))
        Me.Label1.Location = New System.Drawing.Point(281, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Label1"
        '
        'MedlemmerNavnTableAdapter
        '
        Me.MedlemmerNavnTableAdapter.ClearBeforeFill = True
        '
        'mccbMedlem
        '
        Me.mccbMedlem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.mccbMedlem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.mccbMedlem.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.mccbMedlem.Columns.Add(CType(resources.GetObject("mccbMedlem.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.mccbMedlem.Columns.Add(CType(resources.GetObject("mccbMedlem.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.mccbMedlem.Columns.Add(CType(resources.GetObject("mccbMedlem.Columns2"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.mccbMedlem.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AftalerBindingSource, "MedlemIdent", True))
        Me.mccbMedlem.DataSource = Me.MedlemmerBindingSource
        Me.mccbMedlem.DisplayMember = "MedlemNavn"
        Me.mccbMedlem.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mccbMedlem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mccbMedlem.FormattingEnabled = True
        Me.mccbMedlem.ImageIndexMember = ""
        Me.mccbMedlem.ImageList = Nothing
        Me.mccbMedlem.Location = New System.Drawing.Point(94, 38)
        Me.mccbMedlem.MaxDropDownItems = 32
        Me.mccbMedlem.Name = "mccbMedlem"
        Me.mccbMedlem.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.mccbMedlem.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.mccbMedlem.ShowColumnHeader = False
        Me.mccbMedlem.ShowColumns = True
        Me.mccbMedlem.ShowImageInText = False
        Me.mccbMedlem.Size = New System.Drawing.Size(287, 21)
        Me.mccbMedlem.TabIndex = 0
        Me.mccbMedlem.ValueMember = "MedlemIdent"
        '
        'AftaleEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFortryd
        Me.ClientSize = New System.Drawing.Size(392, 442)
        Me.ControlBox = False
        Me.Controls.Add(Me.mccbMedlem)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OpkrævetTilDatoDateTimePicker)
        Me.Controls.Add(Me.StartDatoDateTimePicker)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnGem)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(AftaleidentLabel)
        Me.Controls.Add(Me.AftaleidentTextBox)
        Me.Controls.Add(MedlemIdentLabel)
        Me.Controls.Add(YdelseIdentLabel)
        Me.Controls.Add(Me.cbYdelse)
        Me.Controls.Add(StartDatoLabel)
        Me.Controls.Add(Me.lbSlutDato)
        Me.Controls.Add(BemærkningLabel)
        Me.Controls.Add(Me.BemærkningTextBox)
        Me.Controls.Add(Me.lbOpgjortTilDato)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AftaleEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AftaleEdit"
        CType(Me.AftalerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAftaleEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupYdelse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsAftaleEdit As dsAftaleEdit
    Friend WithEvents AftalerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AftalerTableAdapter As dsAftaleEditTableAdapters.AftalerTableAdapter
    Friend WithEvents TableAdapterManager As dsAftaleEditTableAdapters.TableAdapterManager
    Friend WithEvents AftaleidentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cbYdelse As System.Windows.Forms.ComboBox
    Friend WithEvents EngangsBetalingMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EngangsMomsMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BemærkningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents DslookupMedlem As IxdeRix.dslookupMedlem
    Friend WithEvents MedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DslookupYdelse As IxdeRix.dslookupYdelse
    Friend WithEvents KatalogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KatalogTableAdapter As IxdeRix.dslookupYdelseTableAdapters.KatalogTableAdapter
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lbSlutDato As Label
    Friend WithEvents lbOpgjortTilDato As Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents StartDatoDateTimePicker As DateTimePicker
    Friend WithEvents OpkrævetTilDatoDateTimePicker As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents MedlemmerNavnTableAdapter As IxdeRix.dslookupMedlemTableAdapters.MedlemmerNavnTableAdapter
    Friend WithEvents mccbMedlem As Edneeis.Controls.MultiColumnComboBox
End Class
