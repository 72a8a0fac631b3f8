Partial Class Regnskab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxNaesteAarBudget = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDetteAarResultat = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDettAarBudget = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSidsteAarResultat = New System.Windows.Forms.CheckBox()
        Me.ButtonArsRegnskab = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxNextBudget = New System.Windows.Forms.CheckBox()
        Me.btnUdskrivDriftRegnskab = New System.Windows.Forms.Button()
        Me.CheckBoxThisBudget = New System.Windows.Forms.CheckBox()
        Me.CheckBoxThisResultat = New System.Windows.Forms.CheckBox()
        Me.CheckBoxThisUdgifter = New System.Windows.Forms.CheckBox()
        Me.CheckBoxThisIndtaegt = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLastResultat = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLastBudget = New System.Windows.Forms.CheckBox()
        Me.DriftRegnskabDataGridView = New System.Windows.Forms.DataGridView()
        Me.KontoNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastBudgetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastResultatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetteBudgetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndtægtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UdgiftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetteResultatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextBudgetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoIdentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DriftRapportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRegnskabView1 = New IxdeRix.dsRegnskabView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonAfslutRegnskab = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnPrintKontoKortDrift = New System.Windows.Forms.Button()
        Me.btnVisKontoKortDrift = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxVisUltimo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVisAktiver = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVisPassiver = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVisPrimo = New System.Windows.Forms.CheckBox()
        Me.FinansRegnskabDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.finansKontoIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinansRapportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnUdskrivKontoKortFinans = New System.Windows.Forms.Button()
        Me.btnVisKontoKortFinans = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnUdskrivRegnskabFinans = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.btnUdskrivDebitorListe = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ckOpkrevRykkerGebyr = New System.Windows.Forms.CheckBox()
        Me.btnUdskrivRykker = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ButtonVisKontoudtog = New System.Windows.Forms.Button()
        Me.btnUdskrivKontoUdtog = New System.Windows.Forms.Button()
        Me.DebitorerDataGridView = New System.Windows.Forms.DataGridView()
        Me.MedlemNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemUdmeldDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwMedlemIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpkrevningsMetode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitorerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRegnskabView2 = New IxdeRix.dsRegnskabView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnKreditorUdbetaling = New System.Windows.Forms.Button()
        Me.btnKreditorFaktura = New System.Windows.Forms.Button()
        Me.KreditorerDataGridView = New System.Windows.Forms.DataGridView()
        Me.KreditorNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KreditorNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KreditorerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ButtonSkiftMedie = New System.Windows.Forms.Button()
        Me.MedlemNavnFilter = New System.Windows.Forms.TextBox()
        Me.MedlemNummerFilter = New System.Windows.Forms.TextBox()
        Me.FakturaNummerFilter = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonAlle = New System.Windows.Forms.RadioButton()
        Me.RadioButtonOpkrevne = New System.Windows.Forms.RadioButton()
        Me.RadioButtonIkkeOpkrevet = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxGenopkrev = New System.Windows.Forms.CheckBox()
        Me.ButtonOpkrev = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnVisFaktura = New System.Windows.Forms.Button()
        Me.FakturaerDataGridView = New System.Windows.Forms.DataGridView()
        Me.BilagNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemNummerDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemNavnDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BogførDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangPosteringTextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FakturaBelobDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpkrevetDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpkrevningsMetodeText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForfaldsDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteringIdentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPosteringType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FakturaerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtpStartDato = New System.Windows.Forms.DateTimePicker()
        Me.dtpSlutDato = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxDagsDato = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DebitorerTableAdapter1 = New IxdeRix.dsRegnskabViewTableAdapters.DebitorerTableAdapter()
        Me.KreditorerTableAdapter1 = New IxdeRix.dsRegnskabViewTableAdapters.KreditorerTableAdapter()
        Me.FakturaerTableAdapter1 = New IxdeRix.dsRegnskabViewTableAdapters.FakturaerTableAdapter()
        Me.FinansRapportTableAdapter = New IxdeRix.dsRegnskabViewTableAdapters.FinansRapportTableAdapter()
        Me.DriftRapportTableAdapter = New IxdeRix.dsRegnskabViewTableAdapters.DriftRapportTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.DriftRegnskabDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriftRapportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRegnskabView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.FinansRegnskabDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinansRapportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DebitorerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DebitorerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRegnskabView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.KreditorerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KreditorerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.FakturaerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FakturaerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Fra"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(131, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Til"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1119, 606)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.DriftRegnskabDataGridView)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1111, 580)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Drift"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.CheckBoxNaesteAarBudget)
        Me.GroupBox13.Controls.Add(Me.CheckBoxDetteAarResultat)
        Me.GroupBox13.Controls.Add(Me.CheckBoxDettAarBudget)
        Me.GroupBox13.Controls.Add(Me.CheckBoxSidsteAarResultat)
        Me.GroupBox13.Controls.Add(Me.ButtonArsRegnskab)
        Me.GroupBox13.Location = New System.Drawing.Point(972, 262)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(135, 143)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Årsregnskab"
        '
        'CheckBoxNaesteAarBudget
        '
        Me.CheckBoxNaesteAarBudget.AutoSize = True
        Me.CheckBoxNaesteAarBudget.Checked = True
        Me.CheckBoxNaesteAarBudget.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNaesteAarBudget.Location = New System.Drawing.Point(6, 88)
        Me.CheckBoxNaesteAarBudget.Name = "CheckBoxNaesteAarBudget"
        Me.CheckBoxNaesteAarBudget.Size = New System.Drawing.Size(111, 17)
        Me.CheckBoxNaesteAarBudget.TabIndex = 17
        Me.CheckBoxNaesteAarBudget.Text = "Næste års budget"
        Me.CheckBoxNaesteAarBudget.UseVisualStyleBackColor = True
        '
        'CheckBoxDetteAarResultat
        '
        Me.CheckBoxDetteAarResultat.AutoSize = True
        Me.CheckBoxDetteAarResultat.Checked = True
        Me.CheckBoxDetteAarResultat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDetteAarResultat.Location = New System.Drawing.Point(6, 65)
        Me.CheckBoxDetteAarResultat.Name = "CheckBoxDetteAarResultat"
        Me.CheckBoxDetteAarResultat.Size = New System.Drawing.Size(106, 17)
        Me.CheckBoxDetteAarResultat.TabIndex = 16
        Me.CheckBoxDetteAarResultat.Text = "Dette års resultat"
        Me.CheckBoxDetteAarResultat.UseVisualStyleBackColor = True
        '
        'CheckBoxDettAarBudget
        '
        Me.CheckBoxDettAarBudget.AutoSize = True
        Me.CheckBoxDettAarBudget.Checked = True
        Me.CheckBoxDettAarBudget.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDettAarBudget.Location = New System.Drawing.Point(6, 42)
        Me.CheckBoxDettAarBudget.Name = "CheckBoxDettAarBudget"
        Me.CheckBoxDettAarBudget.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxDettAarBudget.TabIndex = 15
        Me.CheckBoxDettAarBudget.Text = "Dette års budget"
        Me.CheckBoxDettAarBudget.UseVisualStyleBackColor = True
        '
        'CheckBoxSidsteAarResultat
        '
        Me.CheckBoxSidsteAarResultat.AutoSize = True
        Me.CheckBoxSidsteAarResultat.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxSidsteAarResultat.Name = "CheckBoxSidsteAarResultat"
        Me.CheckBoxSidsteAarResultat.Size = New System.Drawing.Size(109, 17)
        Me.CheckBoxSidsteAarResultat.TabIndex = 14
        Me.CheckBoxSidsteAarResultat.Text = "Sidste års reslutat"
        Me.CheckBoxSidsteAarResultat.UseVisualStyleBackColor = True
        '
        'ButtonArsRegnskab
        '
        Me.ButtonArsRegnskab.Location = New System.Drawing.Point(41, 112)
        Me.ButtonArsRegnskab.Name = "ButtonArsRegnskab"
        Me.ButtonArsRegnskab.Size = New System.Drawing.Size(85, 23)
        Me.ButtonArsRegnskab.TabIndex = 13
        Me.ButtonArsRegnskab.Text = "Udskriv"
        Me.ButtonArsRegnskab.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.CheckBoxNextBudget)
        Me.GroupBox11.Controls.Add(Me.btnUdskrivDriftRegnskab)
        Me.GroupBox11.Controls.Add(Me.CheckBoxThisBudget)
        Me.GroupBox11.Controls.Add(Me.CheckBoxThisResultat)
        Me.GroupBox11.Controls.Add(Me.CheckBoxThisUdgifter)
        Me.GroupBox11.Controls.Add(Me.CheckBoxThisIndtaegt)
        Me.GroupBox11.Controls.Add(Me.CheckBoxLastResultat)
        Me.GroupBox11.Controls.Add(Me.CheckBoxLastBudget)
        Me.GroupBox11.Location = New System.Drawing.Point(970, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(135, 213)
        Me.GroupBox11.TabIndex = 14
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Kontooversigt"
        '
        'CheckBoxNextBudget
        '
        Me.CheckBoxNextBudget.AutoSize = True
        Me.CheckBoxNextBudget.Location = New System.Drawing.Point(6, 157)
        Me.CheckBoxNextBudget.Name = "CheckBoxNextBudget"
        Me.CheckBoxNextBudget.Size = New System.Drawing.Size(111, 17)
        Me.CheckBoxNextBudget.TabIndex = 6
        Me.CheckBoxNextBudget.Text = "Næste års budget"
        Me.CheckBoxNextBudget.UseVisualStyleBackColor = True
        '
        'btnUdskrivDriftRegnskab
        '
        Me.btnUdskrivDriftRegnskab.Location = New System.Drawing.Point(38, 180)
        Me.btnUdskrivDriftRegnskab.Name = "btnUdskrivDriftRegnskab"
        Me.btnUdskrivDriftRegnskab.Size = New System.Drawing.Size(85, 23)
        Me.btnUdskrivDriftRegnskab.TabIndex = 0
        Me.btnUdskrivDriftRegnskab.Text = "&Udskriv"
        Me.btnUdskrivDriftRegnskab.UseVisualStyleBackColor = True
        '
        'CheckBoxThisBudget
        '
        Me.CheckBoxThisBudget.AutoSize = True
        Me.CheckBoxThisBudget.Checked = True
        Me.CheckBoxThisBudget.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxThisBudget.Location = New System.Drawing.Point(6, 65)
        Me.CheckBoxThisBudget.Name = "CheckBoxThisBudget"
        Me.CheckBoxThisBudget.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxThisBudget.TabIndex = 5
        Me.CheckBoxThisBudget.Text = "Dette års budget"
        Me.CheckBoxThisBudget.UseVisualStyleBackColor = True
        '
        'CheckBoxThisResultat
        '
        Me.CheckBoxThisResultat.AutoSize = True
        Me.CheckBoxThisResultat.Checked = True
        Me.CheckBoxThisResultat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxThisResultat.Location = New System.Drawing.Point(6, 134)
        Me.CheckBoxThisResultat.Name = "CheckBoxThisResultat"
        Me.CheckBoxThisResultat.Size = New System.Drawing.Size(106, 17)
        Me.CheckBoxThisResultat.TabIndex = 4
        Me.CheckBoxThisResultat.Text = "Dette års resultat"
        Me.CheckBoxThisResultat.UseVisualStyleBackColor = True
        '
        'CheckBoxThisUdgifter
        '
        Me.CheckBoxThisUdgifter.AutoSize = True
        Me.CheckBoxThisUdgifter.Location = New System.Drawing.Point(6, 111)
        Me.CheckBoxThisUdgifter.Name = "CheckBoxThisUdgifter"
        Me.CheckBoxThisUdgifter.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxThisUdgifter.TabIndex = 3
        Me.CheckBoxThisUdgifter.Text = "Dette års udgifter"
        Me.CheckBoxThisUdgifter.UseVisualStyleBackColor = True
        '
        'CheckBoxThisIndtaegt
        '
        Me.CheckBoxThisIndtaegt.AutoSize = True
        Me.CheckBoxThisIndtaegt.Location = New System.Drawing.Point(6, 88)
        Me.CheckBoxThisIndtaegt.Name = "CheckBoxThisIndtaegt"
        Me.CheckBoxThisIndtaegt.Size = New System.Drawing.Size(117, 17)
        Me.CheckBoxThisIndtaegt.TabIndex = 2
        Me.CheckBoxThisIndtaegt.Text = "Dette års indtægter"
        Me.CheckBoxThisIndtaegt.UseVisualStyleBackColor = True
        '
        'CheckBoxLastResultat
        '
        Me.CheckBoxLastResultat.AutoSize = True
        Me.CheckBoxLastResultat.Location = New System.Drawing.Point(6, 42)
        Me.CheckBoxLastResultat.Name = "CheckBoxLastResultat"
        Me.CheckBoxLastResultat.Size = New System.Drawing.Size(109, 17)
        Me.CheckBoxLastResultat.TabIndex = 1
        Me.CheckBoxLastResultat.Text = "Sidste års resultat"
        Me.CheckBoxLastResultat.UseVisualStyleBackColor = True
        '
        'CheckBoxLastBudget
        '
        Me.CheckBoxLastBudget.AutoSize = True
        Me.CheckBoxLastBudget.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxLastBudget.Name = "CheckBoxLastBudget"
        Me.CheckBoxLastBudget.Size = New System.Drawing.Size(108, 17)
        Me.CheckBoxLastBudget.TabIndex = 0
        Me.CheckBoxLastBudget.Text = "Sidste års budget"
        Me.CheckBoxLastBudget.UseVisualStyleBackColor = True
        '
        'DriftRegnskabDataGridView
        '
        Me.DriftRegnskabDataGridView.AllowUserToAddRows = False
        Me.DriftRegnskabDataGridView.AllowUserToDeleteRows = False
        Me.DriftRegnskabDataGridView.AllowUserToResizeColumns = False
        Me.DriftRegnskabDataGridView.AllowUserToResizeRows = False
        Me.DriftRegnskabDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DriftRegnskabDataGridView.AutoGenerateColumns = False
        Me.DriftRegnskabDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DriftRegnskabDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KontoNummerDataGridViewTextBoxColumn, Me.KontoNavnDataGridViewTextBoxColumn, Me.LastBudgetDataGridViewTextBoxColumn, Me.LastResultatDataGridViewTextBoxColumn, Me.DetteBudgetDataGridViewTextBoxColumn, Me.IndtægtDataGridViewTextBoxColumn, Me.UdgiftDataGridViewTextBoxColumn, Me.DetteResultatDataGridViewTextBoxColumn, Me.NextBudgetDataGridViewTextBoxColumn, Me.ArsRegnskabIdentDataGridViewTextBoxColumn, Me.KontoIdentDataGridViewTextBoxColumn, Me.ParentDataGridViewTextBoxColumn})
        Me.DriftRegnskabDataGridView.DataSource = Me.DriftRapportBindingSource
        Me.DriftRegnskabDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.DriftRegnskabDataGridView.MultiSelect = False
        Me.DriftRegnskabDataGridView.Name = "DriftRegnskabDataGridView"
        Me.DriftRegnskabDataGridView.ReadOnly = True
        Me.DriftRegnskabDataGridView.RowHeadersVisible = False
        Me.DriftRegnskabDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DriftRegnskabDataGridView.Size = New System.Drawing.Size(958, 568)
        Me.DriftRegnskabDataGridView.TabIndex = 13
        '
        'KontoNummerDataGridViewTextBoxColumn
        '
        Me.KontoNummerDataGridViewTextBoxColumn.DataPropertyName = "KontoNummer"
        Me.KontoNummerDataGridViewTextBoxColumn.HeaderText = "Kontonr"
        Me.KontoNummerDataGridViewTextBoxColumn.Name = "KontoNummerDataGridViewTextBoxColumn"
        Me.KontoNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KontoNummerDataGridViewTextBoxColumn.Width = 80
        '
        'KontoNavnDataGridViewTextBoxColumn
        '
        Me.KontoNavnDataGridViewTextBoxColumn.DataPropertyName = "KontoNavn"
        Me.KontoNavnDataGridViewTextBoxColumn.HeaderText = "Navn"
        Me.KontoNavnDataGridViewTextBoxColumn.Name = "KontoNavnDataGridViewTextBoxColumn"
        Me.KontoNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.KontoNavnDataGridViewTextBoxColumn.Width = 200
        '
        'LastBudgetDataGridViewTextBoxColumn
        '
        Me.LastBudgetDataGridViewTextBoxColumn.DataPropertyName = "LastBudget"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.LastBudgetDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.LastBudgetDataGridViewTextBoxColumn.HeaderText = "LastBudget"
        Me.LastBudgetDataGridViewTextBoxColumn.Name = "LastBudgetDataGridViewTextBoxColumn"
        Me.LastBudgetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LastResultatDataGridViewTextBoxColumn
        '
        Me.LastResultatDataGridViewTextBoxColumn.DataPropertyName = "LastResultat"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.LastResultatDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.LastResultatDataGridViewTextBoxColumn.HeaderText = "LastResultat"
        Me.LastResultatDataGridViewTextBoxColumn.Name = "LastResultatDataGridViewTextBoxColumn"
        Me.LastResultatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DetteBudgetDataGridViewTextBoxColumn
        '
        Me.DetteBudgetDataGridViewTextBoxColumn.DataPropertyName = "DetteBudget"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.DetteBudgetDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.DetteBudgetDataGridViewTextBoxColumn.HeaderText = "DetteBudget"
        Me.DetteBudgetDataGridViewTextBoxColumn.Name = "DetteBudgetDataGridViewTextBoxColumn"
        Me.DetteBudgetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IndtægtDataGridViewTextBoxColumn
        '
        Me.IndtægtDataGridViewTextBoxColumn.DataPropertyName = "Indtægt"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.IndtægtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.IndtægtDataGridViewTextBoxColumn.HeaderText = "Indtægt"
        Me.IndtægtDataGridViewTextBoxColumn.Name = "IndtægtDataGridViewTextBoxColumn"
        Me.IndtægtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UdgiftDataGridViewTextBoxColumn
        '
        Me.UdgiftDataGridViewTextBoxColumn.DataPropertyName = "Udgift"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.UdgiftDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.UdgiftDataGridViewTextBoxColumn.HeaderText = "Udgift"
        Me.UdgiftDataGridViewTextBoxColumn.Name = "UdgiftDataGridViewTextBoxColumn"
        Me.UdgiftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DetteResultatDataGridViewTextBoxColumn
        '
        Me.DetteResultatDataGridViewTextBoxColumn.DataPropertyName = "DetteResultat"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.DetteResultatDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.DetteResultatDataGridViewTextBoxColumn.HeaderText = "DetteResultat"
        Me.DetteResultatDataGridViewTextBoxColumn.Name = "DetteResultatDataGridViewTextBoxColumn"
        Me.DetteResultatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NextBudgetDataGridViewTextBoxColumn
        '
        Me.NextBudgetDataGridViewTextBoxColumn.DataPropertyName = "NextBudget"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.NextBudgetDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.NextBudgetDataGridViewTextBoxColumn.HeaderText = "NextBudget"
        Me.NextBudgetDataGridViewTextBoxColumn.Name = "NextBudgetDataGridViewTextBoxColumn"
        Me.NextBudgetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArsRegnskabIdentDataGridViewTextBoxColumn
        '
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.DataPropertyName = "ArsRegnskabIdent"
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.HeaderText = "ArsRegnskabIdent"
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.Name = "ArsRegnskabIdentDataGridViewTextBoxColumn"
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArsRegnskabIdentDataGridViewTextBoxColumn.Visible = False
        '
        'KontoIdentDataGridViewTextBoxColumn
        '
        Me.KontoIdentDataGridViewTextBoxColumn.DataPropertyName = "KontoIdent"
        Me.KontoIdentDataGridViewTextBoxColumn.HeaderText = "KontoIdent"
        Me.KontoIdentDataGridViewTextBoxColumn.Name = "KontoIdentDataGridViewTextBoxColumn"
        Me.KontoIdentDataGridViewTextBoxColumn.ReadOnly = True
        Me.KontoIdentDataGridViewTextBoxColumn.Visible = False
        '
        'ParentDataGridViewTextBoxColumn
        '
        Me.ParentDataGridViewTextBoxColumn.DataPropertyName = "Parent"
        Me.ParentDataGridViewTextBoxColumn.HeaderText = "Parent"
        Me.ParentDataGridViewTextBoxColumn.Name = "ParentDataGridViewTextBoxColumn"
        Me.ParentDataGridViewTextBoxColumn.ReadOnly = True
        Me.ParentDataGridViewTextBoxColumn.Visible = False
        '
        'DriftRapportBindingSource
        '
        Me.DriftRapportBindingSource.DataMember = "DriftRapport"
        Me.DriftRapportBindingSource.DataSource = Me.DsRegnskabView1
        '
        'DsRegnskabView1
        '
        Me.DsRegnskabView1.DataSetName = "dsRegnskabView"
        Me.DsRegnskabView1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ButtonAfslutRegnskab)
        Me.GroupBox2.Location = New System.Drawing.Point(972, 436)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(135, 52)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Afslut regnskab"
        '
        'ButtonAfslutRegnskab
        '
        Me.ButtonAfslutRegnskab.Location = New System.Drawing.Point(38, 19)
        Me.ButtonAfslutRegnskab.Name = "ButtonAfslutRegnskab"
        Me.ButtonAfslutRegnskab.Size = New System.Drawing.Size(85, 23)
        Me.ButtonAfslutRegnskab.TabIndex = 1
        Me.ButtonAfslutRegnskab.Text = "Afslut"
        Me.ButtonAfslutRegnskab.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnPrintKontoKortDrift)
        Me.GroupBox1.Controls.Add(Me.btnVisKontoKortDrift)
        Me.GroupBox1.Location = New System.Drawing.Point(972, 494)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(135, 80)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kontokort"
        '
        'btnPrintKontoKortDrift
        '
        Me.btnPrintKontoKortDrift.Location = New System.Drawing.Point(44, 48)
        Me.btnPrintKontoKortDrift.Name = "btnPrintKontoKortDrift"
        Me.btnPrintKontoKortDrift.Size = New System.Drawing.Size(85, 23)
        Me.btnPrintKontoKortDrift.TabIndex = 1
        Me.btnPrintKontoKortDrift.Text = "Ud&skriv"
        Me.btnPrintKontoKortDrift.UseVisualStyleBackColor = True
        Me.btnPrintKontoKortDrift.Visible = False
        '
        'btnVisKontoKortDrift
        '
        Me.btnVisKontoKortDrift.Location = New System.Drawing.Point(44, 19)
        Me.btnVisKontoKortDrift.Name = "btnVisKontoKortDrift"
        Me.btnVisKontoKortDrift.Size = New System.Drawing.Size(85, 23)
        Me.btnVisKontoKortDrift.TabIndex = 0
        Me.btnVisKontoKortDrift.Text = "&Vis"
        Me.btnVisKontoKortDrift.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.GroupBox12)
        Me.TabPage5.Controls.Add(Me.FinansRegnskabDataGridView)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1111, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Finans"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.CheckBoxVisUltimo)
        Me.GroupBox12.Controls.Add(Me.CheckBoxVisAktiver)
        Me.GroupBox12.Controls.Add(Me.CheckBoxVisPassiver)
        Me.GroupBox12.Controls.Add(Me.CheckBoxVisPrimo)
        Me.GroupBox12.Location = New System.Drawing.Point(972, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(135, 120)
        Me.GroupBox12.TabIndex = 10
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Vis"
        '
        'CheckBoxVisUltimo
        '
        Me.CheckBoxVisUltimo.AutoSize = True
        Me.CheckBoxVisUltimo.Checked = True
        Me.CheckBoxVisUltimo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVisUltimo.Location = New System.Drawing.Point(6, 88)
        Me.CheckBoxVisUltimo.Name = "CheckBoxVisUltimo"
        Me.CheckBoxVisUltimo.Size = New System.Drawing.Size(55, 17)
        Me.CheckBoxVisUltimo.TabIndex = 3
        Me.CheckBoxVisUltimo.Text = "Ultimo"
        Me.CheckBoxVisUltimo.UseVisualStyleBackColor = True
        '
        'CheckBoxVisAktiver
        '
        Me.CheckBoxVisAktiver.AutoSize = True
        Me.CheckBoxVisAktiver.Location = New System.Drawing.Point(6, 65)
        Me.CheckBoxVisAktiver.Name = "CheckBoxVisAktiver"
        Me.CheckBoxVisAktiver.Size = New System.Drawing.Size(59, 17)
        Me.CheckBoxVisAktiver.TabIndex = 2
        Me.CheckBoxVisAktiver.Text = "Aktiver"
        Me.CheckBoxVisAktiver.UseVisualStyleBackColor = True
        '
        'CheckBoxVisPassiver
        '
        Me.CheckBoxVisPassiver.AutoSize = True
        Me.CheckBoxVisPassiver.Location = New System.Drawing.Point(6, 42)
        Me.CheckBoxVisPassiver.Name = "CheckBoxVisPassiver"
        Me.CheckBoxVisPassiver.Size = New System.Drawing.Size(66, 17)
        Me.CheckBoxVisPassiver.TabIndex = 1
        Me.CheckBoxVisPassiver.Text = "Passiver"
        Me.CheckBoxVisPassiver.UseVisualStyleBackColor = True
        '
        'CheckBoxVisPrimo
        '
        Me.CheckBoxVisPrimo.AutoSize = True
        Me.CheckBoxVisPrimo.Checked = True
        Me.CheckBoxVisPrimo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVisPrimo.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxVisPrimo.Name = "CheckBoxVisPrimo"
        Me.CheckBoxVisPrimo.Size = New System.Drawing.Size(52, 17)
        Me.CheckBoxVisPrimo.TabIndex = 0
        Me.CheckBoxVisPrimo.Text = "Primo"
        Me.CheckBoxVisPrimo.UseVisualStyleBackColor = True
        '
        'FinansRegnskabDataGridView
        '
        Me.FinansRegnskabDataGridView.AllowUserToAddRows = False
        Me.FinansRegnskabDataGridView.AllowUserToDeleteRows = False
        Me.FinansRegnskabDataGridView.AllowUserToResizeRows = False
        Me.FinansRegnskabDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinansRegnskabDataGridView.AutoGenerateColumns = False
        Me.FinansRegnskabDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FinansRegnskabDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn12, Me.finansKontoIdent})
        Me.FinansRegnskabDataGridView.DataSource = Me.FinansRapportBindingSource
        Me.FinansRegnskabDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.FinansRegnskabDataGridView.MultiSelect = False
        Me.FinansRegnskabDataGridView.Name = "FinansRegnskabDataGridView"
        Me.FinansRegnskabDataGridView.ReadOnly = True
        Me.FinansRegnskabDataGridView.RowHeadersVisible = False
        Me.FinansRegnskabDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FinansRegnskabDataGridView.Size = New System.Drawing.Size(952, 570)
        Me.FinansRegnskabDataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "KontoNummer"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Kontonr."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "KontoNavn"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Kontonavn"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 200
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Primosaldo"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn14.HeaderText = "Primo"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Passiver"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn17.HeaderText = "Passiver"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Aktiver"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn15.HeaderText = "Aktiver"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "UltimoSaldo"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn18.HeaderText = "Ultimo"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Parent"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Parent"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ArsRegnskabIdent"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ArsRegnskabIdent"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'finansKontoIdent
        '
        Me.finansKontoIdent.DataPropertyName = "KontoIdent"
        Me.finansKontoIdent.HeaderText = "KontoIdent"
        Me.finansKontoIdent.Name = "finansKontoIdent"
        Me.finansKontoIdent.ReadOnly = True
        Me.finansKontoIdent.Visible = False
        '
        'FinansRapportBindingSource
        '
        Me.FinansRapportBindingSource.DataMember = "FinansRapport"
        Me.FinansRapportBindingSource.DataSource = Me.DsRegnskabView1
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.btnUdskrivKontoKortFinans)
        Me.GroupBox4.Controls.Add(Me.btnVisKontoKortFinans)
        Me.GroupBox4.Location = New System.Drawing.Point(972, 496)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(135, 80)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Kontokort"
        '
        'btnUdskrivKontoKortFinans
        '
        Me.btnUdskrivKontoKortFinans.Location = New System.Drawing.Point(44, 48)
        Me.btnUdskrivKontoKortFinans.Name = "btnUdskrivKontoKortFinans"
        Me.btnUdskrivKontoKortFinans.Size = New System.Drawing.Size(85, 23)
        Me.btnUdskrivKontoKortFinans.TabIndex = 1
        Me.btnUdskrivKontoKortFinans.Text = "Ud&skriv"
        Me.btnUdskrivKontoKortFinans.UseVisualStyleBackColor = True
        Me.btnUdskrivKontoKortFinans.Visible = False
        '
        'btnVisKontoKortFinans
        '
        Me.btnVisKontoKortFinans.Location = New System.Drawing.Point(44, 19)
        Me.btnVisKontoKortFinans.Name = "btnVisKontoKortFinans"
        Me.btnVisKontoKortFinans.Size = New System.Drawing.Size(85, 23)
        Me.btnVisKontoKortFinans.TabIndex = 0
        Me.btnVisKontoKortFinans.Text = "&Vis"
        Me.btnVisKontoKortFinans.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.btnUdskrivRegnskabFinans)
        Me.GroupBox3.Location = New System.Drawing.Point(972, 438)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(135, 52)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Finansregnskab"
        '
        'btnUdskrivRegnskabFinans
        '
        Me.btnUdskrivRegnskabFinans.Location = New System.Drawing.Point(44, 19)
        Me.btnUdskrivRegnskabFinans.Name = "btnUdskrivRegnskabFinans"
        Me.btnUdskrivRegnskabFinans.Size = New System.Drawing.Size(85, 23)
        Me.btnUdskrivRegnskabFinans.TabIndex = 0
        Me.btnUdskrivRegnskabFinans.Text = "&Udskriv"
        Me.btnUdskrivRegnskabFinans.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.DebitorerDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1111, 580)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Debitorer"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.btnUdskrivDebitorListe)
        Me.GroupBox15.Location = New System.Drawing.Point(942, 358)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(163, 52)
        Me.GroupBox15.TabIndex = 6
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Udskriv"
        '
        'btnUdskrivDebitorListe
        '
        Me.btnUdskrivDebitorListe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUdskrivDebitorListe.Location = New System.Drawing.Point(72, 23)
        Me.btnUdskrivDebitorListe.Name = "btnUdskrivDebitorListe"
        Me.btnUdskrivDebitorListe.Size = New System.Drawing.Size(85, 23)
        Me.btnUdskrivDebitorListe.TabIndex = 0
        Me.btnUdskrivDebitorListe.Text = "&Debitorliste"
        Me.btnUdskrivDebitorListe.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.ckOpkrevRykkerGebyr)
        Me.GroupBox14.Controls.Add(Me.btnUdskrivRykker)
        Me.GroupBox14.Location = New System.Drawing.Point(942, 496)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(163, 78)
        Me.GroupBox14.TabIndex = 5
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Rykker"
        '
        'ckOpkrevRykkerGebyr
        '
        Me.ckOpkrevRykkerGebyr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckOpkrevRykkerGebyr.AutoSize = True
        Me.ckOpkrevRykkerGebyr.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ckOpkrevRykkerGebyr.Location = New System.Drawing.Point(34, 26)
        Me.ckOpkrevRykkerGebyr.Name = "ckOpkrevRykkerGebyr"
        Me.ckOpkrevRykkerGebyr.Size = New System.Drawing.Size(123, 17)
        Me.ckOpkrevRykkerGebyr.TabIndex = 3
        Me.ckOpkrevRykkerGebyr.Text = "Opkræv rykkergebyr"
        Me.ckOpkrevRykkerGebyr.UseVisualStyleBackColor = True
        '
        'btnUdskrivRykker
        '
        Me.btnUdskrivRykker.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUdskrivRykker.Location = New System.Drawing.Point(72, 49)
        Me.btnUdskrivRykker.Name = "btnUdskrivRykker"
        Me.btnUdskrivRykker.Size = New System.Drawing.Size(85, 23)
        Me.btnUdskrivRykker.TabIndex = 2
        Me.btnUdskrivRykker.Text = "&Rykker"
        Me.btnUdskrivRykker.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.ButtonVisKontoudtog)
        Me.GroupBox6.Controls.Add(Me.btnUdskrivKontoUdtog)
        Me.GroupBox6.Location = New System.Drawing.Point(942, 416)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(163, 74)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Kontoudtog"
        '
        'ButtonVisKontoudtog
        '
        Me.ButtonVisKontoudtog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonVisKontoudtog.Location = New System.Drawing.Point(72, 16)
        Me.ButtonVisKontoudtog.Name = "ButtonVisKontoudtog"
        Me.ButtonVisKontoudtog.Size = New System.Drawing.Size(85, 23)
        Me.ButtonVisKontoudtog.TabIndex = 2
        Me.ButtonVisKontoudtog.Text = "Vis"
        Me.ButtonVisKontoudtog.UseVisualStyleBackColor = True
        '
        'btnUdskrivKontoUdtog
        '
        Me.btnUdskrivKontoUdtog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUdskrivKontoUdtog.Location = New System.Drawing.Point(72, 45)
        Me.btnUdskrivKontoUdtog.Name = "btnUdskrivKontoUdtog"
        Me.btnUdskrivKontoUdtog.Size = New System.Drawing.Size(85, 23)
        Me.btnUdskrivKontoUdtog.TabIndex = 1
        Me.btnUdskrivKontoUdtog.Text = "&Kontoudtog"
        Me.btnUdskrivKontoUdtog.UseVisualStyleBackColor = True
        '
        'DebitorerDataGridView
        '
        Me.DebitorerDataGridView.AllowUserToAddRows = False
        Me.DebitorerDataGridView.AllowUserToDeleteRows = False
        Me.DebitorerDataGridView.AllowUserToResizeColumns = False
        Me.DebitorerDataGridView.AllowUserToResizeRows = False
        Me.DebitorerDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DebitorerDataGridView.AutoGenerateColumns = False
        Me.DebitorerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DebitorerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MedlemNummerDataGridViewTextBoxColumn, Me.MedlemNavnDataGridViewTextBoxColumn, Me.SaldoDataGridViewTextBoxColumn, Me.MedlemUdmeldDatoDataGridViewTextBoxColumn, Me.dgwMedlemIdent, Me.Email, Me.OpkrevningsMetode})
        Me.DebitorerDataGridView.DataSource = Me.DebitorerBindingSource1
        Me.DebitorerDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.DebitorerDataGridView.MultiSelect = False
        Me.DebitorerDataGridView.Name = "DebitorerDataGridView"
        Me.DebitorerDataGridView.ReadOnly = True
        Me.DebitorerDataGridView.RowHeadersVisible = False
        Me.DebitorerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DebitorerDataGridView.Size = New System.Drawing.Size(913, 568)
        Me.DebitorerDataGridView.TabIndex = 0
        '
        'MedlemNummerDataGridViewTextBoxColumn
        '
        Me.MedlemNummerDataGridViewTextBoxColumn.DataPropertyName = "MedlemNummer"
        Me.MedlemNummerDataGridViewTextBoxColumn.HeaderText = "Nummer"
        Me.MedlemNummerDataGridViewTextBoxColumn.Name = "MedlemNummerDataGridViewTextBoxColumn"
        Me.MedlemNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.MedlemNummerDataGridViewTextBoxColumn.Width = 80
        '
        'MedlemNavnDataGridViewTextBoxColumn
        '
        Me.MedlemNavnDataGridViewTextBoxColumn.DataPropertyName = "MedlemNavn"
        Me.MedlemNavnDataGridViewTextBoxColumn.HeaderText = "Navn"
        Me.MedlemNavnDataGridViewTextBoxColumn.Name = "MedlemNavnDataGridViewTextBoxColumn"
        Me.MedlemNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.MedlemNavnDataGridViewTextBoxColumn.Width = 200
        '
        'SaldoDataGridViewTextBoxColumn
        '
        Me.SaldoDataGridViewTextBoxColumn.DataPropertyName = "Saldo"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.SaldoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.SaldoDataGridViewTextBoxColumn.HeaderText = "Saldo"
        Me.SaldoDataGridViewTextBoxColumn.Name = "SaldoDataGridViewTextBoxColumn"
        Me.SaldoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SaldoDataGridViewTextBoxColumn.Width = 80
        '
        'MedlemUdmeldDatoDataGridViewTextBoxColumn
        '
        Me.MedlemUdmeldDatoDataGridViewTextBoxColumn.DataPropertyName = "MedlemUdmeldDato"
        DataGridViewCellStyle18.Format = "d"
        Me.MedlemUdmeldDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.MedlemUdmeldDatoDataGridViewTextBoxColumn.HeaderText = "Udmeldt"
        Me.MedlemUdmeldDatoDataGridViewTextBoxColumn.Name = "MedlemUdmeldDatoDataGridViewTextBoxColumn"
        Me.MedlemUdmeldDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.MedlemUdmeldDatoDataGridViewTextBoxColumn.Width = 80
        '
        'dgwMedlemIdent
        '
        Me.dgwMedlemIdent.DataPropertyName = "MedlemIdent"
        Me.dgwMedlemIdent.HeaderText = "MedlemIdent"
        Me.dgwMedlemIdent.Name = "dgwMedlemIdent"
        Me.dgwMedlemIdent.ReadOnly = True
        Me.dgwMedlemIdent.Visible = False
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        Me.Email.Visible = False
        '
        'OpkrevningsMetode
        '
        Me.OpkrevningsMetode.DataPropertyName = "OpkrevningsMetode"
        Me.OpkrevningsMetode.HeaderText = "OpkrevningsMetode"
        Me.OpkrevningsMetode.Name = "OpkrevningsMetode"
        Me.OpkrevningsMetode.ReadOnly = True
        Me.OpkrevningsMetode.Visible = False
        '
        'DebitorerBindingSource1
        '
        Me.DebitorerBindingSource1.DataMember = "Debitorer"
        Me.DebitorerBindingSource1.DataSource = Me.DsRegnskabView2
        '
        'DsRegnskabView2
        '
        Me.DsRegnskabView2.DataSetName = "dsRegnskabView"
        Me.DsRegnskabView2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.KreditorerDataGridView)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1111, 580)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Kreditorer"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.btnKreditorUdbetaling)
        Me.GroupBox7.Controls.Add(Me.btnKreditorFaktura)
        Me.GroupBox7.Location = New System.Drawing.Point(972, 490)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(135, 86)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Registrér"
        '
        'btnKreditorUdbetaling
        '
        Me.btnKreditorUdbetaling.Location = New System.Drawing.Point(44, 54)
        Me.btnKreditorUdbetaling.Name = "btnKreditorUdbetaling"
        Me.btnKreditorUdbetaling.Size = New System.Drawing.Size(85, 23)
        Me.btnKreditorUdbetaling.TabIndex = 2
        Me.btnKreditorUdbetaling.Text = "&Udbetaling"
        Me.btnKreditorUdbetaling.UseVisualStyleBackColor = True
        '
        'btnKreditorFaktura
        '
        Me.btnKreditorFaktura.Location = New System.Drawing.Point(44, 19)
        Me.btnKreditorFaktura.Name = "btnKreditorFaktura"
        Me.btnKreditorFaktura.Size = New System.Drawing.Size(85, 23)
        Me.btnKreditorFaktura.TabIndex = 1
        Me.btnKreditorFaktura.Text = "&Faktura"
        Me.btnKreditorFaktura.UseVisualStyleBackColor = True
        '
        'KreditorerDataGridView
        '
        Me.KreditorerDataGridView.AllowUserToAddRows = False
        Me.KreditorerDataGridView.AllowUserToDeleteRows = False
        Me.KreditorerDataGridView.AllowUserToResizeColumns = False
        Me.KreditorerDataGridView.AllowUserToResizeRows = False
        Me.KreditorerDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KreditorerDataGridView.AutoGenerateColumns = False
        Me.KreditorerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KreditorerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KreditorNummerDataGridViewTextBoxColumn, Me.KreditorNavnDataGridViewTextBoxColumn, Me.SaldoDataGridViewTextBoxColumn2})
        Me.KreditorerDataGridView.DataSource = Me.KreditorerBindingSource1
        Me.KreditorerDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.KreditorerDataGridView.MultiSelect = False
        Me.KreditorerDataGridView.Name = "KreditorerDataGridView"
        Me.KreditorerDataGridView.ReadOnly = True
        Me.KreditorerDataGridView.RowHeadersVisible = False
        Me.KreditorerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KreditorerDataGridView.Size = New System.Drawing.Size(952, 570)
        Me.KreditorerDataGridView.TabIndex = 0
        '
        'KreditorNummerDataGridViewTextBoxColumn
        '
        Me.KreditorNummerDataGridViewTextBoxColumn.DataPropertyName = "KreditorNummer"
        Me.KreditorNummerDataGridViewTextBoxColumn.HeaderText = "Nummer"
        Me.KreditorNummerDataGridViewTextBoxColumn.Name = "KreditorNummerDataGridViewTextBoxColumn"
        Me.KreditorNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KreditorNummerDataGridViewTextBoxColumn.Width = 80
        '
        'KreditorNavnDataGridViewTextBoxColumn
        '
        Me.KreditorNavnDataGridViewTextBoxColumn.DataPropertyName = "KreditorNavn"
        Me.KreditorNavnDataGridViewTextBoxColumn.HeaderText = "Navn"
        Me.KreditorNavnDataGridViewTextBoxColumn.Name = "KreditorNavnDataGridViewTextBoxColumn"
        Me.KreditorNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.KreditorNavnDataGridViewTextBoxColumn.Width = 200
        '
        'SaldoDataGridViewTextBoxColumn2
        '
        Me.SaldoDataGridViewTextBoxColumn2.DataPropertyName = "Saldo"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.SaldoDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle21
        Me.SaldoDataGridViewTextBoxColumn2.HeaderText = "Saldo"
        Me.SaldoDataGridViewTextBoxColumn2.Name = "SaldoDataGridViewTextBoxColumn2"
        Me.SaldoDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SaldoDataGridViewTextBoxColumn2.Width = 80
        '
        'KreditorerBindingSource1
        '
        Me.KreditorerBindingSource1.DataMember = "Kreditorer"
        Me.KreditorerBindingSource1.DataSource = Me.DsRegnskabView1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.MedlemNavnFilter)
        Me.TabPage4.Controls.Add(Me.MedlemNummerFilter)
        Me.TabPage4.Controls.Add(Me.FakturaNummerFilter)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.FakturaerDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1111, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Fakturaer"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.ButtonSkiftMedie)
        Me.GroupBox10.Location = New System.Drawing.Point(973, 386)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(135, 52)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Medie"
        '
        'ButtonSkiftMedie
        '
        Me.ButtonSkiftMedie.Location = New System.Drawing.Point(39, 19)
        Me.ButtonSkiftMedie.Name = "ButtonSkiftMedie"
        Me.ButtonSkiftMedie.Size = New System.Drawing.Size(90, 23)
        Me.ButtonSkiftMedie.TabIndex = 0
        Me.ButtonSkiftMedie.Text = "Skift"
        Me.ButtonSkiftMedie.UseVisualStyleBackColor = True
        '
        'MedlemNavnFilter
        '
        Me.MedlemNavnFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MedlemNavnFilter.Location = New System.Drawing.Point(143, 44)
        Me.MedlemNavnFilter.Name = "MedlemNavnFilter"
        Me.MedlemNavnFilter.Size = New System.Drawing.Size(149, 20)
        Me.MedlemNavnFilter.TabIndex = 8
        '
        'MedlemNummerFilter
        '
        Me.MedlemNummerFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MedlemNummerFilter.Location = New System.Drawing.Point(84, 44)
        Me.MedlemNummerFilter.Name = "MedlemNummerFilter"
        Me.MedlemNummerFilter.Size = New System.Drawing.Size(58, 20)
        Me.MedlemNummerFilter.TabIndex = 7
        '
        'FakturaNummerFilter
        '
        Me.FakturaNummerFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FakturaNummerFilter.Location = New System.Drawing.Point(23, 44)
        Me.FakturaNummerFilter.Name = "FakturaNummerFilter"
        Me.FakturaNummerFilter.Size = New System.Drawing.Size(60, 20)
        Me.FakturaNummerFilter.TabIndex = 6
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButtonAlle)
        Me.GroupBox9.Controls.Add(Me.RadioButtonOpkrevne)
        Me.GroupBox9.Controls.Add(Me.RadioButtonIkkeOpkrevet)
        Me.GroupBox9.Location = New System.Drawing.Point(23, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(797, 35)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Vis"
        '
        'RadioButtonAlle
        '
        Me.RadioButtonAlle.AutoSize = True
        Me.RadioButtonAlle.Location = New System.Drawing.Point(265, 12)
        Me.RadioButtonAlle.Name = "RadioButtonAlle"
        Me.RadioButtonAlle.Size = New System.Drawing.Size(42, 17)
        Me.RadioButtonAlle.TabIndex = 2
        Me.RadioButtonAlle.Text = "Alle"
        Me.RadioButtonAlle.UseVisualStyleBackColor = True
        '
        'RadioButtonOpkrevne
        '
        Me.RadioButtonOpkrevne.AutoSize = True
        Me.RadioButtonOpkrevne.Location = New System.Drawing.Point(141, 12)
        Me.RadioButtonOpkrevne.Name = "RadioButtonOpkrevne"
        Me.RadioButtonOpkrevne.Size = New System.Drawing.Size(76, 17)
        Me.RadioButtonOpkrevne.TabIndex = 1
        Me.RadioButtonOpkrevne.Text = "Opkrævne"
        Me.RadioButtonOpkrevne.UseVisualStyleBackColor = True
        '
        'RadioButtonIkkeOpkrevet
        '
        Me.RadioButtonIkkeOpkrevet.AutoSize = True
        Me.RadioButtonIkkeOpkrevet.Checked = True
        Me.RadioButtonIkkeOpkrevet.Location = New System.Drawing.Point(6, 12)
        Me.RadioButtonIkkeOpkrevet.Name = "RadioButtonIkkeOpkrevet"
        Me.RadioButtonIkkeOpkrevet.Size = New System.Drawing.Size(98, 17)
        Me.RadioButtonIkkeOpkrevet.TabIndex = 0
        Me.RadioButtonIkkeOpkrevet.TabStop = True
        Me.RadioButtonIkkeOpkrevet.Text = "Ikke opkrævne"
        Me.RadioButtonIkkeOpkrevet.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.CheckBoxGenopkrev)
        Me.GroupBox8.Controls.Add(Me.ButtonOpkrev)
        Me.GroupBox8.Location = New System.Drawing.Point(973, 444)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(135, 74)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Opkrævning"
        '
        'CheckBoxGenopkrev
        '
        Me.CheckBoxGenopkrev.AutoSize = True
        Me.CheckBoxGenopkrev.Location = New System.Drawing.Point(39, 48)
        Me.CheckBoxGenopkrev.Name = "CheckBoxGenopkrev"
        Me.CheckBoxGenopkrev.Size = New System.Drawing.Size(83, 17)
        Me.CheckBoxGenopkrev.TabIndex = 1
        Me.CheckBoxGenopkrev.Text = "Genopkræv"
        Me.CheckBoxGenopkrev.UseVisualStyleBackColor = True
        '
        'ButtonOpkrev
        '
        Me.ButtonOpkrev.Location = New System.Drawing.Point(39, 19)
        Me.ButtonOpkrev.Name = "ButtonOpkrev"
        Me.ButtonOpkrev.Size = New System.Drawing.Size(90, 23)
        Me.ButtonOpkrev.TabIndex = 0
        Me.ButtonOpkrev.Text = "Opkræv"
        Me.ButtonOpkrev.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.btnVisFaktura)
        Me.GroupBox5.Location = New System.Drawing.Point(973, 524)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(135, 52)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Faktura ..."
        '
        'btnVisFaktura
        '
        Me.btnVisFaktura.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVisFaktura.Location = New System.Drawing.Point(39, 19)
        Me.btnVisFaktura.Name = "btnVisFaktura"
        Me.btnVisFaktura.Size = New System.Drawing.Size(90, 23)
        Me.btnVisFaktura.TabIndex = 1
        Me.btnVisFaktura.Text = "&Vis"
        Me.btnVisFaktura.UseVisualStyleBackColor = True
        '
        'FakturaerDataGridView
        '
        Me.FakturaerDataGridView.AllowUserToAddRows = False
        Me.FakturaerDataGridView.AllowUserToDeleteRows = False
        Me.FakturaerDataGridView.AllowUserToResizeColumns = False
        Me.FakturaerDataGridView.AllowUserToResizeRows = False
        Me.FakturaerDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FakturaerDataGridView.AutoGenerateColumns = False
        Me.FakturaerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FakturaerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BilagNummer, Me.MedlemNummerDataGridViewTextBoxColumn1, Me.MedlemNavnDataGridViewTextBoxColumn1, Me.BogførDatoDataGridViewTextBoxColumn, Me.LangPosteringTextDataGridViewTextBoxColumn, Me.FakturaBelobDataGridViewTextBoxColumn, Me.OpkrevetDatoDataGridViewTextBoxColumn, Me.OpkrevningsMetodeText, Me.ForfaldsDatoDataGridViewTextBoxColumn, Me.PosteringIdentDataGridViewTextBoxColumn, Me.colPosteringType})
        Me.FakturaerDataGridView.DataSource = Me.FakturaerBindingSource1
        Me.FakturaerDataGridView.Location = New System.Drawing.Point(23, 71)
        Me.FakturaerDataGridView.Name = "FakturaerDataGridView"
        Me.FakturaerDataGridView.ReadOnly = True
        Me.FakturaerDataGridView.RowHeadersVisible = False
        Me.FakturaerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FakturaerDataGridView.Size = New System.Drawing.Size(937, 505)
        Me.FakturaerDataGridView.TabIndex = 0
        '
        'BilagNummer
        '
        Me.BilagNummer.DataPropertyName = "BilagNummer"
        DataGridViewCellStyle14.Format = "N0"
        Me.BilagNummer.DefaultCellStyle = DataGridViewCellStyle14
        Me.BilagNummer.HeaderText = "Fakturanr."
        Me.BilagNummer.Name = "BilagNummer"
        Me.BilagNummer.ReadOnly = True
        Me.BilagNummer.Width = 60
        '
        'MedlemNummerDataGridViewTextBoxColumn1
        '
        Me.MedlemNummerDataGridViewTextBoxColumn1.DataPropertyName = "MedlemNummer"
        DataGridViewCellStyle15.Format = "N0"
        Me.MedlemNummerDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle15
        Me.MedlemNummerDataGridViewTextBoxColumn1.HeaderText = "Medlemnr"
        Me.MedlemNummerDataGridViewTextBoxColumn1.Name = "MedlemNummerDataGridViewTextBoxColumn1"
        Me.MedlemNummerDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MedlemNummerDataGridViewTextBoxColumn1.Width = 60
        '
        'MedlemNavnDataGridViewTextBoxColumn1
        '
        Me.MedlemNavnDataGridViewTextBoxColumn1.DataPropertyName = "MedlemNavn"
        Me.MedlemNavnDataGridViewTextBoxColumn1.HeaderText = "Navn"
        Me.MedlemNavnDataGridViewTextBoxColumn1.Name = "MedlemNavnDataGridViewTextBoxColumn1"
        Me.MedlemNavnDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MedlemNavnDataGridViewTextBoxColumn1.Width = 150
        '
        'BogførDatoDataGridViewTextBoxColumn
        '
        Me.BogførDatoDataGridViewTextBoxColumn.DataPropertyName = "BogførDato"
        DataGridViewCellStyle3.Format = "d"
        Me.BogførDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.BogførDatoDataGridViewTextBoxColumn.HeaderText = "Bogført"
        Me.BogførDatoDataGridViewTextBoxColumn.Name = "BogførDatoDataGridViewTextBoxColumn"
        Me.BogførDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.BogførDatoDataGridViewTextBoxColumn.Width = 80
        '
        'LangPosteringTextDataGridViewTextBoxColumn
        '
        Me.LangPosteringTextDataGridViewTextBoxColumn.DataPropertyName = "LangPosteringText"
        Me.LangPosteringTextDataGridViewTextBoxColumn.HeaderText = "Posteringstekst"
        Me.LangPosteringTextDataGridViewTextBoxColumn.Name = "LangPosteringTextDataGridViewTextBoxColumn"
        Me.LangPosteringTextDataGridViewTextBoxColumn.ReadOnly = True
        Me.LangPosteringTextDataGridViewTextBoxColumn.Width = 140
        '
        'FakturaBelobDataGridViewTextBoxColumn
        '
        Me.FakturaBelobDataGridViewTextBoxColumn.DataPropertyName = "FakturaBelob"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "n2"
        Me.FakturaBelobDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.FakturaBelobDataGridViewTextBoxColumn.HeaderText = "Belob"
        Me.FakturaBelobDataGridViewTextBoxColumn.Name = "FakturaBelobDataGridViewTextBoxColumn"
        Me.FakturaBelobDataGridViewTextBoxColumn.ReadOnly = True
        Me.FakturaBelobDataGridViewTextBoxColumn.Width = 80
        '
        'OpkrevetDatoDataGridViewTextBoxColumn
        '
        Me.OpkrevetDatoDataGridViewTextBoxColumn.DataPropertyName = "OpkrevetDato"
        DataGridViewCellStyle26.Format = "d"
        Me.OpkrevetDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.OpkrevetDatoDataGridViewTextBoxColumn.HeaderText = "Opkrævet"
        Me.OpkrevetDatoDataGridViewTextBoxColumn.Name = "OpkrevetDatoDataGridViewTextBoxColumn"
        Me.OpkrevetDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpkrevetDatoDataGridViewTextBoxColumn.Width = 80
        '
        'OpkrevningsMetodeText
        '
        Me.OpkrevningsMetodeText.DataPropertyName = "OpkrevningsMetodeText"
        Me.OpkrevningsMetodeText.HeaderText = "Medie"
        Me.OpkrevningsMetodeText.Name = "OpkrevningsMetodeText"
        Me.OpkrevningsMetodeText.ReadOnly = True
        Me.OpkrevningsMetodeText.Width = 140
        '
        'ForfaldsDatoDataGridViewTextBoxColumn
        '
        Me.ForfaldsDatoDataGridViewTextBoxColumn.DataPropertyName = "ForfaldsDato"
        Me.ForfaldsDatoDataGridViewTextBoxColumn.HeaderText = "ForfaldsDato"
        Me.ForfaldsDatoDataGridViewTextBoxColumn.Name = "ForfaldsDatoDataGridViewTextBoxColumn"
        Me.ForfaldsDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.ForfaldsDatoDataGridViewTextBoxColumn.Visible = False
        '
        'PosteringIdentDataGridViewTextBoxColumn
        '
        Me.PosteringIdentDataGridViewTextBoxColumn.DataPropertyName = "PosteringIdent"
        Me.PosteringIdentDataGridViewTextBoxColumn.HeaderText = "PosteringIdent"
        Me.PosteringIdentDataGridViewTextBoxColumn.Name = "PosteringIdentDataGridViewTextBoxColumn"
        Me.PosteringIdentDataGridViewTextBoxColumn.ReadOnly = True
        Me.PosteringIdentDataGridViewTextBoxColumn.Visible = False
        '
        'colPosteringType
        '
        Me.colPosteringType.DataPropertyName = "PosteringType"
        Me.colPosteringType.HeaderText = "Poteringtype"
        Me.colPosteringType.Name = "colPosteringType"
        Me.colPosteringType.ReadOnly = True
        Me.colPosteringType.Visible = False
        Me.colPosteringType.Width = 15
        '
        'FakturaerBindingSource1
        '
        Me.FakturaerBindingSource1.DataMember = "Fakturaer"
        Me.FakturaerBindingSource1.DataSource = Me.DsRegnskabView1
        '
        'dtpStartDato
        '
        Me.dtpStartDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDato.Location = New System.Drawing.Point(39, 12)
        Me.dtpStartDato.Name = "dtpStartDato"
        Me.dtpStartDato.Size = New System.Drawing.Size(82, 20)
        Me.dtpStartDato.TabIndex = 5
        '
        'dtpSlutDato
        '
        Me.dtpSlutDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSlutDato.Location = New System.Drawing.Point(155, 12)
        Me.dtpSlutDato.Name = "dtpSlutDato"
        Me.dtpSlutDato.Size = New System.Drawing.Size(82, 20)
        Me.dtpSlutDato.TabIndex = 6
        '
        'TextBoxDagsDato
        '
        Me.TextBoxDagsDato.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDagsDato.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDagsDato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDagsDato.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxDagsDato.Location = New System.Drawing.Point(850, 16)
        Me.TextBoxDagsDato.Name = "TextBoxDagsDato"
        Me.TextBoxDagsDato.ReadOnly = True
        Me.TextBoxDagsDato.Size = New System.Drawing.Size(265, 13)
        Me.TextBoxDagsDato.TabIndex = 8
        Me.TextBoxDagsDato.Text = "DagsDato"
        Me.TextBoxDagsDato.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DebitorerTableAdapter1
        '
        Me.DebitorerTableAdapter1.ClearBeforeFill = True
        '
        'KreditorerTableAdapter1
        '
        Me.KreditorerTableAdapter1.ClearBeforeFill = True
        '
        'FakturaerTableAdapter1
        '
        Me.FakturaerTableAdapter1.ClearBeforeFill = True
        '
        'FinansRapportTableAdapter
        '
        Me.FinansRapportTableAdapter.ClearBeforeFill = True
        '
        'DriftRapportTableAdapter
        '
        Me.DriftRapportTableAdapter.ClearBeforeFill = True
        '
        'Regnskab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1127, 644)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBoxDagsDato)
        Me.Controls.Add(Me.dtpSlutDato)
        Me.Controls.Add(Me.dtpStartDato)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Regnskab"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regnskab"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.DriftRegnskabDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriftRapportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRegnskabView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.FinansRegnskabDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinansRapportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DebitorerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DebitorerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRegnskabView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.KreditorerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KreditorerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.FakturaerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FakturaerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
