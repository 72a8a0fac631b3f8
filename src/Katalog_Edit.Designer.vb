<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Katalog_Edit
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
        Dim YdelseNavnLabel As System.Windows.Forms.Label
        Dim YdelseBemarkningLabel As System.Windows.Forms.Label
        Dim BogforKontoLabel As System.Windows.Forms.Label
        Dim YdelsePrisLabel As System.Windows.Forms.Label
        Dim YdelseMomsLabel As System.Windows.Forms.Label
        Dim PrisPeriodeLabel As System.Windows.Forms.Label
        Dim ForudBetalingLabel As System.Windows.Forms.Label
        Dim FakturaTextKortLabel As System.Windows.Forms.Label
        Dim FakturaTextLangLabel As System.Windows.Forms.Label
        Dim BetalingsFriLabel As System.Windows.Forms.Label
        Me.btnGem = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.KatalogEdit = New IxdeRix.KatalogEdit()
        Me.KatalogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KatalogTableAdapter = New IxdeRix.KatalogEditTableAdapters.KatalogTableAdapter()
        Me.TableAdapterManager = New IxdeRix.KatalogEditTableAdapters.TableAdapterManager()
        Me.YdelseNavnTextBox = New System.Windows.Forms.TextBox()
        Me.YdelseBemarkningTextBox = New System.Windows.Forms.TextBox()
        Me.BogforKontoComboBox = New System.Windows.Forms.ComboBox()
        Me.KontoPlanDriftBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontoPlanDriftKonti = New IxdeRix.KontoPlanDriftKonti()
        Me.YdelsePrisMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.YdelseMomsMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.PrisPeriodeComboBox = New System.Windows.Forms.ComboBox()
        Me.LookupPrisPeriodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupPrisPeriode = New IxdeRix.dslookupPrisPeriode()
        Me.ForudBetalingCheckBox = New System.Windows.Forms.CheckBox()
        Me.FakturaTextKortTextBox = New System.Windows.Forms.TextBox()
        Me.FakturaTextLangTextBox = New System.Windows.Forms.TextBox()
        Me.BetalingsFriComboBox = New System.Windows.Forms.ComboBox()
        Me.LookupBetalingsfriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupBetalingsfri = New IxdeRix.dslookupBetalingsfri()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KontoPlanDriftTableAdapter = New IxdeRix.KontoPlanDriftKontiTableAdapters.KontoPlanDriftTableAdapter()
        Me.LookupPrisPeriodeTableAdapter = New IxdeRix.dslookupPrisPeriodeTableAdapters.lookupPrisPeriodeTableAdapter()
        Me.LookupBetalingsfriTableAdapter = New IxdeRix.dslookupBetalingsfriTableAdapters.lookupBetalingsfriTableAdapter()
        YdelseNavnLabel = New System.Windows.Forms.Label()
        YdelseBemarkningLabel = New System.Windows.Forms.Label()
        BogforKontoLabel = New System.Windows.Forms.Label()
        YdelsePrisLabel = New System.Windows.Forms.Label()
        YdelseMomsLabel = New System.Windows.Forms.Label()
        PrisPeriodeLabel = New System.Windows.Forms.Label()
        ForudBetalingLabel = New System.Windows.Forms.Label()
        FakturaTextKortLabel = New System.Windows.Forms.Label()
        FakturaTextLangLabel = New System.Windows.Forms.Label()
        BetalingsFriLabel = New System.Windows.Forms.Label()
        CType(Me.KatalogEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanDriftBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanDriftKonti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupPrisPeriodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupPrisPeriode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupBetalingsfriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupBetalingsfri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'YdelseNavnLabel
        '
        YdelseNavnLabel.AutoSize = True
        YdelseNavnLabel.Location = New System.Drawing.Point(18, 15)
        YdelseNavnLabel.Name = "YdelseNavnLabel"
        YdelseNavnLabel.Size = New System.Drawing.Size(42, 13)
        YdelseNavnLabel.TabIndex = 7
        YdelseNavnLabel.Text = "Ydelse:"
        '
        'YdelseBemarkningLabel
        '
        YdelseBemarkningLabel.AutoSize = True
        YdelseBemarkningLabel.Location = New System.Drawing.Point(18, 41)
        YdelseBemarkningLabel.Name = "YdelseBemarkningLabel"
        YdelseBemarkningLabel.Size = New System.Drawing.Size(70, 13)
        YdelseBemarkningLabel.TabIndex = 9
        YdelseBemarkningLabel.Text = "Bemærkning:"
        '
        'BogforKontoLabel
        '
        BogforKontoLabel.AutoSize = True
        BogforKontoLabel.Location = New System.Drawing.Point(29, 85)
        BogforKontoLabel.Name = "BogforKontoLabel"
        BogforKontoLabel.Size = New System.Drawing.Size(86, 13)
        BogforKontoLabel.TabIndex = 11
        BogforKontoLabel.Text = "Bogfør på konto:"
        '
        'YdelsePrisLabel
        '
        YdelsePrisLabel.AutoSize = True
        YdelsePrisLabel.Location = New System.Drawing.Point(14, 22)
        YdelsePrisLabel.Name = "YdelsePrisLabel"
        YdelsePrisLabel.Size = New System.Drawing.Size(27, 13)
        YdelsePrisLabel.TabIndex = 13
        YdelsePrisLabel.Text = "Pris:"
        '
        'YdelseMomsLabel
        '
        YdelseMomsLabel.AutoSize = True
        YdelseMomsLabel.Location = New System.Drawing.Point(14, 48)
        YdelseMomsLabel.Name = "YdelseMomsLabel"
        YdelseMomsLabel.Size = New System.Drawing.Size(38, 13)
        YdelseMomsLabel.TabIndex = 17
        YdelseMomsLabel.Text = "Moms:"
        '
        'PrisPeriodeLabel
        '
        PrisPeriodeLabel.AutoSize = True
        PrisPeriodeLabel.Location = New System.Drawing.Point(14, 98)
        PrisPeriodeLabel.Name = "PrisPeriodeLabel"
        PrisPeriodeLabel.Size = New System.Drawing.Size(62, 13)
        PrisPeriodeLabel.TabIndex = 19
        PrisPeriodeLabel.Text = "Prisperiode:"
        '
        'ForudBetalingLabel
        '
        ForudBetalingLabel.AutoSize = True
        ForudBetalingLabel.Location = New System.Drawing.Point(14, 123)
        ForudBetalingLabel.Name = "ForudBetalingLabel"
        ForudBetalingLabel.Size = New System.Drawing.Size(78, 13)
        ForudBetalingLabel.TabIndex = 23
        ForudBetalingLabel.Text = "Forud Betaling:"
        '
        'FakturaTextKortLabel
        '
        FakturaTextKortLabel.AutoSize = True
        FakturaTextKortLabel.Location = New System.Drawing.Point(8, 25)
        FakturaTextKortLabel.Name = "FakturaTextKortLabel"
        FakturaTextKortLabel.Size = New System.Drawing.Size(97, 13)
        FakturaTextKortLabel.TabIndex = 29
        FakturaTextKortLabel.Text = "Kort (Max 27 tegn):"
        '
        'FakturaTextLangLabel
        '
        FakturaTextLangLabel.AutoSize = True
        FakturaTextLangLabel.Location = New System.Drawing.Point(8, 51)
        FakturaTextLangLabel.Name = "FakturaTextLangLabel"
        FakturaTextLangLabel.Size = New System.Drawing.Size(102, 13)
        FakturaTextLangLabel.TabIndex = 31
        FakturaTextLangLabel.Text = "Lang (Max 46 tegn):"
        '
        'BetalingsFriLabel
        '
        BetalingsFriLabel.AutoSize = True
        BetalingsFriLabel.Location = New System.Drawing.Point(250, 98)
        BetalingsFriLabel.Name = "BetalingsFriLabel"
        BetalingsFriLabel.Size = New System.Drawing.Size(61, 13)
        BetalingsFriLabel.TabIndex = 33
        BetalingsFriLabel.Text = "Betalingsfri:"
        '
        'btnGem
        '
        Me.btnGem.Location = New System.Drawing.Point(382, 397)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(75, 23)
        Me.btnGem.TabIndex = 0
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.btnFortryd.Location = New System.Drawing.Point(463, 397)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(75, 23)
        Me.btnFortryd.TabIndex = 1
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'KatalogEdit
        '
        Me.KatalogEdit.DataSetName = "KatalogEdit"
        Me.KatalogEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KatalogBindingSource
        '
        Me.KatalogBindingSource.DataMember = "Katalog"
        Me.KatalogBindingSource.DataSource = Me.KatalogEdit
        '
        'KatalogTableAdapter
        '
        Me.KatalogTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KatalogTableAdapter = Me.KatalogTableAdapter
        Me.TableAdapterManager.UpdateOrder = IxdeRix.KatalogEditTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'YdelseNavnTextBox
        '
        Me.YdelseNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "YdelseNavn", True))
        Me.YdelseNavnTextBox.Location = New System.Drawing.Point(125, 12)
        Me.YdelseNavnTextBox.MaxLength = 50
        Me.YdelseNavnTextBox.Name = "YdelseNavnTextBox"
        Me.YdelseNavnTextBox.Size = New System.Drawing.Size(250, 20)
        Me.YdelseNavnTextBox.TabIndex = 8
        '
        'YdelseBemarkningTextBox
        '
        Me.YdelseBemarkningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "YdelseBemarkning", True))
        Me.YdelseBemarkningTextBox.Location = New System.Drawing.Point(125, 38)
        Me.YdelseBemarkningTextBox.MaxLength = 255
        Me.YdelseBemarkningTextBox.Multiline = True
        Me.YdelseBemarkningTextBox.Name = "YdelseBemarkningTextBox"
        Me.YdelseBemarkningTextBox.Size = New System.Drawing.Size(250, 20)
        Me.YdelseBemarkningTextBox.TabIndex = 10
        '
        'BogforKontoComboBox
        '
        Me.BogforKontoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KatalogBindingSource, "KontoIdent", True))
        Me.BogforKontoComboBox.DataSource = Me.KontoPlanDriftBindingSource
        Me.BogforKontoComboBox.DisplayMember = "KontoNavn"
        Me.BogforKontoComboBox.FormattingEnabled = True
        Me.BogforKontoComboBox.Location = New System.Drawing.Point(125, 82)
        Me.BogforKontoComboBox.MaxDropDownItems = 12
        Me.BogforKontoComboBox.Name = "BogforKontoComboBox"
        Me.BogforKontoComboBox.Size = New System.Drawing.Size(250, 21)
        Me.BogforKontoComboBox.TabIndex = 12
        Me.BogforKontoComboBox.ValueMember = "KontoIdent"
        '
        'KontoPlanDriftBindingSource
        '
        Me.KontoPlanDriftBindingSource.DataMember = "KontoPlanDrift"
        Me.KontoPlanDriftBindingSource.DataSource = Me.KontoPlanDriftKonti
        '
        'KontoPlanDriftKonti
        '
        Me.KontoPlanDriftKonti.DataSetName = "KontoPlanDriftKonti"
        Me.KontoPlanDriftKonti.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YdelsePrisMaskedTextBox
        '
        Me.YdelsePrisMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "YdelsePris", True))
        Me.YdelsePrisMaskedTextBox.Location = New System.Drawing.Point(104, 19)
        Me.YdelsePrisMaskedTextBox.Name = "YdelsePrisMaskedTextBox"
        Me.YdelsePrisMaskedTextBox.Size = New System.Drawing.Size(121, 20)
        Me.YdelsePrisMaskedTextBox.TabIndex = 14
        '
        'YdelseMomsMaskedTextBox
        '
        Me.YdelseMomsMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "YdelseMoms", True))
        Me.YdelseMomsMaskedTextBox.Location = New System.Drawing.Point(104, 45)
        Me.YdelseMomsMaskedTextBox.Name = "YdelseMomsMaskedTextBox"
        Me.YdelseMomsMaskedTextBox.Size = New System.Drawing.Size(121, 20)
        Me.YdelseMomsMaskedTextBox.TabIndex = 18
        '
        'PrisPeriodeComboBox
        '
        Me.PrisPeriodeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KatalogBindingSource, "PrisPeriode", True))
        Me.PrisPeriodeComboBox.DataSource = Me.LookupPrisPeriodeBindingSource
        Me.PrisPeriodeComboBox.DisplayMember = "PrisPeriodeTekst"
        Me.PrisPeriodeComboBox.FormattingEnabled = True
        Me.PrisPeriodeComboBox.Location = New System.Drawing.Point(104, 95)
        Me.PrisPeriodeComboBox.Name = "PrisPeriodeComboBox"
        Me.PrisPeriodeComboBox.Size = New System.Drawing.Size(121, 21)
        Me.PrisPeriodeComboBox.TabIndex = 20
        Me.PrisPeriodeComboBox.ValueMember = "PrisPeriode"
        '
        'LookupPrisPeriodeBindingSource
        '
        Me.LookupPrisPeriodeBindingSource.DataMember = "lookupPrisPeriode"
        Me.LookupPrisPeriodeBindingSource.DataSource = Me.DslookupPrisPeriode
        '
        'DslookupPrisPeriode
        '
        Me.DslookupPrisPeriode.DataSetName = "dslookupPrisPeriode"
        Me.DslookupPrisPeriode.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ForudBetalingCheckBox
        '
        Me.ForudBetalingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KatalogBindingSource, "ForudBetaling", True))
        Me.ForudBetalingCheckBox.Location = New System.Drawing.Point(105, 118)
        Me.ForudBetalingCheckBox.Name = "ForudBetalingCheckBox"
        Me.ForudBetalingCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.ForudBetalingCheckBox.TabIndex = 24
        Me.ForudBetalingCheckBox.UseVisualStyleBackColor = True
        '
        'FakturaTextKortTextBox
        '
        Me.FakturaTextKortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "FakturaTextKort", True))
        Me.FakturaTextKortTextBox.Location = New System.Drawing.Point(127, 22)
        Me.FakturaTextKortTextBox.MaxLength = 27
        Me.FakturaTextKortTextBox.Name = "FakturaTextKortTextBox"
        Me.FakturaTextKortTextBox.Size = New System.Drawing.Size(370, 20)
        Me.FakturaTextKortTextBox.TabIndex = 30
        '
        'FakturaTextLangTextBox
        '
        Me.FakturaTextLangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "FakturaTextLang", True))
        Me.FakturaTextLangTextBox.Location = New System.Drawing.Point(127, 48)
        Me.FakturaTextLangTextBox.MaxLength = 46
        Me.FakturaTextLangTextBox.Name = "FakturaTextLangTextBox"
        Me.FakturaTextLangTextBox.Size = New System.Drawing.Size(370, 20)
        Me.FakturaTextLangTextBox.TabIndex = 32
        '
        'BetalingsFriComboBox
        '
        Me.BetalingsFriComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KatalogBindingSource, "BetalingsFri", True))
        Me.BetalingsFriComboBox.DataSource = Me.LookupBetalingsfriBindingSource
        Me.BetalingsFriComboBox.DisplayMember = "BetalingsfriTekst"
        Me.BetalingsFriComboBox.FormattingEnabled = True
        Me.BetalingsFriComboBox.Location = New System.Drawing.Point(313, 95)
        Me.BetalingsFriComboBox.MaxDropDownItems = 13
        Me.BetalingsFriComboBox.Name = "BetalingsFriComboBox"
        Me.BetalingsFriComboBox.Size = New System.Drawing.Size(121, 21)
        Me.BetalingsFriComboBox.TabIndex = 34
        Me.BetalingsFriComboBox.ValueMember = "BetalingsFriID"
        '
        'LookupBetalingsfriBindingSource
        '
        Me.LookupBetalingsfriBindingSource.DataMember = "lookupBetalingsfri"
        Me.LookupBetalingsfriBindingSource.DataSource = Me.DslookupBetalingsfri
        '
        'DslookupBetalingsfri
        '
        Me.DslookupBetalingsfri.DataSetName = "dslookupBetalingsfri"
        Me.DslookupBetalingsfri.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FakturaTextKortTextBox)
        Me.GroupBox1.Controls.Add(Me.FakturaTextLangTextBox)
        Me.GroupBox1.Controls.Add(FakturaTextLangLabel)
        Me.GroupBox1.Controls.Add(FakturaTextKortLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 287)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(517, 89)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fakturatekster"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(YdelsePrisLabel)
        Me.GroupBox2.Controls.Add(Me.BetalingsFriComboBox)
        Me.GroupBox2.Controls.Add(BetalingsFriLabel)
        Me.GroupBox2.Controls.Add(Me.ForudBetalingCheckBox)
        Me.GroupBox2.Controls.Add(ForudBetalingLabel)
        Me.GroupBox2.Controls.Add(Me.PrisPeriodeComboBox)
        Me.GroupBox2.Controls.Add(PrisPeriodeLabel)
        Me.GroupBox2.Controls.Add(Me.YdelseMomsMaskedTextBox)
        Me.GroupBox2.Controls.Add(YdelseMomsLabel)
        Me.GroupBox2.Controls.Add(Me.YdelsePrisMaskedTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 117)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(517, 152)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pris"
        '
        'KontoPlanDriftTableAdapter
        '
        Me.KontoPlanDriftTableAdapter.ClearBeforeFill = True
        '
        'LookupPrisPeriodeTableAdapter
        '
        Me.LookupPrisPeriodeTableAdapter.ClearBeforeFill = True
        '
        'LookupBetalingsfriTableAdapter
        '
        Me.LookupBetalingsfriTableAdapter.ClearBeforeFill = True
        '
        'Katalog_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 429)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(YdelseNavnLabel)
        Me.Controls.Add(Me.YdelseNavnTextBox)
        Me.Controls.Add(YdelseBemarkningLabel)
        Me.Controls.Add(Me.YdelseBemarkningTextBox)
        Me.Controls.Add(BogforKontoLabel)
        Me.Controls.Add(Me.BogforKontoComboBox)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Katalog_Edit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Katalog_Edit"
        CType(Me.KatalogEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanDriftBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanDriftKonti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupPrisPeriodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupPrisPeriode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupBetalingsfriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupBetalingsfri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents KatalogEdit As KatalogEdit
    Friend WithEvents KatalogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KatalogTableAdapter As KatalogEditTableAdapters.KatalogTableAdapter
    Friend WithEvents TableAdapterManager As KatalogEditTableAdapters.TableAdapterManager
    Friend WithEvents YdelseNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YdelseBemarkningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BogforKontoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents YdelsePrisMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents YdelseMomsMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PrisPeriodeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ForudBetalingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FakturaTextKortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FakturaTextLangTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BetalingsFriComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents KontoPlanDriftBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontoPlanDriftKonti As IxdeRix.KontoPlanDriftKonti
    Friend WithEvents KontoPlanDriftTableAdapter As IxdeRix.KontoPlanDriftKontiTableAdapters.KontoPlanDriftTableAdapter
    Friend WithEvents DslookupPrisPeriode As dslookupPrisPeriode
    Friend WithEvents LookupPrisPeriodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupPrisPeriodeTableAdapter As IxdeRix.dslookupPrisPeriodeTableAdapters.lookupPrisPeriodeTableAdapter
    Friend WithEvents DslookupBetalingsfri As dslookupBetalingsfri
    Friend WithEvents LookupBetalingsfriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupBetalingsfriTableAdapter As IxdeRix.dslookupBetalingsfriTableAdapters.lookupBetalingsfriTableAdapter
End Class
