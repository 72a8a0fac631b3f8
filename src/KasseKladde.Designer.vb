Partial Class KasseKladde
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KasseKladde))
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.ButtonVisPosteringListe = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnBogforBilag = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.btnSletPostering = New System.Windows.Forms.Button()
        Me.btnRedigerPostering = New System.Windows.Forms.Button()
        Me.btnNyPostering = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnMarkerIngenPosteringer = New System.Windows.Forms.Button()
        Me.btnMarkerAllePosteringer = New System.Windows.Forms.Button()
        Me.gwPosteringOversigt = New System.Windows.Forms.DataGridView()
        Me.dgwBilagNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwBogforDato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwKredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwKoebsMoms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwSalgsMoms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwTmpBilagNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteringOversigtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKasseKladde = New IxdeRix.dsKasseKladde()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnMarkerAlleFakturKladder = New System.Windows.Forms.Button()
        Me.btnMarkerIngenFakturaKladder = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnUdskriv = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnFakturaKladdeBogfor = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FakturaForfaldDato = New System.Windows.Forms.DateTimePicker()
        Me.FakturaBogforDato = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnRedigerFakturaKladde = New System.Windows.Forms.Button()
        Me.btnNyFakturaKladde = New System.Windows.Forms.Button()
        Me.gwFakturaKladdeOversigt = New System.Windows.Forms.DataGridView()
        Me.MedlemNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FakturaBelob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FakturaMoms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FakturaIalt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FakturaKladdeOversigtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnTilbageForKladde = New System.Windows.Forms.Button()
        Me.btnFakturerAftaler = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AbonnementOpgorDato = New System.Windows.Forms.DateTimePicker()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxBilagNr = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnUdskrivIndbetalingListe = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.btnSletIndbetaling = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.btnBogforIndbetaling = New System.Windows.Forms.Button()
        Me.GroupBoxIndbetalingIndberetning = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxMedlemNummerSoeg = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxFakturaNummerSoeg = New System.Windows.Forms.TextBox()
        Me.ComboBoxMedlemNavn = New System.Windows.Forms.ComboBox()
        Me.MedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupMedlem = New IxdeRix.dslookupMedlem()
        Me.MedlemmerNavnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxMedlemNummer = New System.Windows.Forms.ComboBox()
        Me.cbIndbetalingMedlemAdresse = New Edneeis.Controls.MultiColumnComboBox()
        Me.MedlemmerAdresseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnRegistrerIndbetaling = New System.Windows.Forms.Button()
        Me.tbIndbetalingBelob = New System.Windows.Forms.TextBox()
        Me.tbDebitorSaldo = New System.Windows.Forms.TextBox()
        Me.tbIndbetalingPosteringsTekst = New System.Windows.Forms.TextBox()
        Me.dtpIndbetalingBogforDato = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.btnMarkerIngenIndbetalinger = New System.Windows.Forms.Button()
        Me.btnMarkerAlleIndbetalinger = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnVisPbsAdvis = New System.Windows.Forms.Button()
        Me.btnIndlasPBS = New System.Windows.Forms.Button()
        Me.gwIndbetalingsKladdeOversigt = New System.Windows.Forms.DataGridView()
        Me.PeriodeFra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedlemNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwMedlemNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangPosteringText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndbetalingBelob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteringIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteringType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BilagNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndbetalingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.FakturaKladdeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FakturaKladdeTableAdapter = New IxdeRix.dsKasseKladdeTableAdapters.FakturaKladdeTableAdapter()
        Me.IndbetalingTableAdapter = New IxdeRix.dsKasseKladdeTableAdapters.IndbetalingTableAdapter()
        Me.FakturaKladdeOversigtTableAdapter = New IxdeRix.dsKasseKladdeTableAdapters.FakturaKladdeOversigtTableAdapter()
        Me.PosteringOversigtTableAdapter = New IxdeRix.dsKasseKladdeTableAdapters.PosteringOversigtTableAdapter()
        Me.SkyldigeMedlemmerTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.SkyldigeMedlemmerTableAdapter()
        Me.SkyldigeMedlemmerNavnTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.SkyldigeMedlemmerNavnTableAdapter()
        Me.SkyldigeMedlemmerAdresseTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.SkyldigeMedlemmerAdresseTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.gwPosteringOversigt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosteringOversigtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKasseKladde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gwFakturaKladdeOversigt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FakturaKladdeOversigtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBoxIndbetalingIndberetning.SuspendLayout()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerNavnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerAdresseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.gwIndbetalingsKladdeOversigt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndbetalingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FakturaKladdeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1333, 642)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.gwPosteringOversigt)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1325, 616)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Posteringsbilag"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.ButtonVisPosteringListe)
        Me.GroupBox12.Location = New System.Drawing.Point(1120, 192)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(199, 52)
        Me.GroupBox12.TabIndex = 7
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Posteringsliste"
        '
        'ButtonVisPosteringListe
        '
        Me.ButtonVisPosteringListe.Location = New System.Drawing.Point(101, 19)
        Me.ButtonVisPosteringListe.Name = "ButtonVisPosteringListe"
        Me.ButtonVisPosteringListe.Size = New System.Drawing.Size(90, 23)
        Me.ButtonVisPosteringListe.TabIndex = 0
        Me.ButtonVisPosteringListe.Text = "Udskriv"
        Me.ButtonVisPosteringListe.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.btnBogforBilag)
        Me.GroupBox10.Location = New System.Drawing.Point(1120, 134)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(199, 52)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Bogfør markérede ..."
        '
        'btnBogforBilag
        '
        Me.btnBogforBilag.Location = New System.Drawing.Point(101, 19)
        Me.btnBogforBilag.Name = "btnBogforBilag"
        Me.btnBogforBilag.Size = New System.Drawing.Size(90, 23)
        Me.btnBogforBilag.TabIndex = 0
        Me.btnBogforBilag.Text = "&Bogfør"
        Me.btnBogforBilag.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.btnSletPostering)
        Me.GroupBox9.Controls.Add(Me.btnRedigerPostering)
        Me.GroupBox9.Controls.Add(Me.btnNyPostering)
        Me.GroupBox9.Location = New System.Drawing.Point(1120, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(199, 112)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Posteringer ..."
        '
        'btnSletPostering
        '
        Me.btnSletPostering.Location = New System.Drawing.Point(101, 77)
        Me.btnSletPostering.Name = "btnSletPostering"
        Me.btnSletPostering.Size = New System.Drawing.Size(90, 23)
        Me.btnSletPostering.TabIndex = 2
        Me.btnSletPostering.Text = "&Slet"
        Me.btnSletPostering.UseVisualStyleBackColor = True
        '
        'btnRedigerPostering
        '
        Me.btnRedigerPostering.Location = New System.Drawing.Point(101, 48)
        Me.btnRedigerPostering.Name = "btnRedigerPostering"
        Me.btnRedigerPostering.Size = New System.Drawing.Size(90, 23)
        Me.btnRedigerPostering.TabIndex = 0
        Me.btnRedigerPostering.Text = "&Redigér"
        Me.btnRedigerPostering.UseVisualStyleBackColor = True
        '
        'btnNyPostering
        '
        Me.btnNyPostering.Location = New System.Drawing.Point(101, 19)
        Me.btnNyPostering.Name = "btnNyPostering"
        Me.btnNyPostering.Size = New System.Drawing.Size(90, 23)
        Me.btnNyPostering.TabIndex = 1
        Me.btnNyPostering.Text = "&Ny"
        Me.btnNyPostering.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.btnMarkerIngenPosteringer)
        Me.GroupBox8.Controls.Add(Me.btnMarkerAllePosteringer)
        Me.GroupBox8.Location = New System.Drawing.Point(1120, 525)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(199, 81)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Markér ..."
        '
        'btnMarkerIngenPosteringer
        '
        Me.btnMarkerIngenPosteringer.Location = New System.Drawing.Point(101, 48)
        Me.btnMarkerIngenPosteringer.Name = "btnMarkerIngenPosteringer"
        Me.btnMarkerIngenPosteringer.Size = New System.Drawing.Size(90, 23)
        Me.btnMarkerIngenPosteringer.TabIndex = 1
        Me.btnMarkerIngenPosteringer.Text = "In&gen"
        Me.btnMarkerIngenPosteringer.UseVisualStyleBackColor = True
        '
        'btnMarkerAllePosteringer
        '
        Me.btnMarkerAllePosteringer.Location = New System.Drawing.Point(101, 19)
        Me.btnMarkerAllePosteringer.Name = "btnMarkerAllePosteringer"
        Me.btnMarkerAllePosteringer.Size = New System.Drawing.Size(90, 23)
        Me.btnMarkerAllePosteringer.TabIndex = 0
        Me.btnMarkerAllePosteringer.Text = "&Alle"
        Me.btnMarkerAllePosteringer.UseVisualStyleBackColor = True
        '
        'gwPosteringOversigt
        '
        Me.gwPosteringOversigt.AllowUserToAddRows = False
        Me.gwPosteringOversigt.AllowUserToDeleteRows = False
        Me.gwPosteringOversigt.AllowUserToResizeRows = False
        Me.gwPosteringOversigt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gwPosteringOversigt.AutoGenerateColumns = False
        Me.gwPosteringOversigt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gwPosteringOversigt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgwBilagNummer, Me.dgwBogforDato, Me.DebetDataGridViewTextBoxColumn, Me.dgwKredit, Me.dgwKoebsMoms, Me.dgwSalgsMoms, Me.dgwBalance, Me.dgwTmpBilagNummer})
        Me.gwPosteringOversigt.DataSource = Me.PosteringOversigtBindingSource
        Me.gwPosteringOversigt.Location = New System.Drawing.Point(18, 16)
        Me.gwPosteringOversigt.Name = "gwPosteringOversigt"
        Me.gwPosteringOversigt.ReadOnly = True
        Me.gwPosteringOversigt.RowHeadersVisible = False
        Me.gwPosteringOversigt.RowHeadersWidth = 20
        Me.gwPosteringOversigt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gwPosteringOversigt.Size = New System.Drawing.Size(1094, 590)
        Me.gwPosteringOversigt.TabIndex = 3
        '
        'dgwBilagNummer
        '
        Me.dgwBilagNummer.DataPropertyName = "BilagNummer"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.NullValue = Nothing
        Me.dgwBilagNummer.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgwBilagNummer.HeaderText = "Bilag Nr."
        Me.dgwBilagNummer.Name = "dgwBilagNummer"
        Me.dgwBilagNummer.ReadOnly = True
        Me.dgwBilagNummer.Width = 80
        '
        'dgwBogforDato
        '
        Me.dgwBogforDato.DataPropertyName = "tmpBogforDato"
        DataGridViewCellStyle2.Format = "d"
        Me.dgwBogforDato.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgwBogforDato.HeaderText = "Bogførdato"
        Me.dgwBogforDato.Name = "dgwBogforDato"
        Me.dgwBogforDato.ReadOnly = True
        Me.dgwBogforDato.Width = 80
        '
        'DebetDataGridViewTextBoxColumn
        '
        Me.DebetDataGridViewTextBoxColumn.DataPropertyName = "Debet"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.DebetDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.DebetDataGridViewTextBoxColumn.HeaderText = "Debet"
        Me.DebetDataGridViewTextBoxColumn.Name = "DebetDataGridViewTextBoxColumn"
        Me.DebetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'dgwKredit
        '
        Me.dgwKredit.DataPropertyName = "Kredit"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.dgwKredit.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgwKredit.HeaderText = "Kredit"
        Me.dgwKredit.Name = "dgwKredit"
        Me.dgwKredit.ReadOnly = True
        '
        'dgwKoebsMoms
        '
        Me.dgwKoebsMoms.DataPropertyName = "KoebsMoms"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.dgwKoebsMoms.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgwKoebsMoms.HeaderText = "Købsmoms"
        Me.dgwKoebsMoms.Name = "dgwKoebsMoms"
        Me.dgwKoebsMoms.ReadOnly = True
        '
        'dgwSalgsMoms
        '
        Me.dgwSalgsMoms.DataPropertyName = "SalgsMoms"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.dgwSalgsMoms.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgwSalgsMoms.HeaderText = "Salgsmoms"
        Me.dgwSalgsMoms.Name = "dgwSalgsMoms"
        Me.dgwSalgsMoms.ReadOnly = True
        '
        'dgwBalance
        '
        Me.dgwBalance.DataPropertyName = "Balance"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.dgwBalance.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgwBalance.HeaderText = "Balance"
        Me.dgwBalance.Name = "dgwBalance"
        Me.dgwBalance.ReadOnly = True
        '
        'dgwTmpBilagNummer
        '
        Me.dgwTmpBilagNummer.DataPropertyName = "TmpBilagNummer"
        Me.dgwTmpBilagNummer.HeaderText = "TmpBilagNummer"
        Me.dgwTmpBilagNummer.Name = "dgwTmpBilagNummer"
        Me.dgwTmpBilagNummer.ReadOnly = True
        Me.dgwTmpBilagNummer.Visible = False
        '
        'PosteringOversigtBindingSource
        '
        Me.PosteringOversigtBindingSource.DataMember = "PosteringOversigt"
        Me.PosteringOversigtBindingSource.DataSource = Me.DsKasseKladde
        '
        'DsKasseKladde
        '
        Me.DsKasseKladde.DataSetName = "dsKasseKladde"
        Me.DsKasseKladde.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.gwFakturaKladdeOversigt)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1325, 616)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Fakturakladder"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.btnMarkerAlleFakturKladder)
        Me.GroupBox5.Controls.Add(Me.btnMarkerIngenFakturaKladder)
        Me.GroupBox5.Location = New System.Drawing.Point(1120, 484)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(199, 81)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Markér ..."
        '
        'btnMarkerAlleFakturKladder
        '
        Me.btnMarkerAlleFakturKladder.Location = New System.Drawing.Point(101, 19)
        Me.btnMarkerAlleFakturKladder.Name = "btnMarkerAlleFakturKladder"
        Me.btnMarkerAlleFakturKladder.Size = New System.Drawing.Size(90, 23)
        Me.btnMarkerAlleFakturKladder.TabIndex = 1
        Me.btnMarkerAlleFakturKladder.Text = "&Alle"
        Me.btnMarkerAlleFakturKladder.UseVisualStyleBackColor = True
        '
        'btnMarkerIngenFakturaKladder
        '
        Me.btnMarkerIngenFakturaKladder.Location = New System.Drawing.Point(101, 48)
        Me.btnMarkerIngenFakturaKladder.Name = "btnMarkerIngenFakturaKladder"
        Me.btnMarkerIngenFakturaKladder.Size = New System.Drawing.Size(90, 23)
        Me.btnMarkerIngenFakturaKladder.TabIndex = 0
        Me.btnMarkerIngenFakturaKladder.Text = "In&gen"
        Me.btnMarkerIngenFakturaKladder.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.btnUdskriv)
        Me.GroupBox4.Location = New System.Drawing.Point(1120, 330)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(199, 52)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Udskriv kladdeliste"
        '
        'btnUdskriv
        '
        Me.btnUdskriv.Location = New System.Drawing.Point(101, 19)
        Me.btnUdskriv.Name = "btnUdskriv"
        Me.btnUdskriv.Size = New System.Drawing.Size(90, 23)
        Me.btnUdskriv.TabIndex = 0
        Me.btnUdskriv.Text = "&Udskriv"
        Me.btnUdskriv.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.btnFakturaKladdeBogfor)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.FakturaForfaldDato)
        Me.GroupBox3.Controls.Add(Me.FakturaBogforDato)
        Me.GroupBox3.Location = New System.Drawing.Point(1120, 216)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(199, 108)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Bogfør markérede kladder"
        '
        'btnFakturaKladdeBogfor
        '
        Me.btnFakturaKladdeBogfor.Location = New System.Drawing.Point(101, 71)
        Me.btnFakturaKladdeBogfor.Name = "btnFakturaKladdeBogfor"
        Me.btnFakturaKladdeBogfor.Size = New System.Drawing.Size(90, 23)
        Me.btnFakturaKladdeBogfor.TabIndex = 8
        Me.btnFakturaKladdeBogfor.Text = "Bogfør"
        Me.btnFakturaKladdeBogfor.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Forfaldsdato"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Bogføringsdato"
        '
        'FakturaForfaldDato
        '
        Me.FakturaForfaldDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FakturaForfaldDato.Location = New System.Drawing.Point(101, 45)
        Me.FakturaForfaldDato.Name = "FakturaForfaldDato"
        Me.FakturaForfaldDato.Size = New System.Drawing.Size(90, 20)
        Me.FakturaForfaldDato.TabIndex = 1
        '
        'FakturaBogforDato
        '
        Me.FakturaBogforDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FakturaBogforDato.Location = New System.Drawing.Point(101, 19)
        Me.FakturaBogforDato.Name = "FakturaBogforDato"
        Me.FakturaBogforDato.Size = New System.Drawing.Size(90, 20)
        Me.FakturaBogforDato.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnRedigerFakturaKladde)
        Me.GroupBox2.Controls.Add(Me.btnNyFakturaKladde)
        Me.GroupBox2.Location = New System.Drawing.Point(1120, 129)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(199, 81)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Manuel behandling"
        '
        'btnRedigerFakturaKladde
        '
        Me.btnRedigerFakturaKladde.Location = New System.Drawing.Point(101, 48)
        Me.btnRedigerFakturaKladde.Name = "btnRedigerFakturaKladde"
        Me.btnRedigerFakturaKladde.Size = New System.Drawing.Size(90, 23)
        Me.btnRedigerFakturaKladde.TabIndex = 1
        Me.btnRedigerFakturaKladde.Text = "&Redigér"
        Me.btnRedigerFakturaKladde.UseVisualStyleBackColor = True
        '
        'btnNyFakturaKladde
        '
        Me.btnNyFakturaKladde.Location = New System.Drawing.Point(101, 19)
        Me.btnNyFakturaKladde.Name = "btnNyFakturaKladde"
        Me.btnNyFakturaKladde.Size = New System.Drawing.Size(90, 23)
        Me.btnNyFakturaKladde.TabIndex = 0
        Me.btnNyFakturaKladde.Text = "&Ny"
        Me.btnNyFakturaKladde.UseVisualStyleBackColor = True
        '
        'gwFakturaKladdeOversigt
        '
        Me.gwFakturaKladdeOversigt.AllowUserToAddRows = False
        Me.gwFakturaKladdeOversigt.AllowUserToDeleteRows = False
        Me.gwFakturaKladdeOversigt.AllowUserToResizeColumns = False
        Me.gwFakturaKladdeOversigt.AllowUserToResizeRows = False
        Me.gwFakturaKladdeOversigt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gwFakturaKladdeOversigt.AutoGenerateColumns = False
        Me.gwFakturaKladdeOversigt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gwFakturaKladdeOversigt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MedlemNummer, Me.MedlemIdent, Me.MedlemNavn, Me.FakturaBelob, Me.FakturaMoms, Me.FakturaIalt, Me.DataGridViewTextBoxColumn1})
        Me.gwFakturaKladdeOversigt.DataSource = Me.FakturaKladdeOversigtBindingSource
        Me.gwFakturaKladdeOversigt.Location = New System.Drawing.Point(18, 16)
        Me.gwFakturaKladdeOversigt.Name = "gwFakturaKladdeOversigt"
        Me.gwFakturaKladdeOversigt.ReadOnly = True
        Me.gwFakturaKladdeOversigt.RowHeadersVisible = False
        Me.gwFakturaKladdeOversigt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gwFakturaKladdeOversigt.Size = New System.Drawing.Size(1094, 549)
        Me.gwFakturaKladdeOversigt.TabIndex = 3
        '
        'MedlemNummer
        '
        Me.MedlemNummer.DataPropertyName = "MedlemNummer"
        Me.MedlemNummer.HeaderText = "Nr."
        Me.MedlemNummer.Name = "MedlemNummer"
        Me.MedlemNummer.ReadOnly = True
        Me.MedlemNummer.Width = 70
        '
        'MedlemIdent
        '
        Me.MedlemIdent.DataPropertyName = "MedlemIdent"
        Me.MedlemIdent.HeaderText = "MedlemIdent"
        Me.MedlemIdent.Name = "MedlemIdent"
        Me.MedlemIdent.ReadOnly = True
        Me.MedlemIdent.Visible = False
        '
        'MedlemNavn
        '
        Me.MedlemNavn.DataPropertyName = "MedlemNavn"
        Me.MedlemNavn.HeaderText = "MedlemNavn"
        Me.MedlemNavn.Name = "MedlemNavn"
        Me.MedlemNavn.ReadOnly = True
        Me.MedlemNavn.Width = 150
        '
        'FakturaBelob
        '
        Me.FakturaBelob.DataPropertyName = "Belob"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "n2"
        Me.FakturaBelob.DefaultCellStyle = DataGridViewCellStyle10
        Me.FakturaBelob.HeaderText = "Beløb"
        Me.FakturaBelob.Name = "FakturaBelob"
        Me.FakturaBelob.ReadOnly = True
        Me.FakturaBelob.Width = 80
        '
        'FakturaMoms
        '
        Me.FakturaMoms.DataPropertyName = "Moms"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "n2"
        Me.FakturaMoms.DefaultCellStyle = DataGridViewCellStyle11
        Me.FakturaMoms.HeaderText = "Moms"
        Me.FakturaMoms.Name = "FakturaMoms"
        Me.FakturaMoms.ReadOnly = True
        Me.FakturaMoms.Width = 80
        '
        'FakturaIalt
        '
        Me.FakturaIalt.DataPropertyName = "Total"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "n2"
        Me.FakturaIalt.DefaultCellStyle = DataGridViewCellStyle1
        Me.FakturaIalt.HeaderText = "Ialt"
        Me.FakturaIalt.Name = "FakturaIalt"
        Me.FakturaIalt.ReadOnly = True
        Me.FakturaIalt.Width = 80
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LangPosteringText"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tekst"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'FakturaKladdeOversigtBindingSource
        '
        Me.FakturaKladdeOversigtBindingSource.DataMember = "FakturaKladdeOversigt"
        Me.FakturaKladdeOversigtBindingSource.DataSource = Me.DsKasseKladde
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnTilbageForKladde)
        Me.GroupBox1.Controls.Add(Me.btnFakturerAftaler)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.AbonnementOpgorDato)
        Me.GroupBox1.Location = New System.Drawing.Point(1120, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(199, 107)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Abonnementer ..."
        '
        'btnTilbageForKladde
        '
        Me.btnTilbageForKladde.Location = New System.Drawing.Point(101, 74)
        Me.btnTilbageForKladde.Name = "btnTilbageForKladde"
        Me.btnTilbageForKladde.Size = New System.Drawing.Size(90, 23)
        Me.btnTilbageForKladde.TabIndex = 3
        Me.btnTilbageForKladde.Text = "&Tilbagefør"
        Me.btnTilbageForKladde.UseVisualStyleBackColor = True
        '
        'btnFakturerAftaler
        '
        Me.btnFakturerAftaler.Location = New System.Drawing.Point(101, 45)
        Me.btnFakturerAftaler.Name = "btnFakturerAftaler"
        Me.btnFakturerAftaler.Size = New System.Drawing.Size(90, 23)
        Me.btnFakturerAftaler.TabIndex = 0
        Me.btnFakturerAftaler.Text = "&Opgør"
        Me.btnFakturerAftaler.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Opgørelsesdato"
        '
        'AbonnementOpgorDato
        '
        Me.AbonnementOpgorDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AbonnementOpgorDato.Location = New System.Drawing.Point(101, 19)
        Me.AbonnementOpgorDato.Name = "AbonnementOpgorDato"
        Me.AbonnementOpgorDato.Size = New System.Drawing.Size(90, 20)
        Me.AbonnementOpgorDato.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.TextBoxBilagNr)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.GroupBox13)
        Me.TabPage3.Controls.Add(Me.GroupBoxIndbetalingIndberetning)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.gwIndbetalingsKladdeOversigt)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1325, 616)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Indbetalingskladder"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Bilag nr."
        '
        'TextBoxBilagNr
        '
        Me.TextBoxBilagNr.Location = New System.Drawing.Point(66, 13)
        Me.TextBoxBilagNr.Name = "TextBoxBilagNr"
        Me.TextBoxBilagNr.ReadOnly = True
        Me.TextBoxBilagNr.Size = New System.Drawing.Size(67, 20)
        Me.TextBoxBilagNr.TabIndex = 7
        Me.TextBoxBilagNr.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.btnUdskrivIndbetalingListe)
        Me.GroupBox7.Location = New System.Drawing.Point(1112, 155)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(199, 52)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Indbetalingsliste ..."
        '
        'btnUdskrivIndbetalingListe
        '
        Me.btnUdskrivIndbetalingListe.Location = New System.Drawing.Point(101, 19)
        Me.btnUdskrivIndbetalingListe.Name = "btnUdskrivIndbetalingListe"
        Me.btnUdskrivIndbetalingListe.Size = New System.Drawing.Size(90, 23)
        Me.btnUdskrivIndbetalingListe.TabIndex = 0
        Me.btnUdskrivIndbetalingListe.TabStop = False
        Me.btnUdskrivIndbetalingListe.Text = "&Udskriv"
        Me.btnUdskrivIndbetalingListe.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.btnSletIndbetaling)
        Me.GroupBox14.Location = New System.Drawing.Point(1112, 39)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(199, 52)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Slet markérede indbetalinger ..."
        '
        'btnSletIndbetaling
        '
        Me.btnSletIndbetaling.Location = New System.Drawing.Point(101, 19)
        Me.btnSletIndbetaling.Name = "btnSletIndbetaling"
        Me.btnSletIndbetaling.Size = New System.Drawing.Size(90, 23)
        Me.btnSletIndbetaling.TabIndex = 0
        Me.btnSletIndbetaling.TabStop = False
        Me.btnSletIndbetaling.Text = "&Slet"
        Me.btnSletIndbetaling.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.btnBogforIndbetaling)
        Me.GroupBox13.Location = New System.Drawing.Point(1112, 97)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(199, 52)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Bogfør markérede indbetalinger ..."
        '
        'btnBogforIndbetaling
        '
        Me.btnBogforIndbetaling.Location = New System.Drawing.Point(101, 19)
        Me.btnBogforIndbetaling.Name = "btnBogforIndbetaling"
        Me.btnBogforIndbetaling.Size = New System.Drawing.Size(90, 23)
        Me.btnBogforIndbetaling.TabIndex = 0
        Me.btnBogforIndbetaling.TabStop = False
        Me.btnBogforIndbetaling.Text = "&Bogfør"
        Me.btnBogforIndbetaling.UseVisualStyleBackColor = True
        '
        'GroupBoxIndbetalingIndberetning
        '
        Me.GroupBoxIndbetalingIndberetning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label13)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.TextBoxMedlemNummerSoeg)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label12)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.TextBoxFakturaNummerSoeg)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.ComboBoxMedlemNavn)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.ComboBoxMedlemNummer)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.cbIndbetalingMedlemAdresse)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label11)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label10)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label9)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label8)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label7)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label6)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.Label5)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.btnRegistrerIndbetaling)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.tbIndbetalingBelob)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.tbDebitorSaldo)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.tbIndbetalingPosteringsTekst)
        Me.GroupBoxIndbetalingIndberetning.Controls.Add(Me.dtpIndbetalingBogforDato)
        Me.GroupBoxIndbetalingIndberetning.Location = New System.Drawing.Point(18, 539)
        Me.GroupBoxIndbetalingIndberetning.Name = "GroupBoxIndbetalingIndberetning"
        Me.GroupBoxIndbetalingIndberetning.Size = New System.Drawing.Size(1293, 64)
        Me.GroupBoxIndbetalingIndberetning.TabIndex = 0
        Me.GroupBoxIndbetalingIndberetning.TabStop = False
        Me.GroupBoxIndbetalingIndberetning.Text = "Registrér indbetalinger"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(324, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Medlem nr."
        '
        'TextBoxMedlemNummerSoeg
        '
        Me.TextBoxMedlemNummerSoeg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxMedlemNummerSoeg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMedlemNummerSoeg.Location = New System.Drawing.Point(327, 33)
        Me.TextBoxMedlemNummerSoeg.Name = "TextBoxMedlemNummerSoeg"
        Me.TextBoxMedlemNummerSoeg.Size = New System.Drawing.Size(63, 20)
        Me.TextBoxMedlemNummerSoeg.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(255, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Faktura nr."
        '
        'TextBoxFakturaNummerSoeg
        '
        Me.TextBoxFakturaNummerSoeg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxFakturaNummerSoeg.Location = New System.Drawing.Point(258, 33)
        Me.TextBoxFakturaNummerSoeg.Name = "TextBoxFakturaNummerSoeg"
        Me.TextBoxFakturaNummerSoeg.Size = New System.Drawing.Size(63, 20)
        Me.TextBoxFakturaNummerSoeg.TabIndex = 0
        '
        'ComboBoxMedlemNavn
        '
        Me.ComboBoxMedlemNavn.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBoxMedlemNavn.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxMedlemNavn.DataSource = Me.MedlemmerNavnBindingSource
        Me.ComboBoxMedlemNavn.DisplayMember = "MedlemNavn"
        Me.ComboBoxMedlemNavn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMedlemNavn.FormattingEnabled = True
        Me.ComboBoxMedlemNavn.Location = New System.Drawing.Point(479, 33)
        Me.ComboBoxMedlemNavn.MaxDropDownItems = 32
        Me.ComboBoxMedlemNavn.Name = "ComboBoxMedlemNavn"
        Me.ComboBoxMedlemNavn.Size = New System.Drawing.Size(159, 21)
        Me.ComboBoxMedlemNavn.TabIndex = 3
        Me.ComboBoxMedlemNavn.ValueMember = "MedlemIdent"
        '
        'MedlemmerBindingSource
        '
        Me.MedlemmerBindingSource.DataMember = "SkyldigeMedlemmer"
        Me.MedlemmerBindingSource.DataSource = Me.DslookupMedlem
        '
        'DslookupMedlem
        '
        Me.DslookupMedlem.DataSetName = "dslookupMedlem"
        Me.DslookupMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MedlemmerNavnBindingSource
        '
        Me.MedlemmerNavnBindingSource.DataMember = "SkyldigeMedlemmerNavn"
        Me.MedlemmerNavnBindingSource.DataSource = Me.DslookupMedlem
        '
        'ComboBoxMedlemNummer
        '
        Me.ComboBoxMedlemNummer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBoxMedlemNummer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxMedlemNummer.DataSource = Me.MedlemmerBindingSource
        Me.ComboBoxMedlemNummer.DisplayMember = "MedlemNummer"
        Me.ComboBoxMedlemNummer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMedlemNummer.FormattingEnabled = True
        Me.ComboBoxMedlemNummer.Location = New System.Drawing.Point(396, 33)
        Me.ComboBoxMedlemNummer.MaxDropDownItems = 32
        Me.ComboBoxMedlemNummer.Name = "ComboBoxMedlemNummer"
        Me.ComboBoxMedlemNummer.Size = New System.Drawing.Size(77, 21)
        Me.ComboBoxMedlemNummer.TabIndex = 2
        Me.ComboBoxMedlemNummer.ValueMember = "MedlemIdent"
        '
        'cbIndbetalingMedlemAdresse
        '
        Me.cbIndbetalingMedlemAdresse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbIndbetalingMedlemAdresse.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbIndbetalingMedlemAdresse.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.cbIndbetalingMedlemAdresse.Columns.Add(CType(resources.GetObject("cbIndbetalingMedlemAdresse.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbIndbetalingMedlemAdresse.Columns.Add(CType(resources.GetObject("cbIndbetalingMedlemAdresse.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbIndbetalingMedlemAdresse.Columns.Add(CType(resources.GetObject("cbIndbetalingMedlemAdresse.Columns2"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbIndbetalingMedlemAdresse.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "MedlemIdent", True))
        Me.cbIndbetalingMedlemAdresse.DataSource = Me.MedlemmerAdresseBindingSource
        Me.cbIndbetalingMedlemAdresse.DisplayMember = "MedlemAdresse"
        Me.cbIndbetalingMedlemAdresse.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbIndbetalingMedlemAdresse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIndbetalingMedlemAdresse.FormattingEnabled = True
        Me.cbIndbetalingMedlemAdresse.ImageIndexMember = ""
        Me.cbIndbetalingMedlemAdresse.ImageList = Nothing
        Me.cbIndbetalingMedlemAdresse.Location = New System.Drawing.Point(645, 33)
        Me.cbIndbetalingMedlemAdresse.MaxDropDownItems = 30
        Me.cbIndbetalingMedlemAdresse.Name = "cbIndbetalingMedlemAdresse"
        Me.cbIndbetalingMedlemAdresse.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.cbIndbetalingMedlemAdresse.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.cbIndbetalingMedlemAdresse.ShowColumnHeader = False
        Me.cbIndbetalingMedlemAdresse.ShowColumns = True
        Me.cbIndbetalingMedlemAdresse.ShowImageInText = False
        Me.cbIndbetalingMedlemAdresse.Size = New System.Drawing.Size(155, 21)
        Me.cbIndbetalingMedlemAdresse.TabIndex = 4
        Me.cbIndbetalingMedlemAdresse.ValueMember = "MedlemIdent"
        '
        'MedlemmerAdresseBindingSource
        '
        Me.MedlemmerAdresseBindingSource.DataMember = "SkyldigeMedlemmerAdresse"
        Me.MedlemmerAdresseBindingSource.DataSource = Me.DslookupMedlem
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Bogførdato"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(94, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Posteringstekst"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(393, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Medlem nr."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(477, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Medlem navn"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(639, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Medlem adresse"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(803, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Saldo"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(909, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Beløb"
        '
        'btnRegistrerIndbetaling
        '
        Me.btnRegistrerIndbetaling.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegistrerIndbetaling.Location = New System.Drawing.Point(1195, 30)
        Me.btnRegistrerIndbetaling.Name = "btnRegistrerIndbetaling"
        Me.btnRegistrerIndbetaling.Size = New System.Drawing.Size(90, 23)
        Me.btnRegistrerIndbetaling.TabIndex = 7
        Me.btnRegistrerIndbetaling.Text = "&Registrér"
        Me.btnRegistrerIndbetaling.UseVisualStyleBackColor = True
        '
        'tbIndbetalingBelob
        '
        Me.tbIndbetalingBelob.Location = New System.Drawing.Point(912, 33)
        Me.tbIndbetalingBelob.Name = "tbIndbetalingBelob"
        Me.tbIndbetalingBelob.Size = New System.Drawing.Size(100, 20)
        Me.tbIndbetalingBelob.TabIndex = 6
        '
        'tbDebitorSaldo
        '
        Me.tbDebitorSaldo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDebitorSaldo.ForeColor = System.Drawing.Color.Blue
        Me.tbDebitorSaldo.Location = New System.Drawing.Point(806, 33)
        Me.tbDebitorSaldo.Name = "tbDebitorSaldo"
        Me.tbDebitorSaldo.ReadOnly = True
        Me.tbDebitorSaldo.Size = New System.Drawing.Size(100, 20)
        Me.tbDebitorSaldo.TabIndex = 5
        Me.tbDebitorSaldo.TabStop = False
        '
        'tbIndbetalingPosteringsTekst
        '
        Me.tbIndbetalingPosteringsTekst.Location = New System.Drawing.Point(97, 32)
        Me.tbIndbetalingPosteringsTekst.MaxLength = 43
        Me.tbIndbetalingPosteringsTekst.Name = "tbIndbetalingPosteringsTekst"
        Me.tbIndbetalingPosteringsTekst.Size = New System.Drawing.Size(155, 20)
        Me.tbIndbetalingPosteringsTekst.TabIndex = 9
        '
        'dtpIndbetalingBogforDato
        '
        Me.dtpIndbetalingBogforDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpIndbetalingBogforDato.Location = New System.Drawing.Point(6, 32)
        Me.dtpIndbetalingBogforDato.Name = "dtpIndbetalingBogforDato"
        Me.dtpIndbetalingBogforDato.Size = New System.Drawing.Size(85, 20)
        Me.dtpIndbetalingBogforDato.TabIndex = 8
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.btnMarkerIngenIndbetalinger)
        Me.GroupBox11.Controls.Add(Me.btnMarkerAlleIndbetalinger)
        Me.GroupBox11.Location = New System.Drawing.Point(1112, 452)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(199, 81)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Markér ..."
        Me.GroupBox11.Visible = False
        '
        'btnMarkerIngenIndbetalinger
        '
        Me.btnMarkerIngenIndbetalinger.Location = New System.Drawing.Point(101, 48)
        Me.btnMarkerIngenIndbetalinger.Name = "btnMarkerIngenIndbetalinger"
        Me.btnMarkerIngenIndbetalinger.Size = New System.Drawing.Size(90, 23)
        Me.btnMarkerIngenIndbetalinger.TabIndex = 1
        Me.btnMarkerIngenIndbetalinger.Text = "In&gen"
        Me.btnMarkerIngenIndbetalinger.UseVisualStyleBackColor = True
        '
        'btnMarkerAlleIndbetalinger
        '
        Me.btnMarkerAlleIndbetalinger.Location = New System.Drawing.Point(101, 19)
        Me.btnMarkerAlleIndbetalinger.Name = "btnMarkerAlleIndbetalinger"
        Me.btnMarkerAlleIndbetalinger.Size = New System.Drawing.Size(90, 23)
        Me.btnMarkerAlleIndbetalinger.TabIndex = 0
        Me.btnMarkerAlleIndbetalinger.Text = "&Alle"
        Me.btnMarkerAlleIndbetalinger.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.btnVisPbsAdvis)
        Me.GroupBox6.Controls.Add(Me.btnIndlasPBS)
        Me.GroupBox6.Location = New System.Drawing.Point(1112, 213)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(199, 84)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "PBS ..."
        '
        'btnVisPbsAdvis
        '
        Me.btnVisPbsAdvis.Location = New System.Drawing.Point(101, 48)
        Me.btnVisPbsAdvis.Name = "btnVisPbsAdvis"
        Me.btnVisPbsAdvis.Size = New System.Drawing.Size(90, 23)
        Me.btnVisPbsAdvis.TabIndex = 2
        Me.btnVisPbsAdvis.TabStop = False
        Me.btnVisPbsAdvis.Text = "&Advis"
        Me.btnVisPbsAdvis.UseVisualStyleBackColor = True
        '
        'btnIndlasPBS
        '
        Me.btnIndlasPBS.Location = New System.Drawing.Point(101, 19)
        Me.btnIndlasPBS.Name = "btnIndlasPBS"
        Me.btnIndlasPBS.Size = New System.Drawing.Size(90, 23)
        Me.btnIndlasPBS.TabIndex = 1
        Me.btnIndlasPBS.TabStop = False
        Me.btnIndlasPBS.Text = "&Indlæs fil"
        Me.btnIndlasPBS.UseVisualStyleBackColor = True
        '
        'gwIndbetalingsKladdeOversigt
        '
        Me.gwIndbetalingsKladdeOversigt.AllowUserToAddRows = False
        Me.gwIndbetalingsKladdeOversigt.AllowUserToDeleteRows = False
        Me.gwIndbetalingsKladdeOversigt.AllowUserToResizeColumns = False
        Me.gwIndbetalingsKladdeOversigt.AllowUserToResizeRows = False
        Me.gwIndbetalingsKladdeOversigt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gwIndbetalingsKladdeOversigt.AutoGenerateColumns = False
        Me.gwIndbetalingsKladdeOversigt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gwIndbetalingsKladdeOversigt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PeriodeFra, Me.MedlemNr, Me.dgwMedlemNavn, Me.LangPosteringText, Me.IndbetalingBelob, Me.PosteringIdent, Me.PosteringType, Me.BilagNummer})
        Me.gwIndbetalingsKladdeOversigt.DataSource = Me.IndbetalingBindingSource
        Me.gwIndbetalingsKladdeOversigt.Location = New System.Drawing.Point(18, 39)
        Me.gwIndbetalingsKladdeOversigt.Name = "gwIndbetalingsKladdeOversigt"
        Me.gwIndbetalingsKladdeOversigt.ReadOnly = True
        Me.gwIndbetalingsKladdeOversigt.RowHeadersVisible = False
        Me.gwIndbetalingsKladdeOversigt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gwIndbetalingsKladdeOversigt.Size = New System.Drawing.Size(1088, 494)
        Me.gwIndbetalingsKladdeOversigt.TabIndex = 6
        Me.gwIndbetalingsKladdeOversigt.TabStop = False
        '
        'PeriodeFra
        '
        Me.PeriodeFra.DataPropertyName = "PeriodeFra"
        DataGridViewCellStyle4.Format = "d"
        Me.PeriodeFra.DefaultCellStyle = DataGridViewCellStyle4
        Me.PeriodeFra.HeaderText = "Bogførdato"
        Me.PeriodeFra.Name = "PeriodeFra"
        Me.PeriodeFra.ReadOnly = True
        Me.PeriodeFra.Width = 70
        '
        'MedlemNr
        '
        Me.MedlemNr.DataPropertyName = "MedlemNummer"
        Me.MedlemNr.HeaderText = "Medl. nr."
        Me.MedlemNr.Name = "MedlemNr"
        Me.MedlemNr.ReadOnly = True
        Me.MedlemNr.Width = 80
        '
        'dgwMedlemNavn
        '
        Me.dgwMedlemNavn.DataPropertyName = "MedlemNavn"
        Me.dgwMedlemNavn.HeaderText = "Medlem navn"
        Me.dgwMedlemNavn.Name = "dgwMedlemNavn"
        Me.dgwMedlemNavn.ReadOnly = True
        Me.dgwMedlemNavn.Width = 150
        '
        'LangPosteringText
        '
        Me.LangPosteringText.DataPropertyName = "LangPosteringText"
        Me.LangPosteringText.HeaderText = "Tekst"
        Me.LangPosteringText.Name = "LangPosteringText"
        Me.LangPosteringText.ReadOnly = True
        Me.LangPosteringText.Width = 150
        '
        'IndbetalingBelob
        '
        Me.IndbetalingBelob.DataPropertyName = "Kredit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "n2"
        Me.IndbetalingBelob.DefaultCellStyle = DataGridViewCellStyle5
        Me.IndbetalingBelob.HeaderText = "Beløb"
        Me.IndbetalingBelob.Name = "IndbetalingBelob"
        Me.IndbetalingBelob.ReadOnly = True
        '
        'PosteringIdent
        '
        Me.PosteringIdent.DataPropertyName = "PosteringIdent"
        Me.PosteringIdent.HeaderText = "PosteringIdent"
        Me.PosteringIdent.Name = "PosteringIdent"
        Me.PosteringIdent.ReadOnly = True
        Me.PosteringIdent.Visible = False
        '
        'PosteringType
        '
        Me.PosteringType.DataPropertyName = "PosteringType"
        Me.PosteringType.HeaderText = "PosteringType"
        Me.PosteringType.Name = "PosteringType"
        Me.PosteringType.ReadOnly = True
        Me.PosteringType.Visible = False
        '
        'BilagNummer
        '
        Me.BilagNummer.DataPropertyName = "BilagNummer"
        Me.BilagNummer.HeaderText = "Bilag"
        Me.BilagNummer.Name = "BilagNummer"
        Me.BilagNummer.ReadOnly = True
        Me.BilagNummer.Visible = False
        Me.BilagNummer.Width = 60
        '
        'IndbetalingBindingSource
        '
        Me.IndbetalingBindingSource.DataMember = "Indbetaling"
        Me.IndbetalingBindingSource.DataSource = Me.DsKasseKladde
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1325, 616)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Fordringskladder"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1325, 616)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Udbetalingskladder"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'FakturaKladdeBindingSource
        '
        Me.FakturaKladdeBindingSource.DataMember = "FakturaKladde"
        Me.FakturaKladdeBindingSource.DataSource = Me.DsKasseKladde
        '
        'FakturaKladdeTableAdapter
        '
        Me.FakturaKladdeTableAdapter.ClearBeforeFill = True
        '
        'IndbetalingTableAdapter
        '
        Me.IndbetalingTableAdapter.ClearBeforeFill = True
        '
        'FakturaKladdeOversigtTableAdapter
        '
        Me.FakturaKladdeOversigtTableAdapter.ClearBeforeFill = True
        '
        'PosteringOversigtTableAdapter
        '
        Me.PosteringOversigtTableAdapter.ClearBeforeFill = True
        '
        'SkyldigeMedlemmerTableAdapter
        '
        Me.SkyldigeMedlemmerTableAdapter.ClearBeforeFill = True
        '
        'SkyldigeMedlemmerNavnTableAdapter
        '
        Me.SkyldigeMedlemmerNavnTableAdapter.ClearBeforeFill = True
        '
        'SkyldigeMedlemmerAdresseTableAdapter
        '
        Me.SkyldigeMedlemmerAdresseTableAdapter.ClearBeforeFill = True
        '
        'KasseKladde
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 666)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KasseKladde"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kassekladde"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.gwPosteringOversigt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosteringOversigtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKasseKladde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.gwFakturaKladdeOversigt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FakturaKladdeOversigtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBoxIndbetalingIndberetning.ResumeLayout(False)
        Me.GroupBoxIndbetalingIndberetning.PerformLayout()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerNavnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerAdresseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.gwIndbetalingsKladdeOversigt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndbetalingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FakturaKladdeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
