<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MedlemEdit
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
        Dim MedlemNummerLabel As System.Windows.Forms.Label
        Dim MedlemFodselsDatoLabel As System.Windows.Forms.Label
        Dim MedlemIndmeldDatoLabel As System.Windows.Forms.Label
        Dim MedlemUdmeldDatoLabel As System.Windows.Forms.Label
        Dim MedlemNavnLabel As System.Windows.Forms.Label
        Dim MedlemAdresseLabel As System.Windows.Forms.Label
        Dim MedlemStednavnLabel As System.Windows.Forms.Label
        Dim MedlemTelefonLabel As System.Windows.Forms.Label
        Dim MedlemMobilLabel As System.Windows.Forms.Label
        Dim MedlemPostnrLabel As System.Windows.Forms.Label
        Dim MedlemKommuneLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim MedlemKoenLabel As System.Windows.Forms.Label
        Dim BemærkningLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim Email2Label As System.Windows.Forms.Label
        Me.btnGem = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.MedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMedlem = New IxdeRix.dsMedlem()
        Me.MedlemNummerTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemCPRMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemNavnTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemAdresseTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemStednavnTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemTelefonMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemMobilMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemmerTableAdapter = New IxdeRix.dsMedlemTableAdapters.MedlemmerTableAdapter()
        Me.MedlemPostnrComboBox = New System.Windows.Forms.ComboBox()
        Me.PostbyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlemKommuneComboBox = New System.Windows.Forms.ComboBox()
        Me.KommunerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlemKoenComboBox = New System.Windows.Forms.ComboBox()
        Me.KoenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BemærkningTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxFaktureringsmetode = New System.Windows.Forms.ComboBox()
        Me.SystemOpkrevningsMetodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelEgenFaktureringsmetode = New System.Windows.Forms.Label()
        Me.CheckBoxFakturerHosAnden = New System.Windows.Forms.CheckBox()
        Me.ComboBoxFakturaMedlem = New System.Windows.Forms.ComboBox()
        Me.FakturaMedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlemIdent = New System.Windows.Forms.TextBox()
        Me.LabelMedlemCPR = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.LookupKoenTableAdapter2 = New IxdeRix.dsMedlemTableAdapters.lookupKoenTableAdapter()
        Me.LookupStatusTableAdapter2 = New IxdeRix.dsMedlemTableAdapters.lookupStatusTableAdapter()
        Me.FakturaMedlemmerTableAdapter = New IxdeRix.dsMedlemTableAdapters.FakturaMedlemmerTableAdapter()
        Me.SystemOpkrevningsMetodeTableAdapter = New IxdeRix.dsMedlemTableAdapters.SystemOpkrevningsMetodeTableAdapter()
        Me.KommunerTableAdapter1 = New IxdeRix.dsMedlemTableAdapters.KommunerTableAdapter()
        Me.PostbyTableAdapter = New IxdeRix.dsMedlemTableAdapters.PostbyTableAdapter()
        Me.DateTimePickerUdmeldDato = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerIndmeldDato = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerFodselsDato = New System.Windows.Forms.DateTimePicker()
        Me.Email2TextBox = New System.Windows.Forms.TextBox()
        Me.MedlCheck1CheckBox = New System.Windows.Forms.CheckBox()
        Me.MedlCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlCheck2CheckBox = New System.Windows.Forms.CheckBox()
        Me.MedlCheckTableAdapter = New IxdeRix.dsMedlemTableAdapters.MedlCheckTableAdapter()
        MedlemNummerLabel = New System.Windows.Forms.Label()
        MedlemFodselsDatoLabel = New System.Windows.Forms.Label()
        MedlemIndmeldDatoLabel = New System.Windows.Forms.Label()
        MedlemUdmeldDatoLabel = New System.Windows.Forms.Label()
        MedlemNavnLabel = New System.Windows.Forms.Label()
        MedlemAdresseLabel = New System.Windows.Forms.Label()
        MedlemStednavnLabel = New System.Windows.Forms.Label()
        MedlemTelefonLabel = New System.Windows.Forms.Label()
        MedlemMobilLabel = New System.Windows.Forms.Label()
        MedlemPostnrLabel = New System.Windows.Forms.Label()
        MedlemKommuneLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        MedlemKoenLabel = New System.Windows.Forms.Label()
        BemærkningLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        Email2Label = New System.Windows.Forms.Label()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostbyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KommunerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KoenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SystemOpkrevningsMetodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FakturaMedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MedlemNummerLabel
        '
        MedlemNummerLabel.AutoSize = True
        MedlemNummerLabel.Location = New System.Drawing.Point(6, 15)
        MedlemNummerLabel.Name = "MedlemNummerLabel"
        MedlemNummerLabel.Size = New System.Drawing.Size(46, 13)
        MedlemNummerLabel.TabIndex = 26
        MedlemNummerLabel.Text = "Nummer"
        '
        'MedlemFodselsDatoLabel
        '
        MedlemFodselsDatoLabel.AutoSize = True
        MedlemFodselsDatoLabel.Location = New System.Drawing.Point(385, 15)
        MedlemFodselsDatoLabel.Name = "MedlemFodselsDatoLabel"
        MedlemFodselsDatoLabel.Size = New System.Drawing.Size(64, 13)
        MedlemFodselsDatoLabel.TabIndex = 27
        MedlemFodselsDatoLabel.Text = "Fødselsdato"
        '
        'MedlemIndmeldDatoLabel
        '
        MedlemIndmeldDatoLabel.AutoSize = True
        MedlemIndmeldDatoLabel.Location = New System.Drawing.Point(6, 158)
        MedlemIndmeldDatoLabel.Name = "MedlemIndmeldDatoLabel"
        MedlemIndmeldDatoLabel.Size = New System.Drawing.Size(47, 13)
        MedlemIndmeldDatoLabel.TabIndex = 29
        MedlemIndmeldDatoLabel.Text = "Indmeldt"
        '
        'MedlemUdmeldDatoLabel
        '
        MedlemUdmeldDatoLabel.AutoSize = True
        MedlemUdmeldDatoLabel.Location = New System.Drawing.Point(6, 184)
        MedlemUdmeldDatoLabel.Name = "MedlemUdmeldDatoLabel"
        MedlemUdmeldDatoLabel.Size = New System.Drawing.Size(46, 13)
        MedlemUdmeldDatoLabel.TabIndex = 30
        MedlemUdmeldDatoLabel.Text = "Udmeldt"
        '
        'MedlemNavnLabel
        '
        MedlemNavnLabel.AutoSize = True
        MedlemNavnLabel.Location = New System.Drawing.Point(6, 53)
        MedlemNavnLabel.Name = "MedlemNavnLabel"
        MedlemNavnLabel.Size = New System.Drawing.Size(33, 13)
        MedlemNavnLabel.TabIndex = 31
        MedlemNavnLabel.Text = "Navn"
        '
        'MedlemAdresseLabel
        '
        MedlemAdresseLabel.AutoSize = True
        MedlemAdresseLabel.Location = New System.Drawing.Point(6, 79)
        MedlemAdresseLabel.Name = "MedlemAdresseLabel"
        MedlemAdresseLabel.Size = New System.Drawing.Size(45, 13)
        MedlemAdresseLabel.TabIndex = 32
        MedlemAdresseLabel.Text = "Adresse"
        '
        'MedlemStednavnLabel
        '
        MedlemStednavnLabel.AutoSize = True
        MedlemStednavnLabel.Location = New System.Drawing.Point(6, 105)
        MedlemStednavnLabel.Name = "MedlemStednavnLabel"
        MedlemStednavnLabel.Size = New System.Drawing.Size(53, 13)
        MedlemStednavnLabel.TabIndex = 33
        MedlemStednavnLabel.Text = "Stednavn"
        '
        'MedlemTelefonLabel
        '
        MedlemTelefonLabel.AutoSize = True
        MedlemTelefonLabel.Location = New System.Drawing.Point(385, 158)
        MedlemTelefonLabel.Name = "MedlemTelefonLabel"
        MedlemTelefonLabel.Size = New System.Drawing.Size(43, 13)
        MedlemTelefonLabel.TabIndex = 34
        MedlemTelefonLabel.Text = "Telefon"
        '
        'MedlemMobilLabel
        '
        MedlemMobilLabel.AutoSize = True
        MedlemMobilLabel.Location = New System.Drawing.Point(385, 184)
        MedlemMobilLabel.Name = "MedlemMobilLabel"
        MedlemMobilLabel.Size = New System.Drawing.Size(32, 13)
        MedlemMobilLabel.TabIndex = 35
        MedlemMobilLabel.Text = "Mobil"
        '
        'MedlemPostnrLabel
        '
        MedlemPostnrLabel.AutoSize = True
        MedlemPostnrLabel.Location = New System.Drawing.Point(6, 131)
        MedlemPostnrLabel.Name = "MedlemPostnrLabel"
        MedlemPostnrLabel.Size = New System.Drawing.Size(37, 13)
        MedlemPostnrLabel.TabIndex = 36
        MedlemPostnrLabel.Text = "Postnr"
        '
        'MedlemKommuneLabel
        '
        MedlemKommuneLabel.AutoSize = True
        MedlemKommuneLabel.Location = New System.Drawing.Point(385, 131)
        MedlemKommuneLabel.Name = "MedlemKommuneLabel"
        MedlemKommuneLabel.Size = New System.Drawing.Size(54, 13)
        MedlemKommuneLabel.TabIndex = 38
        MedlemKommuneLabel.Text = "Kommune"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(385, 79)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(37, 13)
        StatusLabel.TabIndex = 39
        StatusLabel.Text = "Status"
        '
        'MedlemKoenLabel
        '
        MedlemKoenLabel.AutoSize = True
        MedlemKoenLabel.Location = New System.Drawing.Point(385, 53)
        MedlemKoenLabel.Name = "MedlemKoenLabel"
        MedlemKoenLabel.Size = New System.Drawing.Size(26, 13)
        MedlemKoenLabel.TabIndex = 40
        MedlemKoenLabel.Text = "Køn"
        '
        'BemærkningLabel
        '
        BemærkningLabel.AutoSize = True
        BemærkningLabel.Location = New System.Drawing.Point(6, 262)
        BemærkningLabel.Name = "BemærkningLabel"
        BemærkningLabel.Size = New System.Drawing.Size(67, 13)
        BemærkningLabel.TabIndex = 41
        BemærkningLabel.Text = "Bemærkning"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(385, 210)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(32, 13)
        EmailLabel.TabIndex = 41
        EmailLabel.Text = "Email"
        '
        'Email2Label
        '
        Email2Label.AutoSize = True
        Email2Label.Location = New System.Drawing.Point(385, 236)
        Email2Label.Name = "Email2Label"
        Email2Label.Size = New System.Drawing.Size(41, 13)
        Email2Label.TabIndex = 44
        Email2Label.Text = "Email 2"
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.Location = New System.Drawing.Point(488, 436)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(75, 23)
        Me.btnGem.TabIndex = 17
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFortryd.Location = New System.Drawing.Point(569, 436)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(75, 23)
        Me.btnFortryd.TabIndex = 18
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'MedlemmerBindingSource
        '
        Me.MedlemmerBindingSource.DataMember = "Medlemmer"
        Me.MedlemmerBindingSource.DataSource = Me.DsMedlem
        '
        'DsMedlem
        '
        Me.DsMedlem.DataSetName = "dsMedlem"
        Me.DsMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MedlemNummerTextBox
        '
        Me.MedlemNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemNummer", True))
        Me.MedlemNummerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemNummerTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MedlemNummerTextBox.Location = New System.Drawing.Point(82, 12)
        Me.MedlemNummerTextBox.Name = "MedlemNummerTextBox"
        Me.MedlemNummerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MedlemNummerTextBox.TabIndex = 0
        '
        'MedlemCPRMaskedTextBox
        '
        Me.MedlemCPRMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemCPR", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "*"))
        Me.MedlemCPRMaskedTextBox.Location = New System.Drawing.Point(605, 12)
        Me.MedlemCPRMaskedTextBox.Mask = "0000"
        Me.MedlemCPRMaskedTextBox.Name = "MedlemCPRMaskedTextBox"
        Me.MedlemCPRMaskedTextBox.Size = New System.Drawing.Size(38, 20)
        Me.MedlemCPRMaskedTextBox.TabIndex = 8
        '
        'MedlemNavnTextBox
        '
        Me.MedlemNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemNavn", True))
        Me.MedlemNavnTextBox.Location = New System.Drawing.Point(82, 50)
        Me.MedlemNavnTextBox.Name = "MedlemNavnTextBox"
        Me.MedlemNavnTextBox.Size = New System.Drawing.Size(210, 20)
        Me.MedlemNavnTextBox.TabIndex = 1
        '
        'MedlemAdresseTextBox
        '
        Me.MedlemAdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemAdresse", True))
        Me.MedlemAdresseTextBox.Location = New System.Drawing.Point(82, 76)
        Me.MedlemAdresseTextBox.Name = "MedlemAdresseTextBox"
        Me.MedlemAdresseTextBox.Size = New System.Drawing.Size(210, 20)
        Me.MedlemAdresseTextBox.TabIndex = 2
        '
        'MedlemStednavnTextBox
        '
        Me.MedlemStednavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemStednavn", True))
        Me.MedlemStednavnTextBox.Location = New System.Drawing.Point(82, 102)
        Me.MedlemStednavnTextBox.Name = "MedlemStednavnTextBox"
        Me.MedlemStednavnTextBox.Size = New System.Drawing.Size(210, 20)
        Me.MedlemStednavnTextBox.TabIndex = 3
        '
        'MedlemTelefonMaskedTextBox
        '
        Me.MedlemTelefonMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemTelefon", True))
        Me.MedlemTelefonMaskedTextBox.Location = New System.Drawing.Point(461, 155)
        Me.MedlemTelefonMaskedTextBox.Mask = "0000 0000"
        Me.MedlemTelefonMaskedTextBox.Name = "MedlemTelefonMaskedTextBox"
        Me.MedlemTelefonMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MedlemTelefonMaskedTextBox.TabIndex = 12
        '
        'MedlemMobilMaskedTextBox
        '
        Me.MedlemMobilMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemMobil", True))
        Me.MedlemMobilMaskedTextBox.Location = New System.Drawing.Point(461, 181)
        Me.MedlemMobilMaskedTextBox.Mask = "0000 0000"
        Me.MedlemMobilMaskedTextBox.Name = "MedlemMobilMaskedTextBox"
        Me.MedlemMobilMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MedlemMobilMaskedTextBox.TabIndex = 13
        '
        'MedlemmerTableAdapter
        '
        Me.MedlemmerTableAdapter.ClearBeforeFill = True
        '
        'MedlemPostnrComboBox
        '
        Me.MedlemPostnrComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.MedlemPostnrComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MedlemPostnrComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "MedlemPostnr", True))
        Me.MedlemPostnrComboBox.DataSource = Me.PostbyBindingSource
        Me.MedlemPostnrComboBox.DisplayMember = "Postnummer"
        Me.MedlemPostnrComboBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MedlemPostnrComboBox.Location = New System.Drawing.Point(82, 128)
        Me.MedlemPostnrComboBox.MaxDropDownItems = 16
        Me.MedlemPostnrComboBox.MaxLength = 4
        Me.MedlemPostnrComboBox.Name = "MedlemPostnrComboBox"
        Me.MedlemPostnrComboBox.Size = New System.Drawing.Size(100, 21)
        Me.MedlemPostnrComboBox.TabIndex = 4
        Me.MedlemPostnrComboBox.ValueMember = "Postnummer"
        '
        'PostbyBindingSource
        '
        Me.PostbyBindingSource.DataMember = "Postby"
        Me.PostbyBindingSource.DataSource = Me.DsMedlem
        '
        'MedlemKommuneComboBox
        '
        Me.MedlemKommuneComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.MedlemKommuneComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MedlemKommuneComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "MedlemKommune", True))
        Me.MedlemKommuneComboBox.DataSource = Me.KommunerBindingSource
        Me.MedlemKommuneComboBox.DisplayMember = "KommuneNavn"
        Me.MedlemKommuneComboBox.FormattingEnabled = True
        Me.MedlemKommuneComboBox.Location = New System.Drawing.Point(461, 128)
        Me.MedlemKommuneComboBox.Name = "MedlemKommuneComboBox"
        Me.MedlemKommuneComboBox.Size = New System.Drawing.Size(182, 21)
        Me.MedlemKommuneComboBox.TabIndex = 11
        Me.MedlemKommuneComboBox.ValueMember = "KommuneNummer"
        '
        'KommunerBindingSource
        '
        Me.KommunerBindingSource.DataMember = "Kommuner"
        Me.KommunerBindingSource.DataSource = Me.DsMedlem
        '
        'StatusComboBox
        '
        Me.StatusComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.StatusComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "Status", True))
        Me.StatusComboBox.DataSource = Me.StatusBindingSource
        Me.StatusComboBox.DisplayMember = "StatusTekst"
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Location = New System.Drawing.Point(461, 76)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(100, 21)
        Me.StatusComboBox.TabIndex = 10
        Me.StatusComboBox.ValueMember = "StatusID"
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "lookupStatus"
        Me.StatusBindingSource.DataSource = Me.DsMedlem
        '
        'MedlemKoenComboBox
        '
        Me.MedlemKoenComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.MedlemKoenComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MedlemKoenComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "MedlemKoen", True))
        Me.MedlemKoenComboBox.DataSource = Me.KoenBindingSource
        Me.MedlemKoenComboBox.DisplayMember = "KoenTekst"
        Me.MedlemKoenComboBox.FormattingEnabled = True
        Me.MedlemKoenComboBox.Location = New System.Drawing.Point(461, 50)
        Me.MedlemKoenComboBox.Name = "MedlemKoenComboBox"
        Me.MedlemKoenComboBox.Size = New System.Drawing.Size(100, 21)
        Me.MedlemKoenComboBox.TabIndex = 9
        Me.MedlemKoenComboBox.ValueMember = "KoenID"
        '
        'KoenBindingSource
        '
        Me.KoenBindingSource.DataMember = "lookupKoen"
        Me.KoenBindingSource.DataSource = Me.DsMedlem
        '
        'BemærkningTextBox
        '
        Me.BemærkningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "Bemærkning", True))
        Me.BemærkningTextBox.Location = New System.Drawing.Point(82, 259)
        Me.BemærkningTextBox.Multiline = True
        Me.BemærkningTextBox.Name = "BemærkningTextBox"
        Me.BemærkningTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemærkningTextBox.Size = New System.Drawing.Size(561, 56)
        Me.BemærkningTextBox.TabIndex = 15
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(461, 207)
        Me.EmailTextBox.MaxLength = 100
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(182, 20)
        Me.EmailTextBox.TabIndex = 14
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxFaktureringsmetode)
        Me.GroupBox1.Controls.Add(Me.LabelEgenFaktureringsmetode)
        Me.GroupBox1.Controls.Add(Me.CheckBoxFakturerHosAnden)
        Me.GroupBox1.Controls.Add(Me.ComboBoxFakturaMedlem)
        Me.GroupBox1.Location = New System.Drawing.Point(82, 332)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(561, 83)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fakturéring"
        '
        'ComboBoxFaktureringsmetode
        '
        Me.ComboBoxFaktureringsmetode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxFaktureringsmetode.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "OpkrevningsMetode", True))
        Me.ComboBoxFaktureringsmetode.DataSource = Me.SystemOpkrevningsMetodeBindingSource
        Me.ComboBoxFaktureringsmetode.DisplayMember = "OpkrevningsMetodeText"
        Me.ComboBoxFaktureringsmetode.FormattingEnabled = True
        Me.ComboBoxFaktureringsmetode.Location = New System.Drawing.Point(193, 51)
        Me.ComboBoxFaktureringsmetode.Name = "ComboBoxFaktureringsmetode"
        Me.ComboBoxFaktureringsmetode.Size = New System.Drawing.Size(360, 21)
        Me.ComboBoxFaktureringsmetode.TabIndex = 2
        Me.ComboBoxFaktureringsmetode.ValueMember = "Opkrevningsmetode"
        '
        'SystemOpkrevningsMetodeBindingSource
        '
        Me.SystemOpkrevningsMetodeBindingSource.DataMember = "SystemOpkrevningsMetode"
        Me.SystemOpkrevningsMetodeBindingSource.DataSource = Me.DsMedlem
        '
        'LabelEgenFaktureringsmetode
        '
        Me.LabelEgenFaktureringsmetode.AutoSize = True
        Me.LabelEgenFaktureringsmetode.Location = New System.Drawing.Point(16, 54)
        Me.LabelEgenFaktureringsmetode.Name = "LabelEgenFaktureringsmetode"
        Me.LabelEgenFaktureringsmetode.Size = New System.Drawing.Size(132, 13)
        Me.LabelEgenFaktureringsmetode.TabIndex = 3
        Me.LabelEgenFaktureringsmetode.Text = "Egen opkrævningsmetode"
        '
        'CheckBoxFakturerHosAnden
        '
        Me.CheckBoxFakturerHosAnden.AutoSize = True
        Me.CheckBoxFakturerHosAnden.Location = New System.Drawing.Point(19, 21)
        Me.CheckBoxFakturerHosAnden.Name = "CheckBoxFakturerHosAnden"
        Me.CheckBoxFakturerHosAnden.Size = New System.Drawing.Size(168, 17)
        Me.CheckBoxFakturerHosAnden.TabIndex = 0
        Me.CheckBoxFakturerHosAnden.Text = "Fakturéres hos andet medlem:"
        Me.CheckBoxFakturerHosAnden.UseVisualStyleBackColor = True
        '
        'ComboBoxFakturaMedlem
        '
        Me.ComboBoxFakturaMedlem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxFakturaMedlem.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "FakturaMedlemIdent", True))
        Me.ComboBoxFakturaMedlem.DataSource = Me.FakturaMedlemmerBindingSource
        Me.ComboBoxFakturaMedlem.DisplayMember = "MedlemNavn"
        Me.ComboBoxFakturaMedlem.FormattingEnabled = True
        Me.ComboBoxFakturaMedlem.Location = New System.Drawing.Point(193, 19)
        Me.ComboBoxFakturaMedlem.Name = "ComboBoxFakturaMedlem"
        Me.ComboBoxFakturaMedlem.Size = New System.Drawing.Size(360, 21)
        Me.ComboBoxFakturaMedlem.TabIndex = 1
        Me.ComboBoxFakturaMedlem.ValueMember = "MedlemIdent"
        '
        'FakturaMedlemmerBindingSource
        '
        Me.FakturaMedlemmerBindingSource.DataMember = "FakturaMedlemmer"
        Me.FakturaMedlemmerBindingSource.DataSource = Me.DsMedlem
        '
        'MedlemIdent
        '
        Me.MedlemIdent.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemIdent", True))
        Me.MedlemIdent.Location = New System.Drawing.Point(188, 12)
        Me.MedlemIdent.Name = "MedlemIdent"
        Me.MedlemIdent.Size = New System.Drawing.Size(43, 20)
        Me.MedlemIdent.TabIndex = 43
        Me.MedlemIdent.Visible = False
        '
        'LabelMedlemCPR
        '
        Me.LabelMedlemCPR.AutoSize = True
        Me.LabelMedlemCPR.Location = New System.Drawing.Point(567, 15)
        Me.LabelMedlemCPR.Name = "LabelMedlemCPR"
        Me.LabelMedlemCPR.Size = New System.Drawing.Size(32, 13)
        Me.LabelMedlemCPR.TabIndex = 44
        Me.LabelMedlemCPR.Text = "CPR:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'LookupKoenTableAdapter2
        '
        Me.LookupKoenTableAdapter2.ClearBeforeFill = True
        '
        'LookupStatusTableAdapter2
        '
        Me.LookupStatusTableAdapter2.ClearBeforeFill = True
        '
        'FakturaMedlemmerTableAdapter
        '
        Me.FakturaMedlemmerTableAdapter.ClearBeforeFill = True
        '
        'SystemOpkrevningsMetodeTableAdapter
        '
        Me.SystemOpkrevningsMetodeTableAdapter.ClearBeforeFill = True
        '
        'KommunerTableAdapter1
        '
        Me.KommunerTableAdapter1.ClearBeforeFill = True
        '
        'PostbyTableAdapter
        '
        Me.PostbyTableAdapter.ClearBeforeFill = True
        '
        'DateTimePickerUdmeldDato
        '
        Me.DateTimePickerUdmeldDato.Enabled = False
        Me.DateTimePickerUdmeldDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerUdmeldDato.Location = New System.Drawing.Point(82, 181)
        Me.DateTimePickerUdmeldDato.Name = "DateTimePickerUdmeldDato"
        Me.DateTimePickerUdmeldDato.ShowCheckBox = True
        Me.DateTimePickerUdmeldDato.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePickerUdmeldDato.TabIndex = 6
        '
        'DateTimePickerIndmeldDato
        '
        Me.DateTimePickerIndmeldDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerIndmeldDato.Location = New System.Drawing.Point(82, 155)
        Me.DateTimePickerIndmeldDato.Name = "DateTimePickerIndmeldDato"
        Me.DateTimePickerIndmeldDato.ShowCheckBox = True
        Me.DateTimePickerIndmeldDato.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePickerIndmeldDato.TabIndex = 5
        '
        'DateTimePickerFodselsDato
        '
        Me.DateTimePickerFodselsDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerFodselsDato.Location = New System.Drawing.Point(461, 11)
        Me.DateTimePickerFodselsDato.Name = "DateTimePickerFodselsDato"
        Me.DateTimePickerFodselsDato.ShowCheckBox = True
        Me.DateTimePickerFodselsDato.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePickerFodselsDato.TabIndex = 7
        '
        'Email2TextBox
        '
        Me.Email2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "Email2", True))
        Me.Email2TextBox.Location = New System.Drawing.Point(461, 233)
        Me.Email2TextBox.MaxLength = 100
        Me.Email2TextBox.Name = "Email2TextBox"
        Me.Email2TextBox.Size = New System.Drawing.Size(182, 20)
        Me.Email2TextBox.TabIndex = 45
        '
        'MedlCheck1CheckBox
        '
        Me.MedlCheck1CheckBox.AutoSize = True
        ' Bound through Checked, a NULL flag shown unchecked: Mono's binding does not turn a Boolean into a
        ' CheckState, and the bindings after it would not be pushed (as Katalog_Edit's prepaid box).
        Me.MedlCheck1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MedlemmerBindingSource, "MedlCheck1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MedlCheck1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlCheckBindingSource, "MedlCheck1Tekst", True))
        Me.MedlCheck1CheckBox.Location = New System.Drawing.Point(82, 207)
        Me.MedlCheck1CheckBox.Name = "MedlCheck1CheckBox"
        Me.MedlCheck1CheckBox.Size = New System.Drawing.Size(86, 17)
        Me.MedlCheck1CheckBox.TabIndex = 46
        Me.MedlCheck1CheckBox.Text = "MedlCheck1"
        Me.MedlCheck1CheckBox.UseVisualStyleBackColor = True
        '
        'MedlCheckBindingSource
        '
        Me.MedlCheckBindingSource.DataMember = "MedlCheck"
        Me.MedlCheckBindingSource.DataSource = Me.DsMedlem
        '
        'MedlCheck2CheckBox
        '
        Me.MedlCheck2CheckBox.AutoSize = True
        Me.MedlCheck2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MedlemmerBindingSource, "MedlCheck2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MedlCheck2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlCheckBindingSource, "MedlCheck2Tekst", True))
        Me.MedlCheck2CheckBox.Location = New System.Drawing.Point(82, 231)
        Me.MedlCheck2CheckBox.Name = "MedlCheck2CheckBox"
        Me.MedlCheck2CheckBox.Size = New System.Drawing.Size(86, 17)
        Me.MedlCheck2CheckBox.TabIndex = 47
        Me.MedlCheck2CheckBox.Text = "MedlCheck2"
        Me.MedlCheck2CheckBox.UseVisualStyleBackColor = True
        '
        'MedlCheckTableAdapter
        '
        Me.MedlCheckTableAdapter.ClearBeforeFill = True
        '
        'MedlemEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.MedlCheck2CheckBox)
        Me.Controls.Add(Me.MedlCheck1CheckBox)
        Me.Controls.Add(Email2Label)
        Me.Controls.Add(Me.Email2TextBox)
        Me.Controls.Add(Me.DateTimePickerFodselsDato)
        Me.Controls.Add(Me.DateTimePickerIndmeldDato)
        Me.Controls.Add(Me.DateTimePickerUdmeldDato)
        Me.Controls.Add(Me.LabelMedlemCPR)
        Me.Controls.Add(Me.MedlemIdent)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(BemærkningLabel)
        Me.Controls.Add(Me.BemærkningTextBox)
        Me.Controls.Add(MedlemKoenLabel)
        Me.Controls.Add(Me.MedlemKoenComboBox)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(MedlemKommuneLabel)
        Me.Controls.Add(Me.MedlemKommuneComboBox)
        Me.Controls.Add(MedlemPostnrLabel)
        Me.Controls.Add(Me.MedlemPostnrComboBox)
        Me.Controls.Add(MedlemMobilLabel)
        Me.Controls.Add(Me.MedlemMobilMaskedTextBox)
        Me.Controls.Add(MedlemTelefonLabel)
        Me.Controls.Add(Me.MedlemTelefonMaskedTextBox)
        Me.Controls.Add(MedlemStednavnLabel)
        Me.Controls.Add(Me.MedlemStednavnTextBox)
        Me.Controls.Add(MedlemAdresseLabel)
        Me.Controls.Add(Me.MedlemAdresseTextBox)
        Me.Controls.Add(MedlemNavnLabel)
        Me.Controls.Add(Me.MedlemNavnTextBox)
        Me.Controls.Add(MedlemUdmeldDatoLabel)
        Me.Controls.Add(MedlemIndmeldDatoLabel)
        Me.Controls.Add(Me.MedlemCPRMaskedTextBox)
        Me.Controls.Add(MedlemFodselsDatoLabel)
        Me.Controls.Add(MedlemNummerLabel)
        Me.Controls.Add(Me.MedlemNummerTextBox)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MedlemEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medlem - Redigér"
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostbyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KommunerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KoenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SystemOpkrevningsMetodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FakturaMedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents DsMedlem As IxdeRix.dsMedlem
    Friend WithEvents MedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemmerTableAdapter As IxdeRix.dsMedlemTableAdapters.MedlemmerTableAdapter
    Friend WithEvents MedlemNummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedlemCPRMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MedlemNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedlemAdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedlemStednavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedlemTelefonMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MedlemMobilMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MedlemPostnrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MedlemKommuneComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DslookupKommuner As IxdeRix.dsMedlem
    Friend WithEvents KommunerTableAdapter As IxdeRix.dsMedlemTableAdapters.KommunerTableAdapter
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DslookupStatus As IxdeRix.dsMedlem
    Friend WithEvents LookupStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupStatusTableAdapter As IxdeRix.dsMedlemTableAdapters.lookupStatusTableAdapter
    Friend WithEvents MedlemKoenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DslookupKoen As IxdeRix.dsMedlem
    Friend WithEvents LookupKoenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupKoenTableAdapter As IxdeRix.dsMedlemTableAdapters.lookupKoenTableAdapter
    Friend WithEvents BemærkningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxFakturaMedlem As System.Windows.Forms.ComboBox
    Friend WithEvents MedlemIdent As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxFaktureringsmetode As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEgenFaktureringsmetode As System.Windows.Forms.Label
    Friend WithEvents CheckBoxFakturerHosAnden As System.Windows.Forms.CheckBox
    Friend WithEvents LabelMedlemCPR As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KoenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupKoenTableAdapter2 As IxdeRix.dsMedlemTableAdapters.lookupKoenTableAdapter
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupStatusTableAdapter2 As IxdeRix.dsMedlemTableAdapters.lookupStatusTableAdapter
    Friend WithEvents FakturaMedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FakturaMedlemmerTableAdapter As IxdeRix.dsMedlemTableAdapters.FakturaMedlemmerTableAdapter
    Friend WithEvents SystemOpkrevningsMetodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SystemOpkrevningsMetodeTableAdapter As IxdeRix.dsMedlemTableAdapters.SystemOpkrevningsMetodeTableAdapter
    Friend WithEvents KommunerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KommunerTableAdapter1 As IxdeRix.dsMedlemTableAdapters.KommunerTableAdapter
    Friend WithEvents PostbyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostbyTableAdapter As IxdeRix.dsMedlemTableAdapters.PostbyTableAdapter
    Friend WithEvents DateTimePickerUdmeldDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerFodselsDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerIndmeldDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents Email2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedlCheck2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MedlCheck1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MedlCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlCheckTableAdapter As IxdeRix.dsMedlemTableAdapters.MedlCheckTableAdapter
End Class
