<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSetupForening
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
        Dim LicensNavnLabel As System.Windows.Forms.Label
        Dim LicensAdresse1Label As System.Windows.Forms.Label
        Dim LicensAdresse2Label As System.Windows.Forms.Label
        Dim LicensPostNummerLabel As System.Windows.Forms.Label
        Dim LicensFaxLabel As System.Windows.Forms.Label
        Dim LicensMailLabel As System.Windows.Forms.Label
        Dim LicensWWWLabel As System.Windows.Forms.Label
        Dim SE_NummerLabel As System.Windows.Forms.Label
        Dim Telefon1StedLabel As System.Windows.Forms.Label
        Dim Telefon1Label As System.Windows.Forms.Label
        Dim Telefon2StedLabel As System.Windows.Forms.Label
        Dim Telefon2Label As System.Windows.Forms.Label
        Dim LogoLabel As System.Windows.Forms.Label
        Dim MedlCheck1TekstLabel As System.Windows.Forms.Label
        Dim MedlCheck2TekstLabel As System.Windows.Forms.Label
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.LicensNavnTextBox = New System.Windows.Forms.TextBox()
        Me.ForeningBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsForeningStamData = New IxdeRix.dsForeningStamData()
        Me.LicensAdresse1TextBox = New System.Windows.Forms.TextBox()
        Me.LicensAdresse2TextBox = New System.Windows.Forms.TextBox()
        Me.LicensFaxTextBox = New System.Windows.Forms.TextBox()
        Me.LicensMailTextBox = New System.Windows.Forms.TextBox()
        Me.LicensWWWTextBox = New System.Windows.Forms.TextBox()
        Me.SE_NummerTextBox = New System.Windows.Forms.TextBox()
        Me.Telefon1StedTextBox = New System.Windows.Forms.TextBox()
        Me.Telefon1TextBox = New System.Windows.Forms.TextBox()
        Me.Telefon2StedTextBox = New System.Windows.Forms.TextBox()
        Me.Telefon2TextBox = New System.Windows.Forms.TextBox()
        Me.ForeningTableAdapter = New IxdeRix.dsForeningStamDataTableAdapters.ForeningTableAdapter()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PostbyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostbyTableAdapter = New IxdeRix.dsForeningStamDataTableAdapters.PostbyTableAdapter()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LicensIdentTextBox = New System.Windows.Forms.TextBox()
        Me.LogoTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonLogo = New System.Windows.Forms.Button()
        Me.SelectLogo = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonGetLogo = New System.Windows.Forms.Button()
        Me.ButtonClearLogo = New System.Windows.Forms.Button()
        Me.CheckBoxLogo = New System.Windows.Forms.CheckBox()
        Me.TableAdapterManager = New IxdeRix.dsForeningStamDataTableAdapters.TableAdapterManager()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MedlCheck1CheckBox = New System.Windows.Forms.CheckBox()
        Me.MedlCheck1TekstTextBox = New System.Windows.Forms.TextBox()
        Me.MedlCheck2CheckBox = New System.Windows.Forms.CheckBox()
        Me.MedlCheck2TekstTextBox = New System.Windows.Forms.TextBox()
        LicensNavnLabel = New System.Windows.Forms.Label()
        LicensAdresse1Label = New System.Windows.Forms.Label()
        LicensAdresse2Label = New System.Windows.Forms.Label()
        LicensPostNummerLabel = New System.Windows.Forms.Label()
        LicensFaxLabel = New System.Windows.Forms.Label()
        LicensMailLabel = New System.Windows.Forms.Label()
        LicensWWWLabel = New System.Windows.Forms.Label()
        SE_NummerLabel = New System.Windows.Forms.Label()
        Telefon1StedLabel = New System.Windows.Forms.Label()
        Telefon1Label = New System.Windows.Forms.Label()
        Telefon2StedLabel = New System.Windows.Forms.Label()
        Telefon2Label = New System.Windows.Forms.Label()
        LogoLabel = New System.Windows.Forms.Label()
        MedlCheck1TekstLabel = New System.Windows.Forms.Label()
        MedlCheck2TekstLabel = New System.Windows.Forms.Label()
        CType(Me.ForeningBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsForeningStamData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostbyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LicensNavnLabel
        '
        LicensNavnLabel.AutoSize = True
        LicensNavnLabel.Location = New System.Drawing.Point(12, 15)
        LicensNavnLabel.Name = "LicensNavnLabel"
        LicensNavnLabel.Size = New System.Drawing.Size(33, 13)
        LicensNavnLabel.TabIndex = 3
        LicensNavnLabel.Text = "Navn"
        '
        'LicensAdresse1Label
        '
        LicensAdresse1Label.AutoSize = True
        LicensAdresse1Label.Location = New System.Drawing.Point(12, 41)
        LicensAdresse1Label.Name = "LicensAdresse1Label"
        LicensAdresse1Label.Size = New System.Drawing.Size(51, 13)
        LicensAdresse1Label.TabIndex = 5
        LicensAdresse1Label.Text = "Adresse1"
        '
        'LicensAdresse2Label
        '
        LicensAdresse2Label.AutoSize = True
        LicensAdresse2Label.Location = New System.Drawing.Point(12, 67)
        LicensAdresse2Label.Name = "LicensAdresse2Label"
        LicensAdresse2Label.Size = New System.Drawing.Size(51, 13)
        LicensAdresse2Label.TabIndex = 7
        LicensAdresse2Label.Text = "Adresse2"
        '
        'LicensPostNummerLabel
        '
        LicensPostNummerLabel.AutoSize = True
        LicensPostNummerLabel.Location = New System.Drawing.Point(12, 93)
        LicensPostNummerLabel.Name = "LicensPostNummerLabel"
        LicensPostNummerLabel.Size = New System.Drawing.Size(82, 13)
        LicensPostNummerLabel.TabIndex = 9
        LicensPostNummerLabel.Text = "Postnummer/By"
        '
        'LicensFaxLabel
        '
        LicensFaxLabel.AutoSize = True
        LicensFaxLabel.Location = New System.Drawing.Point(12, 175)
        LicensFaxLabel.Name = "LicensFaxLabel"
        LicensFaxLabel.Size = New System.Drawing.Size(24, 13)
        LicensFaxLabel.TabIndex = 11
        LicensFaxLabel.Text = "Fax"
        '
        'LicensMailLabel
        '
        LicensMailLabel.AutoSize = True
        LicensMailLabel.Location = New System.Drawing.Point(515, 15)
        LicensMailLabel.Name = "LicensMailLabel"
        LicensMailLabel.Size = New System.Drawing.Size(26, 13)
        LicensMailLabel.TabIndex = 13
        LicensMailLabel.Text = "Mail"
        '
        'LicensWWWLabel
        '
        LicensWWWLabel.AutoSize = True
        LicensWWWLabel.Location = New System.Drawing.Point(515, 41)
        LicensWWWLabel.Name = "LicensWWWLabel"
        LicensWWWLabel.Size = New System.Drawing.Size(40, 13)
        LicensWWWLabel.TabIndex = 15
        LicensWWWLabel.Text = "WWW"
        '
        'SE_NummerLabel
        '
        SE_NummerLabel.AutoSize = True
        SE_NummerLabel.Location = New System.Drawing.Point(515, 67)
        SE_NummerLabel.Name = "SE_NummerLabel"
        SE_NummerLabel.Size = New System.Drawing.Size(90, 13)
        SE_NummerLabel.TabIndex = 17
        SE_NummerLabel.Text = "SE/CVR Nummer"
        '
        'Telefon1StedLabel
        '
        Telefon1StedLabel.AutoSize = True
        Telefon1StedLabel.Location = New System.Drawing.Point(12, 120)
        Telefon1StedLabel.Name = "Telefon1StedLabel"
        Telefon1StedLabel.Size = New System.Drawing.Size(80, 13)
        Telefon1StedLabel.TabIndex = 19
        Telefon1StedLabel.Text = "Telefon1   Sted"
        '
        'Telefon1Label
        '
        Telefon1Label.AutoSize = True
        Telefon1Label.Location = New System.Drawing.Point(327, 120)
        Telefon1Label.Name = "Telefon1Label"
        Telefon1Label.Size = New System.Drawing.Size(46, 13)
        Telefon1Label.TabIndex = 21
        Telefon1Label.Text = "Nummer"
        '
        'Telefon2StedLabel
        '
        Telefon2StedLabel.AutoSize = True
        Telefon2StedLabel.Location = New System.Drawing.Point(12, 146)
        Telefon2StedLabel.Name = "Telefon2StedLabel"
        Telefon2StedLabel.Size = New System.Drawing.Size(80, 13)
        Telefon2StedLabel.TabIndex = 23
        Telefon2StedLabel.Text = "Telefon2   Sted"
        '
        'Telefon2Label
        '
        Telefon2Label.AutoSize = True
        Telefon2Label.Location = New System.Drawing.Point(327, 146)
        Telefon2Label.Name = "Telefon2Label"
        Telefon2Label.Size = New System.Drawing.Size(46, 13)
        Telefon2Label.TabIndex = 25
        Telefon2Label.Text = "Nummer"
        '
        'LogoLabel
        '
        LogoLabel.AutoSize = True
        LogoLabel.Location = New System.Drawing.Point(889, 98)
        LogoLabel.Name = "LogoLabel"
        LogoLabel.Size = New System.Drawing.Size(34, 13)
        LogoLabel.TabIndex = 29
        LogoLabel.Text = "Logo:"
        LogoLabel.Visible = False
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(796, 268)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(90, 23)
        Me.ButtonGem.TabIndex = 0
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(892, 268)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(90, 23)
        Me.ButtonFortryd.TabIndex = 1
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'LicensNavnTextBox
        '
        Me.LicensNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "LicensNavn", True))
        Me.LicensNavnTextBox.Location = New System.Drawing.Point(124, 12)
        Me.LicensNavnTextBox.MaxLength = 50
        Me.LicensNavnTextBox.Name = "LicensNavnTextBox"
        Me.LicensNavnTextBox.Size = New System.Drawing.Size(284, 20)
        Me.LicensNavnTextBox.TabIndex = 4
        '
        'ForeningBindingSource
        '
        Me.ForeningBindingSource.DataMember = "Forening"
        Me.ForeningBindingSource.DataSource = Me.DsForeningStamData
        '
        'DsForeningStamData
        '
        Me.DsForeningStamData.DataSetName = "dsForeningStamData"
        Me.DsForeningStamData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LicensAdresse1TextBox
        '
        Me.LicensAdresse1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "LicensAdresse1", True))
        Me.LicensAdresse1TextBox.Location = New System.Drawing.Point(124, 38)
        Me.LicensAdresse1TextBox.MaxLength = 50
        Me.LicensAdresse1TextBox.Name = "LicensAdresse1TextBox"
        Me.LicensAdresse1TextBox.Size = New System.Drawing.Size(355, 20)
        Me.LicensAdresse1TextBox.TabIndex = 6
        '
        'LicensAdresse2TextBox
        '
        Me.LicensAdresse2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "LicensAdresse2", True))
        Me.LicensAdresse2TextBox.Location = New System.Drawing.Point(124, 64)
        Me.LicensAdresse2TextBox.MaxLength = 50
        Me.LicensAdresse2TextBox.Name = "LicensAdresse2TextBox"
        Me.LicensAdresse2TextBox.Size = New System.Drawing.Size(355, 20)
        Me.LicensAdresse2TextBox.TabIndex = 8
        '
        'LicensFaxTextBox
        '
        Me.LicensFaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "LicensFax", True))
        Me.LicensFaxTextBox.Location = New System.Drawing.Point(124, 172)
        Me.LicensFaxTextBox.MaxLength = 11
        Me.LicensFaxTextBox.Name = "LicensFaxTextBox"
        Me.LicensFaxTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LicensFaxTextBox.TabIndex = 12
        '
        'LicensMailTextBox
        '
        Me.LicensMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "LicensMail", True))
        Me.LicensMailTextBox.Location = New System.Drawing.Point(627, 12)
        Me.LicensMailTextBox.MaxLength = 50
        Me.LicensMailTextBox.Name = "LicensMailTextBox"
        Me.LicensMailTextBox.Size = New System.Drawing.Size(355, 20)
        Me.LicensMailTextBox.TabIndex = 14
        '
        'LicensWWWTextBox
        '
        Me.LicensWWWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "LicensWWW", True))
        Me.LicensWWWTextBox.Location = New System.Drawing.Point(627, 38)
        Me.LicensWWWTextBox.MaxLength = 200
        Me.LicensWWWTextBox.Name = "LicensWWWTextBox"
        Me.LicensWWWTextBox.Size = New System.Drawing.Size(355, 20)
        Me.LicensWWWTextBox.TabIndex = 16
        '
        'SE_NummerTextBox
        '
        Me.SE_NummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "SE_Nummer", True))
        Me.SE_NummerTextBox.Location = New System.Drawing.Point(627, 64)
        Me.SE_NummerTextBox.MaxLength = 8
        Me.SE_NummerTextBox.Name = "SE_NummerTextBox"
        Me.SE_NummerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SE_NummerTextBox.TabIndex = 18
        '
        'Telefon1StedTextBox
        '
        Me.Telefon1StedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "Telefon1Sted", True))
        Me.Telefon1StedTextBox.Location = New System.Drawing.Point(124, 117)
        Me.Telefon1StedTextBox.MaxLength = 50
        Me.Telefon1StedTextBox.Name = "Telefon1StedTextBox"
        Me.Telefon1StedTextBox.Size = New System.Drawing.Size(197, 20)
        Me.Telefon1StedTextBox.TabIndex = 20
        '
        'Telefon1TextBox
        '
        Me.Telefon1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "Telefon1", True))
        Me.Telefon1TextBox.Location = New System.Drawing.Point(379, 117)
        Me.Telefon1TextBox.MaxLength = 11
        Me.Telefon1TextBox.Name = "Telefon1TextBox"
        Me.Telefon1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Telefon1TextBox.TabIndex = 22
        '
        'Telefon2StedTextBox
        '
        Me.Telefon2StedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "Telefon2Sted", True))
        Me.Telefon2StedTextBox.Location = New System.Drawing.Point(124, 146)
        Me.Telefon2StedTextBox.MaxLength = 50
        Me.Telefon2StedTextBox.Name = "Telefon2StedTextBox"
        Me.Telefon2StedTextBox.Size = New System.Drawing.Size(197, 20)
        Me.Telefon2StedTextBox.TabIndex = 24
        '
        'Telefon2TextBox
        '
        Me.Telefon2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "Telefon2", True))
        Me.Telefon2TextBox.Location = New System.Drawing.Point(379, 143)
        Me.Telefon2TextBox.MaxLength = 11
        Me.Telefon2TextBox.Name = "Telefon2TextBox"
        Me.Telefon2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Telefon2TextBox.TabIndex = 26
        '
        'ForeningTableAdapter
        '
        Me.ForeningTableAdapter.ClearBeforeFill = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ForeningBindingSource, "LicensPostNummer", True))
        Me.ComboBox1.DataSource = Me.PostbyBindingSource
        Me.ComboBox1.DisplayMember = "Postnummer"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(124, 90)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(71, 21)
        Me.ComboBox1.TabIndex = 27
        Me.ComboBox1.ValueMember = "Postnummer"
        '
        'PostbyBindingSource
        '
        Me.PostbyBindingSource.DataMember = "Postby"
        Me.PostbyBindingSource.DataSource = Me.DsForeningStamData
        '
        'PostbyTableAdapter
        '
        Me.PostbyTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostbyBindingSource, "By", True))
        Me.TextBox1.Location = New System.Drawing.Point(201, 90)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(278, 20)
        Me.TextBox1.TabIndex = 28
        '
        'LicensIdentTextBox
        '
        Me.LicensIdentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "LicensIdent", True))
        Me.LicensIdentTextBox.Enabled = False
        Me.LicensIdentTextBox.Location = New System.Drawing.Point(414, 12)
        Me.LicensIdentTextBox.Name = "LicensIdentTextBox"
        Me.LicensIdentTextBox.Size = New System.Drawing.Size(65, 20)
        Me.LicensIdentTextBox.TabIndex = 29
        '
        'LogoTextBox
        '
        Me.LogoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "Logo", True))
        Me.LogoTextBox.Location = New System.Drawing.Point(627, 179)
        Me.LogoTextBox.Name = "LogoTextBox"
        Me.LogoTextBox.ReadOnly = True
        Me.LogoTextBox.Size = New System.Drawing.Size(355, 20)
        Me.LogoTextBox.TabIndex = 30
        '
        'ButtonLogo
        '
        Me.ButtonLogo.Location = New System.Drawing.Point(853, 90)
        Me.ButtonLogo.Name = "ButtonLogo"
        Me.ButtonLogo.Size = New System.Drawing.Size(30, 23)
        Me.ButtonLogo.TabIndex = 31
        Me.ButtonLogo.Text = "..."
        Me.ButtonLogo.UseVisualStyleBackColor = True
        Me.ButtonLogo.Visible = False
        '
        'SelectLogo
        '
        Me.SelectLogo.FileName = "OpenFileDialog1"
        Me.SelectLogo.Filter = """(*.bmp)|*.bmp|(*.jpg)|*.jpg|(*.png)|*.png|All files (*.*)|*.*"""
        Me.SelectLogo.InitialDirectory = "c:\"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(627, 93)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'ButtonGetLogo
        '
        Me.ButtonGetLogo.Enabled = False
        Me.ButtonGetLogo.Location = New System.Drawing.Point(713, 150)
        Me.ButtonGetLogo.Name = "ButtonGetLogo"
        Me.ButtonGetLogo.Size = New System.Drawing.Size(45, 23)
        Me.ButtonGetLogo.TabIndex = 33
        Me.ButtonGetLogo.Text = "Skift"
        Me.ButtonGetLogo.UseVisualStyleBackColor = True
        '
        'ButtonClearLogo
        '
        Me.ButtonClearLogo.Location = New System.Drawing.Point(929, 90)
        Me.ButtonClearLogo.Name = "ButtonClearLogo"
        Me.ButtonClearLogo.Size = New System.Drawing.Size(45, 23)
        Me.ButtonClearLogo.TabIndex = 34
        Me.ButtonClearLogo.Text = "Slet"
        Me.ButtonClearLogo.UseVisualStyleBackColor = True
        Me.ButtonClearLogo.Visible = False
        '
        'CheckBoxLogo
        '
        Me.CheckBoxLogo.AutoSize = True
        Me.CheckBoxLogo.Location = New System.Drawing.Point(518, 93)
        Me.CheckBoxLogo.Name = "CheckBoxLogo"
        Me.CheckBoxLogo.Size = New System.Drawing.Size(50, 17)
        Me.CheckBoxLogo.TabIndex = 35
        Me.CheckBoxLogo.Text = "Logo"
        Me.CheckBoxLogo.UseVisualStyleBackColor = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsForeningStamDataTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(MedlCheck2TekstLabel)
        Me.GroupBox1.Controls.Add(Me.MedlCheck2TekstTextBox)
        Me.GroupBox1.Controls.Add(Me.MedlCheck2CheckBox)
        Me.GroupBox1.Controls.Add(MedlCheck1TekstLabel)
        Me.GroupBox1.Controls.Add(Me.MedlCheck1TekstTextBox)
        Me.GroupBox1.Controls.Add(Me.MedlCheck1CheckBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 209)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(467, 85)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Afkrydsningsfelter på medlemstamdata"
        '
        'MedlCheck1CheckBox
        '
        Me.MedlCheck1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ForeningBindingSource, "MedlCheck1", True))
        Me.MedlCheck1CheckBox.Location = New System.Drawing.Point(6, 19)
        Me.MedlCheck1CheckBox.Name = "MedlCheck1CheckBox"
        Me.MedlCheck1CheckBox.Size = New System.Drawing.Size(104, 24)
        Me.MedlCheck1CheckBox.TabIndex = 1
        Me.MedlCheck1CheckBox.Text = "Anvend"
        Me.MedlCheck1CheckBox.UseVisualStyleBackColor = True
        '
        'MedlCheck1TekstLabel
        '
        MedlCheck1TekstLabel.AutoSize = True
        MedlCheck1TekstLabel.Location = New System.Drawing.Point(128, 24)
        MedlCheck1TekstLabel.Name = "MedlCheck1TekstLabel"
        MedlCheck1TekstLabel.Size = New System.Drawing.Size(52, 13)
        MedlCheck1TekstLabel.TabIndex = 2
        MedlCheck1TekstLabel.Text = "Overskrift"
        '
        'MedlCheck1TekstTextBox
        '
        Me.MedlCheck1TekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "MedlCheck1Tekst", True))
        Me.MedlCheck1TekstTextBox.Location = New System.Drawing.Point(186, 21)
        Me.MedlCheck1TekstTextBox.MaxLength = 32
        Me.MedlCheck1TekstTextBox.Name = "MedlCheck1TekstTextBox"
        Me.MedlCheck1TekstTextBox.Size = New System.Drawing.Size(275, 20)
        Me.MedlCheck1TekstTextBox.TabIndex = 3
        '
        'MedlCheck2CheckBox
        '
        Me.MedlCheck2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ForeningBindingSource, "MedlCheck2", True))
        Me.MedlCheck2CheckBox.Location = New System.Drawing.Point(6, 49)
        Me.MedlCheck2CheckBox.Name = "MedlCheck2CheckBox"
        Me.MedlCheck2CheckBox.Size = New System.Drawing.Size(104, 24)
        Me.MedlCheck2CheckBox.TabIndex = 5
        Me.MedlCheck2CheckBox.Text = "Anvend"
        Me.MedlCheck2CheckBox.UseVisualStyleBackColor = True
        '
        'MedlCheck2TekstLabel
        '
        MedlCheck2TekstLabel.AutoSize = True
        MedlCheck2TekstLabel.Location = New System.Drawing.Point(128, 54)
        MedlCheck2TekstLabel.Name = "MedlCheck2TekstLabel"
        MedlCheck2TekstLabel.Size = New System.Drawing.Size(52, 13)
        MedlCheck2TekstLabel.TabIndex = 6
        MedlCheck2TekstLabel.Text = "Overskrift"
        '
        'MedlCheck2TekstTextBox
        '
        Me.MedlCheck2TekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ForeningBindingSource, "MedlCheck2Tekst", True))
        Me.MedlCheck2TekstTextBox.Location = New System.Drawing.Point(186, 51)
        Me.MedlCheck2TekstTextBox.MaxLength = 32
        Me.MedlCheck2TekstTextBox.Name = "MedlCheck2TekstTextBox"
        Me.MedlCheck2TekstTextBox.Size = New System.Drawing.Size(275, 20)
        Me.MedlCheck2TekstTextBox.TabIndex = 7
        '
        'formSetupForening
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFortryd
        Me.ClientSize = New System.Drawing.Size(994, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBoxLogo)
        Me.Controls.Add(Me.ButtonClearLogo)
        Me.Controls.Add(Me.ButtonGetLogo)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonLogo)
        Me.Controls.Add(LogoLabel)
        Me.Controls.Add(Me.LogoTextBox)
        Me.Controls.Add(Me.LicensIdentTextBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(LicensNavnLabel)
        Me.Controls.Add(Me.LicensNavnTextBox)
        Me.Controls.Add(LicensAdresse1Label)
        Me.Controls.Add(Me.LicensAdresse1TextBox)
        Me.Controls.Add(LicensAdresse2Label)
        Me.Controls.Add(Me.LicensAdresse2TextBox)
        Me.Controls.Add(LicensPostNummerLabel)
        Me.Controls.Add(LicensFaxLabel)
        Me.Controls.Add(Me.LicensFaxTextBox)
        Me.Controls.Add(LicensMailLabel)
        Me.Controls.Add(Me.LicensMailTextBox)
        Me.Controls.Add(LicensWWWLabel)
        Me.Controls.Add(Me.LicensWWWTextBox)
        Me.Controls.Add(SE_NummerLabel)
        Me.Controls.Add(Me.SE_NummerTextBox)
        Me.Controls.Add(Telefon1StedLabel)
        Me.Controls.Add(Me.Telefon1StedTextBox)
        Me.Controls.Add(Telefon1Label)
        Me.Controls.Add(Me.Telefon1TextBox)
        Me.Controls.Add(Telefon2StedLabel)
        Me.Controls.Add(Me.Telefon2StedTextBox)
        Me.Controls.Add(Telefon2Label)
        Me.Controls.Add(Me.Telefon2TextBox)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formSetupForening"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opsætning - Forening"
        CType(Me.ForeningBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsForeningStamData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostbyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents DsForeningStamData As IxdeRix.dsForeningStamData
    Friend WithEvents ForeningBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ForeningTableAdapter As IxdeRix.dsForeningStamDataTableAdapters.ForeningTableAdapter
    Friend WithEvents LicensNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicensAdresse1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicensAdresse2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicensFaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicensMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicensWWWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SE_NummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefon1StedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefon1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefon2StedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefon2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PostbyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostbyTableAdapter As IxdeRix.dsForeningStamDataTableAdapters.PostbyTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LicensIdentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLogo As System.Windows.Forms.Button
    Friend WithEvents SelectLogo As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonGetLogo As System.Windows.Forms.Button
    Friend WithEvents ButtonClearLogo As System.Windows.Forms.Button
    Friend WithEvents CheckBoxLogo As System.Windows.Forms.CheckBox
    Friend WithEvents TableAdapterManager As IxdeRix.dsForeningStamDataTableAdapters.TableAdapterManager
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MedlCheck2TekstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedlCheck2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MedlCheck1TekstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedlCheck1CheckBox As System.Windows.Forms.CheckBox
End Class
