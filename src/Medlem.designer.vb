Partial Class Medlem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim MedlemNummerLabel As System.Windows.Forms.Label
        Dim MedlemNavnLabel As System.Windows.Forms.Label
        Dim MedlemAdresseLabel As System.Windows.Forms.Label
        Dim MedlemStednavnLabel As System.Windows.Forms.Label
        Dim ByLabel As System.Windows.Forms.Label
        Dim MedlemPostnrLabel As System.Windows.Forms.Label
        Dim MedlemFodselsDatoLabel As System.Windows.Forms.Label
        Dim MedlemKoenLabel As System.Windows.Forms.Label
        Dim MedlemIndmeldDatoLabel As System.Windows.Forms.Label
        Dim MedlemUdmeldDatoLabel As System.Windows.Forms.Label
        Dim MedlemTelefonLabel As System.Windows.Forms.Label
        Dim MedlemMobilLabel As System.Windows.Forms.Label
        Dim BemærkningLabel As System.Windows.Forms.Label
        Dim KommuneNavnLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim FakturaMedlemLabel As System.Windows.Forms.Label
        Dim OpkrevningsMetodeLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MedlemGridView = New System.Windows.Forms.DataGridView()
        Me.MedlemNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpkrevningsMetode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemIndmeldDato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemUdmeldDato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViewMedlemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsviewMedlem = New IxdeRix.dsviewMedlem()
        Me.btnRedgider = New System.Windows.Forms.Button()
        Me.MedlemNummerTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSlet = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.KommuneNavnTextBox = New System.Windows.Forms.TextBox()
        Me.StatusTekstTextBox = New System.Windows.Forms.TextBox()
        Me.BemærkningTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemMobilMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemTelefonMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemUdmeldDatoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemIndmeldDatoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemKoenTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemCPRMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemFodselsDatoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MedlemPostnrTextBox = New System.Windows.Forms.TextBox()
        Me.ByTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemStednavnTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemAdresseTextBox = New System.Windows.Forms.TextBox()
        Me.MedlemNavnTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabStamkort = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MedlemCheck2TextBox = New System.Windows.Forms.TextBox()
        Me.MedlemCheck1TextBox = New System.Windows.Forms.TextBox()
        Me.MedlCheck2TekstLabel1 = New System.Windows.Forms.Label()
        Me.MedlCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlCheck1TekstLabel1 = New System.Windows.Forms.Label()
        Me.Email2TextBox = New System.Windows.Forms.TextBox()
        Me.gbAktiviteter = New System.Windows.Forms.GroupBox()
        Me.btnRedigerAktiviteter = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.AktivitetNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViewMedlemdsviewMedlemAktiviteterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ButtonUdmeld = New System.Windows.Forms.Button()
        Me.OpkrevningsMetodeTextBox = New System.Windows.Forms.TextBox()
        Me.btnUdskrivMedlemskort = New System.Windows.Forms.Button()
        Me.FakturaMedlemTextBox = New System.Windows.Forms.TextBox()
        Me.btnUdskrivStamkort = New System.Windows.Forms.Button()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.tabKonto = New System.Windows.Forms.TabPage()
        Me.gbRykker = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ButtonTilbageGebyr = New System.Windows.Forms.Button()
        Me.ButtonUdskrivRykker = New System.Windows.Forms.Button()
        Me.cbOpkrevRykkerGebyr = New System.Windows.Forms.CheckBox()
        Me.btnVisUdskriftRykker = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SaldiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewMedlemSaldiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PeriodeSlutDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PeriodeStartDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.gbAftaler = New System.Windows.Forms.GroupBox()
        Me.btnSletAftale = New System.Windows.Forms.Button()
        Me.btnStopStartAftale = New System.Windows.Forms.Button()
        Me.btnRedigerAftale = New System.Windows.Forms.Button()
        Me.btnOpretAftale = New System.Windows.Forms.Button()
        Me.gbBilag = New System.Windows.Forms.GroupBox()
        Me.ButtonUdskrivBilag = New System.Windows.Forms.Button()
        Me.btnVisBilag = New System.Windows.Forms.Button()
        Me.gbFakturering = New System.Windows.Forms.GroupBox()
        Me.DateTimePickerOpgoerAbonnDato = New System.Windows.Forms.DateTimePicker()
        Me.ButtonOpgoerAbonnement = New System.Windows.Forms.Button()
        Me.btnKreditNota = New System.Windows.Forms.Button()
        Me.btnFakturakladde = New System.Windows.Forms.Button()
        Me.gwAftaler = New System.Windows.Forms.DataGridView()
        Me.YdelseNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AftaleIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSlutDato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpkrævetTilDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfdelingNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colYdelseIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViewMedlemviewMedlemAftalerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbKontoUdtog = New System.Windows.Forms.GroupBox()
        Me.ButtonMailKontoudtog = New System.Windows.Forms.Button()
        Me.ButtonVisKontoudtog = New System.Windows.Forms.Button()
        Me.btnUdskrivKontoUdtog = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BogførDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BilagNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangPosteringTextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Beloeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteringType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.swSpecial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViewMedlemPosteringerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonPeriode = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDato = New System.Windows.Forms.RadioButton()
        Me.DateTimePickerMedlemListe = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ButtonVisMedlemListe = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonOpgorPrDag = New System.Windows.Forms.RadioButton()
        Me.GroupBoxOpgorPrAar = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBoxKrevetFakturering = New System.Windows.Forms.CheckBox()
        Me.ComboBoxKrevetKonto = New System.Windows.Forms.ComboBox()
        Me.TilskudKrevetKontoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsStatistik = New IxdeRix.dsStatistik()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NumericUpDownKrevedeMaaneder = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxKrevedeMaaneder = New System.Windows.Forms.CheckBox()
        Me.RadioButtonOpgorAar = New System.Windows.Forms.RadioButton()
        Me.ButtonTilskudsBerettigede = New System.Windows.Forms.Button()
        Me.DateTimePickerOpgoerDato = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDownAldersGrense = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.DateTimePickerSpecForbOpgorDato = New System.Windows.Forms.DateTimePicker()
        Me.ButtonSpecialForbundOpgorelse = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButtonStatistikDato = New System.Windows.Forms.RadioButton()
        Me.RadioButtonStatistikPeriode = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ViewStatistikAldersGrupperDataGridView = New System.Windows.Forms.DataGridView()
        Me.TekstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViewStatistikAldersGrupperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonRedigerAldersGruppering = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ButtonMailList = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonSendMail = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonVisOpkrOversigt = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonPrintMedlemskort = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonAlle = New System.Windows.Forms.RadioButton()
        Me.RadioButtonUdmeldte = New System.Windows.Forms.RadioButton()
        Me.RadioButtonIndmeldte = New System.Windows.Forms.RadioButton()
        Me.MedlemNavnFilter = New System.Windows.Forms.TextBox()
        Me.MedlemAdresseFilter = New System.Windows.Forms.TextBox()
        Me.ViewMedlemTableAdapter = New IxdeRix.dsviewMedlemTableAdapters.viewMedlemTableAdapter()
        Me.ViewMedlemAftalerTableAdapter = New IxdeRix.dsviewMedlemTableAdapters.viewMedlemAftalerTableAdapter()
        Me.ViewMedlemAktiviteterTableAdapter = New IxdeRix.dsviewMedlemTableAdapters.viewMedlemAktiviteterTableAdapter()
        Me.PosteringerTableAdapter = New IxdeRix.dsviewMedlemTableAdapters.PosteringerTableAdapter()
        Me.SaldiTableAdapter = New IxdeRix.dsviewMedlemTableAdapters.SaldiTableAdapter()
        Me.MedlemNrFilter = New System.Windows.Forms.TextBox()
        Me.ViewStatistikAldersGrupperTableAdapter = New IxdeRix.dsStatistikTableAdapters.viewStatistikAldersGrupperTableAdapter()
        Me.TilskudKrevetKontoTableAdapter = New IxdeRix.dsStatistikTableAdapters.TilskudKrevetKontoTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsviewMedlemTableAdapters.TableAdapterManager()
        Me.MedlCheckTableAdapter = New IxdeRix.dsviewMedlemTableAdapters.MedlCheckTableAdapter()
        MedlemNummerLabel = New System.Windows.Forms.Label()
        MedlemNavnLabel = New System.Windows.Forms.Label()
        MedlemAdresseLabel = New System.Windows.Forms.Label()
        MedlemStednavnLabel = New System.Windows.Forms.Label()
        ByLabel = New System.Windows.Forms.Label()
        MedlemPostnrLabel = New System.Windows.Forms.Label()
        MedlemFodselsDatoLabel = New System.Windows.Forms.Label()
        MedlemKoenLabel = New System.Windows.Forms.Label()
        MedlemIndmeldDatoLabel = New System.Windows.Forms.Label()
        MedlemUdmeldDatoLabel = New System.Windows.Forms.Label()
        MedlemTelefonLabel = New System.Windows.Forms.Label()
        MedlemMobilLabel = New System.Windows.Forms.Label()
        BemærkningLabel = New System.Windows.Forms.Label()
        KommuneNavnLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        FakturaMedlemLabel = New System.Windows.Forms.Label()
        OpkrevningsMetodeLabel = New System.Windows.Forms.Label()
        CType(Me.MedlemGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewMedlemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsviewMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabStamkort.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MedlCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAktiviteter.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewMedlemdsviewMedlemAktiviteterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKonto.SuspendLayout()
        Me.gbRykker.SuspendLayout()
        CType(Me.SaldiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewMedlemSaldiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAftaler.SuspendLayout()
        Me.gbBilag.SuspendLayout()
        Me.gbFakturering.SuspendLayout()
        CType(Me.gwAftaler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewMedlemviewMedlemAftalerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKontoUdtog.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewMedlemPosteringerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBoxOpgorPrAar.SuspendLayout()
        CType(Me.TilskudKrevetKontoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsStatistik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKrevedeMaaneder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAldersGrense, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.ViewStatistikAldersGrupperDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewStatistikAldersGrupperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MedlemNummerLabel
        '
        MedlemNummerLabel.AutoSize = True
        MedlemNummerLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemNummerLabel.Location = New System.Drawing.Point(23, 23)
        MedlemNummerLabel.Name = "MedlemNummerLabel"
        MedlemNummerLabel.Size = New System.Drawing.Size(46, 13)
        MedlemNummerLabel.TabIndex = 4
        MedlemNummerLabel.Text = "Nummer"
        '
        'MedlemNavnLabel
        '
        MedlemNavnLabel.AutoSize = True
        MedlemNavnLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemNavnLabel.Location = New System.Drawing.Point(23, 47)
        MedlemNavnLabel.Name = "MedlemNavnLabel"
        MedlemNavnLabel.Size = New System.Drawing.Size(33, 13)
        MedlemNavnLabel.TabIndex = 5
        MedlemNavnLabel.Text = "Navn"
        '
        'MedlemAdresseLabel
        '
        MedlemAdresseLabel.AutoSize = True
        MedlemAdresseLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemAdresseLabel.Location = New System.Drawing.Point(23, 71)
        MedlemAdresseLabel.Name = "MedlemAdresseLabel"
        MedlemAdresseLabel.Size = New System.Drawing.Size(45, 13)
        MedlemAdresseLabel.TabIndex = 6
        MedlemAdresseLabel.Text = "Adresse"
        '
        'MedlemStednavnLabel
        '
        MedlemStednavnLabel.AutoSize = True
        MedlemStednavnLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemStednavnLabel.Location = New System.Drawing.Point(23, 94)
        MedlemStednavnLabel.Name = "MedlemStednavnLabel"
        MedlemStednavnLabel.Size = New System.Drawing.Size(53, 13)
        MedlemStednavnLabel.TabIndex = 8
        MedlemStednavnLabel.Text = "Stednavn"
        '
        'ByLabel
        '
        ByLabel.AutoSize = True
        ByLabel.ForeColor = System.Drawing.SystemColors.WindowText
        ByLabel.Location = New System.Drawing.Point(153, 118)
        ByLabel.Name = "ByLabel"
        ByLabel.Size = New System.Drawing.Size(19, 13)
        ByLabel.TabIndex = 10
        ByLabel.Text = "By"
        '
        'MedlemPostnrLabel
        '
        MedlemPostnrLabel.AutoSize = True
        MedlemPostnrLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemPostnrLabel.Location = New System.Drawing.Point(23, 118)
        MedlemPostnrLabel.Name = "MedlemPostnrLabel"
        MedlemPostnrLabel.Size = New System.Drawing.Size(37, 13)
        MedlemPostnrLabel.TabIndex = 12
        MedlemPostnrLabel.Text = "Postnr"
        '
        'MedlemFodselsDatoLabel
        '
        MedlemFodselsDatoLabel.AutoSize = True
        MedlemFodselsDatoLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemFodselsDatoLabel.Location = New System.Drawing.Point(371, 94)
        MedlemFodselsDatoLabel.Name = "MedlemFodselsDatoLabel"
        MedlemFodselsDatoLabel.Size = New System.Drawing.Size(64, 13)
        MedlemFodselsDatoLabel.TabIndex = 14
        MedlemFodselsDatoLabel.Text = "Fødselsdato"
        '
        'MedlemKoenLabel
        '
        MedlemKoenLabel.AutoSize = True
        MedlemKoenLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemKoenLabel.Location = New System.Drawing.Point(371, 118)
        MedlemKoenLabel.Name = "MedlemKoenLabel"
        MedlemKoenLabel.Size = New System.Drawing.Size(26, 13)
        MedlemKoenLabel.TabIndex = 18
        MedlemKoenLabel.Text = "Køn"
        '
        'MedlemIndmeldDatoLabel
        '
        MedlemIndmeldDatoLabel.AutoSize = True
        MedlemIndmeldDatoLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemIndmeldDatoLabel.Location = New System.Drawing.Point(371, 47)
        MedlemIndmeldDatoLabel.Name = "MedlemIndmeldDatoLabel"
        MedlemIndmeldDatoLabel.Size = New System.Drawing.Size(71, 13)
        MedlemIndmeldDatoLabel.TabIndex = 20
        MedlemIndmeldDatoLabel.Text = "Indmeldt dato"
        '
        'MedlemUdmeldDatoLabel
        '
        MedlemUdmeldDatoLabel.AutoSize = True
        MedlemUdmeldDatoLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemUdmeldDatoLabel.Location = New System.Drawing.Point(371, 72)
        MedlemUdmeldDatoLabel.Name = "MedlemUdmeldDatoLabel"
        MedlemUdmeldDatoLabel.Size = New System.Drawing.Size(70, 13)
        MedlemUdmeldDatoLabel.TabIndex = 22
        MedlemUdmeldDatoLabel.Text = "Udmeldt dato"
        '
        'MedlemTelefonLabel
        '
        MedlemTelefonLabel.AutoSize = True
        MedlemTelefonLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemTelefonLabel.Location = New System.Drawing.Point(23, 155)
        MedlemTelefonLabel.Name = "MedlemTelefonLabel"
        MedlemTelefonLabel.Size = New System.Drawing.Size(43, 13)
        MedlemTelefonLabel.TabIndex = 24
        MedlemTelefonLabel.Text = "Telefon"
        '
        'MedlemMobilLabel
        '
        MedlemMobilLabel.AutoSize = True
        MedlemMobilLabel.ForeColor = System.Drawing.SystemColors.WindowText
        MedlemMobilLabel.Location = New System.Drawing.Point(224, 155)
        MedlemMobilLabel.Name = "MedlemMobilLabel"
        MedlemMobilLabel.Size = New System.Drawing.Size(32, 13)
        MedlemMobilLabel.TabIndex = 26
        MedlemMobilLabel.Text = "Mobil"
        '
        'BemærkningLabel
        '
        BemærkningLabel.AutoSize = True
        BemærkningLabel.ForeColor = System.Drawing.SystemColors.WindowText
        BemærkningLabel.Location = New System.Drawing.Point(23, 335)
        BemærkningLabel.Name = "BemærkningLabel"
        BemærkningLabel.Size = New System.Drawing.Size(67, 13)
        BemærkningLabel.TabIndex = 28
        BemærkningLabel.Text = "Bemærkning"
        '
        'KommuneNavnLabel
        '
        KommuneNavnLabel.AutoSize = True
        KommuneNavnLabel.ForeColor = System.Drawing.SystemColors.WindowText
        KommuneNavnLabel.Location = New System.Drawing.Point(23, 242)
        KommuneNavnLabel.Name = "KommuneNavnLabel"
        KommuneNavnLabel.Size = New System.Drawing.Size(54, 13)
        KommuneNavnLabel.TabIndex = 32
        KommuneNavnLabel.Text = "Kommune"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(23, 181)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(32, 13)
        EmailLabel.TabIndex = 38
        EmailLabel.Text = "Email"
        '
        'FakturaMedlemLabel
        '
        FakturaMedlemLabel.AutoSize = True
        FakturaMedlemLabel.Location = New System.Drawing.Point(22, 268)
        FakturaMedlemLabel.Name = "FakturaMedlemLabel"
        FakturaMedlemLabel.Size = New System.Drawing.Size(77, 13)
        FakturaMedlemLabel.TabIndex = 39
        FakturaMedlemLabel.Text = "Faktureres hos"
        '
        'OpkrevningsMetodeLabel
        '
        OpkrevningsMetodeLabel.AutoSize = True
        OpkrevningsMetodeLabel.Location = New System.Drawing.Point(22, 295)
        OpkrevningsMetodeLabel.Name = "OpkrevningsMetodeLabel"
        OpkrevningsMetodeLabel.Size = New System.Drawing.Size(66, 13)
        OpkrevningsMetodeLabel.TabIndex = 41
        OpkrevningsMetodeLabel.Text = "Opkrævning"
        '
        'MedlemGridView
        '
        Me.MedlemGridView.AllowUserToAddRows = False
        Me.MedlemGridView.AllowUserToDeleteRows = False
        Me.MedlemGridView.AllowUserToResizeColumns = False
        Me.MedlemGridView.AllowUserToResizeRows = False
        Me.MedlemGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MedlemGridView.AutoGenerateColumns = False
        Me.MedlemGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MedlemGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MedlemNummer, Me.MedlemNavn, Me.DataGridViewTextBoxColumn5, Me.MedlemIdent, Me.OpkrevningsMetode, Me.MedlemIndmeldDato, Me.MedlemUdmeldDato, Me.Email})
        Me.MedlemGridView.DataSource = Me.ViewMedlemBindingSource
        Me.MedlemGridView.Location = New System.Drawing.Point(12, 79)
        Me.MedlemGridView.MultiSelect = False
        Me.MedlemGridView.Name = "MedlemGridView"
        Me.MedlemGridView.ReadOnly = True
        Me.MedlemGridView.RowHeadersVisible = False
        Me.MedlemGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MedlemGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MedlemGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MedlemGridView.Size = New System.Drawing.Size(470, 539)
        Me.MedlemGridView.TabIndex = 4
        '
        'MedlemNummer
        '
        Me.MedlemNummer.DataPropertyName = "MedlemNummer"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.MedlemNummer.DefaultCellStyle = DataGridViewCellStyle1
        Me.MedlemNummer.HeaderText = "No."
        Me.MedlemNummer.Name = "MedlemNummer"
        Me.MedlemNummer.ReadOnly = True
        Me.MedlemNummer.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MedlemNummer.Width = 50
        '
        'MedlemNavn
        '
        Me.MedlemNavn.DataPropertyName = "MedlemNavn"
        Me.MedlemNavn.HeaderText = "Navn"
        Me.MedlemNavn.Name = "MedlemNavn"
        Me.MedlemNavn.ReadOnly = True
        Me.MedlemNavn.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MedlemAdresse"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Adresse"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'MedlemIdent
        '
        Me.MedlemIdent.DataPropertyName = "MedlemIdent"
        Me.MedlemIdent.HeaderText = "MedlemIdent"
        Me.MedlemIdent.Name = "MedlemIdent"
        Me.MedlemIdent.ReadOnly = True
        Me.MedlemIdent.Visible = False
        '
        'OpkrevningsMetode
        '
        Me.OpkrevningsMetode.DataPropertyName = "OpkrevningsMetode"
        Me.OpkrevningsMetode.HeaderText = "OpkrevningsMetode"
        Me.OpkrevningsMetode.Name = "OpkrevningsMetode"
        Me.OpkrevningsMetode.ReadOnly = True
        Me.OpkrevningsMetode.Visible = False
        '
        'MedlemIndmeldDato
        '
        Me.MedlemIndmeldDato.DataPropertyName = "MedlemIndmeldDato"
        Me.MedlemIndmeldDato.HeaderText = "MedlemIndmeldDato"
        Me.MedlemIndmeldDato.Name = "MedlemIndmeldDato"
        Me.MedlemIndmeldDato.ReadOnly = True
        Me.MedlemIndmeldDato.Visible = False
        '
        'MedlemUdmeldDato
        '
        Me.MedlemUdmeldDato.DataPropertyName = "MedlemUdmeldDato"
        Me.MedlemUdmeldDato.HeaderText = "MedlemUdmeldDato"
        Me.MedlemUdmeldDato.Name = "MedlemUdmeldDato"
        Me.MedlemUdmeldDato.ReadOnly = True
        Me.MedlemUdmeldDato.Visible = False
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        Me.Email.Visible = False
        '
        'ViewMedlemBindingSource
        '
        Me.ViewMedlemBindingSource.DataMember = "viewMedlem"
        Me.ViewMedlemBindingSource.DataSource = Me.DsviewMedlem
        Me.ViewMedlemBindingSource.Filter = ""
        '
        'DsviewMedlem
        '
        Me.DsviewMedlem.DataSetName = "dsviewMedlem"
        Me.DsviewMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnRedgider
        '
        Me.btnRedgider.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRedgider.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btnRedgider.Location = New System.Drawing.Point(855, 192)
        Me.btnRedgider.Name = "btnRedgider"
        Me.btnRedgider.Size = New System.Drawing.Size(85, 24)
        Me.btnRedgider.TabIndex = 1
        Me.btnRedgider.Text = "&Redigér"
        Me.btnRedgider.UseVisualStyleBackColor = True
        '
        'MedlemNummerTextBox
        '
        Me.MedlemNummerTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemNummerTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemNummer", True))
        Me.MedlemNummerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemNummerTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemNummerTextBox.Location = New System.Drawing.Point(106, 20)
        Me.MedlemNummerTextBox.Name = "MedlemNummerTextBox"
        Me.MedlemNummerTextBox.ReadOnly = True
        Me.MedlemNummerTextBox.Size = New System.Drawing.Size(61, 20)
        Me.MedlemNummerTextBox.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(371, 155)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Status"
        '
        'btnSlet
        '
        Me.btnSlet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSlet.Location = New System.Drawing.Point(855, 223)
        Me.btnSlet.Name = "btnSlet"
        Me.btnSlet.Size = New System.Drawing.Size(85, 24)
        Me.btnSlet.TabIndex = 35
        Me.btnSlet.Text = "&Slet"
        Me.btnSlet.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btnNew.Location = New System.Drawing.Point(855, 162)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 24)
        Me.btnNew.TabIndex = 34
        Me.btnNew.Text = "&Ny"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'KommuneNavnTextBox
        '
        Me.KommuneNavnTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.KommuneNavnTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.KommuneNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "KommuneNavn", True))
        Me.KommuneNavnTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KommuneNavnTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KommuneNavnTextBox.Location = New System.Drawing.Point(106, 239)
        Me.KommuneNavnTextBox.Name = "KommuneNavnTextBox"
        Me.KommuneNavnTextBox.ReadOnly = True
        Me.KommuneNavnTextBox.Size = New System.Drawing.Size(299, 20)
        Me.KommuneNavnTextBox.TabIndex = 33
        '
        'StatusTekstTextBox
        '
        Me.StatusTekstTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.StatusTekstTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusTekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "StatusTekst", True))
        Me.StatusTekstTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusTekstTextBox.ForeColor = System.Drawing.Color.Blue
        Me.StatusTekstTextBox.Location = New System.Drawing.Point(454, 152)
        Me.StatusTekstTextBox.Name = "StatusTekstTextBox"
        Me.StatusTekstTextBox.ReadOnly = True
        Me.StatusTekstTextBox.Size = New System.Drawing.Size(65, 20)
        Me.StatusTekstTextBox.TabIndex = 31
        '
        'BemærkningTextBox
        '
        Me.BemærkningTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BemærkningTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.BemærkningTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.BemærkningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "Bemærkning", True))
        Me.BemærkningTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BemærkningTextBox.ForeColor = System.Drawing.Color.Blue
        Me.BemærkningTextBox.Location = New System.Drawing.Point(106, 332)
        Me.BemærkningTextBox.Multiline = True
        Me.BemærkningTextBox.Name = "BemærkningTextBox"
        Me.BemærkningTextBox.ReadOnly = True
        Me.BemærkningTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemærkningTextBox.Size = New System.Drawing.Size(572, 236)
        Me.BemærkningTextBox.TabIndex = 29
        '
        'MedlemMobilMaskedTextBox
        '
        Me.MedlemMobilMaskedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemMobilMaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemMobilMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemMobil", True))
        Me.MedlemMobilMaskedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemMobilMaskedTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemMobilMaskedTextBox.Location = New System.Drawing.Point(267, 152)
        Me.MedlemMobilMaskedTextBox.Mask = "0000 0000"
        Me.MedlemMobilMaskedTextBox.Name = "MedlemMobilMaskedTextBox"
        Me.MedlemMobilMaskedTextBox.ReadOnly = True
        Me.MedlemMobilMaskedTextBox.Size = New System.Drawing.Size(65, 20)
        Me.MedlemMobilMaskedTextBox.TabIndex = 27
        '
        'MedlemTelefonMaskedTextBox
        '
        Me.MedlemTelefonMaskedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemTelefonMaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemTelefonMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemTelefon", True))
        Me.MedlemTelefonMaskedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemTelefonMaskedTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemTelefonMaskedTextBox.Location = New System.Drawing.Point(106, 152)
        Me.MedlemTelefonMaskedTextBox.Mask = "0000 0000"
        Me.MedlemTelefonMaskedTextBox.Name = "MedlemTelefonMaskedTextBox"
        Me.MedlemTelefonMaskedTextBox.ReadOnly = True
        Me.MedlemTelefonMaskedTextBox.Size = New System.Drawing.Size(65, 20)
        Me.MedlemTelefonMaskedTextBox.TabIndex = 25
        '
        'MedlemUdmeldDatoMaskedTextBox
        '
        Me.MedlemUdmeldDatoMaskedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemUdmeldDatoMaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemUdmeldDatoMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemUdmeldDato", True))
        Me.MedlemUdmeldDatoMaskedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemUdmeldDatoMaskedTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemUdmeldDatoMaskedTextBox.Location = New System.Drawing.Point(454, 69)
        Me.MedlemUdmeldDatoMaskedTextBox.Name = "MedlemUdmeldDatoMaskedTextBox"
        Me.MedlemUdmeldDatoMaskedTextBox.ReadOnly = True
        Me.MedlemUdmeldDatoMaskedTextBox.Size = New System.Drawing.Size(65, 20)
        Me.MedlemUdmeldDatoMaskedTextBox.TabIndex = 23
        '
        'MedlemIndmeldDatoMaskedTextBox
        '
        Me.MedlemIndmeldDatoMaskedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemIndmeldDatoMaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemIndmeldDatoMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemIndmeldDato", True))
        Me.MedlemIndmeldDatoMaskedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemIndmeldDatoMaskedTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemIndmeldDatoMaskedTextBox.Location = New System.Drawing.Point(454, 44)
        Me.MedlemIndmeldDatoMaskedTextBox.Name = "MedlemIndmeldDatoMaskedTextBox"
        Me.MedlemIndmeldDatoMaskedTextBox.ReadOnly = True
        Me.MedlemIndmeldDatoMaskedTextBox.Size = New System.Drawing.Size(65, 20)
        Me.MedlemIndmeldDatoMaskedTextBox.TabIndex = 21
        '
        'MedlemKoenTextBox
        '
        Me.MedlemKoenTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemKoenTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemKoenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "KoenTekst", True))
        Me.MedlemKoenTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemKoenTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemKoenTextBox.Location = New System.Drawing.Point(454, 115)
        Me.MedlemKoenTextBox.Name = "MedlemKoenTextBox"
        Me.MedlemKoenTextBox.ReadOnly = True
        Me.MedlemKoenTextBox.Size = New System.Drawing.Size(65, 20)
        Me.MedlemKoenTextBox.TabIndex = 19
        '
        'MedlemCPRMaskedTextBox
        '
        Me.MedlemCPRMaskedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemCPRMaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemCPRMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemCPR", True))
        Me.MedlemCPRMaskedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemCPRMaskedTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemCPRMaskedTextBox.Location = New System.Drawing.Point(525, 91)
        Me.MedlemCPRMaskedTextBox.Name = "MedlemCPRMaskedTextBox"
        Me.MedlemCPRMaskedTextBox.ReadOnly = True
        Me.MedlemCPRMaskedTextBox.Size = New System.Drawing.Size(35, 20)
        Me.MedlemCPRMaskedTextBox.TabIndex = 17
        '
        'MedlemFodselsDatoMaskedTextBox
        '
        Me.MedlemFodselsDatoMaskedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemFodselsDatoMaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemFodselsDatoMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemFodselsDato", True))
        Me.MedlemFodselsDatoMaskedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemFodselsDatoMaskedTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemFodselsDatoMaskedTextBox.Location = New System.Drawing.Point(454, 91)
        Me.MedlemFodselsDatoMaskedTextBox.Name = "MedlemFodselsDatoMaskedTextBox"
        Me.MedlemFodselsDatoMaskedTextBox.ReadOnly = True
        Me.MedlemFodselsDatoMaskedTextBox.Size = New System.Drawing.Size(65, 20)
        Me.MedlemFodselsDatoMaskedTextBox.TabIndex = 15
        Me.MedlemFodselsDatoMaskedTextBox.ValidatingType = GetType(Date)
        '
        'MedlemPostnrTextBox
        '
        Me.MedlemPostnrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemPostnrTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemPostnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemPostnr", True))
        Me.MedlemPostnrTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemPostnrTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemPostnrTextBox.Location = New System.Drawing.Point(106, 115)
        Me.MedlemPostnrTextBox.Name = "MedlemPostnrTextBox"
        Me.MedlemPostnrTextBox.ReadOnly = True
        Me.MedlemPostnrTextBox.Size = New System.Drawing.Size(39, 20)
        Me.MedlemPostnrTextBox.TabIndex = 13
        '
        'ByTextBox
        '
        Me.ByTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ByTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.ByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "By", True))
        Me.ByTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByTextBox.ForeColor = System.Drawing.Color.Blue
        Me.ByTextBox.Location = New System.Drawing.Point(181, 115)
        Me.ByTextBox.Name = "ByTextBox"
        Me.ByTextBox.ReadOnly = True
        Me.ByTextBox.Size = New System.Drawing.Size(151, 20)
        Me.ByTextBox.TabIndex = 11
        '
        'MedlemStednavnTextBox
        '
        Me.MedlemStednavnTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemStednavnTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemStednavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemStednavn", True))
        Me.MedlemStednavnTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemStednavnTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemStednavnTextBox.Location = New System.Drawing.Point(106, 91)
        Me.MedlemStednavnTextBox.Name = "MedlemStednavnTextBox"
        Me.MedlemStednavnTextBox.ReadOnly = True
        Me.MedlemStednavnTextBox.Size = New System.Drawing.Size(226, 20)
        Me.MedlemStednavnTextBox.TabIndex = 9
        '
        'MedlemAdresseTextBox
        '
        Me.MedlemAdresseTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemAdresseTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemAdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemAdresse", True))
        Me.MedlemAdresseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemAdresseTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemAdresseTextBox.Location = New System.Drawing.Point(106, 68)
        Me.MedlemAdresseTextBox.Name = "MedlemAdresseTextBox"
        Me.MedlemAdresseTextBox.ReadOnly = True
        Me.MedlemAdresseTextBox.Size = New System.Drawing.Size(226, 20)
        Me.MedlemAdresseTextBox.TabIndex = 7
        '
        'MedlemNavnTextBox
        '
        Me.MedlemNavnTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemNavnTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.MedlemNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlemNavn", True))
        Me.MedlemNavnTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedlemNavnTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemNavnTextBox.Location = New System.Drawing.Point(106, 44)
        Me.MedlemNavnTextBox.Name = "MedlemNavnTextBox"
        Me.MedlemNavnTextBox.ReadOnly = True
        Me.MedlemNavnTextBox.Size = New System.Drawing.Size(226, 20)
        Me.MedlemNavnTextBox.TabIndex = 6
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabStamkort)
        Me.TabControl1.Controls.Add(Me.tabKonto)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ItemSize = New System.Drawing.Size(119, 18)
        Me.TabControl1.Location = New System.Drawing.Point(488, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(974, 606)
        Me.TabControl1.TabIndex = 5
        '
        'tabStamkort
        '
        Me.tabStamkort.AutoScroll = True
        Me.tabStamkort.Controls.Add(Me.GroupBox1)
        Me.tabStamkort.Location = New System.Drawing.Point(4, 22)
        Me.tabStamkort.Name = "tabStamkort"
        Me.tabStamkort.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStamkort.Size = New System.Drawing.Size(966, 580)
        Me.tabStamkort.TabIndex = 0
        Me.tabStamkort.Text = "Stamkort og Aktiviteter"
        Me.tabStamkort.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.MedlemCheck2TextBox)
        Me.GroupBox1.Controls.Add(Me.MedlemCheck1TextBox)
        Me.GroupBox1.Controls.Add(Me.MedlCheck2TekstLabel1)
        Me.GroupBox1.Controls.Add(Me.MedlCheck1TekstLabel1)
        Me.GroupBox1.Controls.Add(Me.Email2TextBox)
        Me.GroupBox1.Controls.Add(Me.gbAktiviteter)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.ButtonUdmeld)
        Me.GroupBox1.Controls.Add(OpkrevningsMetodeLabel)
        Me.GroupBox1.Controls.Add(Me.OpkrevningsMetodeTextBox)
        Me.GroupBox1.Controls.Add(Me.btnNew)
        Me.GroupBox1.Controls.Add(Me.btnRedgider)
        Me.GroupBox1.Controls.Add(Me.btnSlet)
        Me.GroupBox1.Controls.Add(FakturaMedlemLabel)
        Me.GroupBox1.Controls.Add(Me.btnUdskrivMedlemskort)
        Me.GroupBox1.Controls.Add(Me.FakturaMedlemTextBox)
        Me.GroupBox1.Controls.Add(Me.btnUdskrivStamkort)
        Me.GroupBox1.Controls.Add(EmailLabel)
        Me.GroupBox1.Controls.Add(Me.EmailTextBox)
        Me.GroupBox1.Controls.Add(Me.MedlemNavnTextBox)
        Me.GroupBox1.Controls.Add(MedlemNummerLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.MedlemMobilMaskedTextBox)
        Me.GroupBox1.Controls.Add(Me.MedlemAdresseTextBox)
        Me.GroupBox1.Controls.Add(MedlemAdresseLabel)
        Me.GroupBox1.Controls.Add(Me.MedlemCPRMaskedTextBox)
        Me.GroupBox1.Controls.Add(MedlemMobilLabel)
        Me.GroupBox1.Controls.Add(Me.MedlemKoenTextBox)
        Me.GroupBox1.Controls.Add(MedlemTelefonLabel)
        Me.GroupBox1.Controls.Add(MedlemNavnLabel)
        Me.GroupBox1.Controls.Add(MedlemFodselsDatoLabel)
        Me.GroupBox1.Controls.Add(MedlemStednavnLabel)
        Me.GroupBox1.Controls.Add(Me.MedlemStednavnTextBox)
        Me.GroupBox1.Controls.Add(MedlemKoenLabel)
        Me.GroupBox1.Controls.Add(Me.MedlemTelefonMaskedTextBox)
        Me.GroupBox1.Controls.Add(KommuneNavnLabel)
        Me.GroupBox1.Controls.Add(Me.ByTextBox)
        Me.GroupBox1.Controls.Add(Me.MedlemFodselsDatoMaskedTextBox)
        Me.GroupBox1.Controls.Add(BemærkningLabel)
        Me.GroupBox1.Controls.Add(MedlemUdmeldDatoLabel)
        Me.GroupBox1.Controls.Add(Me.MedlemIndmeldDatoMaskedTextBox)
        Me.GroupBox1.Controls.Add(Me.MedlemNummerTextBox)
        Me.GroupBox1.Controls.Add(Me.KommuneNavnTextBox)
        Me.GroupBox1.Controls.Add(ByLabel)
        Me.GroupBox1.Controls.Add(MedlemPostnrLabel)
        Me.GroupBox1.Controls.Add(Me.MedlemUdmeldDatoMaskedTextBox)
        Me.GroupBox1.Controls.Add(MedlemIndmeldDatoLabel)
        Me.GroupBox1.Controls.Add(Me.MedlemPostnrTextBox)
        Me.GroupBox1.Controls.Add(Me.StatusTekstTextBox)
        Me.GroupBox1.Controls.Add(Me.BemærkningTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(955, 574)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        '
        'MedlemCheck2TextBox
        '
        Me.MedlemCheck2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemCheck2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlCheck2", True))
        Me.MedlemCheck2TextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemCheck2TextBox.Location = New System.Drawing.Point(645, 265)
        Me.MedlemCheck2TextBox.Name = "MedlemCheck2TextBox"
        Me.MedlemCheck2TextBox.ReadOnly = True
        Me.MedlemCheck2TextBox.Size = New System.Drawing.Size(33, 20)
        Me.MedlemCheck2TextBox.TabIndex = 55
        '
        'MedlemCheck1TextBox
        '
        Me.MedlemCheck1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlemCheck1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "MedlCheck1", True))
        Me.MedlemCheck1TextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlemCheck1TextBox.Location = New System.Drawing.Point(645, 239)
        Me.MedlemCheck1TextBox.Name = "MedlemCheck1TextBox"
        Me.MedlemCheck1TextBox.ReadOnly = True
        Me.MedlemCheck1TextBox.Size = New System.Drawing.Size(33, 20)
        Me.MedlemCheck1TextBox.TabIndex = 54
        '
        'MedlCheck2TekstLabel1
        '
        Me.MedlCheck2TekstLabel1.AutoSize = True
        Me.MedlCheck2TekstLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlCheckBindingSource, "MedlCheck2Tekst", True))
        Me.MedlCheck2TekstLabel1.Location = New System.Drawing.Point(451, 268)
        Me.MedlCheck2TekstLabel1.Name = "MedlCheck2TekstLabel1"
        Me.MedlCheck2TekstLabel1.Size = New System.Drawing.Size(67, 13)
        Me.MedlCheck2TekstLabel1.TabIndex = 53
        Me.MedlCheck2TekstLabel1.Text = "MedlCheck2"
        '
        'MedlCheckBindingSource
        '
        Me.MedlCheckBindingSource.DataMember = "MedlCheck"
        Me.MedlCheckBindingSource.DataSource = Me.DsviewMedlem
        '
        'MedlCheck1TekstLabel1
        '
        Me.MedlCheck1TekstLabel1.AutoSize = True
        Me.MedlCheck1TekstLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlCheckBindingSource, "MedlCheck1Tekst", True))
        Me.MedlCheck1TekstLabel1.Location = New System.Drawing.Point(451, 242)
        Me.MedlCheck1TekstLabel1.Name = "MedlCheck1TekstLabel1"
        Me.MedlCheck1TekstLabel1.Size = New System.Drawing.Size(67, 13)
        Me.MedlCheck1TekstLabel1.TabIndex = 52
        Me.MedlCheck1TekstLabel1.Text = "MedlCheck1"
        '
        'Email2TextBox
        '
        Me.Email2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Email2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.Email2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "Email2", True))
        Me.Email2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Email2TextBox.ForeColor = System.Drawing.Color.Blue
        Me.Email2TextBox.Location = New System.Drawing.Point(106, 204)
        Me.Email2TextBox.Name = "Email2TextBox"
        Me.Email2TextBox.ReadOnly = True
        Me.Email2TextBox.Size = New System.Drawing.Size(226, 20)
        Me.Email2TextBox.TabIndex = 48
        '
        'gbAktiviteter
        '
        Me.gbAktiviteter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAktiviteter.Controls.Add(Me.btnRedigerAktiviteter)
        Me.gbAktiviteter.Controls.Add(Me.DataGridView3)
        Me.gbAktiviteter.Location = New System.Drawing.Point(684, 332)
        Me.gbAktiviteter.Name = "gbAktiviteter"
        Me.gbAktiviteter.Size = New System.Drawing.Size(256, 236)
        Me.gbAktiviteter.TabIndex = 43
        Me.gbAktiviteter.TabStop = False
        Me.gbAktiviteter.Text = "Aktiviteter"
        '
        'btnRedigerAktiviteter
        '
        Me.btnRedigerAktiviteter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRedigerAktiviteter.Location = New System.Drawing.Point(165, 207)
        Me.btnRedigerAktiviteter.Name = "btnRedigerAktiviteter"
        Me.btnRedigerAktiviteter.Size = New System.Drawing.Size(85, 23)
        Me.btnRedigerAktiviteter.TabIndex = 43
        Me.btnRedigerAktiviteter.Text = "R&edigér"
        Me.btnRedigerAktiviteter.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.ColumnHeadersVisible = False
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AktivitetNavnDataGridViewTextBoxColumn, Me.MedlemIDDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.ViewMedlemdsviewMedlemAktiviteterBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(6, 19)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(244, 182)
        Me.DataGridView3.TabIndex = 42
        '
        'AktivitetNavnDataGridViewTextBoxColumn
        '
        Me.AktivitetNavnDataGridViewTextBoxColumn.DataPropertyName = "AktivitetNavn"
        Me.AktivitetNavnDataGridViewTextBoxColumn.HeaderText = "AktivitetNavn"
        Me.AktivitetNavnDataGridViewTextBoxColumn.Name = "AktivitetNavnDataGridViewTextBoxColumn"
        Me.AktivitetNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.AktivitetNavnDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AktivitetNavnDataGridViewTextBoxColumn.Width = 200
        '
        'MedlemIDDataGridViewTextBoxColumn
        '
        Me.MedlemIDDataGridViewTextBoxColumn.DataPropertyName = "MedlemID"
        Me.MedlemIDDataGridViewTextBoxColumn.HeaderText = "MedlemID"
        Me.MedlemIDDataGridViewTextBoxColumn.Name = "MedlemIDDataGridViewTextBoxColumn"
        Me.MedlemIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MedlemIDDataGridViewTextBoxColumn.Visible = False
        '
        'ViewMedlemdsviewMedlemAktiviteterBindingSource
        '
        Me.ViewMedlemdsviewMedlemAktiviteterBindingSource.DataMember = "viewMedlem_dsviewMedlemAktiviteter"
        Me.ViewMedlemdsviewMedlemAktiviteterBindingSource.DataSource = Me.ViewMedlemBindingSource
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 207)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 13)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "Email 2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(371, 207)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(236, 13)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "(Hvis angivet, anvendes ved andre udsendelser)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(371, 181)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(135, 13)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = "(Anvendes ved fakturering)"
        '
        'ButtonUdmeld
        '
        Me.ButtonUdmeld.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUdmeld.Location = New System.Drawing.Point(855, 115)
        Me.ButtonUdmeld.Name = "ButtonUdmeld"
        Me.ButtonUdmeld.Size = New System.Drawing.Size(85, 23)
        Me.ButtonUdmeld.TabIndex = 44
        Me.ButtonUdmeld.Text = "&Udmeld"
        Me.ButtonUdmeld.UseVisualStyleBackColor = True
        '
        'OpkrevningsMetodeTextBox
        '
        Me.OpkrevningsMetodeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.OpkrevningsMetodeTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpkrevningsMetodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "OpkrevningsMetodeText", True))
        Me.OpkrevningsMetodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpkrevningsMetodeTextBox.ForeColor = System.Drawing.Color.Blue
        Me.OpkrevningsMetodeTextBox.Location = New System.Drawing.Point(106, 291)
        Me.OpkrevningsMetodeTextBox.Name = "OpkrevningsMetodeTextBox"
        Me.OpkrevningsMetodeTextBox.ReadOnly = True
        Me.OpkrevningsMetodeTextBox.Size = New System.Drawing.Size(299, 20)
        Me.OpkrevningsMetodeTextBox.TabIndex = 42
        '
        'btnUdskrivMedlemskort
        '
        Me.btnUdskrivMedlemskort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUdskrivMedlemskort.Location = New System.Drawing.Point(854, 86)
        Me.btnUdskrivMedlemskort.Name = "btnUdskrivMedlemskort"
        Me.btnUdskrivMedlemskort.Size = New System.Drawing.Size(85, 23)
        Me.btnUdskrivMedlemskort.TabIndex = 1
        Me.btnUdskrivMedlemskort.Text = "&Medlemskort"
        Me.btnUdskrivMedlemskort.UseVisualStyleBackColor = True
        '
        'FakturaMedlemTextBox
        '
        Me.FakturaMedlemTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FakturaMedlemTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.FakturaMedlemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "FakturaMedlem", True))
        Me.FakturaMedlemTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FakturaMedlemTextBox.ForeColor = System.Drawing.Color.Blue
        Me.FakturaMedlemTextBox.Location = New System.Drawing.Point(106, 265)
        Me.FakturaMedlemTextBox.Name = "FakturaMedlemTextBox"
        Me.FakturaMedlemTextBox.ReadOnly = True
        Me.FakturaMedlemTextBox.Size = New System.Drawing.Size(299, 20)
        Me.FakturaMedlemTextBox.TabIndex = 30
        '
        'btnUdskrivStamkort
        '
        Me.btnUdskrivStamkort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUdskrivStamkort.Location = New System.Drawing.Point(855, 20)
        Me.btnUdskrivStamkort.Name = "btnUdskrivStamkort"
        Me.btnUdskrivStamkort.Size = New System.Drawing.Size(85, 23)
        Me.btnUdskrivStamkort.TabIndex = 0
        Me.btnUdskrivStamkort.Text = "Stam&kort"
        Me.btnUdskrivStamkort.UseVisualStyleBackColor = True
        '
        'EmailTextBox
        '
        Me.EmailTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.EmailTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViewMedlemBindingSource, "Email", True))
        Me.EmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox.ForeColor = System.Drawing.Color.Blue
        Me.EmailTextBox.Location = New System.Drawing.Point(106, 178)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.ReadOnly = True
        Me.EmailTextBox.Size = New System.Drawing.Size(226, 20)
        Me.EmailTextBox.TabIndex = 39
        '
        'tabKonto
        '
        Me.tabKonto.Controls.Add(Me.gbRykker)
        Me.tabKonto.Controls.Add(Me.TextBox1)
        Me.tabKonto.Controls.Add(Me.Label8)
        Me.tabKonto.Controls.Add(Me.PeriodeSlutDateTimePicker)
        Me.tabKonto.Controls.Add(Me.PeriodeStartDateTimePicker)
        Me.tabKonto.Controls.Add(Me.gbAftaler)
        Me.tabKonto.Controls.Add(Me.gbBilag)
        Me.tabKonto.Controls.Add(Me.gbFakturering)
        Me.tabKonto.Controls.Add(Me.gwAftaler)
        Me.tabKonto.Controls.Add(Me.gbKontoUdtog)
        Me.tabKonto.Controls.Add(Me.Label2)
        Me.tabKonto.Controls.Add(Me.DataGridView1)
        Me.tabKonto.Location = New System.Drawing.Point(4, 22)
        Me.tabKonto.Name = "tabKonto"
        Me.tabKonto.Padding = New System.Windows.Forms.Padding(3)
        Me.tabKonto.Size = New System.Drawing.Size(966, 580)
        Me.tabKonto.TabIndex = 2
        Me.tabKonto.Text = "Aftaler og Konto"
        Me.tabKonto.UseVisualStyleBackColor = True
        '
        'gbRykker
        '
        Me.gbRykker.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbRykker.Controls.Add(Me.Label22)
        Me.gbRykker.Controls.Add(Me.ButtonTilbageGebyr)
        Me.gbRykker.Controls.Add(Me.ButtonUdskrivRykker)
        Me.gbRykker.Controls.Add(Me.cbOpkrevRykkerGebyr)
        Me.gbRykker.Controls.Add(Me.btnVisUdskriftRykker)
        Me.gbRykker.Location = New System.Drawing.Point(821, 394)
        Me.gbRykker.Name = "gbRykker"
        Me.gbRykker.Size = New System.Drawing.Size(139, 180)
        Me.gbRykker.TabIndex = 7
        Me.gbRykker.TabStop = False
        Me.gbRykker.Text = "Rykker"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(15, 134)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Tilbagefør gebyr"
        '
        'ButtonTilbageGebyr
        '
        Me.ButtonTilbageGebyr.Location = New System.Drawing.Point(33, 150)
        Me.ButtonTilbageGebyr.Name = "ButtonTilbageGebyr"
        Me.ButtonTilbageGebyr.Size = New System.Drawing.Size(90, 23)
        Me.ButtonTilbageGebyr.TabIndex = 3
        Me.ButtonTilbageGebyr.Text = "Tilbagefør"
        Me.ButtonTilbageGebyr.UseVisualStyleBackColor = True
        '
        'ButtonUdskrivRykker
        '
        Me.ButtonUdskrivRykker.Location = New System.Drawing.Point(33, 68)
        Me.ButtonUdskrivRykker.Name = "ButtonUdskrivRykker"
        Me.ButtonUdskrivRykker.Size = New System.Drawing.Size(90, 23)
        Me.ButtonUdskrivRykker.TabIndex = 1
        Me.ButtonUdskrivRykker.Text = "Udskriv"
        Me.ButtonUdskrivRykker.UseVisualStyleBackColor = True
        '
        'cbOpkrevRykkerGebyr
        '
        Me.cbOpkrevRykkerGebyr.AutoSize = True
        Me.cbOpkrevRykkerGebyr.Location = New System.Drawing.Point(6, 19)
        Me.cbOpkrevRykkerGebyr.Name = "cbOpkrevRykkerGebyr"
        Me.cbOpkrevRykkerGebyr.Size = New System.Drawing.Size(123, 17)
        Me.cbOpkrevRykkerGebyr.TabIndex = 2
        Me.cbOpkrevRykkerGebyr.Text = "O&pkræv rykkergebyr"
        Me.cbOpkrevRykkerGebyr.UseVisualStyleBackColor = True
        '
        'btnVisUdskriftRykker
        '
        Me.btnVisUdskriftRykker.Location = New System.Drawing.Point(33, 39)
        Me.btnVisUdskriftRykker.Name = "btnVisUdskriftRykker"
        Me.btnVisUdskriftRykker.Size = New System.Drawing.Size(90, 23)
        Me.btnVisUdskriftRykker.TabIndex = 0
        Me.btnVisUdskriftRykker.Text = "Vis udskrift"
        Me.btnVisUdskriftRykker.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SaldiBindingSource, "Saldo", True))
        Me.TextBox1.Location = New System.Drawing.Point(417, 212)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 49
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SaldiBindingSource
        '
        Me.SaldiBindingSource.DataSource = Me.ViewMedlemSaldiBindingSource
        '
        'ViewMedlemSaldiBindingSource
        '
        Me.ViewMedlemSaldiBindingSource.DataMember = "viewMedlem_Saldi"
        Me.ViewMedlemSaldiBindingSource.DataSource = Me.ViewMedlemBindingSource
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(377, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Saldo"
        '
        'PeriodeSlutDateTimePicker
        '
        Me.PeriodeSlutDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PeriodeSlutDateTimePicker.Location = New System.Drawing.Point(149, 211)
        Me.PeriodeSlutDateTimePicker.Name = "PeriodeSlutDateTimePicker"
        Me.PeriodeSlutDateTimePicker.Size = New System.Drawing.Size(80, 20)
        Me.PeriodeSlutDateTimePicker.TabIndex = 2
        '
        'PeriodeStartDateTimePicker
        '
        Me.PeriodeStartDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PeriodeStartDateTimePicker.Location = New System.Drawing.Point(63, 211)
        Me.PeriodeStartDateTimePicker.Name = "PeriodeStartDateTimePicker"
        Me.PeriodeStartDateTimePicker.Size = New System.Drawing.Size(80, 20)
        Me.PeriodeStartDateTimePicker.TabIndex = 1
        '
        'gbAftaler
        '
        Me.gbAftaler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAftaler.Controls.Add(Me.btnSletAftale)
        Me.gbAftaler.Controls.Add(Me.btnStopStartAftale)
        Me.gbAftaler.Controls.Add(Me.btnRedigerAftale)
        Me.gbAftaler.Controls.Add(Me.btnOpretAftale)
        Me.gbAftaler.Location = New System.Drawing.Point(821, 6)
        Me.gbAftaler.Name = "gbAftaler"
        Me.gbAftaler.Size = New System.Drawing.Size(139, 181)
        Me.gbAftaler.TabIndex = 4
        Me.gbAftaler.TabStop = False
        Me.gbAftaler.Text = "Aftaler"
        '
        'btnSletAftale
        '
        Me.btnSletAftale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSletAftale.Location = New System.Drawing.Point(33, 150)
        Me.btnSletAftale.Name = "btnSletAftale"
        Me.btnSletAftale.Size = New System.Drawing.Size(90, 23)
        Me.btnSletAftale.TabIndex = 3
        Me.btnSletAftale.Text = "Slet"
        Me.btnSletAftale.UseVisualStyleBackColor = True
        '
        'btnStopStartAftale
        '
        Me.btnStopStartAftale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopStartAftale.Location = New System.Drawing.Point(33, 48)
        Me.btnStopStartAftale.Name = "btnStopStartAftale"
        Me.btnStopStartAftale.Size = New System.Drawing.Size(90, 23)
        Me.btnStopStartAftale.TabIndex = 0
        Me.btnStopStartAftale.Text = "Stop / Start"
        Me.btnStopStartAftale.UseVisualStyleBackColor = True
        '
        'btnRedigerAftale
        '
        Me.btnRedigerAftale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRedigerAftale.Location = New System.Drawing.Point(33, 121)
        Me.btnRedigerAftale.Name = "btnRedigerAftale"
        Me.btnRedigerAftale.Size = New System.Drawing.Size(90, 23)
        Me.btnRedigerAftale.TabIndex = 2
        Me.btnRedigerAftale.Text = "Redigér"
        Me.btnRedigerAftale.UseVisualStyleBackColor = True
        '
        'btnOpretAftale
        '
        Me.btnOpretAftale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpretAftale.Location = New System.Drawing.Point(33, 92)
        Me.btnOpretAftale.Name = "btnOpretAftale"
        Me.btnOpretAftale.Size = New System.Drawing.Size(90, 23)
        Me.btnOpretAftale.TabIndex = 1
        Me.btnOpretAftale.Text = "Opret"
        Me.btnOpretAftale.UseVisualStyleBackColor = True
        '
        'gbBilag
        '
        Me.gbBilag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbBilag.Controls.Add(Me.ButtonUdskrivBilag)
        Me.gbBilag.Controls.Add(Me.btnVisBilag)
        Me.gbBilag.Location = New System.Drawing.Point(821, 308)
        Me.gbBilag.Name = "gbBilag"
        Me.gbBilag.Size = New System.Drawing.Size(139, 80)
        Me.gbBilag.TabIndex = 8
        Me.gbBilag.TabStop = False
        Me.gbBilag.Text = "Bilag"
        '
        'ButtonUdskrivBilag
        '
        Me.ButtonUdskrivBilag.Location = New System.Drawing.Point(33, 51)
        Me.ButtonUdskrivBilag.Name = "ButtonUdskrivBilag"
        Me.ButtonUdskrivBilag.Size = New System.Drawing.Size(90, 23)
        Me.ButtonUdskrivBilag.TabIndex = 1
        Me.ButtonUdskrivBilag.Text = "Udskriv"
        Me.ButtonUdskrivBilag.UseVisualStyleBackColor = True
        '
        'btnVisBilag
        '
        Me.btnVisBilag.Location = New System.Drawing.Point(33, 22)
        Me.btnVisBilag.Name = "btnVisBilag"
        Me.btnVisBilag.Size = New System.Drawing.Size(90, 23)
        Me.btnVisBilag.TabIndex = 0
        Me.btnVisBilag.Text = "Vis udskrift"
        Me.btnVisBilag.UseVisualStyleBackColor = True
        '
        'gbFakturering
        '
        Me.gbFakturering.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbFakturering.Controls.Add(Me.DateTimePickerOpgoerAbonnDato)
        Me.gbFakturering.Controls.Add(Me.ButtonOpgoerAbonnement)
        Me.gbFakturering.Controls.Add(Me.btnKreditNota)
        Me.gbFakturering.Controls.Add(Me.btnFakturakladde)
        Me.gbFakturering.Location = New System.Drawing.Point(676, 308)
        Me.gbFakturering.Name = "gbFakturering"
        Me.gbFakturering.Size = New System.Drawing.Size(139, 148)
        Me.gbFakturering.TabIndex = 5
        Me.gbFakturering.TabStop = False
        Me.gbFakturering.Text = "Fakturering"
        '
        'DateTimePickerOpgoerAbonnDato
        '
        Me.DateTimePickerOpgoerAbonnDato.Enabled = False
        Me.DateTimePickerOpgoerAbonnDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerOpgoerAbonnDato.Location = New System.Drawing.Point(33, 106)
        Me.DateTimePickerOpgoerAbonnDato.Name = "DateTimePickerOpgoerAbonnDato"
        Me.DateTimePickerOpgoerAbonnDato.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePickerOpgoerAbonnDato.TabIndex = 3
        Me.DateTimePickerOpgoerAbonnDato.Visible = False
        '
        'ButtonOpgoerAbonnement
        '
        Me.ButtonOpgoerAbonnement.Enabled = False
        Me.ButtonOpgoerAbonnement.Location = New System.Drawing.Point(33, 77)
        Me.ButtonOpgoerAbonnement.Name = "ButtonOpgoerAbonnement"
        Me.ButtonOpgoerAbonnement.Size = New System.Drawing.Size(90, 23)
        Me.ButtonOpgoerAbonnement.TabIndex = 2
        Me.ButtonOpgoerAbonnement.Text = "Opgør abonn."
        Me.ButtonOpgoerAbonnement.UseVisualStyleBackColor = True
        Me.ButtonOpgoerAbonnement.Visible = False
        '
        'btnKreditNota
        '
        Me.btnKreditNota.Location = New System.Drawing.Point(33, 48)
        Me.btnKreditNota.Name = "btnKreditNota"
        Me.btnKreditNota.Size = New System.Drawing.Size(90, 23)
        Me.btnKreditNota.TabIndex = 1
        Me.btnKreditNota.Text = "Kreditnota"
        Me.btnKreditNota.UseVisualStyleBackColor = True
        '
        'btnFakturakladde
        '
        Me.btnFakturakladde.Location = New System.Drawing.Point(33, 19)
        Me.btnFakturakladde.Name = "btnFakturakladde"
        Me.btnFakturakladde.Size = New System.Drawing.Size(90, 23)
        Me.btnFakturakladde.TabIndex = 0
        Me.btnFakturakladde.Text = "Fakturakladde"
        Me.btnFakturakladde.UseVisualStyleBackColor = True
        '
        'gwAftaler
        '
        Me.gwAftaler.AllowUserToAddRows = False
        Me.gwAftaler.AllowUserToDeleteRows = False
        Me.gwAftaler.AllowUserToResizeColumns = False
        Me.gwAftaler.AllowUserToResizeRows = False
        Me.gwAftaler.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gwAftaler.AutoGenerateColumns = False
        Me.gwAftaler.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gwAftaler.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YdelseNavnDataGridViewTextBoxColumn, Me.AftaleIdent, Me.StartDatoDataGridViewTextBoxColumn, Me.colSlutDato, Me.OpkrævetTilDatoDataGridViewTextBoxColumn, Me.AfdelingNavnDataGridViewTextBoxColumn, Me.colYdelseIdent})
        Me.gwAftaler.DataSource = Me.ViewMedlemviewMedlemAftalerBindingSource
        Me.gwAftaler.Location = New System.Drawing.Point(17, 6)
        Me.gwAftaler.MultiSelect = False
        Me.gwAftaler.Name = "gwAftaler"
        Me.gwAftaler.ReadOnly = True
        Me.gwAftaler.RowHeadersVisible = False
        Me.gwAftaler.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gwAftaler.Size = New System.Drawing.Size(798, 181)
        Me.gwAftaler.TabIndex = 0
        '
        'YdelseNavnDataGridViewTextBoxColumn
        '
        Me.YdelseNavnDataGridViewTextBoxColumn.DataPropertyName = "YdelseNavn"
        Me.YdelseNavnDataGridViewTextBoxColumn.HeaderText = "Abonnement"
        Me.YdelseNavnDataGridViewTextBoxColumn.Name = "YdelseNavnDataGridViewTextBoxColumn"
        Me.YdelseNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.YdelseNavnDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.YdelseNavnDataGridViewTextBoxColumn.Width = 250
        '
        'AftaleIdent
        '
        Me.AftaleIdent.DataPropertyName = "Aftaleident"
        Me.AftaleIdent.HeaderText = "AftaleIdent"
        Me.AftaleIdent.MinimumWidth = 2
        Me.AftaleIdent.Name = "AftaleIdent"
        Me.AftaleIdent.ReadOnly = True
        Me.AftaleIdent.Visible = False
        Me.AftaleIdent.Width = 10
        '
        'StartDatoDataGridViewTextBoxColumn
        '
        Me.StartDatoDataGridViewTextBoxColumn.DataPropertyName = "StartDato"
        DataGridViewCellStyle2.Format = "d"
        Me.StartDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.StartDatoDataGridViewTextBoxColumn.HeaderText = "Startdato"
        Me.StartDatoDataGridViewTextBoxColumn.Name = "StartDatoDataGridViewTextBoxColumn"
        Me.StartDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.StartDatoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StartDatoDataGridViewTextBoxColumn.Width = 65
        '
        'colSlutDato
        '
        Me.colSlutDato.DataPropertyName = "SlutDato"
        DataGridViewCellStyle3.Format = "d"
        Me.colSlutDato.DefaultCellStyle = DataGridViewCellStyle3
        Me.colSlutDato.HeaderText = "Slutdato"
        Me.colSlutDato.Name = "colSlutDato"
        Me.colSlutDato.ReadOnly = True
        Me.colSlutDato.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSlutDato.Width = 65
        '
        'OpkrævetTilDatoDataGridViewTextBoxColumn
        '
        Me.OpkrævetTilDatoDataGridViewTextBoxColumn.DataPropertyName = "OpkrævetTilDato"
        DataGridViewCellStyle4.Format = "d"
        Me.OpkrævetTilDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.OpkrævetTilDatoDataGridViewTextBoxColumn.HeaderText = "Opgjort"
        Me.OpkrævetTilDatoDataGridViewTextBoxColumn.Name = "OpkrævetTilDatoDataGridViewTextBoxColumn"
        Me.OpkrævetTilDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpkrævetTilDatoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OpkrævetTilDatoDataGridViewTextBoxColumn.Width = 65
        '
        'AfdelingNavnDataGridViewTextBoxColumn
        '
        Me.AfdelingNavnDataGridViewTextBoxColumn.DataPropertyName = "AfdelingNavn"
        Me.AfdelingNavnDataGridViewTextBoxColumn.HeaderText = "Afdeling"
        Me.AfdelingNavnDataGridViewTextBoxColumn.Name = "AfdelingNavnDataGridViewTextBoxColumn"
        Me.AfdelingNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.AfdelingNavnDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AfdelingNavnDataGridViewTextBoxColumn.Width = 120
        '
        'colYdelseIdent
        '
        Me.colYdelseIdent.DataPropertyName = "YdelseIdent"
        Me.colYdelseIdent.HeaderText = "YdelseIdent"
        Me.colYdelseIdent.Name = "colYdelseIdent"
        Me.colYdelseIdent.ReadOnly = True
        Me.colYdelseIdent.Visible = False
        '
        'ViewMedlemviewMedlemAftalerBindingSource
        '
        Me.ViewMedlemviewMedlemAftalerBindingSource.DataMember = "viewMedlem_viewMedlemAftaler"
        Me.ViewMedlemviewMedlemAftalerBindingSource.DataSource = Me.ViewMedlemBindingSource
        '
        'gbKontoUdtog
        '
        Me.gbKontoUdtog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbKontoUdtog.Controls.Add(Me.ButtonMailKontoudtog)
        Me.gbKontoUdtog.Controls.Add(Me.ButtonVisKontoudtog)
        Me.gbKontoUdtog.Controls.Add(Me.btnUdskrivKontoUdtog)
        Me.gbKontoUdtog.Location = New System.Drawing.Point(676, 462)
        Me.gbKontoUdtog.Name = "gbKontoUdtog"
        Me.gbKontoUdtog.Size = New System.Drawing.Size(139, 112)
        Me.gbKontoUdtog.TabIndex = 6
        Me.gbKontoUdtog.TabStop = False
        Me.gbKontoUdtog.Text = "Kontoudtog"
        '
        'ButtonMailKontoudtog
        '
        Me.ButtonMailKontoudtog.Location = New System.Drawing.Point(33, 77)
        Me.ButtonMailKontoudtog.Name = "ButtonMailKontoudtog"
        Me.ButtonMailKontoudtog.Size = New System.Drawing.Size(90, 23)
        Me.ButtonMailKontoudtog.TabIndex = 2
        Me.ButtonMailKontoudtog.Text = "Send mail"
        Me.ButtonMailKontoudtog.UseVisualStyleBackColor = True
        Me.ButtonMailKontoudtog.Visible = False
        '
        'ButtonVisKontoudtog
        '
        Me.ButtonVisKontoudtog.Location = New System.Drawing.Point(33, 19)
        Me.ButtonVisKontoudtog.Name = "ButtonVisKontoudtog"
        Me.ButtonVisKontoudtog.Size = New System.Drawing.Size(90, 23)
        Me.ButtonVisKontoudtog.TabIndex = 0
        Me.ButtonVisKontoudtog.Text = "Vis udskrift"
        Me.ButtonVisKontoudtog.UseVisualStyleBackColor = True
        '
        'btnUdskrivKontoUdtog
        '
        Me.btnUdskrivKontoUdtog.Location = New System.Drawing.Point(33, 48)
        Me.btnUdskrivKontoUdtog.Name = "btnUdskrivKontoUdtog"
        Me.btnUdskrivKontoUdtog.Size = New System.Drawing.Size(90, 23)
        Me.btnUdskrivKontoUdtog.TabIndex = 1
        Me.btnUdskrivKontoUdtog.Text = "Udskriv"
        Me.btnUdskrivKontoUdtog.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 215)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Periode"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BogførDatoDataGridViewTextBoxColumn, Me.BilagNummer, Me.LangPosteringTextDataGridViewTextBoxColumn, Me.Beloeb, Me.PosteringType, Me.DataGridViewTextBoxColumn1, Me.swSpecial})
        Me.DataGridView1.DataSource = Me.ViewMedlemPosteringerBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(17, 243)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(653, 331)
        Me.DataGridView1.TabIndex = 3
        '
        'BogførDatoDataGridViewTextBoxColumn
        '
        Me.BogførDatoDataGridViewTextBoxColumn.DataPropertyName = "BogførDato"
        DataGridViewCellStyle5.Format = "d"
        Me.BogførDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.BogførDatoDataGridViewTextBoxColumn.HeaderText = "Bogført"
        Me.BogførDatoDataGridViewTextBoxColumn.Name = "BogførDatoDataGridViewTextBoxColumn"
        Me.BogførDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.BogførDatoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.BogførDatoDataGridViewTextBoxColumn.Width = 70
        '
        'BilagNummer
        '
        Me.BilagNummer.DataPropertyName = "BilagNummer"
        Me.BilagNummer.HeaderText = "Bilag"
        Me.BilagNummer.Name = "BilagNummer"
        Me.BilagNummer.ReadOnly = True
        Me.BilagNummer.Width = 80
        '
        'LangPosteringTextDataGridViewTextBoxColumn
        '
        Me.LangPosteringTextDataGridViewTextBoxColumn.DataPropertyName = "LangPosteringText"
        Me.LangPosteringTextDataGridViewTextBoxColumn.HeaderText = "Tekst"
        Me.LangPosteringTextDataGridViewTextBoxColumn.Name = "LangPosteringTextDataGridViewTextBoxColumn"
        Me.LangPosteringTextDataGridViewTextBoxColumn.ReadOnly = True
        Me.LangPosteringTextDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LangPosteringTextDataGridViewTextBoxColumn.Width = 250
        '
        'Beloeb
        '
        Me.Beloeb.DataPropertyName = "Beloeb"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.Beloeb.DefaultCellStyle = DataGridViewCellStyle6
        Me.Beloeb.HeaderText = "Beløb"
        Me.Beloeb.Name = "Beloeb"
        Me.Beloeb.ReadOnly = True
        '
        'PosteringType
        '
        Me.PosteringType.DataPropertyName = "PosteringType"
        Me.PosteringType.HeaderText = "PosteringType"
        Me.PosteringType.Name = "PosteringType"
        Me.PosteringType.ReadOnly = True
        Me.PosteringType.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MedlemIdent"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MedlemIdent"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'swSpecial
        '
        Me.swSpecial.DataPropertyName = "swSpecial"
        Me.swSpecial.HeaderText = "swSpecial"
        Me.swSpecial.Name = "swSpecial"
        Me.swSpecial.ReadOnly = True
        Me.swSpecial.Visible = False
        '
        'ViewMedlemPosteringerBindingSource
        '
        Me.ViewMedlemPosteringerBindingSource.DataMember = "viewMedlem_Posteringer"
        Me.ViewMedlemPosteringerBindingSource.DataSource = Me.ViewMedlemBindingSource
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(966, 580)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Udskrifter og Oversigter"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButtonPeriode)
        Me.GroupBox11.Controls.Add(Me.RadioButtonDato)
        Me.GroupBox11.Controls.Add(Me.DateTimePickerMedlemListe)
        Me.GroupBox11.Controls.Add(Me.Label18)
        Me.GroupBox11.Controls.Add(Me.ButtonVisMedlemListe)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 216)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(349, 132)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Medlemliste"
        '
        'RadioButtonPeriode
        '
        Me.RadioButtonPeriode.AutoSize = True
        Me.RadioButtonPeriode.Location = New System.Drawing.Point(9, 75)
        Me.RadioButtonPeriode.Name = "RadioButtonPeriode"
        Me.RadioButtonPeriode.Size = New System.Drawing.Size(138, 17)
        Me.RadioButtonPeriode.TabIndex = 4
        Me.RadioButtonPeriode.Text = "Indmeldte i kalenderåret"
        Me.RadioButtonPeriode.UseVisualStyleBackColor = True
        '
        'RadioButtonDato
        '
        Me.RadioButtonDato.AutoSize = True
        Me.RadioButtonDato.Checked = True
        Me.RadioButtonDato.Location = New System.Drawing.Point(9, 52)
        Me.RadioButtonDato.Name = "RadioButtonDato"
        Me.RadioButtonDato.Size = New System.Drawing.Size(146, 17)
        Me.RadioButtonDato.TabIndex = 3
        Me.RadioButtonDato.TabStop = True
        Me.RadioButtonDato.Text = "Indmeldte pr udskriftsdato"
        Me.RadioButtonDato.UseVisualStyleBackColor = True
        '
        'DateTimePickerMedlemListe
        '
        Me.DateTimePickerMedlemListe.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMedlemListe.Location = New System.Drawing.Point(81, 20)
        Me.DateTimePickerMedlemListe.Name = "DateTimePickerMedlemListe"
        Me.DateTimePickerMedlemListe.Size = New System.Drawing.Size(80, 20)
        Me.DateTimePickerMedlemListe.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Udskriftsdato"
        '
        'ButtonVisMedlemListe
        '
        Me.ButtonVisMedlemListe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonVisMedlemListe.Location = New System.Drawing.Point(268, 103)
        Me.ButtonVisMedlemListe.Name = "ButtonVisMedlemListe"
        Me.ButtonVisMedlemListe.Size = New System.Drawing.Size(75, 23)
        Me.ButtonVisMedlemListe.TabIndex = 0
        Me.ButtonVisMedlemListe.Text = "V&is"
        Me.ButtonVisMedlemListe.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.ButtonTilskudsBerettigede)
        Me.GroupBox7.Controls.Add(Me.DateTimePickerOpgoerDato)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownAldersGrense)
        Me.GroupBox7.Location = New System.Drawing.Point(361, 198)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(486, 369)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Medlems- og Aktivitetstilskud"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(6, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(402, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Der medtages kun aktive medlemmer med angivet fødselsdato i sammentællingerne."
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.RadioButtonOpgorPrDag)
        Me.GroupBox8.Controls.Add(Me.GroupBoxOpgorPrAar)
        Me.GroupBox8.Controls.Add(Me.RadioButtonOpgorAar)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 106)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(471, 229)
        Me.GroupBox8.TabIndex = 23
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Opgørelsesmetode"
        '
        'RadioButtonOpgorPrDag
        '
        Me.RadioButtonOpgorPrDag.AutoSize = True
        Me.RadioButtonOpgorPrDag.Checked = True
        Me.RadioButtonOpgorPrDag.Location = New System.Drawing.Point(6, 19)
        Me.RadioButtonOpgorPrDag.Name = "RadioButtonOpgorPrDag"
        Me.RadioButtonOpgorPrDag.Size = New System.Drawing.Size(458, 17)
        Me.RadioButtonOpgorPrDag.TabIndex = 20
        Me.RadioButtonOpgorPrDag.TabStop = True
        Me.RadioButtonOpgorPrDag.Text = "Opgørelse pr. opgørelsesdato. Medlemmer, der er indmeldt på opgørelsesdatoen medr" & _
    "egnes."
        Me.RadioButtonOpgorPrDag.UseVisualStyleBackColor = True
        '
        'GroupBoxOpgorPrAar
        '
        Me.GroupBoxOpgorPrAar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxOpgorPrAar.Controls.Add(Me.Label15)
        Me.GroupBoxOpgorPrAar.Controls.Add(Me.Label11)
        Me.GroupBoxOpgorPrAar.Controls.Add(Me.CheckBoxKrevetFakturering)
        Me.GroupBoxOpgorPrAar.Controls.Add(Me.ComboBoxKrevetKonto)
        Me.GroupBoxOpgorPrAar.Controls.Add(Me.Label12)
        Me.GroupBoxOpgorPrAar.Controls.Add(Me.Label14)
        Me.GroupBoxOpgorPrAar.Controls.Add(Me.NumericUpDownKrevedeMaaneder)
        Me.GroupBoxOpgorPrAar.Controls.Add(Me.CheckBoxKrevedeMaaneder)
        Me.GroupBoxOpgorPrAar.Location = New System.Drawing.Point(27, 83)
        Me.GroupBoxOpgorPrAar.Name = "GroupBoxOpgorPrAar"
        Me.GroupBoxOpgorPrAar.Size = New System.Drawing.Size(438, 140)
        Me.GroupBoxOpgorPrAar.TabIndex = 22
        Me.GroupBoxOpgorPrAar.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(26, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(167, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "(Der tælles påbegyndte måneder.)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(308, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Er der krav om, at medlemmet skal være opkrævet kontingent ?"
        '
        'CheckBoxKrevetFakturering
        '
        Me.CheckBoxKrevetFakturering.AutoSize = True
        Me.CheckBoxKrevetFakturering.Location = New System.Drawing.Point(9, 36)
        Me.CheckBoxKrevetFakturering.Name = "CheckBoxKrevetFakturering"
        Me.CheckBoxKrevetFakturering.Size = New System.Drawing.Size(223, 17)
        Me.CheckBoxKrevetFakturering.TabIndex = 3
        Me.CheckBoxKrevetFakturering.Text = "Medlemmet skal være faktureret på konto"
        Me.CheckBoxKrevetFakturering.UseVisualStyleBackColor = True
        '
        'ComboBoxKrevetKonto
        '
        Me.ComboBoxKrevetKonto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxKrevetKonto.DataSource = Me.TilskudKrevetKontoBindingSource
        Me.ComboBoxKrevetKonto.DisplayMember = "Konto"
        Me.ComboBoxKrevetKonto.FormattingEnabled = True
        Me.ComboBoxKrevetKonto.Location = New System.Drawing.Point(238, 32)
        Me.ComboBoxKrevetKonto.Name = "ComboBoxKrevetKonto"
        Me.ComboBoxKrevetKonto.Size = New System.Drawing.Size(194, 21)
        Me.ComboBoxKrevetKonto.TabIndex = 4
        Me.ComboBoxKrevetKonto.ValueMember = "KontoIdent"
        '
        'TilskudKrevetKontoBindingSource
        '
        Me.TilskudKrevetKontoBindingSource.DataMember = "TilskudKrevetKonto"
        Me.TilskudKrevetKontoBindingSource.DataSource = Me.DsStatistik
        '
        'DsStatistik
        '
        Me.DsStatistik.DataSetName = "dsStatistik"
        Me.DsStatistik.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(226, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Er der krav om minimum indmeldelsesperiode ?"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(314, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "måneder."
        '
        'NumericUpDownKrevedeMaaneder
        '
        Me.NumericUpDownKrevedeMaaneder.Location = New System.Drawing.Point(265, 94)
        Me.NumericUpDownKrevedeMaaneder.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericUpDownKrevedeMaaneder.Name = "NumericUpDownKrevedeMaaneder"
        Me.NumericUpDownKrevedeMaaneder.Size = New System.Drawing.Size(43, 20)
        Me.NumericUpDownKrevedeMaaneder.TabIndex = 14
        '
        'CheckBoxKrevedeMaaneder
        '
        Me.CheckBoxKrevedeMaaneder.AutoSize = True
        Me.CheckBoxKrevedeMaaneder.Location = New System.Drawing.Point(9, 97)
        Me.CheckBoxKrevedeMaaneder.Name = "CheckBoxKrevedeMaaneder"
        Me.CheckBoxKrevedeMaaneder.Size = New System.Drawing.Size(250, 17)
        Me.CheckBoxKrevedeMaaneder.TabIndex = 15
        Me.CheckBoxKrevedeMaaneder.Text = "Medlemmet skal minimum have været indmeldt i"
        Me.CheckBoxKrevedeMaaneder.UseVisualStyleBackColor = True
        '
        'RadioButtonOpgorAar
        '
        Me.RadioButtonOpgorAar.AutoSize = True
        Me.RadioButtonOpgorAar.Location = New System.Drawing.Point(6, 67)
        Me.RadioButtonOpgorAar.Name = "RadioButtonOpgorAar"
        Me.RadioButtonOpgorAar.Size = New System.Drawing.Size(394, 17)
        Me.RadioButtonOpgorAar.TabIndex = 21
        Me.RadioButtonOpgorAar.Text = "Opgørelse pr. år. Medlemmer der har været indmeldt i kalenderåret medregnes."
        Me.RadioButtonOpgorAar.UseVisualStyleBackColor = True
        '
        'ButtonTilskudsBerettigede
        '
        Me.ButtonTilskudsBerettigede.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonTilskudsBerettigede.Location = New System.Drawing.Point(372, 340)
        Me.ButtonTilskudsBerettigede.Name = "ButtonTilskudsBerettigede"
        Me.ButtonTilskudsBerettigede.Size = New System.Drawing.Size(108, 23)
        Me.ButtonTilskudsBerettigede.TabIndex = 18
        Me.ButtonTilskudsBerettigede.Text = "&Tilskudsoptælling"
        Me.ButtonTilskudsBerettigede.UseVisualStyleBackColor = True
        '
        'DateTimePickerOpgoerDato
        '
        Me.DateTimePickerOpgoerDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerOpgoerDato.Location = New System.Drawing.Point(201, 49)
        Me.DateTimePickerOpgoerDato.Name = "DateTimePickerOpgoerDato"
        Me.DateTimePickerOpgoerDato.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePickerOpgoerDato.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Opgørelsesdato"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(294, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "år."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(241, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Aktivitetstilskud - berettiget aldersgrænse:  Under "
        '
        'NumericUpDownAldersGrense
        '
        Me.NumericUpDownAldersGrense.Location = New System.Drawing.Point(253, 75)
        Me.NumericUpDownAldersGrense.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownAldersGrense.Name = "NumericUpDownAldersGrense"
        Me.NumericUpDownAldersGrense.Size = New System.Drawing.Size(35, 20)
        Me.NumericUpDownAldersGrense.TabIndex = 5
        Me.NumericUpDownAldersGrense.Value = New Decimal(New Integer() {26, 0, 0, 0})
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Location = New System.Drawing.Point(361, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(486, 186)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Sammentælling til Hovedforbund"
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.DateTimePickerSpecForbOpgorDato)
        Me.GroupBox10.Controls.Add(Me.ButtonSpecialForbundOpgorelse)
        Me.GroupBox10.Controls.Add(Me.Label17)
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.RadioButtonStatistikDato)
        Me.GroupBox10.Controls.Add(Me.RadioButtonStatistikPeriode)
        Me.GroupBox10.Location = New System.Drawing.Point(153, 18)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(326, 156)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Opgørelsesmetode"
        '
        'DateTimePickerSpecForbOpgorDato
        '
        Me.DateTimePickerSpecForbOpgorDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerSpecForbOpgorDato.Location = New System.Drawing.Point(93, 17)
        Me.DateTimePickerSpecForbOpgorDato.Name = "DateTimePickerSpecForbOpgorDato"
        Me.DateTimePickerSpecForbOpgorDato.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePickerSpecForbOpgorDato.TabIndex = 10
        '
        'ButtonSpecialForbundOpgorelse
        '
        Me.ButtonSpecialForbundOpgorelse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSpecialForbundOpgorelse.Location = New System.Drawing.Point(212, 127)
        Me.ButtonSpecialForbundOpgorelse.Name = "ButtonSpecialForbundOpgorelse"
        Me.ButtonSpecialForbundOpgorelse.Size = New System.Drawing.Size(108, 23)
        Me.ButtonSpecialForbundOpgorelse.TabIndex = 9
        Me.ButtonSpecialForbundOpgorelse.Text = "&Sammentælling"
        Me.ButtonSpecialForbundOpgorelse.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 13)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Opgørelsesdato"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 99)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(298, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Medlemmer, der har været indmeldt i kalenderåret medregnes."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(292, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Medlemmer, der er indmeldt på opgørelsesdatoen medtælles."
        '
        'RadioButtonStatistikDato
        '
        Me.RadioButtonStatistikDato.AutoSize = True
        Me.RadioButtonStatistikDato.Checked = True
        Me.RadioButtonStatistikDato.Location = New System.Drawing.Point(6, 43)
        Me.RadioButtonStatistikDato.Name = "RadioButtonStatistikDato"
        Me.RadioButtonStatistikDato.Size = New System.Drawing.Size(166, 17)
        Me.RadioButtonStatistikDato.TabIndex = 4
        Me.RadioButtonStatistikDato.TabStop = True
        Me.RadioButtonStatistikDato.Text = "Opgørelse pr. opgørelsesdato."
        Me.RadioButtonStatistikDato.UseVisualStyleBackColor = True
        '
        'RadioButtonStatistikPeriode
        '
        Me.RadioButtonStatistikPeriode.AutoSize = True
        Me.RadioButtonStatistikPeriode.Location = New System.Drawing.Point(6, 79)
        Me.RadioButtonStatistikPeriode.Name = "RadioButtonStatistikPeriode"
        Me.RadioButtonStatistikPeriode.Size = New System.Drawing.Size(100, 17)
        Me.RadioButtonStatistikPeriode.TabIndex = 5
        Me.RadioButtonStatistikPeriode.Text = "Opgørelse pr. år"
        Me.RadioButtonStatistikPeriode.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.ViewStatistikAldersGrupperDataGridView)
        Me.GroupBox9.Controls.Add(Me.ButtonRedigerAldersGruppering)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(141, 156)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Aldersgrupper"
        '
        'ViewStatistikAldersGrupperDataGridView
        '
        Me.ViewStatistikAldersGrupperDataGridView.AllowUserToAddRows = False
        Me.ViewStatistikAldersGrupperDataGridView.AllowUserToDeleteRows = False
        Me.ViewStatistikAldersGrupperDataGridView.AllowUserToResizeColumns = False
        Me.ViewStatistikAldersGrupperDataGridView.AllowUserToResizeRows = False
        Me.ViewStatistikAldersGrupperDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ViewStatistikAldersGrupperDataGridView.AutoGenerateColumns = False
        Me.ViewStatistikAldersGrupperDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ViewStatistikAldersGrupperDataGridView.ColumnHeadersVisible = False
        Me.ViewStatistikAldersGrupperDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TekstDataGridViewTextBoxColumn})
        Me.ViewStatistikAldersGrupperDataGridView.DataSource = Me.ViewStatistikAldersGrupperBindingSource
        Me.ViewStatistikAldersGrupperDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.ViewStatistikAldersGrupperDataGridView.Name = "ViewStatistikAldersGrupperDataGridView"
        Me.ViewStatistikAldersGrupperDataGridView.ReadOnly = True
        Me.ViewStatistikAldersGrupperDataGridView.RowHeadersVisible = False
        Me.ViewStatistikAldersGrupperDataGridView.Size = New System.Drawing.Size(129, 102)
        Me.ViewStatistikAldersGrupperDataGridView.TabIndex = 0
        '
        'TekstDataGridViewTextBoxColumn
        '
        Me.TekstDataGridViewTextBoxColumn.DataPropertyName = "Tekst"
        Me.TekstDataGridViewTextBoxColumn.HeaderText = "Tekst"
        Me.TekstDataGridViewTextBoxColumn.Name = "TekstDataGridViewTextBoxColumn"
        Me.TekstDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ViewStatistikAldersGrupperBindingSource
        '
        Me.ViewStatistikAldersGrupperBindingSource.DataMember = "viewStatistikAldersGrupper"
        Me.ViewStatistikAldersGrupperBindingSource.DataSource = Me.DsStatistik
        '
        'ButtonRedigerAldersGruppering
        '
        Me.ButtonRedigerAldersGruppering.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRedigerAldersGruppering.Location = New System.Drawing.Point(60, 127)
        Me.ButtonRedigerAldersGruppering.Name = "ButtonRedigerAldersGruppering"
        Me.ButtonRedigerAldersGruppering.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRedigerAldersGruppering.TabIndex = 2
        Me.ButtonRedigerAldersGruppering.Text = "&Redigér"
        Me.ButtonRedigerAldersGruppering.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.ButtonMailList)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.ButtonSendMail)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 134)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(349, 76)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Masseudsendelse"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Mailliste"
        '
        'ButtonMailList
        '
        Me.ButtonMailList.Location = New System.Drawing.Point(268, 48)
        Me.ButtonMailList.Name = "ButtonMailList"
        Me.ButtonMailList.Size = New System.Drawing.Size(75, 23)
        Me.ButtonMailList.TabIndex = 2
        Me.ButtonMailList.Text = "&Mailliste"
        Me.ButtonMailList.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Send fællesmail til flere medlemmer"
        '
        'ButtonSendMail
        '
        Me.ButtonSendMail.Location = New System.Drawing.Point(268, 19)
        Me.ButtonSendMail.Name = "ButtonSendMail"
        Me.ButtonSendMail.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSendMail.TabIndex = 0
        Me.ButtonSendMail.Text = "&Send mail"
        Me.ButtonSendMail.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.ButtonVisOpkrOversigt)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 70)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(349, 58)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Opkrævningsoversigt"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(167, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Hvordan opkræves medlemmerne"
        '
        'ButtonVisOpkrOversigt
        '
        Me.ButtonVisOpkrOversigt.Location = New System.Drawing.Point(268, 19)
        Me.ButtonVisOpkrOversigt.Name = "ButtonVisOpkrOversigt"
        Me.ButtonVisOpkrOversigt.Size = New System.Drawing.Size(75, 23)
        Me.ButtonVisOpkrOversigt.TabIndex = 0
        Me.ButtonVisOpkrOversigt.Text = "&Vis"
        Me.ButtonVisOpkrOversigt.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonPrintMedlemskort)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(349, 58)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Medlemskort"
        '
        'ButtonPrintMedlemskort
        '
        Me.ButtonPrintMedlemskort.Location = New System.Drawing.Point(268, 19)
        Me.ButtonPrintMedlemskort.Name = "ButtonPrintMedlemskort"
        Me.ButtonPrintMedlemskort.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPrintMedlemskort.TabIndex = 1
        Me.ButtonPrintMedlemskort.Text = "&Udskriv"
        Me.ButtonPrintMedlemskort.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(238, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Udskriv medlemskort til alle indmeldte medlemmer"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButtonAlle)
        Me.GroupBox4.Controls.Add(Me.RadioButtonUdmeldte)
        Me.GroupBox4.Controls.Add(Me.RadioButtonIndmeldte)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(470, 35)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Vis"
        '
        'RadioButtonAlle
        '
        Me.RadioButtonAlle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonAlle.AutoSize = True
        Me.RadioButtonAlle.Location = New System.Drawing.Point(198, 12)
        Me.RadioButtonAlle.Name = "RadioButtonAlle"
        Me.RadioButtonAlle.Size = New System.Drawing.Size(42, 17)
        Me.RadioButtonAlle.TabIndex = 2
        Me.RadioButtonAlle.Text = "Alle"
        Me.RadioButtonAlle.UseVisualStyleBackColor = True
        '
        'RadioButtonUdmeldte
        '
        Me.RadioButtonUdmeldte.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonUdmeldte.AutoSize = True
        Me.RadioButtonUdmeldte.Location = New System.Drawing.Point(102, 12)
        Me.RadioButtonUdmeldte.Name = "RadioButtonUdmeldte"
        Me.RadioButtonUdmeldte.Size = New System.Drawing.Size(70, 17)
        Me.RadioButtonUdmeldte.TabIndex = 1
        Me.RadioButtonUdmeldte.Text = "Udmeldte"
        Me.RadioButtonUdmeldte.UseVisualStyleBackColor = True
        '
        'RadioButtonIndmeldte
        '
        Me.RadioButtonIndmeldte.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonIndmeldte.AutoSize = True
        Me.RadioButtonIndmeldte.Checked = True
        Me.RadioButtonIndmeldte.Location = New System.Drawing.Point(6, 12)
        Me.RadioButtonIndmeldte.Name = "RadioButtonIndmeldte"
        Me.RadioButtonIndmeldte.Size = New System.Drawing.Size(71, 17)
        Me.RadioButtonIndmeldte.TabIndex = 0
        Me.RadioButtonIndmeldte.TabStop = True
        Me.RadioButtonIndmeldte.Text = "Indmeldte"
        Me.RadioButtonIndmeldte.UseVisualStyleBackColor = True
        '
        'MedlemNavnFilter
        '
        Me.MedlemNavnFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MedlemNavnFilter.Location = New System.Drawing.Point(62, 53)
        Me.MedlemNavnFilter.Name = "MedlemNavnFilter"
        Me.MedlemNavnFilter.Size = New System.Drawing.Size(198, 20)
        Me.MedlemNavnFilter.TabIndex = 2
        '
        'MedlemAdresseFilter
        '
        Me.MedlemAdresseFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MedlemAdresseFilter.Location = New System.Drawing.Point(262, 53)
        Me.MedlemAdresseFilter.Name = "MedlemAdresseFilter"
        Me.MedlemAdresseFilter.Size = New System.Drawing.Size(199, 20)
        Me.MedlemAdresseFilter.TabIndex = 3
        '
        'ViewMedlemTableAdapter
        '
        Me.ViewMedlemTableAdapter.ClearBeforeFill = True
        '
        'ViewMedlemAftalerTableAdapter
        '
        Me.ViewMedlemAftalerTableAdapter.ClearBeforeFill = True
        '
        'ViewMedlemAktiviteterTableAdapter
        '
        Me.ViewMedlemAktiviteterTableAdapter.ClearBeforeFill = True
        '
        'PosteringerTableAdapter
        '
        Me.PosteringerTableAdapter.ClearBeforeFill = True
        '
        'SaldiTableAdapter
        '
        Me.SaldiTableAdapter.ClearBeforeFill = True
        '
        'MedlemNrFilter
        '
        Me.MedlemNrFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MedlemNrFilter.Location = New System.Drawing.Point(12, 53)
        Me.MedlemNrFilter.Name = "MedlemNrFilter"
        Me.MedlemNrFilter.Size = New System.Drawing.Size(49, 20)
        Me.MedlemNrFilter.TabIndex = 1
        '
        'ViewStatistikAldersGrupperTableAdapter
        '
        Me.ViewStatistikAldersGrupperTableAdapter.ClearBeforeFill = True
        '
        'TilskudKrevetKontoTableAdapter
        '
        Me.TilskudKrevetKontoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsviewMedlemTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MedlCheckTableAdapter
        '
        Me.MedlCheckTableAdapter.ClearBeforeFill = True
        '
        'Medlem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1473, 630)
        Me.ControlBox = False
        Me.Controls.Add(Me.MedlemNrFilter)
        Me.Controls.Add(Me.MedlemAdresseFilter)
        Me.Controls.Add(Me.MedlemNavnFilter)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MedlemGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Medlem"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medlem"
        CType(Me.MedlemGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewMedlemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsviewMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabStamkort.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MedlCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAktiviteter.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewMedlemdsviewMedlemAktiviteterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKonto.ResumeLayout(False)
        Me.tabKonto.PerformLayout()
        Me.gbRykker.ResumeLayout(False)
        Me.gbRykker.PerformLayout()
        CType(Me.SaldiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewMedlemSaldiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAftaler.ResumeLayout(False)
        Me.gbBilag.ResumeLayout(False)
        Me.gbFakturering.ResumeLayout(False)
        CType(Me.gwAftaler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewMedlemviewMedlemAftalerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKontoUdtog.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewMedlemPosteringerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBoxOpgorPrAar.ResumeLayout(False)
        Me.GroupBoxOpgorPrAar.PerformLayout()
        CType(Me.TilskudKrevetKontoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsStatistik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKrevedeMaaneder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAldersGrense, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.ViewStatistikAldersGrupperDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewStatistikAldersGrupperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
