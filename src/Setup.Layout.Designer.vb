Partial Class Setup
    Inherits System.Windows.Forms.Form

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
        Dim Telefon1StedLabel As System.Windows.Forms.Label
        Dim LicensFaxLabel As System.Windows.Forms.Label
        Dim LicensMailLabel As System.Windows.Forms.Label
        Dim LicensWWWLabel As System.Windows.Forms.Label
        Dim SE_NummerLabel As System.Windows.Forms.Label
        Dim ByLabel As System.Windows.Forms.Label
        Dim AfsluttetLabel As System.Windows.Forms.Label
        Dim MomsPctLabel As System.Windows.Forms.Label
        Dim ParentNavnLabel As System.Windows.Forms.Label
        Dim FraDatoLabel As System.Windows.Forms.Label
        Dim VisBankInfoLabel As System.Windows.Forms.Label
        Dim VisBankInfoTekstLabel As System.Windows.Forms.Label
        Dim BankNavnLabel As System.Windows.Forms.Label
        Dim RegNrLabel As System.Windows.Forms.Label
        Dim KontoNrLabel As System.Windows.Forms.Label
        Dim PBS_NummerLabel As System.Windows.Forms.Label
        Dim PBS_DelSystemLabel As System.Windows.Forms.Label
        Dim PBS_DebitorGruppeLabel As System.Windows.Forms.Label
        Dim VisCprLabel As System.Windows.Forms.Label
        Dim VisBetalerIdentLabel As System.Windows.Forms.Label
        Dim BetalerIdentLabel As System.Windows.Forms.Label
        Dim KreditorNummerLabel As System.Windows.Forms.Label
        Dim KortNummerLabel As System.Windows.Forms.Label
        Dim VisBetalerIdentTekstLabel As System.Windows.Forms.Label
        Dim KontoudtogMailFolgeTextLabel As System.Windows.Forms.Label
        Dim KontoUdtogManederBagudLabel As System.Windows.Forms.Label
        Dim KontoUdtogFastTekstLabel As System.Windows.Forms.Label
        Dim KontoUdtogTilgodeTextLabel As System.Windows.Forms.Label
        Dim KontoUdtogSkyldigTextLabel As System.Windows.Forms.Label
        Dim PapirFakturaLabel As System.Windows.Forms.Label
        Dim FakturaFastTekstLabel As System.Windows.Forms.Label
        Dim EMailOpkrTxtLabel As System.Windows.Forms.Label
        Dim FakturaNummerLabel As System.Windows.Forms.Label
        Dim RykkerText1Label As System.Windows.Forms.Label
        Dim PortoTextLabel As System.Windows.Forms.Label
        Dim KontoLabel As System.Windows.Forms.Label
        Dim RykkerGebyrBeløbLabel As System.Windows.Forms.Label
        Dim RykkerGebyrTextLabel As System.Windows.Forms.Label
        Dim KontoLabel1 As System.Windows.Forms.Label
        Dim EMail_FromLabel As System.Windows.Forms.Label
        Dim EMail_FromNameLabel As System.Windows.Forms.Label
        Dim EMail_ReplyToLabel As System.Windows.Forms.Label
        Dim EMail_ReplyToNameLabel As System.Windows.Forms.Label
        Dim EMailBccAdresseLabel As System.Windows.Forms.Label
        Dim EMailCCAdresseLabel As System.Windows.Forms.Label
        Dim BrevHoved1Label As System.Windows.Forms.Label
        Dim BrevHoved2Label As System.Windows.Forms.Label
        Dim BrevHoved3Label As System.Windows.Forms.Label
        Dim BrevHoved4Label As System.Windows.Forms.Label
        Dim TlfSted1Label As System.Windows.Forms.Label
        Dim TlfSted2Label As System.Windows.Forms.Label
        Dim Tlf1Label As System.Windows.Forms.Label
        Dim Tlf2Label As System.Windows.Forms.Label
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LicensNavnTextBox = New System.Windows.Forms.TextBox()
        Me.StamDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSetup = New IxdeRix.dsSetup()
        Me.LicensAdresse1TextBox = New System.Windows.Forms.TextBox()
        Me.LicensAdresse2TextBox = New System.Windows.Forms.TextBox()
        Me.LicensPostNummerTextBox = New System.Windows.Forms.TextBox()
        Me.Telefon1StedTextBox = New System.Windows.Forms.TextBox()
        Me.Telefon1TextBox = New System.Windows.Forms.TextBox()
        Me.Telefon2StedTextBox = New System.Windows.Forms.TextBox()
        Me.Telefon2TextBox = New System.Windows.Forms.TextBox()
        Me.LicensFaxTextBox = New System.Windows.Forms.TextBox()
        Me.LicensMailTextBox = New System.Windows.Forms.TextBox()
        Me.LicensWWWTextBox = New System.Windows.Forms.TextBox()
        Me.SE_NummerTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LogoBilledePictureBox = New System.Windows.Forms.PictureBox()
        Me.ButtonRedigerStamData = New System.Windows.Forms.Button()
        Me.ByTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonKommuner = New System.Windows.Forms.Button()
        Me.ButtonPostnumre = New System.Windows.Forms.Button()
        Me.ButtonAktiviteter = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TabControlAfdelingDetaljer = New System.Windows.Forms.TabControl()
        Me.TabOpsaetning = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabAdresse = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Tlf2Label1 = New System.Windows.Forms.Label()
        Me.AfdelingListeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tlf1Label1 = New System.Windows.Forms.Label()
        Me.TlfSted2Label1 = New System.Windows.Forms.Label()
        Me.TlfSted1Label1 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.BrevHoved4Label1 = New System.Windows.Forms.Label()
        Me.BrevHoved3Label1 = New System.Windows.Forms.Label()
        Me.BrevHoved2Label1 = New System.Windows.Forms.Label()
        Me.BrevHoved1Label1 = New System.Windows.Forms.Label()
        Me.TabFaktura = New System.Windows.Forms.TabPage()
        Me.FakturaNummerLabel1 = New System.Windows.Forms.Label()
        Me.GroupBoxFakturaFølgeTekster = New System.Windows.Forms.GroupBox()
        Me.EMailOpkrTxtLabel1 = New System.Windows.Forms.Label()
        Me.GroupBoxFakturaTekster = New System.Windows.Forms.GroupBox()
        Me.FakturaFastTekstLabel1 = New System.Windows.Forms.Label()
        Me.GroupBoxPapirfaktura = New System.Windows.Forms.GroupBox()
        Me.PapirFakturaLabel1 = New System.Windows.Forms.Label()
        Me.TabOpkrævning = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.VisBetalerIdentTekstLabel1 = New System.Windows.Forms.Label()
        Me.KortNummerLabel1 = New System.Windows.Forms.Label()
        Me.KreditorNummerLabel1 = New System.Windows.Forms.Label()
        Me.BetalerIdentLabel1 = New System.Windows.Forms.Label()
        Me.VisBetalerIdentLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PBS_DebitorGruppeLabel1 = New System.Windows.Forms.Label()
        Me.PBS_DelSystemLabel1 = New System.Windows.Forms.Label()
        Me.PBS_NummerLabel1 = New System.Windows.Forms.Label()
        Me.GroupBoxBank = New System.Windows.Forms.GroupBox()
        Me.KontoNrLabel1 = New System.Windows.Forms.Label()
        Me.RegNrLabel1 = New System.Windows.Forms.Label()
        Me.BankNavnLabel1 = New System.Windows.Forms.Label()
        Me.VisBankInfoTekstLabel1 = New System.Windows.Forms.Label()
        Me.VisBankInfoLabel1 = New System.Windows.Forms.Label()
        Me.TabKontoUdtog = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBoxKontoudtogMailTekst = New System.Windows.Forms.GroupBox()
        Me.KontoudtogMailFolgeTextLabel1 = New System.Windows.Forms.Label()
        Me.GroupBoxKontoudtogTekster = New System.Windows.Forms.GroupBox()
        Me.KontoUdtogFastTekstLabel1 = New System.Windows.Forms.Label()
        Me.KontoUdtogSkyldigTextLabel1 = New System.Windows.Forms.Label()
        Me.KontoUdtogTilgodeTextLabel1 = New System.Windows.Forms.Label()
        Me.KontoUdtogManederBagudLabel1 = New System.Windows.Forms.Label()
        Me.TabRykker = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBoxRykkerTekst = New System.Windows.Forms.GroupBox()
        Me.RykkerText1Label1 = New System.Windows.Forms.Label()
        Me.TabGebyrer = New System.Windows.Forms.TabPage()
        Me.GroupBoxRykkergebyr = New System.Windows.Forms.GroupBox()
        Me.KontoLabel2 = New System.Windows.Forms.Label()
        Me.RykkerGebyrKontoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RykkerGebyrTextLabel1 = New System.Windows.Forms.Label()
        Me.RykkerGebyrBeløbLabel1 = New System.Windows.Forms.Label()
        Me.GroupBoxAdmGebyrer = New System.Windows.Forms.GroupBox()
        Me.Gebyr3Label1 = New System.Windows.Forms.Label()
        Me.Gebyr2Label1 = New System.Windows.Forms.Label()
        Me.Gebyr1Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PortoKontoLabel1 = New System.Windows.Forms.Label()
        Me.PortoKontoNavnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PortoTextLabel1 = New System.Windows.Forms.Label()
        Me.TabMail = New System.Windows.Forms.TabPage()
        Me.GroupBoxBccCC = New System.Windows.Forms.GroupBox()
        Me.EMailCCAdresseLabel1 = New System.Windows.Forms.Label()
        Me.EMailBccAdresseLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.EMail_ReplyToNameLabel1 = New System.Windows.Forms.Label()
        Me.EMail_ReplyToLabel1 = New System.Windows.Forms.Label()
        Me.GroupBoxMailAfsender = New System.Windows.Forms.GroupBox()
        Me.EMail_FromNameLabel1 = New System.Windows.Forms.Label()
        Me.EMail_FromLabel1 = New System.Windows.Forms.Label()
        Me.TabDiverse = New System.Windows.Forms.TabPage()
        Me.VisCprLabel1 = New System.Windows.Forms.Label()
        Me.TabRegnskaber = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TilDatoLabel1 = New System.Windows.Forms.Label()
        Me.FKArsRegnskabAfdelingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FraDatoLabel1 = New System.Windows.Forms.Label()
        Me.ParentNavnLabel1 = New System.Windows.Forms.Label()
        Me.MomsPctLabel1 = New System.Windows.Forms.Label()
        Me.AfsluttetLabel1 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PrimoKontiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrimoSaldiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArsRegnskabEdit = New IxdeRix.dsArsRegnskabEdit()
        Me.ButtonPrimo = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.BudgetDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonBudget = New System.Windows.Forms.Button()
        Me.ArsRegnskabListeDataGridView = New System.Windows.Forms.DataGridView()
        Me.colArsRegnskabNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colArsRegnskabID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfdelingIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FraDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TilDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfsluttetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MomsPctDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParentNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAfsluttet = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ButtonNyRegnskab = New System.Windows.Forms.Button()
        Me.ButtonRedigerRegnskab = New System.Windows.Forms.Button()
        Me.ButtonKontoPlan = New System.Windows.Forms.Button()
        Me.ButtonSletRegnskab = New System.Windows.Forms.Button()
        Me.ButtonAfslutRegnskab = New System.Windows.Forms.Button()
        Me.ButtonSletAfdeling = New System.Windows.Forms.Button()
        Me.ButtonRedigerAfdeling = New System.Windows.Forms.Button()
        Me.ButtonNyAfdeling = New System.Windows.Forms.Button()
        Me.AfdelingListeDataGridView = New System.Windows.Forms.DataGridView()
        Me.colAfdelingNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAfdelingID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArsRegnskabListeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ButtonSkiftRegnskab = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxcurrRegnskab = New System.Windows.Forms.TextBox()
        Me.TextBoxcurrAfdeling = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.UserDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUserID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrimoSaldiTableAdapter = New IxdeRix.dsArsRegnskabEditTableAdapters.PrimoSaldiTableAdapter()
        Me.BudgetTableAdapter = New IxdeRix.dsArsRegnskabEditTableAdapters.BudgetTableAdapter()
        Me.GebyrerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAfdeling = New IxdeRix.dsAfdeling()
        Me.GebyrerTableAdapter = New IxdeRix.dsAfdelingTableAdapters.GebyrerTableAdapter()
        Me.StamDataTableAdapter = New IxdeRix.dsSetupTableAdapters.StamDataTableAdapter()
        Me.AfdelingListeTableAdapter = New IxdeRix.dsSetupTableAdapters.AfdelingListeTableAdapter()
        Me.ArsRegnskabListeTableAdapter = New IxdeRix.dsSetupTableAdapters.ArsRegnskabListeTableAdapter()
        Me.UserTableAdapter = New IxdeRix.dsSetupTableAdapters.UserTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsSetupTableAdapters.TableAdapterManager()
        Me.KontoPlanTableAdapter = New IxdeRix.dsSetupTableAdapters.KontoPlanTableAdapter()
        Me.RykkerGebyrKontoTableAdapter = New IxdeRix.dsSetupTableAdapters.RykkerGebyrKontoTableAdapter()
        Me.MedlCheck1TekstTextBox = New System.Windows.Forms.TextBox()
        Me.MedlCheck2TekstTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        LicensNavnLabel = New System.Windows.Forms.Label()
        LicensAdresse1Label = New System.Windows.Forms.Label()
        LicensAdresse2Label = New System.Windows.Forms.Label()
        LicensPostNummerLabel = New System.Windows.Forms.Label()
        Telefon1StedLabel = New System.Windows.Forms.Label()
        LicensFaxLabel = New System.Windows.Forms.Label()
        LicensMailLabel = New System.Windows.Forms.Label()
        LicensWWWLabel = New System.Windows.Forms.Label()
        SE_NummerLabel = New System.Windows.Forms.Label()
        ByLabel = New System.Windows.Forms.Label()
        AfsluttetLabel = New System.Windows.Forms.Label()
        MomsPctLabel = New System.Windows.Forms.Label()
        ParentNavnLabel = New System.Windows.Forms.Label()
        FraDatoLabel = New System.Windows.Forms.Label()
        VisBankInfoLabel = New System.Windows.Forms.Label()
        VisBankInfoTekstLabel = New System.Windows.Forms.Label()
        BankNavnLabel = New System.Windows.Forms.Label()
        RegNrLabel = New System.Windows.Forms.Label()
        KontoNrLabel = New System.Windows.Forms.Label()
        PBS_NummerLabel = New System.Windows.Forms.Label()
        PBS_DelSystemLabel = New System.Windows.Forms.Label()
        PBS_DebitorGruppeLabel = New System.Windows.Forms.Label()
        VisCprLabel = New System.Windows.Forms.Label()
        VisBetalerIdentLabel = New System.Windows.Forms.Label()
        BetalerIdentLabel = New System.Windows.Forms.Label()
        KreditorNummerLabel = New System.Windows.Forms.Label()
        KortNummerLabel = New System.Windows.Forms.Label()
        VisBetalerIdentTekstLabel = New System.Windows.Forms.Label()
        KontoudtogMailFolgeTextLabel = New System.Windows.Forms.Label()
        KontoUdtogManederBagudLabel = New System.Windows.Forms.Label()
        KontoUdtogFastTekstLabel = New System.Windows.Forms.Label()
        KontoUdtogTilgodeTextLabel = New System.Windows.Forms.Label()
        KontoUdtogSkyldigTextLabel = New System.Windows.Forms.Label()
        PapirFakturaLabel = New System.Windows.Forms.Label()
        FakturaFastTekstLabel = New System.Windows.Forms.Label()
        EMailOpkrTxtLabel = New System.Windows.Forms.Label()
        FakturaNummerLabel = New System.Windows.Forms.Label()
        RykkerText1Label = New System.Windows.Forms.Label()
        PortoTextLabel = New System.Windows.Forms.Label()
        KontoLabel = New System.Windows.Forms.Label()
        RykkerGebyrBeløbLabel = New System.Windows.Forms.Label()
        RykkerGebyrTextLabel = New System.Windows.Forms.Label()
        KontoLabel1 = New System.Windows.Forms.Label()
        EMail_FromLabel = New System.Windows.Forms.Label()
        EMail_FromNameLabel = New System.Windows.Forms.Label()
        EMail_ReplyToLabel = New System.Windows.Forms.Label()
        EMail_ReplyToNameLabel = New System.Windows.Forms.Label()
        EMailBccAdresseLabel = New System.Windows.Forms.Label()
        EMailCCAdresseLabel = New System.Windows.Forms.Label()
        BrevHoved1Label = New System.Windows.Forms.Label()
        BrevHoved2Label = New System.Windows.Forms.Label()
        BrevHoved3Label = New System.Windows.Forms.Label()
        BrevHoved4Label = New System.Windows.Forms.Label()
        TlfSted1Label = New System.Windows.Forms.Label()
        TlfSted2Label = New System.Windows.Forms.Label()
        Tlf1Label = New System.Windows.Forms.Label()
        Tlf2Label = New System.Windows.Forms.Label()
        CType(Me.StamDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LogoBilledePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabControlAfdelingDetaljer.SuspendLayout()
        Me.TabOpsaetning.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabAdresse.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.AfdelingListeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.TabFaktura.SuspendLayout()
        Me.GroupBoxFakturaFølgeTekster.SuspendLayout()
        Me.GroupBoxFakturaTekster.SuspendLayout()
        Me.GroupBoxPapirfaktura.SuspendLayout()
        Me.TabOpkrævning.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxBank.SuspendLayout()
        Me.TabKontoUdtog.SuspendLayout()
        Me.GroupBoxKontoudtogMailTekst.SuspendLayout()
        Me.GroupBoxKontoudtogTekster.SuspendLayout()
        Me.TabRykker.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBoxRykkerTekst.SuspendLayout()
        Me.TabGebyrer.SuspendLayout()
        Me.GroupBoxRykkergebyr.SuspendLayout()
        CType(Me.RykkerGebyrKontoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAdmGebyrer.SuspendLayout()
        CType(Me.PortoKontoNavnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMail.SuspendLayout()
        Me.GroupBoxBccCC.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBoxMailAfsender.SuspendLayout()
        Me.TabDiverse.SuspendLayout()
        Me.TabRegnskaber.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.FKArsRegnskabAfdelingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PrimoKontiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimoSaldiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArsRegnskabEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.BudgetDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudgetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArsRegnskabListeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AfdelingListeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArsRegnskabListeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.UserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GebyrerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAfdeling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LicensNavnLabel
        '
        LicensNavnLabel.AutoSize = True
        LicensNavnLabel.Location = New System.Drawing.Point(102, 25)
        LicensNavnLabel.Name = "LicensNavnLabel"
        LicensNavnLabel.Size = New System.Drawing.Size(33, 13)
        LicensNavnLabel.TabIndex = 3
        LicensNavnLabel.Text = "Navn"
        '
        'LicensAdresse1Label
        '
        LicensAdresse1Label.AutoSize = True
        LicensAdresse1Label.Location = New System.Drawing.Point(102, 51)
        LicensAdresse1Label.Name = "LicensAdresse1Label"
        LicensAdresse1Label.Size = New System.Drawing.Size(51, 13)
        LicensAdresse1Label.TabIndex = 5
        LicensAdresse1Label.Text = "Adresse1"
        '
        'LicensAdresse2Label
        '
        LicensAdresse2Label.AutoSize = True
        LicensAdresse2Label.Location = New System.Drawing.Point(102, 77)
        LicensAdresse2Label.Name = "LicensAdresse2Label"
        LicensAdresse2Label.Size = New System.Drawing.Size(51, 13)
        LicensAdresse2Label.TabIndex = 7
        LicensAdresse2Label.Text = "Adresse2"
        '
        'LicensPostNummerLabel
        '
        LicensPostNummerLabel.AutoSize = True
        LicensPostNummerLabel.Location = New System.Drawing.Point(102, 103)
        LicensPostNummerLabel.Name = "LicensPostNummerLabel"
        LicensPostNummerLabel.Size = New System.Drawing.Size(37, 13)
        LicensPostNummerLabel.TabIndex = 9
        LicensPostNummerLabel.Text = "Postnr"
        '
        'Telefon1StedLabel
        '
        Telefon1StedLabel.AutoSize = True
        Telefon1StedLabel.Location = New System.Drawing.Point(427, 77)
        Telefon1StedLabel.Name = "Telefon1StedLabel"
        Telefon1StedLabel.Size = New System.Drawing.Size(52, 13)
        Telefon1StedLabel.TabIndex = 11
        Telefon1StedLabel.Text = "Telefoner"
        '
        'LicensFaxLabel
        '
        LicensFaxLabel.AutoSize = True
        LicensFaxLabel.Location = New System.Drawing.Point(493, 129)
        LicensFaxLabel.Name = "LicensFaxLabel"
        LicensFaxLabel.Size = New System.Drawing.Size(24, 13)
        LicensFaxLabel.TabIndex = 19
        LicensFaxLabel.Text = "Fax"
        '
        'LicensMailLabel
        '
        LicensMailLabel.AutoSize = True
        LicensMailLabel.Location = New System.Drawing.Point(427, 25)
        LicensMailLabel.Name = "LicensMailLabel"
        LicensMailLabel.Size = New System.Drawing.Size(26, 13)
        LicensMailLabel.TabIndex = 21
        LicensMailLabel.Text = "Mail"
        '
        'LicensWWWLabel
        '
        LicensWWWLabel.AutoSize = True
        LicensWWWLabel.Location = New System.Drawing.Point(427, 51)
        LicensWWWLabel.Name = "LicensWWWLabel"
        LicensWWWLabel.Size = New System.Drawing.Size(40, 13)
        LicensWWWLabel.TabIndex = 23
        LicensWWWLabel.Text = "WWW"
        '
        'SE_NummerLabel
        '
        SE_NummerLabel.AutoSize = True
        SE_NummerLabel.Location = New System.Drawing.Point(102, 129)
        SE_NummerLabel.Name = "SE_NummerLabel"
        SE_NummerLabel.Size = New System.Drawing.Size(66, 13)
        SE_NummerLabel.TabIndex = 27
        SE_NummerLabel.Text = "SE Nummer:"
        '
        'ByLabel
        '
        ByLabel.AutoSize = True
        ByLabel.Location = New System.Drawing.Point(217, 103)
        ByLabel.Name = "ByLabel"
        ByLabel.Size = New System.Drawing.Size(19, 13)
        ByLabel.TabIndex = 29
        ByLabel.Text = "By"
        '
        'AfsluttetLabel
        '
        AfsluttetLabel.AutoSize = True
        AfsluttetLabel.Location = New System.Drawing.Point(6, 148)
        AfsluttetLabel.Name = "AfsluttetLabel"
        AfsluttetLabel.Size = New System.Drawing.Size(26, 13)
        AfsluttetLabel.TabIndex = 8
        AfsluttetLabel.Text = "Drift"
        '
        'MomsPctLabel
        '
        MomsPctLabel.AutoSize = True
        MomsPctLabel.Location = New System.Drawing.Point(6, 204)
        MomsPctLabel.Name = "MomsPctLabel"
        MomsPctLabel.Size = New System.Drawing.Size(71, 13)
        MomsPctLabel.TabIndex = 10
        MomsPctLabel.Text = "Momsprocent"
        '
        'ParentNavnLabel
        '
        ParentNavnLabel.AutoSize = True
        ParentNavnLabel.Location = New System.Drawing.Point(6, 60)
        ParentNavnLabel.Name = "ParentNavnLabel"
        ParentNavnLabel.Size = New System.Drawing.Size(104, 13)
        ParentNavnLabel.TabIndex = 12
        ParentNavnLabel.Text = "Primosaldi hentes fra"
        '
        'FraDatoLabel
        '
        FraDatoLabel.AutoSize = True
        FraDatoLabel.Location = New System.Drawing.Point(6, 29)
        FraDatoLabel.Name = "FraDatoLabel"
        FraDatoLabel.Size = New System.Drawing.Size(96, 13)
        FraDatoLabel.TabIndex = 13
        FraDatoLabel.Text = "Regnskabsperiode"
        '
        'VisBankInfoLabel
        '
        VisBankInfoLabel.AutoSize = True
        VisBankInfoLabel.Location = New System.Drawing.Point(6, 78)
        VisBankInfoLabel.Name = "VisBankInfoLabel"
        VisBankInfoLabel.Size = New System.Drawing.Size(88, 13)
        VisBankInfoLabel.TabIndex = 0
        VisBankInfoLabel.Text = "Anvend bankinfo"
        '
        'VisBankInfoTekstLabel
        '
        VisBankInfoTekstLabel.AutoSize = True
        VisBankInfoTekstLabel.Location = New System.Drawing.Point(6, 100)
        VisBankInfoTekstLabel.Name = "VisBankInfoTekstLabel"
        VisBankInfoTekstLabel.Size = New System.Drawing.Size(71, 13)
        VisBankInfoTekstLabel.TabIndex = 2
        VisBankInfoTekstLabel.Text = "Ledsagetekst"
        '
        'BankNavnLabel
        '
        BankNavnLabel.AutoSize = True
        BankNavnLabel.Location = New System.Drawing.Point(6, 16)
        BankNavnLabel.Name = "BankNavnLabel"
        BankNavnLabel.Size = New System.Drawing.Size(33, 13)
        BankNavnLabel.TabIndex = 4
        BankNavnLabel.Text = "Navn"
        '
        'RegNrLabel
        '
        RegNrLabel.AutoSize = True
        RegNrLabel.Location = New System.Drawing.Point(6, 38)
        RegNrLabel.Name = "RegNrLabel"
        RegNrLabel.Size = New System.Drawing.Size(77, 13)
        RegNrLabel.TabIndex = 6
        RegNrLabel.Text = "Registreringsnr"
        '
        'KontoNrLabel
        '
        KontoNrLabel.AutoSize = True
        KontoNrLabel.Location = New System.Drawing.Point(218, 38)
        KontoNrLabel.Name = "KontoNrLabel"
        KontoNrLabel.Size = New System.Drawing.Size(44, 13)
        KontoNrLabel.TabIndex = 8
        KontoNrLabel.Text = "Kontonr"
        '
        'PBS_NummerLabel
        '
        PBS_NummerLabel.AutoSize = True
        PBS_NummerLabel.Location = New System.Drawing.Point(6, 16)
        PBS_NummerLabel.Name = "PBS_NummerLabel"
        PBS_NummerLabel.Size = New System.Drawing.Size(70, 13)
        PBS_NummerLabel.TabIndex = 0
        PBS_NummerLabel.Text = "PBS Nummer"
        '
        'PBS_DelSystemLabel
        '
        PBS_DelSystemLabel.AutoSize = True
        PBS_DelSystemLabel.Location = New System.Drawing.Point(6, 38)
        PBS_DelSystemLabel.Name = "PBS_DelSystemLabel"
        PBS_DelSystemLabel.Size = New System.Drawing.Size(55, 13)
        PBS_DelSystemLabel.TabIndex = 2
        PBS_DelSystemLabel.Text = "Delsystem"
        '
        'PBS_DebitorGruppeLabel
        '
        PBS_DebitorGruppeLabel.AutoSize = True
        PBS_DebitorGruppeLabel.Location = New System.Drawing.Point(6, 61)
        PBS_DebitorGruppeLabel.Name = "PBS_DebitorGruppeLabel"
        PBS_DebitorGruppeLabel.Size = New System.Drawing.Size(74, 13)
        PBS_DebitorGruppeLabel.TabIndex = 4
        PBS_DebitorGruppeLabel.Text = "Debitorgruppe"
        '
        'VisCprLabel
        '
        VisCprLabel.AutoSize = True
        VisCprLabel.Location = New System.Drawing.Point(3, 25)
        VisCprLabel.Name = "VisCprLabel"
        VisCprLabel.Size = New System.Drawing.Size(43, 13)
        VisCprLabel.TabIndex = 1
        VisCprLabel.Text = "Vis Cpr:"
        '
        'VisBetalerIdentLabel
        '
        VisBetalerIdentLabel.AutoSize = True
        VisBetalerIdentLabel.Location = New System.Drawing.Point(6, 16)
        VisBetalerIdentLabel.Name = "VisBetalerIdentLabel"
        VisBetalerIdentLabel.Size = New System.Drawing.Size(138, 13)
        VisBetalerIdentLabel.TabIndex = 0
        VisBetalerIdentLabel.Text = "Anvend betaleridentifikation"
        '
        'BetalerIdentLabel
        '
        BetalerIdentLabel.AutoSize = True
        BetalerIdentLabel.Location = New System.Drawing.Point(279, 16)
        BetalerIdentLabel.Name = "BetalerIdentLabel"
        BetalerIdentLabel.Size = New System.Drawing.Size(68, 13)
        BetalerIdentLabel.TabIndex = 2
        BetalerIdentLabel.Text = "Opbyg ud fra"
        '
        'KreditorNummerLabel
        '
        KreditorNummerLabel.AutoSize = True
        KreditorNummerLabel.Location = New System.Drawing.Point(279, 38)
        KreditorNummerLabel.Name = "KreditorNummerLabel"
        KreditorNummerLabel.Size = New System.Drawing.Size(80, 13)
        KreditorNummerLabel.TabIndex = 4
        KreditorNummerLabel.Text = "Kreditornummer"
        '
        'KortNummerLabel
        '
        KortNummerLabel.AutoSize = True
        KortNummerLabel.Location = New System.Drawing.Point(6, 38)
        KortNummerLabel.Name = "KortNummerLabel"
        KortNummerLabel.Size = New System.Drawing.Size(63, 13)
        KortNummerLabel.TabIndex = 6
        KortNummerLabel.Text = "Kortnummer"
        '
        'VisBetalerIdentTekstLabel
        '
        VisBetalerIdentTekstLabel.AutoSize = True
        VisBetalerIdentTekstLabel.Location = New System.Drawing.Point(6, 61)
        VisBetalerIdentTekstLabel.Name = "VisBetalerIdentTekstLabel"
        VisBetalerIdentTekstLabel.Size = New System.Drawing.Size(71, 13)
        VisBetalerIdentTekstLabel.TabIndex = 8
        VisBetalerIdentTekstLabel.Text = "Ledsagetekst"
        '
        'KontoudtogMailFolgeTextLabel
        '
        KontoudtogMailFolgeTextLabel.AutoSize = True
        KontoudtogMailFolgeTextLabel.Location = New System.Drawing.Point(6, 16)
        KontoudtogMailFolgeTextLabel.Name = "KontoudtogMailFolgeTextLabel"
        KontoudtogMailFolgeTextLabel.Size = New System.Drawing.Size(80, 13)
        KontoudtogMailFolgeTextLabel.TabIndex = 0
        KontoudtogMailFolgeTextLabel.Text = "Mailudsendelse"
        '
        'KontoUdtogManederBagudLabel
        '
        KontoUdtogManederBagudLabel.AutoSize = True
        KontoUdtogManederBagudLabel.Location = New System.Drawing.Point(12, 319)
        KontoUdtogManederBagudLabel.Name = "KontoUdtogManederBagudLabel"
        KontoUdtogManederBagudLabel.Size = New System.Drawing.Size(81, 13)
        KontoUdtogManederBagudLabel.TabIndex = 2
        KontoUdtogManederBagudLabel.Text = "Vis for de sidste"
        '
        'KontoUdtogFastTekstLabel
        '
        KontoUdtogFastTekstLabel.AutoSize = True
        KontoUdtogFastTekstLabel.Location = New System.Drawing.Point(6, 60)
        KontoUdtogFastTekstLabel.Name = "KontoUdtogFastTekstLabel"
        KontoUdtogFastTekstLabel.Size = New System.Drawing.Size(125, 13)
        KontoUdtogFastTekstLabel.TabIndex = 4
        KontoUdtogFastTekstLabel.Text = "Fast tekst på kontoudtog"
        '
        'KontoUdtogTilgodeTextLabel
        '
        KontoUdtogTilgodeTextLabel.AutoSize = True
        KontoUdtogTilgodeTextLabel.Location = New System.Drawing.Point(6, 38)
        KontoUdtogTilgodeTextLabel.Name = "KontoUdtogTilgodeTextLabel"
        KontoUdtogTilgodeTextLabel.Size = New System.Drawing.Size(110, 13)
        KontoUdtogTilgodeTextLabel.TabIndex = 6
        KontoUdtogTilgodeTextLabel.Text = "Tilgode (Positiv saldo)"
        '
        'KontoUdtogSkyldigTextLabel
        '
        KontoUdtogSkyldigTextLabel.AutoSize = True
        KontoUdtogSkyldigTextLabel.Location = New System.Drawing.Point(6, 16)
        KontoUdtogSkyldigTextLabel.Name = "KontoUdtogSkyldigTextLabel"
        KontoUdtogSkyldigTextLabel.Size = New System.Drawing.Size(115, 13)
        KontoUdtogSkyldigTextLabel.TabIndex = 8
        KontoUdtogSkyldigTextLabel.Text = "Skyldig (Negativ saldo)"
        '
        'PapirFakturaLabel
        '
        PapirFakturaLabel.AutoSize = True
        PapirFakturaLabel.Location = New System.Drawing.Point(6, 16)
        PapirFakturaLabel.Name = "PapirFakturaLabel"
        PapirFakturaLabel.Size = New System.Drawing.Size(44, 13)
        PapirFakturaLabel.TabIndex = 0
        PapirFakturaLabel.Text = "Anvend"
        '
        'FakturaFastTekstLabel
        '
        FakturaFastTekstLabel.AutoSize = True
        FakturaFastTekstLabel.Location = New System.Drawing.Point(6, 16)
        FakturaFastTekstLabel.Name = "FakturaFastTekstLabel"
        FakturaFastTekstLabel.Size = New System.Drawing.Size(53, 13)
        FakturaFastTekstLabel.TabIndex = 0
        FakturaFastTekstLabel.Text = "Fast tekst"
        '
        'EMailOpkrTxtLabel
        '
        EMailOpkrTxtLabel.AutoSize = True
        EMailOpkrTxtLabel.Location = New System.Drawing.Point(6, 16)
        EMailOpkrTxtLabel.Name = "EMailOpkrTxtLabel"
        EMailOpkrTxtLabel.Size = New System.Drawing.Size(80, 13)
        EMailOpkrTxtLabel.TabIndex = 0
        EMailOpkrTxtLabel.Text = "Mailudsendelse"
        '
        'FakturaNummerLabel
        '
        FakturaNummerLabel.AutoSize = True
        FakturaNummerLabel.Location = New System.Drawing.Point(12, 322)
        FakturaNummerLabel.Name = "FakturaNummerLabel"
        FakturaNummerLabel.Size = New System.Drawing.Size(112, 13)
        FakturaNummerLabel.TabIndex = 4
        FakturaNummerLabel.Text = "Næste fakturanummer"
        '
        'RykkerText1Label
        '
        RykkerText1Label.AutoSize = True
        RykkerText1Label.Location = New System.Drawing.Point(6, 17)
        RykkerText1Label.Name = "RykkerText1Label"
        RykkerText1Label.Size = New System.Drawing.Size(100, 13)
        RykkerText1Label.TabIndex = 0
        RykkerText1Label.Text = "Fast tekst på rykker"
        '
        'PortoTextLabel
        '
        PortoTextLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        PortoTextLabel.AutoSize = True
        PortoTextLabel.Location = New System.Drawing.Point(6, 111)
        PortoTextLabel.Name = "PortoTextLabel"
        PortoTextLabel.Size = New System.Drawing.Size(85, 13)
        PortoTextLabel.TabIndex = 1
        PortoTextLabel.Text = "Tekst på faktura"
        '
        'KontoLabel
        '
        KontoLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        KontoLabel.AutoSize = True
        KontoLabel.Location = New System.Drawing.Point(6, 135)
        KontoLabel.Name = "KontoLabel"
        KontoLabel.Size = New System.Drawing.Size(83, 13)
        KontoLabel.TabIndex = 1
        KontoLabel.Text = "Bogfør på konto"
        '
        'RykkerGebyrBeløbLabel
        '
        RykkerGebyrBeløbLabel.AutoSize = True
        RykkerGebyrBeløbLabel.Location = New System.Drawing.Point(6, 25)
        RykkerGebyrBeløbLabel.Name = "RykkerGebyrBeløbLabel"
        RykkerGebyrBeløbLabel.Size = New System.Drawing.Size(34, 13)
        RykkerGebyrBeløbLabel.TabIndex = 2
        RykkerGebyrBeløbLabel.Text = "Beløb"
        '
        'RykkerGebyrTextLabel
        '
        RykkerGebyrTextLabel.AutoSize = True
        RykkerGebyrTextLabel.Location = New System.Drawing.Point(3, 47)
        RykkerGebyrTextLabel.Name = "RykkerGebyrTextLabel"
        RykkerGebyrTextLabel.Size = New System.Drawing.Size(85, 13)
        RykkerGebyrTextLabel.TabIndex = 4
        RykkerGebyrTextLabel.Text = "Tekst på faktura"
        '
        'KontoLabel1
        '
        KontoLabel1.AutoSize = True
        KontoLabel1.Location = New System.Drawing.Point(6, 70)
        KontoLabel1.Name = "KontoLabel1"
        KontoLabel1.Size = New System.Drawing.Size(83, 13)
        KontoLabel1.TabIndex = 5
        KontoLabel1.Text = "Bogfør på konto"
        '
        'EMail_FromLabel
        '
        EMail_FromLabel.AutoSize = True
        EMail_FromLabel.Location = New System.Drawing.Point(6, 25)
        EMail_FromLabel.Name = "EMail_FromLabel"
        EMail_FromLabel.Size = New System.Drawing.Size(45, 13)
        EMail_FromLabel.TabIndex = 0
        EMail_FromLabel.Text = "Adresse"
        '
        'EMail_FromNameLabel
        '
        EMail_FromNameLabel.AutoSize = True
        EMail_FromNameLabel.Location = New System.Drawing.Point(6, 48)
        EMail_FromNameLabel.Name = "EMail_FromNameLabel"
        EMail_FromNameLabel.Size = New System.Drawing.Size(33, 13)
        EMail_FromNameLabel.TabIndex = 2
        EMail_FromNameLabel.Text = "Navn"
        '
        'EMail_ReplyToLabel
        '
        EMail_ReplyToLabel.AutoSize = True
        EMail_ReplyToLabel.Location = New System.Drawing.Point(6, 25)
        EMail_ReplyToLabel.Name = "EMail_ReplyToLabel"
        EMail_ReplyToLabel.Size = New System.Drawing.Size(45, 13)
        EMail_ReplyToLabel.TabIndex = 0
        EMail_ReplyToLabel.Text = "Adresse"
        '
        'EMail_ReplyToNameLabel
        '
        EMail_ReplyToNameLabel.AutoSize = True
        EMail_ReplyToNameLabel.Location = New System.Drawing.Point(6, 48)
        EMail_ReplyToNameLabel.Name = "EMail_ReplyToNameLabel"
        EMail_ReplyToNameLabel.Size = New System.Drawing.Size(33, 13)
        EMail_ReplyToNameLabel.TabIndex = 2
        EMail_ReplyToNameLabel.Text = "Navn"
        '
        'EMailBccAdresseLabel
        '
        EMailBccAdresseLabel.AutoSize = True
        EMailBccAdresseLabel.Location = New System.Drawing.Point(6, 25)
        EMailBccAdresseLabel.Name = "EMailBccAdresseLabel"
        EMailBccAdresseLabel.Size = New System.Drawing.Size(26, 13)
        EMailBccAdresseLabel.TabIndex = 0
        EMailBccAdresseLabel.Text = "Bcc"
        '
        'EMailCCAdresseLabel
        '
        EMailCCAdresseLabel.AutoSize = True
        EMailCCAdresseLabel.Location = New System.Drawing.Point(6, 48)
        EMailCCAdresseLabel.Name = "EMailCCAdresseLabel"
        EMailCCAdresseLabel.Size = New System.Drawing.Size(21, 13)
        EMailCCAdresseLabel.TabIndex = 2
        EMailCCAdresseLabel.Text = "CC"
        '
        'BrevHoved1Label
        '
        BrevHoved1Label.AutoSize = True
        BrevHoved1Label.Location = New System.Drawing.Point(6, 16)
        BrevHoved1Label.Name = "BrevHoved1Label"
        BrevHoved1Label.Size = New System.Drawing.Size(33, 13)
        BrevHoved1Label.TabIndex = 0
        BrevHoved1Label.Text = "Navn"
        '
        'BrevHoved2Label
        '
        BrevHoved2Label.AutoSize = True
        BrevHoved2Label.Location = New System.Drawing.Point(6, 38)
        BrevHoved2Label.Name = "BrevHoved2Label"
        BrevHoved2Label.Size = New System.Drawing.Size(51, 13)
        BrevHoved2Label.TabIndex = 2
        BrevHoved2Label.Text = "Adresse1"
        '
        'BrevHoved3Label
        '
        BrevHoved3Label.AutoSize = True
        BrevHoved3Label.Location = New System.Drawing.Point(6, 63)
        BrevHoved3Label.Name = "BrevHoved3Label"
        BrevHoved3Label.Size = New System.Drawing.Size(51, 13)
        BrevHoved3Label.TabIndex = 4
        BrevHoved3Label.Text = "Adresse2"
        '
        'BrevHoved4Label
        '
        BrevHoved4Label.AutoSize = True
        BrevHoved4Label.Location = New System.Drawing.Point(6, 85)
        BrevHoved4Label.Name = "BrevHoved4Label"
        BrevHoved4Label.Size = New System.Drawing.Size(55, 13)
        BrevHoved4Label.TabIndex = 6
        BrevHoved4Label.Text = "Postnr. By"
        '
        'TlfSted1Label
        '
        TlfSted1Label.AutoSize = True
        TlfSted1Label.Location = New System.Drawing.Point(8, 25)
        TlfSted1Label.Name = "TlfSted1Label"
        TlfSted1Label.Size = New System.Drawing.Size(78, 13)
        TlfSted1Label.TabIndex = 0
        TlfSted1Label.Text = "Telefon 1 tekst"
        '
        'TlfSted2Label
        '
        TlfSted2Label.AutoSize = True
        TlfSted2Label.Location = New System.Drawing.Point(8, 47)
        TlfSted2Label.Name = "TlfSted2Label"
        TlfSted2Label.Size = New System.Drawing.Size(78, 13)
        TlfSted2Label.TabIndex = 2
        TlfSted2Label.Text = "Telefon 2 tekst"
        '
        'Tlf1Label
        '
        Tlf1Label.AutoSize = True
        Tlf1Label.Location = New System.Drawing.Point(346, 25)
        Tlf1Label.Name = "Tlf1Label"
        Tlf1Label.Size = New System.Drawing.Size(46, 13)
        Tlf1Label.TabIndex = 4
        Tlf1Label.Text = "Nummer"
        '
        'Tlf2Label
        '
        Tlf2Label.AutoSize = True
        Tlf2Label.Location = New System.Drawing.Point(346, 47)
        Tlf2Label.Name = "Tlf2Label"
        Tlf2Label.Size = New System.Drawing.Size(46, 13)
        Tlf2Label.TabIndex = 6
        Tlf2Label.Text = "Nummer"
        '
        'LicensNavnTextBox
        '
        Me.LicensNavnTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LicensNavnTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LicensNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "LicensNavn", True))
        Me.LicensNavnTextBox.ForeColor = System.Drawing.Color.Blue
        Me.LicensNavnTextBox.Location = New System.Drawing.Point(162, 22)
        Me.LicensNavnTextBox.Name = "LicensNavnTextBox"
        Me.LicensNavnTextBox.ReadOnly = True
        Me.LicensNavnTextBox.Size = New System.Drawing.Size(233, 20)
        Me.LicensNavnTextBox.TabIndex = 4
        Me.LicensNavnTextBox.TabStop = False
        '
        'StamDataBindingSource
        '
        Me.StamDataBindingSource.DataMember = "StamData"
        Me.StamDataBindingSource.DataSource = Me.DsSetup
        '
        'DsSetup
        '
        Me.DsSetup.DataSetName = "dsSetup"
        Me.DsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LicensAdresse1TextBox
        '
        Me.LicensAdresse1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LicensAdresse1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LicensAdresse1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "LicensAdresse1", True))
        Me.LicensAdresse1TextBox.ForeColor = System.Drawing.Color.Blue
        Me.LicensAdresse1TextBox.Location = New System.Drawing.Point(160, 48)
        Me.LicensAdresse1TextBox.Name = "LicensAdresse1TextBox"
        Me.LicensAdresse1TextBox.ReadOnly = True
        Me.LicensAdresse1TextBox.Size = New System.Drawing.Size(235, 20)
        Me.LicensAdresse1TextBox.TabIndex = 6
        Me.LicensAdresse1TextBox.TabStop = False
        '
        'LicensAdresse2TextBox
        '
        Me.LicensAdresse2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LicensAdresse2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LicensAdresse2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "LicensAdresse2", True))
        Me.LicensAdresse2TextBox.ForeColor = System.Drawing.Color.Blue
        Me.LicensAdresse2TextBox.Location = New System.Drawing.Point(160, 74)
        Me.LicensAdresse2TextBox.Name = "LicensAdresse2TextBox"
        Me.LicensAdresse2TextBox.ReadOnly = True
        Me.LicensAdresse2TextBox.Size = New System.Drawing.Size(235, 20)
        Me.LicensAdresse2TextBox.TabIndex = 8
        Me.LicensAdresse2TextBox.TabStop = False
        '
        'LicensPostNummerTextBox
        '
        Me.LicensPostNummerTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LicensPostNummerTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LicensPostNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "LicensPostNummer", True))
        Me.LicensPostNummerTextBox.ForeColor = System.Drawing.Color.Blue
        Me.LicensPostNummerTextBox.Location = New System.Drawing.Point(160, 100)
        Me.LicensPostNummerTextBox.Name = "LicensPostNummerTextBox"
        Me.LicensPostNummerTextBox.ReadOnly = True
        Me.LicensPostNummerTextBox.Size = New System.Drawing.Size(39, 20)
        Me.LicensPostNummerTextBox.TabIndex = 10
        Me.LicensPostNummerTextBox.TabStop = False
        '
        'Telefon1StedTextBox
        '
        Me.Telefon1StedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Telefon1StedTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.Telefon1StedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "Telefon1Sted", True))
        Me.Telefon1StedTextBox.ForeColor = System.Drawing.Color.Blue
        Me.Telefon1StedTextBox.Location = New System.Drawing.Point(496, 74)
        Me.Telefon1StedTextBox.Name = "Telefon1StedTextBox"
        Me.Telefon1StedTextBox.ReadOnly = True
        Me.Telefon1StedTextBox.Size = New System.Drawing.Size(188, 20)
        Me.Telefon1StedTextBox.TabIndex = 12
        Me.Telefon1StedTextBox.TabStop = False
        '
        'Telefon1TextBox
        '
        Me.Telefon1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Telefon1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.Telefon1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "Telefon1", True))
        Me.Telefon1TextBox.ForeColor = System.Drawing.Color.Blue
        Me.Telefon1TextBox.Location = New System.Drawing.Point(690, 74)
        Me.Telefon1TextBox.Name = "Telefon1TextBox"
        Me.Telefon1TextBox.ReadOnly = True
        Me.Telefon1TextBox.Size = New System.Drawing.Size(79, 20)
        Me.Telefon1TextBox.TabIndex = 14
        Me.Telefon1TextBox.TabStop = False
        '
        'Telefon2StedTextBox
        '
        Me.Telefon2StedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Telefon2StedTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.Telefon2StedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "Telefon2Sted", True))
        Me.Telefon2StedTextBox.ForeColor = System.Drawing.Color.Blue
        Me.Telefon2StedTextBox.Location = New System.Drawing.Point(496, 100)
        Me.Telefon2StedTextBox.Name = "Telefon2StedTextBox"
        Me.Telefon2StedTextBox.ReadOnly = True
        Me.Telefon2StedTextBox.Size = New System.Drawing.Size(188, 20)
        Me.Telefon2StedTextBox.TabIndex = 16
        Me.Telefon2StedTextBox.TabStop = False
        '
        'Telefon2TextBox
        '
        Me.Telefon2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Telefon2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "Telefon2", True))
        Me.Telefon2TextBox.ForeColor = System.Drawing.Color.Blue
        Me.Telefon2TextBox.Location = New System.Drawing.Point(690, 100)
        Me.Telefon2TextBox.Name = "Telefon2TextBox"
        Me.Telefon2TextBox.ReadOnly = True
        Me.Telefon2TextBox.Size = New System.Drawing.Size(79, 20)
        Me.Telefon2TextBox.TabIndex = 18
        Me.Telefon2TextBox.TabStop = False
        '
        'LicensFaxTextBox
        '
        Me.LicensFaxTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LicensFaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "LicensFax", True))
        Me.LicensFaxTextBox.ForeColor = System.Drawing.Color.Blue
        Me.LicensFaxTextBox.Location = New System.Drawing.Point(690, 126)
        Me.LicensFaxTextBox.Name = "LicensFaxTextBox"
        Me.LicensFaxTextBox.ReadOnly = True
        Me.LicensFaxTextBox.Size = New System.Drawing.Size(79, 20)
        Me.LicensFaxTextBox.TabIndex = 20
        Me.LicensFaxTextBox.TabStop = False
        '
        'LicensMailTextBox
        '
        Me.LicensMailTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LicensMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "LicensMail", True))
        Me.LicensMailTextBox.ForeColor = System.Drawing.Color.Blue
        Me.LicensMailTextBox.Location = New System.Drawing.Point(496, 22)
        Me.LicensMailTextBox.Name = "LicensMailTextBox"
        Me.LicensMailTextBox.ReadOnly = True
        Me.LicensMailTextBox.Size = New System.Drawing.Size(273, 20)
        Me.LicensMailTextBox.TabIndex = 22
        Me.LicensMailTextBox.TabStop = False
        '
        'LicensWWWTextBox
        '
        Me.LicensWWWTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LicensWWWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "LicensWWW", True))
        Me.LicensWWWTextBox.ForeColor = System.Drawing.Color.Blue
        Me.LicensWWWTextBox.Location = New System.Drawing.Point(496, 48)
        Me.LicensWWWTextBox.Name = "LicensWWWTextBox"
        Me.LicensWWWTextBox.ReadOnly = True
        Me.LicensWWWTextBox.Size = New System.Drawing.Size(273, 20)
        Me.LicensWWWTextBox.TabIndex = 24
        Me.LicensWWWTextBox.TabStop = False
        '
        'SE_NummerTextBox
        '
        Me.SE_NummerTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.SE_NummerTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.SE_NummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "SE_Nummer", True))
        Me.SE_NummerTextBox.ForeColor = System.Drawing.Color.Blue
        Me.SE_NummerTextBox.Location = New System.Drawing.Point(245, 126)
        Me.SE_NummerTextBox.Name = "SE_NummerTextBox"
        Me.SE_NummerTextBox.ReadOnly = True
        Me.SE_NummerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SE_NummerTextBox.TabIndex = 28
        Me.SE_NummerTextBox.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.MedlCheck2TekstTextBox)
        Me.GroupBox1.Controls.Add(Me.LogoBilledePictureBox)
        Me.GroupBox1.Controls.Add(Me.MedlCheck1TekstTextBox)
        Me.GroupBox1.Controls.Add(Me.ButtonRedigerStamData)
        Me.GroupBox1.Controls.Add(ByLabel)
        Me.GroupBox1.Controls.Add(Me.Telefon1StedTextBox)
        Me.GroupBox1.Controls.Add(Me.Telefon1TextBox)
        Me.GroupBox1.Controls.Add(Me.Telefon2StedTextBox)
        Me.GroupBox1.Controls.Add(LicensWWWLabel)
        Me.GroupBox1.Controls.Add(LicensMailLabel)
        Me.GroupBox1.Controls.Add(SE_NummerLabel)
        Me.GroupBox1.Controls.Add(Me.LicensWWWTextBox)
        Me.GroupBox1.Controls.Add(Me.SE_NummerTextBox)
        Me.GroupBox1.Controls.Add(Me.LicensFaxTextBox)
        Me.GroupBox1.Controls.Add(Me.LicensMailTextBox)
        Me.GroupBox1.Controls.Add(LicensFaxLabel)
        Me.GroupBox1.Controls.Add(Me.Telefon2TextBox)
        Me.GroupBox1.Controls.Add(Telefon1StedLabel)
        Me.GroupBox1.Controls.Add(Me.LicensNavnTextBox)
        Me.GroupBox1.Controls.Add(Me.ByTextBox)
        Me.GroupBox1.Controls.Add(Me.LicensPostNummerTextBox)
        Me.GroupBox1.Controls.Add(LicensPostNummerLabel)
        Me.GroupBox1.Controls.Add(Me.LicensAdresse2TextBox)
        Me.GroupBox1.Controls.Add(LicensAdresse2Label)
        Me.GroupBox1.Controls.Add(LicensNavnLabel)
        Me.GroupBox1.Controls.Add(Me.LicensAdresse1TextBox)
        Me.GroupBox1.Controls.Add(LicensAdresse1Label)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(999, 185)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Forening"
        '
        'LogoBilledePictureBox
        '
        Me.LogoBilledePictureBox.Location = New System.Drawing.Point(19, 25)
        Me.LogoBilledePictureBox.Name = "LogoBilledePictureBox"
        Me.LogoBilledePictureBox.Size = New System.Drawing.Size(60, 60)
        Me.LogoBilledePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoBilledePictureBox.TabIndex = 32
        Me.LogoBilledePictureBox.TabStop = False
        '
        'ButtonRedigerStamData
        '
        Me.ButtonRedigerStamData.Location = New System.Drawing.Point(918, 156)
        Me.ButtonRedigerStamData.Name = "ButtonRedigerStamData"
        Me.ButtonRedigerStamData.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRedigerStamData.TabIndex = 31
        Me.ButtonRedigerStamData.Text = "&Redigér"
        Me.ButtonRedigerStamData.UseVisualStyleBackColor = True
        '
        'ByTextBox
        '
        Me.ByTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ByTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.ByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "By", True))
        Me.ByTextBox.ForeColor = System.Drawing.Color.Blue
        Me.ByTextBox.Location = New System.Drawing.Point(245, 100)
        Me.ByTextBox.Name = "ByTextBox"
        Me.ByTextBox.ReadOnly = True
        Me.ByTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ByTextBox.TabIndex = 30
        Me.ByTextBox.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ButtonKommuner)
        Me.GroupBox2.Controls.Add(Me.ButtonPostnumre)
        Me.GroupBox2.Controls.Add(Me.ButtonAktiviteter)
        Me.GroupBox2.Location = New System.Drawing.Point(1248, 276)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(103, 330)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opslagstabeller"
        '
        'ButtonKommuner
        '
        Me.ButtonKommuner.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonKommuner.Location = New System.Drawing.Point(15, 76)
        Me.ButtonKommuner.Name = "ButtonKommuner"
        Me.ButtonKommuner.Size = New System.Drawing.Size(75, 23)
        Me.ButtonKommuner.TabIndex = 2
        Me.ButtonKommuner.Text = "Kommuner"
        Me.ButtonKommuner.UseVisualStyleBackColor = True
        '
        'ButtonPostnumre
        '
        Me.ButtonPostnumre.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPostnumre.Location = New System.Drawing.Point(15, 47)
        Me.ButtonPostnumre.Name = "ButtonPostnumre"
        Me.ButtonPostnumre.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPostnumre.TabIndex = 1
        Me.ButtonPostnumre.Text = "Postnumre"
        Me.ButtonPostnumre.UseVisualStyleBackColor = True
        '
        'ButtonAktiviteter
        '
        Me.ButtonAktiviteter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAktiviteter.Location = New System.Drawing.Point(15, 18)
        Me.ButtonAktiviteter.Name = "ButtonAktiviteter"
        Me.ButtonAktiviteter.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAktiviteter.TabIndex = 0
        Me.ButtonAktiviteter.Text = "Aktiviteter"
        Me.ButtonAktiviteter.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.TabControlAfdelingDetaljer)
        Me.GroupBox4.Controls.Add(Me.ButtonSletAfdeling)
        Me.GroupBox4.Controls.Add(Me.ButtonRedigerAfdeling)
        Me.GroupBox4.Controls.Add(Me.ButtonNyAfdeling)
        Me.GroupBox4.Controls.Add(Me.AfdelingListeDataGridView)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 276)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1230, 330)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Afdelinger"
        '
        'TabControlAfdelingDetaljer
        '
        Me.TabControlAfdelingDetaljer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlAfdelingDetaljer.Controls.Add(Me.TabOpsaetning)
        Me.TabControlAfdelingDetaljer.Controls.Add(Me.TabRegnskaber)
        Me.TabControlAfdelingDetaljer.Location = New System.Drawing.Point(232, 19)
        Me.TabControlAfdelingDetaljer.Name = "TabControlAfdelingDetaljer"
        Me.TabControlAfdelingDetaljer.SelectedIndex = 0
        Me.TabControlAfdelingDetaljer.Size = New System.Drawing.Size(992, 305)
        Me.TabControlAfdelingDetaljer.TabIndex = 34
        '
        'TabOpsaetning
        '
        Me.TabOpsaetning.Controls.Add(Me.TabControl3)
        Me.TabOpsaetning.Location = New System.Drawing.Point(4, 22)
        Me.TabOpsaetning.Name = "TabOpsaetning"
        Me.TabOpsaetning.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOpsaetning.Size = New System.Drawing.Size(984, 279)
        Me.TabOpsaetning.TabIndex = 0
        Me.TabOpsaetning.Text = "Opsætning"
        Me.TabOpsaetning.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl3.Controls.Add(Me.TabAdresse)
        Me.TabControl3.Controls.Add(Me.TabFaktura)
        Me.TabControl3.Controls.Add(Me.TabOpkrævning)
        Me.TabControl3.Controls.Add(Me.TabKontoUdtog)
        Me.TabControl3.Controls.Add(Me.TabRykker)
        Me.TabControl3.Controls.Add(Me.TabGebyrer)
        Me.TabControl3.Controls.Add(Me.TabMail)
        Me.TabControl3.Controls.Add(Me.TabDiverse)
        Me.TabControl3.Location = New System.Drawing.Point(3, 6)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(975, 455)
        Me.TabControl3.TabIndex = 0
        '
        'TabAdresse
        '
        Me.TabAdresse.Controls.Add(Me.GroupBox10)
        Me.TabAdresse.Controls.Add(Me.GroupBox6)
        Me.TabAdresse.Location = New System.Drawing.Point(4, 22)
        Me.TabAdresse.Name = "TabAdresse"
        Me.TabAdresse.Size = New System.Drawing.Size(967, 429)
        Me.TabAdresse.TabIndex = 7
        Me.TabAdresse.Text = "Adresse"
        Me.TabAdresse.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Tlf2Label)
        Me.GroupBox10.Controls.Add(Me.Tlf2Label1)
        Me.GroupBox10.Controls.Add(Tlf1Label)
        Me.GroupBox10.Controls.Add(Me.Tlf1Label1)
        Me.GroupBox10.Controls.Add(TlfSted2Label)
        Me.GroupBox10.Controls.Add(Me.TlfSted2Label1)
        Me.GroupBox10.Controls.Add(TlfSted1Label)
        Me.GroupBox10.Controls.Add(Me.TlfSted1Label1)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 123)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(749, 81)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Telefoner"
        '
        'Tlf2Label1
        '
        Me.Tlf2Label1.AutoSize = True
        Me.Tlf2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tlf2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "Tlf2", True))
        Me.Tlf2Label1.ForeColor = System.Drawing.Color.Blue
        Me.Tlf2Label1.Location = New System.Drawing.Point(398, 47)
        Me.Tlf2Label1.Name = "Tlf2Label1"
        Me.Tlf2Label1.Size = New System.Drawing.Size(41, 15)
        Me.Tlf2Label1.TabIndex = 7
        Me.Tlf2Label1.Text = "Label2"
        '
        'AfdelingListeBindingSource
        '
        Me.AfdelingListeBindingSource.DataMember = "AfdelingListe"
        Me.AfdelingListeBindingSource.DataSource = Me.DsSetup
        '
        'Tlf1Label1
        '
        Me.Tlf1Label1.AutoSize = True
        Me.Tlf1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tlf1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "Tlf1", True))
        Me.Tlf1Label1.ForeColor = System.Drawing.Color.Blue
        Me.Tlf1Label1.Location = New System.Drawing.Point(398, 25)
        Me.Tlf1Label1.Name = "Tlf1Label1"
        Me.Tlf1Label1.Size = New System.Drawing.Size(41, 15)
        Me.Tlf1Label1.TabIndex = 5
        Me.Tlf1Label1.Text = "Label2"
        '
        'TlfSted2Label1
        '
        Me.TlfSted2Label1.AutoSize = True
        Me.TlfSted2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TlfSted2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "TlfSted2", True))
        Me.TlfSted2Label1.ForeColor = System.Drawing.Color.Blue
        Me.TlfSted2Label1.Location = New System.Drawing.Point(92, 47)
        Me.TlfSted2Label1.Name = "TlfSted2Label1"
        Me.TlfSted2Label1.Size = New System.Drawing.Size(41, 15)
        Me.TlfSted2Label1.TabIndex = 3
        Me.TlfSted2Label1.Text = "Label2"
        '
        'TlfSted1Label1
        '
        Me.TlfSted1Label1.AutoSize = True
        Me.TlfSted1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TlfSted1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "TlfSted1", True))
        Me.TlfSted1Label1.ForeColor = System.Drawing.Color.Blue
        Me.TlfSted1Label1.Location = New System.Drawing.Point(92, 25)
        Me.TlfSted1Label1.Name = "TlfSted1Label1"
        Me.TlfSted1Label1.Size = New System.Drawing.Size(41, 15)
        Me.TlfSted1Label1.TabIndex = 1
        Me.TlfSted1Label1.Text = "Label2"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(BrevHoved4Label)
        Me.GroupBox6.Controls.Add(Me.BrevHoved4Label1)
        Me.GroupBox6.Controls.Add(BrevHoved3Label)
        Me.GroupBox6.Controls.Add(Me.BrevHoved3Label1)
        Me.GroupBox6.Controls.Add(BrevHoved2Label)
        Me.GroupBox6.Controls.Add(Me.BrevHoved2Label1)
        Me.GroupBox6.Controls.Add(BrevHoved1Label)
        Me.GroupBox6.Controls.Add(Me.BrevHoved1Label1)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(749, 111)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Brevhoved"
        '
        'BrevHoved4Label1
        '
        Me.BrevHoved4Label1.AutoSize = True
        Me.BrevHoved4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BrevHoved4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "BrevHoved4", True))
        Me.BrevHoved4Label1.ForeColor = System.Drawing.Color.Blue
        Me.BrevHoved4Label1.Location = New System.Drawing.Point(85, 85)
        Me.BrevHoved4Label1.Name = "BrevHoved4Label1"
        Me.BrevHoved4Label1.Size = New System.Drawing.Size(41, 15)
        Me.BrevHoved4Label1.TabIndex = 7
        Me.BrevHoved4Label1.Text = "Label2"
        '
        'BrevHoved3Label1
        '
        Me.BrevHoved3Label1.AutoSize = True
        Me.BrevHoved3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BrevHoved3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "BrevHoved3", True))
        Me.BrevHoved3Label1.ForeColor = System.Drawing.Color.Blue
        Me.BrevHoved3Label1.Location = New System.Drawing.Point(85, 63)
        Me.BrevHoved3Label1.Name = "BrevHoved3Label1"
        Me.BrevHoved3Label1.Size = New System.Drawing.Size(41, 15)
        Me.BrevHoved3Label1.TabIndex = 5
        Me.BrevHoved3Label1.Text = "Label2"
        '
        'BrevHoved2Label1
        '
        Me.BrevHoved2Label1.AutoSize = True
        Me.BrevHoved2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BrevHoved2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "BrevHoved2", True))
        Me.BrevHoved2Label1.ForeColor = System.Drawing.Color.Blue
        Me.BrevHoved2Label1.Location = New System.Drawing.Point(85, 38)
        Me.BrevHoved2Label1.Name = "BrevHoved2Label1"
        Me.BrevHoved2Label1.Size = New System.Drawing.Size(41, 15)
        Me.BrevHoved2Label1.TabIndex = 3
        Me.BrevHoved2Label1.Text = "Label2"
        '
        'BrevHoved1Label1
        '
        Me.BrevHoved1Label1.AutoSize = True
        Me.BrevHoved1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BrevHoved1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "BrevHoved1", True))
        Me.BrevHoved1Label1.ForeColor = System.Drawing.Color.Blue
        Me.BrevHoved1Label1.Location = New System.Drawing.Point(85, 16)
        Me.BrevHoved1Label1.Name = "BrevHoved1Label1"
        Me.BrevHoved1Label1.Size = New System.Drawing.Size(41, 15)
        Me.BrevHoved1Label1.TabIndex = 1
        Me.BrevHoved1Label1.Text = "Label2"
        '
        'TabFaktura
        '
        Me.TabFaktura.Controls.Add(FakturaNummerLabel)
        Me.TabFaktura.Controls.Add(Me.FakturaNummerLabel1)
        Me.TabFaktura.Controls.Add(Me.GroupBoxFakturaFølgeTekster)
        Me.TabFaktura.Controls.Add(Me.GroupBoxFakturaTekster)
        Me.TabFaktura.Controls.Add(Me.GroupBoxPapirfaktura)
        Me.TabFaktura.Location = New System.Drawing.Point(4, 22)
        Me.TabFaktura.Name = "TabFaktura"
        Me.TabFaktura.Size = New System.Drawing.Size(967, 429)
        Me.TabFaktura.TabIndex = 2
        Me.TabFaktura.Text = "Faktura"
        Me.TabFaktura.UseVisualStyleBackColor = True
        '
        'FakturaNummerLabel1
        '
        Me.FakturaNummerLabel1.AutoSize = True
        Me.FakturaNummerLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FakturaNummerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "FakturaNummer", True))
        Me.FakturaNummerLabel1.ForeColor = System.Drawing.Color.Blue
        Me.FakturaNummerLabel1.Location = New System.Drawing.Point(143, 322)
        Me.FakturaNummerLabel1.Name = "FakturaNummerLabel1"
        Me.FakturaNummerLabel1.Size = New System.Drawing.Size(116, 15)
        Me.FakturaNummerLabel1.TabIndex = 5
        Me.FakturaNummerLabel1.Text = "FakturaNummerLabel1"
        '
        'GroupBoxFakturaFølgeTekster
        '
        Me.GroupBoxFakturaFølgeTekster.Controls.Add(EMailOpkrTxtLabel)
        Me.GroupBoxFakturaFølgeTekster.Controls.Add(Me.EMailOpkrTxtLabel1)
        Me.GroupBoxFakturaFølgeTekster.Location = New System.Drawing.Point(6, 176)
        Me.GroupBoxFakturaFølgeTekster.Name = "GroupBoxFakturaFølgeTekster"
        Me.GroupBoxFakturaFølgeTekster.Size = New System.Drawing.Size(749, 122)
        Me.GroupBoxFakturaFølgeTekster.TabIndex = 4
        Me.GroupBoxFakturaFølgeTekster.TabStop = False
        Me.GroupBoxFakturaFølgeTekster.Text = "Følgetekster"
        '
        'EMailOpkrTxtLabel1
        '
        Me.EMailOpkrTxtLabel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EMailOpkrTxtLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EMailOpkrTxtLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "eMailOpkrTxt", True))
        Me.EMailOpkrTxtLabel1.ForeColor = System.Drawing.Color.Blue
        Me.EMailOpkrTxtLabel1.Location = New System.Drawing.Point(137, 16)
        Me.EMailOpkrTxtLabel1.Name = "EMailOpkrTxtLabel1"
        Me.EMailOpkrTxtLabel1.Size = New System.Drawing.Size(606, 90)
        Me.EMailOpkrTxtLabel1.TabIndex = 1
        Me.EMailOpkrTxtLabel1.Text = "EMailOpkrTxtLabel1"
        '
        'GroupBoxFakturaTekster
        '
        Me.GroupBoxFakturaTekster.Controls.Add(FakturaFastTekstLabel)
        Me.GroupBoxFakturaTekster.Controls.Add(Me.FakturaFastTekstLabel1)
        Me.GroupBoxFakturaTekster.Location = New System.Drawing.Point(6, 53)
        Me.GroupBoxFakturaTekster.Name = "GroupBoxFakturaTekster"
        Me.GroupBoxFakturaTekster.Size = New System.Drawing.Size(749, 117)
        Me.GroupBoxFakturaTekster.TabIndex = 3
        Me.GroupBoxFakturaTekster.TabStop = False
        Me.GroupBoxFakturaTekster.Text = "Tekster på faktura"
        '
        'FakturaFastTekstLabel1
        '
        Me.FakturaFastTekstLabel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FakturaFastTekstLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FakturaFastTekstLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "FakturaFastTekst", True))
        Me.FakturaFastTekstLabel1.ForeColor = System.Drawing.Color.Blue
        Me.FakturaFastTekstLabel1.Location = New System.Drawing.Point(137, 16)
        Me.FakturaFastTekstLabel1.Name = "FakturaFastTekstLabel1"
        Me.FakturaFastTekstLabel1.Size = New System.Drawing.Size(606, 90)
        Me.FakturaFastTekstLabel1.TabIndex = 1
        Me.FakturaFastTekstLabel1.Text = "FakturaFastTekstLabel1"
        '
        'GroupBoxPapirfaktura
        '
        Me.GroupBoxPapirfaktura.Controls.Add(PapirFakturaLabel)
        Me.GroupBoxPapirfaktura.Controls.Add(Me.PapirFakturaLabel1)
        Me.GroupBoxPapirfaktura.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxPapirfaktura.Name = "GroupBoxPapirfaktura"
        Me.GroupBoxPapirfaktura.Size = New System.Drawing.Size(749, 41)
        Me.GroupBoxPapirfaktura.TabIndex = 2
        Me.GroupBoxPapirfaktura.TabStop = False
        Me.GroupBoxPapirfaktura.Text = "Faktura/Girokort/FIK"
        '
        'PapirFakturaLabel1
        '
        Me.PapirFakturaLabel1.AutoSize = True
        Me.PapirFakturaLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PapirFakturaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "PapirFaktura", True))
        Me.PapirFakturaLabel1.ForeColor = System.Drawing.Color.Blue
        Me.PapirFakturaLabel1.Location = New System.Drawing.Point(137, 16)
        Me.PapirFakturaLabel1.Name = "PapirFakturaLabel1"
        Me.PapirFakturaLabel1.Size = New System.Drawing.Size(101, 15)
        Me.PapirFakturaLabel1.TabIndex = 1
        Me.PapirFakturaLabel1.Text = "PapirFakturaLabel1"
        '
        'TabOpkrævning
        '
        Me.TabOpkrævning.Controls.Add(Me.GroupBox5)
        Me.TabOpkrævning.Controls.Add(Me.GroupBox3)
        Me.TabOpkrævning.Controls.Add(Me.GroupBoxBank)
        Me.TabOpkrævning.Location = New System.Drawing.Point(4, 22)
        Me.TabOpkrævning.Name = "TabOpkrævning"
        Me.TabOpkrævning.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOpkrævning.Size = New System.Drawing.Size(967, 429)
        Me.TabOpkrævning.TabIndex = 0
        Me.TabOpkrævning.Text = "Opkrævning"
        Me.TabOpkrævning.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(VisBetalerIdentTekstLabel)
        Me.GroupBox5.Controls.Add(Me.VisBetalerIdentTekstLabel1)
        Me.GroupBox5.Controls.Add(KortNummerLabel)
        Me.GroupBox5.Controls.Add(Me.KortNummerLabel1)
        Me.GroupBox5.Controls.Add(KreditorNummerLabel)
        Me.GroupBox5.Controls.Add(Me.KreditorNummerLabel1)
        Me.GroupBox5.Controls.Add(BetalerIdentLabel)
        Me.GroupBox5.Controls.Add(Me.BetalerIdentLabel1)
        Me.GroupBox5.Controls.Add(VisBetalerIdentLabel)
        Me.GroupBox5.Controls.Add(Me.VisBetalerIdentLabel1)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 189)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(749, 143)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Betaleridentifikation"
        '
        'VisBetalerIdentTekstLabel1
        '
        Me.VisBetalerIdentTekstLabel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VisBetalerIdentTekstLabel1.BackColor = System.Drawing.Color.Transparent
        Me.VisBetalerIdentTekstLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VisBetalerIdentTekstLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "visBetalerIdentTekst", True))
        Me.VisBetalerIdentTekstLabel1.ForeColor = System.Drawing.Color.Blue
        Me.VisBetalerIdentTekstLabel1.Location = New System.Drawing.Point(150, 61)
        Me.VisBetalerIdentTekstLabel1.Name = "VisBetalerIdentTekstLabel1"
        Me.VisBetalerIdentTekstLabel1.Size = New System.Drawing.Size(593, 69)
        Me.VisBetalerIdentTekstLabel1.TabIndex = 9
        Me.VisBetalerIdentTekstLabel1.Text = "VisBetalerIdentTekstLabel1"
        '
        'KortNummerLabel1
        '
        Me.KortNummerLabel1.AutoSize = True
        Me.KortNummerLabel1.BackColor = System.Drawing.Color.Transparent
        Me.KortNummerLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KortNummerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "KortNummer", True))
        Me.KortNummerLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KortNummerLabel1.Location = New System.Drawing.Point(150, 38)
        Me.KortNummerLabel1.Name = "KortNummerLabel1"
        Me.KortNummerLabel1.Size = New System.Drawing.Size(99, 15)
        Me.KortNummerLabel1.TabIndex = 7
        Me.KortNummerLabel1.Text = "KortNummerLabel1"
        '
        'KreditorNummerLabel1
        '
        Me.KreditorNummerLabel1.AutoSize = True
        Me.KreditorNummerLabel1.BackColor = System.Drawing.Color.Transparent
        Me.KreditorNummerLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KreditorNummerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "KreditorNummer", True))
        Me.KreditorNummerLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KreditorNummerLabel1.Location = New System.Drawing.Point(365, 38)
        Me.KreditorNummerLabel1.Name = "KreditorNummerLabel1"
        Me.KreditorNummerLabel1.Size = New System.Drawing.Size(116, 15)
        Me.KreditorNummerLabel1.TabIndex = 5
        Me.KreditorNummerLabel1.Text = "KreditorNummerLabel1"
        '
        'BetalerIdentLabel1
        '
        Me.BetalerIdentLabel1.AutoSize = True
        Me.BetalerIdentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BetalerIdentLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BetalerIdentLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "BetalerIdent", True))
        Me.BetalerIdentLabel1.ForeColor = System.Drawing.Color.Blue
        Me.BetalerIdentLabel1.Location = New System.Drawing.Point(365, 16)
        Me.BetalerIdentLabel1.Name = "BetalerIdentLabel1"
        Me.BetalerIdentLabel1.Size = New System.Drawing.Size(98, 15)
        Me.BetalerIdentLabel1.TabIndex = 3
        Me.BetalerIdentLabel1.Text = "BetalerIdentLabel1"
        '
        'VisBetalerIdentLabel1
        '
        Me.VisBetalerIdentLabel1.AutoSize = True
        Me.VisBetalerIdentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.VisBetalerIdentLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VisBetalerIdentLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "visBetalerIdent", True))
        Me.VisBetalerIdentLabel1.ForeColor = System.Drawing.Color.Blue
        Me.VisBetalerIdentLabel1.Location = New System.Drawing.Point(150, 16)
        Me.VisBetalerIdentLabel1.Name = "VisBetalerIdentLabel1"
        Me.VisBetalerIdentLabel1.Size = New System.Drawing.Size(112, 15)
        Me.VisBetalerIdentLabel1.TabIndex = 1
        Me.VisBetalerIdentLabel1.Text = "VisBetalerIdentLabel1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(PBS_DebitorGruppeLabel)
        Me.GroupBox3.Controls.Add(Me.PBS_DebitorGruppeLabel1)
        Me.GroupBox3.Controls.Add(PBS_DelSystemLabel)
        Me.GroupBox3.Controls.Add(Me.PBS_DelSystemLabel1)
        Me.GroupBox3.Controls.Add(PBS_NummerLabel)
        Me.GroupBox3.Controls.Add(Me.PBS_NummerLabel1)
        Me.GroupBox3.Location = New System.Drawing.Point(459, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 177)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PBS"
        '
        'PBS_DebitorGruppeLabel1
        '
        Me.PBS_DebitorGruppeLabel1.AutoSize = True
        Me.PBS_DebitorGruppeLabel1.BackColor = System.Drawing.Color.Transparent
        Me.PBS_DebitorGruppeLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBS_DebitorGruppeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "PBS_DebitorGruppe", True))
        Me.PBS_DebitorGruppeLabel1.ForeColor = System.Drawing.Color.Blue
        Me.PBS_DebitorGruppeLabel1.Location = New System.Drawing.Point(86, 61)
        Me.PBS_DebitorGruppeLabel1.Name = "PBS_DebitorGruppeLabel1"
        Me.PBS_DebitorGruppeLabel1.Size = New System.Drawing.Size(137, 15)
        Me.PBS_DebitorGruppeLabel1.TabIndex = 5
        Me.PBS_DebitorGruppeLabel1.Text = "PBS_DebitorGruppeLabel1"
        '
        'PBS_DelSystemLabel1
        '
        Me.PBS_DelSystemLabel1.AutoSize = True
        Me.PBS_DelSystemLabel1.BackColor = System.Drawing.Color.Transparent
        Me.PBS_DelSystemLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBS_DelSystemLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "PBS_DelSystem", True))
        Me.PBS_DelSystemLabel1.ForeColor = System.Drawing.Color.Blue
        Me.PBS_DelSystemLabel1.Location = New System.Drawing.Point(86, 38)
        Me.PBS_DelSystemLabel1.Name = "PBS_DelSystemLabel1"
        Me.PBS_DelSystemLabel1.Size = New System.Drawing.Size(118, 15)
        Me.PBS_DelSystemLabel1.TabIndex = 3
        Me.PBS_DelSystemLabel1.Text = "PBS_DelSystemLabel1"
        '
        'PBS_NummerLabel1
        '
        Me.PBS_NummerLabel1.AutoSize = True
        Me.PBS_NummerLabel1.BackColor = System.Drawing.Color.Transparent
        Me.PBS_NummerLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBS_NummerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "PBS_Nummer", True))
        Me.PBS_NummerLabel1.ForeColor = System.Drawing.Color.Blue
        Me.PBS_NummerLabel1.Location = New System.Drawing.Point(86, 16)
        Me.PBS_NummerLabel1.Name = "PBS_NummerLabel1"
        Me.PBS_NummerLabel1.Size = New System.Drawing.Size(107, 15)
        Me.PBS_NummerLabel1.TabIndex = 1
        Me.PBS_NummerLabel1.Text = "PBS_NummerLabel1"
        '
        'GroupBoxBank
        '
        Me.GroupBoxBank.Controls.Add(KontoNrLabel)
        Me.GroupBoxBank.Controls.Add(Me.KontoNrLabel1)
        Me.GroupBoxBank.Controls.Add(RegNrLabel)
        Me.GroupBoxBank.Controls.Add(Me.RegNrLabel1)
        Me.GroupBoxBank.Controls.Add(BankNavnLabel)
        Me.GroupBoxBank.Controls.Add(Me.BankNavnLabel1)
        Me.GroupBoxBank.Controls.Add(VisBankInfoTekstLabel)
        Me.GroupBoxBank.Controls.Add(Me.VisBankInfoTekstLabel1)
        Me.GroupBoxBank.Controls.Add(VisBankInfoLabel)
        Me.GroupBoxBank.Controls.Add(Me.VisBankInfoLabel1)
        Me.GroupBoxBank.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxBank.Name = "GroupBoxBank"
        Me.GroupBoxBank.Size = New System.Drawing.Size(447, 177)
        Me.GroupBoxBank.TabIndex = 0
        Me.GroupBoxBank.TabStop = False
        Me.GroupBoxBank.Text = "Bank"
        '
        'KontoNrLabel1
        '
        Me.KontoNrLabel1.AutoSize = True
        Me.KontoNrLabel1.BackColor = System.Drawing.Color.Transparent
        Me.KontoNrLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KontoNrLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "KontoNr", True))
        Me.KontoNrLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KontoNrLabel1.Location = New System.Drawing.Point(276, 38)
        Me.KontoNrLabel1.Name = "KontoNrLabel1"
        Me.KontoNrLabel1.Size = New System.Drawing.Size(80, 15)
        Me.KontoNrLabel1.TabIndex = 9
        Me.KontoNrLabel1.Text = "KontoNrLabel1"
        '
        'RegNrLabel1
        '
        Me.RegNrLabel1.AutoSize = True
        Me.RegNrLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RegNrLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RegNrLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "RegNr", True))
        Me.RegNrLabel1.ForeColor = System.Drawing.Color.Blue
        Me.RegNrLabel1.Location = New System.Drawing.Point(100, 38)
        Me.RegNrLabel1.Name = "RegNrLabel1"
        Me.RegNrLabel1.Size = New System.Drawing.Size(72, 15)
        Me.RegNrLabel1.TabIndex = 7
        Me.RegNrLabel1.Text = "RegNrLabel1"
        '
        'BankNavnLabel1
        '
        Me.BankNavnLabel1.AutoSize = True
        Me.BankNavnLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BankNavnLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BankNavnLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "BankNavn", True))
        Me.BankNavnLabel1.ForeColor = System.Drawing.Color.Blue
        Me.BankNavnLabel1.Location = New System.Drawing.Point(100, 16)
        Me.BankNavnLabel1.Name = "BankNavnLabel1"
        Me.BankNavnLabel1.Size = New System.Drawing.Size(92, 15)
        Me.BankNavnLabel1.TabIndex = 5
        Me.BankNavnLabel1.Text = "BankNavnLabel1"
        '
        'VisBankInfoTekstLabel1
        '
        Me.VisBankInfoTekstLabel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VisBankInfoTekstLabel1.BackColor = System.Drawing.Color.Transparent
        Me.VisBankInfoTekstLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VisBankInfoTekstLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "visBankInfoTekst", True))
        Me.VisBankInfoTekstLabel1.ForeColor = System.Drawing.Color.Blue
        Me.VisBankInfoTekstLabel1.Location = New System.Drawing.Point(100, 100)
        Me.VisBankInfoTekstLabel1.Name = "VisBankInfoTekstLabel1"
        Me.VisBankInfoTekstLabel1.Size = New System.Drawing.Size(341, 64)
        Me.VisBankInfoTekstLabel1.TabIndex = 3
        Me.VisBankInfoTekstLabel1.Text = "Label1"
        '
        'VisBankInfoLabel1
        '
        Me.VisBankInfoLabel1.AutoSize = True
        Me.VisBankInfoLabel1.BackColor = System.Drawing.Color.Transparent
        Me.VisBankInfoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VisBankInfoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "visBankInfo", True))
        Me.VisBankInfoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.VisBankInfoLabel1.Location = New System.Drawing.Point(100, 78)
        Me.VisBankInfoLabel1.Name = "VisBankInfoLabel1"
        Me.VisBankInfoLabel1.Size = New System.Drawing.Size(66, 15)
        Me.VisBankInfoLabel1.TabIndex = 1
        Me.VisBankInfoLabel1.Text = "VisBankInfo"
        '
        'TabKontoUdtog
        '
        Me.TabKontoUdtog.Controls.Add(Me.Label1)
        Me.TabKontoUdtog.Controls.Add(Me.GroupBoxKontoudtogMailTekst)
        Me.TabKontoUdtog.Controls.Add(Me.GroupBoxKontoudtogTekster)
        Me.TabKontoUdtog.Controls.Add(KontoUdtogManederBagudLabel)
        Me.TabKontoUdtog.Controls.Add(Me.KontoUdtogManederBagudLabel1)
        Me.TabKontoUdtog.Location = New System.Drawing.Point(4, 22)
        Me.TabKontoUdtog.Name = "TabKontoUdtog"
        Me.TabKontoUdtog.Padding = New System.Windows.Forms.Padding(3)
        Me.TabKontoUdtog.Size = New System.Drawing.Size(967, 429)
        Me.TabKontoUdtog.TabIndex = 1
        Me.TabKontoUdtog.Text = "Kontoudtog"
        Me.TabKontoUdtog.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(124, 319)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "måneder"
        '
        'GroupBoxKontoudtogMailTekst
        '
        Me.GroupBoxKontoudtogMailTekst.Controls.Add(KontoudtogMailFolgeTextLabel)
        Me.GroupBoxKontoudtogMailTekst.Controls.Add(Me.KontoudtogMailFolgeTextLabel1)
        Me.GroupBoxKontoudtogMailTekst.Location = New System.Drawing.Point(6, 176)
        Me.GroupBoxKontoudtogMailTekst.Name = "GroupBoxKontoudtogMailTekst"
        Me.GroupBoxKontoudtogMailTekst.Size = New System.Drawing.Size(749, 120)
        Me.GroupBoxKontoudtogMailTekst.TabIndex = 11
        Me.GroupBoxKontoudtogMailTekst.TabStop = False
        Me.GroupBoxKontoudtogMailTekst.Text = "Følgetekster"
        '
        'KontoudtogMailFolgeTextLabel1
        '
        Me.KontoudtogMailFolgeTextLabel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KontoudtogMailFolgeTextLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KontoudtogMailFolgeTextLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "KontoudtogMailFolgeText", True))
        Me.KontoudtogMailFolgeTextLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KontoudtogMailFolgeTextLabel1.Location = New System.Drawing.Point(137, 16)
        Me.KontoudtogMailFolgeTextLabel1.Name = "KontoudtogMailFolgeTextLabel1"
        Me.KontoudtogMailFolgeTextLabel1.Size = New System.Drawing.Size(606, 90)
        Me.KontoudtogMailFolgeTextLabel1.TabIndex = 1
        Me.KontoudtogMailFolgeTextLabel1.Text = "KontoudtogMailFolgeTextLabel1"
        '
        'GroupBoxKontoudtogTekster
        '
        Me.GroupBoxKontoudtogTekster.Controls.Add(KontoUdtogTilgodeTextLabel)
        Me.GroupBoxKontoudtogTekster.Controls.Add(KontoUdtogFastTekstLabel)
        Me.GroupBoxKontoudtogTekster.Controls.Add(Me.KontoUdtogFastTekstLabel1)
        Me.GroupBoxKontoudtogTekster.Controls.Add(KontoUdtogSkyldigTextLabel)
        Me.GroupBoxKontoudtogTekster.Controls.Add(Me.KontoUdtogSkyldigTextLabel1)
        Me.GroupBoxKontoudtogTekster.Controls.Add(Me.KontoUdtogTilgodeTextLabel1)
        Me.GroupBoxKontoudtogTekster.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxKontoudtogTekster.Name = "GroupBoxKontoudtogTekster"
        Me.GroupBoxKontoudtogTekster.Size = New System.Drawing.Size(749, 164)
        Me.GroupBoxKontoudtogTekster.TabIndex = 10
        Me.GroupBoxKontoudtogTekster.TabStop = False
        Me.GroupBoxKontoudtogTekster.Text = "Tekster på kontoudtog"
        '
        'KontoUdtogFastTekstLabel1
        '
        Me.KontoUdtogFastTekstLabel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KontoUdtogFastTekstLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KontoUdtogFastTekstLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "KontoUdtogFastTekst", True))
        Me.KontoUdtogFastTekstLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KontoUdtogFastTekstLabel1.Location = New System.Drawing.Point(137, 60)
        Me.KontoUdtogFastTekstLabel1.Name = "KontoUdtogFastTekstLabel1"
        Me.KontoUdtogFastTekstLabel1.Size = New System.Drawing.Size(606, 90)
        Me.KontoUdtogFastTekstLabel1.TabIndex = 5
        Me.KontoUdtogFastTekstLabel1.Text = "KontoUdtogFastTekstLabel1"
        '
        'KontoUdtogSkyldigTextLabel1
        '
        Me.KontoUdtogSkyldigTextLabel1.AutoSize = True
        Me.KontoUdtogSkyldigTextLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KontoUdtogSkyldigTextLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "KontoUdtogSkyldigText", True))
        Me.KontoUdtogSkyldigTextLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KontoUdtogSkyldigTextLabel1.Location = New System.Drawing.Point(137, 16)
        Me.KontoUdtogSkyldigTextLabel1.Name = "KontoUdtogSkyldigTextLabel1"
        Me.KontoUdtogSkyldigTextLabel1.Size = New System.Drawing.Size(153, 15)
        Me.KontoUdtogSkyldigTextLabel1.TabIndex = 9
        Me.KontoUdtogSkyldigTextLabel1.Text = "KontoUdtogSkyldigTextLabel1"
        '
        'KontoUdtogTilgodeTextLabel1
        '
        Me.KontoUdtogTilgodeTextLabel1.AutoSize = True
        Me.KontoUdtogTilgodeTextLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KontoUdtogTilgodeTextLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "KontoUdtogTilgodeText", True))
        Me.KontoUdtogTilgodeTextLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KontoUdtogTilgodeTextLabel1.Location = New System.Drawing.Point(137, 38)
        Me.KontoUdtogTilgodeTextLabel1.Name = "KontoUdtogTilgodeTextLabel1"
        Me.KontoUdtogTilgodeTextLabel1.Size = New System.Drawing.Size(154, 15)
        Me.KontoUdtogTilgodeTextLabel1.TabIndex = 7
        Me.KontoUdtogTilgodeTextLabel1.Text = "KontoUdtogTilgodeTextLabel1"
        '
        'KontoUdtogManederBagudLabel1
        '
        Me.KontoUdtogManederBagudLabel1.AutoSize = True
        Me.KontoUdtogManederBagudLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KontoUdtogManederBagudLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "KontoUdtogManederBagud", True))
        Me.KontoUdtogManederBagudLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KontoUdtogManederBagudLabel1.Location = New System.Drawing.Point(99, 319)
        Me.KontoUdtogManederBagudLabel1.Name = "KontoUdtogManederBagudLabel1"
        Me.KontoUdtogManederBagudLabel1.Size = New System.Drawing.Size(21, 15)
        Me.KontoUdtogManederBagudLabel1.TabIndex = 3
        Me.KontoUdtogManederBagudLabel1.Text = "99"
        '
        'TabRykker
        '
        Me.TabRykker.Controls.Add(Me.GroupBox11)
        Me.TabRykker.Controls.Add(Me.GroupBoxRykkerTekst)
        Me.TabRykker.Location = New System.Drawing.Point(4, 22)
        Me.TabRykker.Name = "TabRykker"
        Me.TabRykker.Size = New System.Drawing.Size(967, 429)
        Me.TabRykker.TabIndex = 3
        Me.TabRykker.Text = "Rykker"
        Me.TabRykker.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label8)
        Me.GroupBox11.Controls.Add(Me.Label7)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 132)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(749, 120)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Følgetekster"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "RykkerMailFolgeText", True))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(137, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(606, 90)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "RykkerMailFolgeText"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Mailudsendelse"
        '
        'GroupBoxRykkerTekst
        '
        Me.GroupBoxRykkerTekst.Controls.Add(RykkerText1Label)
        Me.GroupBoxRykkerTekst.Controls.Add(Me.RykkerText1Label1)
        Me.GroupBoxRykkerTekst.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxRykkerTekst.Name = "GroupBoxRykkerTekst"
        Me.GroupBoxRykkerTekst.Size = New System.Drawing.Size(749, 120)
        Me.GroupBoxRykkerTekst.TabIndex = 2
        Me.GroupBoxRykkerTekst.TabStop = False
        Me.GroupBoxRykkerTekst.Text = "Rykkertekst"
        '
        'RykkerText1Label1
        '
        Me.RykkerText1Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RykkerText1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RykkerText1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "RykkerText1", True))
        Me.RykkerText1Label1.ForeColor = System.Drawing.Color.Blue
        Me.RykkerText1Label1.Location = New System.Drawing.Point(137, 16)
        Me.RykkerText1Label1.Name = "RykkerText1Label1"
        Me.RykkerText1Label1.Size = New System.Drawing.Size(606, 90)
        Me.RykkerText1Label1.TabIndex = 1
        Me.RykkerText1Label1.Text = "RykkerText1Label1"
        '
        'TabGebyrer
        '
        Me.TabGebyrer.Controls.Add(Me.GroupBoxRykkergebyr)
        Me.TabGebyrer.Controls.Add(Me.GroupBoxAdmGebyrer)
        Me.TabGebyrer.Location = New System.Drawing.Point(4, 22)
        Me.TabGebyrer.Name = "TabGebyrer"
        Me.TabGebyrer.Size = New System.Drawing.Size(967, 429)
        Me.TabGebyrer.TabIndex = 4
        Me.TabGebyrer.Text = "Gebyrer"
        Me.TabGebyrer.UseVisualStyleBackColor = True
        '
        'GroupBoxRykkergebyr
        '
        Me.GroupBoxRykkergebyr.Controls.Add(KontoLabel1)
        Me.GroupBoxRykkergebyr.Controls.Add(Me.KontoLabel2)
        Me.GroupBoxRykkergebyr.Controls.Add(RykkerGebyrTextLabel)
        Me.GroupBoxRykkergebyr.Controls.Add(Me.RykkerGebyrTextLabel1)
        Me.GroupBoxRykkergebyr.Controls.Add(RykkerGebyrBeløbLabel)
        Me.GroupBoxRykkergebyr.Controls.Add(Me.RykkerGebyrBeløbLabel1)
        Me.GroupBoxRykkergebyr.Location = New System.Drawing.Point(6, 172)
        Me.GroupBoxRykkergebyr.Name = "GroupBoxRykkergebyr"
        Me.GroupBoxRykkergebyr.Size = New System.Drawing.Size(749, 99)
        Me.GroupBoxRykkergebyr.TabIndex = 2
        Me.GroupBoxRykkergebyr.TabStop = False
        Me.GroupBoxRykkergebyr.Text = "Rykkergebyr"
        '
        'KontoLabel2
        '
        Me.KontoLabel2.AutoSize = True
        Me.KontoLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KontoLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RykkerGebyrKontoBindingSource, "Konto", True))
        Me.KontoLabel2.ForeColor = System.Drawing.Color.Blue
        Me.KontoLabel2.Location = New System.Drawing.Point(100, 70)
        Me.KontoLabel2.Name = "KontoLabel2"
        Me.KontoLabel2.Size = New System.Drawing.Size(125, 15)
        Me.KontoLabel2.TabIndex = 6
        Me.KontoLabel2.Text = "LabelRykkerGebyrKonto"
        '
        'RykkerGebyrKontoBindingSource
        '
        Me.RykkerGebyrKontoBindingSource.DataMember = "RykkerGebyrKonto"
        Me.RykkerGebyrKontoBindingSource.DataSource = Me.DsSetup
        '
        'RykkerGebyrTextLabel1
        '
        Me.RykkerGebyrTextLabel1.AutoSize = True
        Me.RykkerGebyrTextLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RykkerGebyrTextLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "RykkerGebyrText", True))
        Me.RykkerGebyrTextLabel1.ForeColor = System.Drawing.Color.Blue
        Me.RykkerGebyrTextLabel1.Location = New System.Drawing.Point(100, 47)
        Me.RykkerGebyrTextLabel1.Name = "RykkerGebyrTextLabel1"
        Me.RykkerGebyrTextLabel1.Size = New System.Drawing.Size(124, 15)
        Me.RykkerGebyrTextLabel1.TabIndex = 5
        Me.RykkerGebyrTextLabel1.Text = "LabelRykkerGebyrTekst"
        '
        'RykkerGebyrBeløbLabel1
        '
        Me.RykkerGebyrBeløbLabel1.AutoSize = True
        Me.RykkerGebyrBeløbLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RykkerGebyrBeløbLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "RykkerGebyrBeløb", True))
        Me.RykkerGebyrBeløbLabel1.ForeColor = System.Drawing.Color.Blue
        Me.RykkerGebyrBeløbLabel1.Location = New System.Drawing.Point(100, 25)
        Me.RykkerGebyrBeløbLabel1.Name = "RykkerGebyrBeløbLabel1"
        Me.RykkerGebyrBeløbLabel1.Size = New System.Drawing.Size(124, 15)
        Me.RykkerGebyrBeløbLabel1.TabIndex = 3
        Me.RykkerGebyrBeløbLabel1.Text = "LabelRykkerGebyrBeløb"
        '
        'GroupBoxAdmGebyrer
        '
        Me.GroupBoxAdmGebyrer.Controls.Add(Me.Gebyr3Label1)
        Me.GroupBoxAdmGebyrer.Controls.Add(Me.Gebyr2Label1)
        Me.GroupBoxAdmGebyrer.Controls.Add(Me.Gebyr1Label1)
        Me.GroupBoxAdmGebyrer.Controls.Add(Me.Label6)
        Me.GroupBoxAdmGebyrer.Controls.Add(Me.Label5)
        Me.GroupBoxAdmGebyrer.Controls.Add(Me.Label2)
        Me.GroupBoxAdmGebyrer.Controls.Add(KontoLabel)
        Me.GroupBoxAdmGebyrer.Controls.Add(Me.PortoKontoLabel1)
        Me.GroupBoxAdmGebyrer.Controls.Add(PortoTextLabel)
        Me.GroupBoxAdmGebyrer.Controls.Add(Me.PortoTextLabel1)
        Me.GroupBoxAdmGebyrer.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxAdmGebyrer.Name = "GroupBoxAdmGebyrer"
        Me.GroupBoxAdmGebyrer.Size = New System.Drawing.Size(749, 160)
        Me.GroupBoxAdmGebyrer.TabIndex = 1
        Me.GroupBoxAdmGebyrer.TabStop = False
        Me.GroupBoxAdmGebyrer.Text = "Administrations- / Portogebyr"
        '
        'Gebyr3Label1
        '
        Me.Gebyr3Label1.AutoSize = True
        Me.Gebyr3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Gebyr3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "Gebyr3", True))
        Me.Gebyr3Label1.ForeColor = System.Drawing.Color.Blue
        Me.Gebyr3Label1.Location = New System.Drawing.Point(100, 70)
        Me.Gebyr3Label1.Name = "Gebyr3Label1"
        Me.Gebyr3Label1.Size = New System.Drawing.Size(114, 15)
        Me.Gebyr3Label1.TabIndex = 12
        Me.Gebyr3Label1.Text = "BetalingsserviceGebyr"
        '
        'Gebyr2Label1
        '
        Me.Gebyr2Label1.AutoSize = True
        Me.Gebyr2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Gebyr2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "Gebyr2", True))
        Me.Gebyr2Label1.ForeColor = System.Drawing.Color.Blue
        Me.Gebyr2Label1.Location = New System.Drawing.Point(100, 48)
        Me.Gebyr2Label1.Name = "Gebyr2Label1"
        Me.Gebyr2Label1.Size = New System.Drawing.Size(56, 15)
        Me.Gebyr2Label1.TabIndex = 10
        Me.Gebyr2Label1.Text = "MailGebyr"
        '
        'Gebyr1Label1
        '
        Me.Gebyr1Label1.AutoSize = True
        Me.Gebyr1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Gebyr1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "Gebyr1", True))
        Me.Gebyr1Label1.ForeColor = System.Drawing.Color.Blue
        Me.Gebyr1Label1.Location = New System.Drawing.Point(100, 26)
        Me.Gebyr1Label1.Name = "Gebyr1Label1"
        Me.Gebyr1Label1.Size = New System.Drawing.Size(73, 15)
        Me.Gebyr1Label1.TabIndex = 8
        Me.Gebyr1Label1.Text = "FakturaGebyr"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Betalingsservice"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Mail"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Faktura/Giro/FIK"
        '
        'PortoKontoLabel1
        '
        Me.PortoKontoLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PortoKontoLabel1.AutoSize = True
        Me.PortoKontoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortoKontoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PortoKontoNavnBindingSource, "Konto", True))
        Me.PortoKontoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.PortoKontoLabel1.Location = New System.Drawing.Point(100, 135)
        Me.PortoKontoLabel1.Name = "PortoKontoLabel1"
        Me.PortoKontoLabel1.Size = New System.Drawing.Size(94, 15)
        Me.PortoKontoLabel1.TabIndex = 2
        Me.PortoKontoLabel1.Text = "PortoKontoLabel1"
        '
        'PortoKontoNavnBindingSource
        '
        Me.PortoKontoNavnBindingSource.DataMember = "PortoKontoNavn"
        Me.PortoKontoNavnBindingSource.DataSource = Me.AfdelingListeBindingSource
        '
        'PortoTextLabel1
        '
        Me.PortoTextLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PortoTextLabel1.AutoSize = True
        Me.PortoTextLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortoTextLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "PortoText", True))
        Me.PortoTextLabel1.ForeColor = System.Drawing.Color.Blue
        Me.PortoTextLabel1.Location = New System.Drawing.Point(100, 111)
        Me.PortoTextLabel1.Name = "PortoTextLabel1"
        Me.PortoTextLabel1.Size = New System.Drawing.Size(87, 15)
        Me.PortoTextLabel1.TabIndex = 2
        Me.PortoTextLabel1.Text = "PortoTextLabel1"
        '
        'TabMail
        '
        Me.TabMail.Controls.Add(Me.GroupBoxBccCC)
        Me.TabMail.Controls.Add(Me.GroupBox9)
        Me.TabMail.Controls.Add(Me.GroupBoxMailAfsender)
        Me.TabMail.Location = New System.Drawing.Point(4, 22)
        Me.TabMail.Name = "TabMail"
        Me.TabMail.Size = New System.Drawing.Size(967, 429)
        Me.TabMail.TabIndex = 5
        Me.TabMail.Text = "Mail"
        Me.TabMail.UseVisualStyleBackColor = True
        '
        'GroupBoxBccCC
        '
        Me.GroupBoxBccCC.Controls.Add(EMailCCAdresseLabel)
        Me.GroupBoxBccCC.Controls.Add(Me.EMailCCAdresseLabel1)
        Me.GroupBoxBccCC.Controls.Add(EMailBccAdresseLabel)
        Me.GroupBoxBccCC.Controls.Add(Me.EMailBccAdresseLabel1)
        Me.GroupBoxBccCC.Location = New System.Drawing.Point(6, 170)
        Me.GroupBoxBccCC.Name = "GroupBoxBccCC"
        Me.GroupBoxBccCC.Size = New System.Drawing.Size(749, 76)
        Me.GroupBoxBccCC.TabIndex = 3
        Me.GroupBoxBccCC.TabStop = False
        Me.GroupBoxBccCC.Text = "Bcc/CC"
        '
        'EMailCCAdresseLabel1
        '
        Me.EMailCCAdresseLabel1.AutoSize = True
        Me.EMailCCAdresseLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EMailCCAdresseLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "eMailCCAdresse", True))
        Me.EMailCCAdresseLabel1.ForeColor = System.Drawing.Color.Blue
        Me.EMailCCAdresseLabel1.Location = New System.Drawing.Point(54, 48)
        Me.EMailCCAdresseLabel1.Name = "EMailCCAdresseLabel1"
        Me.EMailCCAdresseLabel1.Size = New System.Drawing.Size(119, 15)
        Me.EMailCCAdresseLabel1.TabIndex = 3
        Me.EMailCCAdresseLabel1.Text = "EMailCCAdresseLabel1"
        '
        'EMailBccAdresseLabel1
        '
        Me.EMailBccAdresseLabel1.AutoSize = True
        Me.EMailBccAdresseLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EMailBccAdresseLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "eMailBccAdresse", True))
        Me.EMailBccAdresseLabel1.ForeColor = System.Drawing.Color.Blue
        Me.EMailBccAdresseLabel1.Location = New System.Drawing.Point(54, 25)
        Me.EMailBccAdresseLabel1.Name = "EMailBccAdresseLabel1"
        Me.EMailBccAdresseLabel1.Size = New System.Drawing.Size(124, 15)
        Me.EMailBccAdresseLabel1.TabIndex = 1
        Me.EMailBccAdresseLabel1.Text = "EMailBccAdresseLabel1"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(EMail_ReplyToNameLabel)
        Me.GroupBox9.Controls.Add(Me.EMail_ReplyToNameLabel1)
        Me.GroupBox9.Controls.Add(EMail_ReplyToLabel)
        Me.GroupBox9.Controls.Add(Me.EMail_ReplyToLabel1)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 88)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(749, 76)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Svarmodtager, hvis forskellig fra afsender"
        '
        'EMail_ReplyToNameLabel1
        '
        Me.EMail_ReplyToNameLabel1.AutoSize = True
        Me.EMail_ReplyToNameLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EMail_ReplyToNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "eMail_ReplyToName", True))
        Me.EMail_ReplyToNameLabel1.ForeColor = System.Drawing.Color.Blue
        Me.EMail_ReplyToNameLabel1.Location = New System.Drawing.Point(57, 48)
        Me.EMail_ReplyToNameLabel1.Name = "EMail_ReplyToNameLabel1"
        Me.EMail_ReplyToNameLabel1.Size = New System.Drawing.Size(141, 15)
        Me.EMail_ReplyToNameLabel1.TabIndex = 3
        Me.EMail_ReplyToNameLabel1.Text = "EMail_ReplyToNameLabel1"
        '
        'EMail_ReplyToLabel1
        '
        Me.EMail_ReplyToLabel1.AutoSize = True
        Me.EMail_ReplyToLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EMail_ReplyToLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "eMail_ReplyTo", True))
        Me.EMail_ReplyToLabel1.ForeColor = System.Drawing.Color.Blue
        Me.EMail_ReplyToLabel1.Location = New System.Drawing.Point(57, 25)
        Me.EMail_ReplyToLabel1.Name = "EMail_ReplyToLabel1"
        Me.EMail_ReplyToLabel1.Size = New System.Drawing.Size(113, 15)
        Me.EMail_ReplyToLabel1.TabIndex = 1
        Me.EMail_ReplyToLabel1.Text = "EMail_ReplyToLabel1"
        '
        'GroupBoxMailAfsender
        '
        Me.GroupBoxMailAfsender.Controls.Add(EMail_FromNameLabel)
        Me.GroupBoxMailAfsender.Controls.Add(Me.EMail_FromNameLabel1)
        Me.GroupBoxMailAfsender.Controls.Add(EMail_FromLabel)
        Me.GroupBoxMailAfsender.Controls.Add(Me.EMail_FromLabel1)
        Me.GroupBoxMailAfsender.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxMailAfsender.Name = "GroupBoxMailAfsender"
        Me.GroupBoxMailAfsender.Size = New System.Drawing.Size(749, 76)
        Me.GroupBoxMailAfsender.TabIndex = 0
        Me.GroupBoxMailAfsender.TabStop = False
        Me.GroupBoxMailAfsender.Text = "Afsender"
        '
        'EMail_FromNameLabel1
        '
        Me.EMail_FromNameLabel1.AutoSize = True
        Me.EMail_FromNameLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EMail_FromNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "eMail_FromName", True))
        Me.EMail_FromNameLabel1.ForeColor = System.Drawing.Color.Blue
        Me.EMail_FromNameLabel1.Location = New System.Drawing.Point(57, 48)
        Me.EMail_FromNameLabel1.Name = "EMail_FromNameLabel1"
        Me.EMail_FromNameLabel1.Size = New System.Drawing.Size(124, 15)
        Me.EMail_FromNameLabel1.TabIndex = 3
        Me.EMail_FromNameLabel1.Text = "EMail_FromNameLabel1"
        '
        'EMail_FromLabel1
        '
        Me.EMail_FromLabel1.AutoSize = True
        Me.EMail_FromLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EMail_FromLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "eMail_From", True))
        Me.EMail_FromLabel1.ForeColor = System.Drawing.Color.Blue
        Me.EMail_FromLabel1.Location = New System.Drawing.Point(57, 25)
        Me.EMail_FromLabel1.Name = "EMail_FromLabel1"
        Me.EMail_FromLabel1.Size = New System.Drawing.Size(96, 15)
        Me.EMail_FromLabel1.TabIndex = 1
        Me.EMail_FromLabel1.Text = "EMail_FromLabel1"
        '
        'TabDiverse
        '
        Me.TabDiverse.Controls.Add(VisCprLabel)
        Me.TabDiverse.Controls.Add(Me.VisCprLabel1)
        Me.TabDiverse.Location = New System.Drawing.Point(4, 22)
        Me.TabDiverse.Name = "TabDiverse"
        Me.TabDiverse.Size = New System.Drawing.Size(967, 429)
        Me.TabDiverse.TabIndex = 6
        Me.TabDiverse.Text = "Diverse"
        Me.TabDiverse.UseVisualStyleBackColor = True
        '
        'VisCprLabel1
        '
        Me.VisCprLabel1.AutoSize = True
        Me.VisCprLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VisCprLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingListeBindingSource, "VisCpr", True))
        Me.VisCprLabel1.ForeColor = System.Drawing.Color.Blue
        Me.VisCprLabel1.Location = New System.Drawing.Point(53, 23)
        Me.VisCprLabel1.Name = "VisCprLabel1"
        Me.VisCprLabel1.Size = New System.Drawing.Size(71, 15)
        Me.VisCprLabel1.TabIndex = 2
        Me.VisCprLabel1.Text = "VisCprLabel1"
        '
        'TabRegnskaber
        '
        Me.TabRegnskaber.Controls.Add(Me.TabControl2)
        Me.TabRegnskaber.Controls.Add(Me.ArsRegnskabListeDataGridView)
        Me.TabRegnskaber.Controls.Add(Me.ButtonNyRegnskab)
        Me.TabRegnskaber.Controls.Add(Me.ButtonRedigerRegnskab)
        Me.TabRegnskaber.Controls.Add(Me.ButtonKontoPlan)
        Me.TabRegnskaber.Controls.Add(Me.ButtonSletRegnskab)
        Me.TabRegnskaber.Controls.Add(Me.ButtonAfslutRegnskab)
        Me.TabRegnskaber.Location = New System.Drawing.Point(4, 22)
        Me.TabRegnskaber.Name = "TabRegnskaber"
        Me.TabRegnskaber.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRegnskaber.Size = New System.Drawing.Size(984, 279)
        Me.TabRegnskaber.TabIndex = 1
        Me.TabRegnskaber.Text = "Regnskaber"
        Me.TabRegnskaber.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Location = New System.Drawing.Point(229, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(749, 267)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.TilDatoLabel1)
        Me.TabPage3.Controls.Add(FraDatoLabel)
        Me.TabPage3.Controls.Add(Me.FraDatoLabel1)
        Me.TabPage3.Controls.Add(ParentNavnLabel)
        Me.TabPage3.Controls.Add(Me.ParentNavnLabel1)
        Me.TabPage3.Controls.Add(MomsPctLabel)
        Me.TabPage3.Controls.Add(Me.MomsPctLabel1)
        Me.TabPage3.Controls.Add(AfsluttetLabel)
        Me.TabPage3.Controls.Add(Me.AfsluttetLabel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(741, 241)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Generelle"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TilDatoLabel1
        '
        Me.TilDatoLabel1.AutoSize = True
        Me.TilDatoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKArsRegnskabAfdelingBindingSource, "TilDato", True))
        Me.TilDatoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.TilDatoLabel1.Location = New System.Drawing.Point(208, 29)
        Me.TilDatoLabel1.Name = "TilDatoLabel1"
        Me.TilDatoLabel1.Size = New System.Drawing.Size(41, 13)
        Me.TilDatoLabel1.TabIndex = 15
        Me.TilDatoLabel1.Text = "TilDato"
        '
        'FKArsRegnskabAfdelingBindingSource
        '
        Me.FKArsRegnskabAfdelingBindingSource.DataMember = "FK_ArsRegnskab_Afdeling"
        Me.FKArsRegnskabAfdelingBindingSource.DataSource = Me.AfdelingListeBindingSource
        '
        'FraDatoLabel1
        '
        Me.FraDatoLabel1.AutoSize = True
        Me.FraDatoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKArsRegnskabAfdelingBindingSource, "FraDato", True))
        Me.FraDatoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.FraDatoLabel1.Location = New System.Drawing.Point(116, 29)
        Me.FraDatoLabel1.Name = "FraDatoLabel1"
        Me.FraDatoLabel1.Size = New System.Drawing.Size(45, 13)
        Me.FraDatoLabel1.TabIndex = 14
        Me.FraDatoLabel1.Text = "FraDato"
        '
        'ParentNavnLabel1
        '
        Me.ParentNavnLabel1.AutoSize = True
        Me.ParentNavnLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKArsRegnskabAfdelingBindingSource, "ParentNavn", True))
        Me.ParentNavnLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ParentNavnLabel1.Location = New System.Drawing.Point(116, 60)
        Me.ParentNavnLabel1.Name = "ParentNavnLabel1"
        Me.ParentNavnLabel1.Size = New System.Drawing.Size(64, 13)
        Me.ParentNavnLabel1.TabIndex = 13
        Me.ParentNavnLabel1.Text = "ParentNavn"
        '
        'MomsPctLabel1
        '
        Me.MomsPctLabel1.AutoSize = True
        Me.MomsPctLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKArsRegnskabAfdelingBindingSource, "MomsPct", True))
        Me.MomsPctLabel1.ForeColor = System.Drawing.Color.Blue
        Me.MomsPctLabel1.Location = New System.Drawing.Point(116, 204)
        Me.MomsPctLabel1.Name = "MomsPctLabel1"
        Me.MomsPctLabel1.Size = New System.Drawing.Size(51, 13)
        Me.MomsPctLabel1.TabIndex = 11
        Me.MomsPctLabel1.Text = "MomsPct"
        '
        'AfsluttetLabel1
        '
        Me.AfsluttetLabel1.AutoSize = True
        Me.AfsluttetLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKArsRegnskabAfdelingBindingSource, "Afsluttet", True))
        Me.AfsluttetLabel1.ForeColor = System.Drawing.Color.Blue
        Me.AfsluttetLabel1.Location = New System.Drawing.Point(116, 148)
        Me.AfsluttetLabel1.Name = "AfsluttetLabel1"
        Me.AfsluttetLabel1.Size = New System.Drawing.Size(45, 13)
        Me.AfsluttetLabel1.TabIndex = 9
        Me.AfsluttetLabel1.Text = "Afsluttet"
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.PrimoKontiDataGridView)
        Me.TabPage4.Controls.Add(Me.ButtonPrimo)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(741, 241)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Primosaldi"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PrimoKontiDataGridView
        '
        Me.PrimoKontiDataGridView.AllowUserToAddRows = False
        Me.PrimoKontiDataGridView.AllowUserToDeleteRows = False
        Me.PrimoKontiDataGridView.AllowUserToResizeRows = False
        Me.PrimoKontiDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrimoKontiDataGridView.AutoGenerateColumns = False
        Me.PrimoKontiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrimoKontiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn17})
        Me.PrimoKontiDataGridView.DataSource = Me.PrimoSaldiBindingSource
        Me.PrimoKontiDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.PrimoKontiDataGridView.MultiSelect = False
        Me.PrimoKontiDataGridView.Name = "PrimoKontiDataGridView"
        Me.PrimoKontiDataGridView.ReadOnly = True
        Me.PrimoKontiDataGridView.RowHeadersVisible = False
        Me.PrimoKontiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PrimoKontiDataGridView.Size = New System.Drawing.Size(420, 229)
        Me.PrimoKontiDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "KontoNummer"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Konto"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "KontoNavn"
        Me.DataGridViewTextBoxColumn15.HeaderText = ""
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 200
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "PrimoSaldo"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn16.HeaderText = "Primosaldo"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "KontoIdent"
        Me.DataGridViewTextBoxColumn6.HeaderText = "KontoIdent"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "KontoPlanIdent"
        Me.DataGridViewTextBoxColumn17.HeaderText = "KontoPlanIdent"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'PrimoSaldiBindingSource
        '
        Me.PrimoSaldiBindingSource.DataMember = "PrimoSaldi"
        Me.PrimoSaldiBindingSource.DataSource = Me.DsArsRegnskabEdit
        '
        'DsArsRegnskabEdit
        '
        Me.DsArsRegnskabEdit.DataSetName = "dsArsRegnskabEdit"
        Me.DsArsRegnskabEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonPrimo
        '
        Me.ButtonPrimo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrimo.Location = New System.Drawing.Point(432, 212)
        Me.ButtonPrimo.Name = "ButtonPrimo"
        Me.ButtonPrimo.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPrimo.TabIndex = 7
        Me.ButtonPrimo.Text = "Redigér"
        Me.ButtonPrimo.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.BudgetDataGridView)
        Me.TabPage5.Controls.Add(Me.ButtonBudget)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(741, 241)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Budget"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'BudgetDataGridView
        '
        Me.BudgetDataGridView.AllowUserToAddRows = False
        Me.BudgetDataGridView.AllowUserToDeleteRows = False
        Me.BudgetDataGridView.AllowUserToResizeRows = False
        Me.BudgetDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BudgetDataGridView.AutoGenerateColumns = False
        Me.BudgetDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudgetDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn18})
        Me.BudgetDataGridView.DataSource = Me.BudgetBindingSource
        Me.BudgetDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.BudgetDataGridView.MultiSelect = False
        Me.BudgetDataGridView.Name = "BudgetDataGridView"
        Me.BudgetDataGridView.ReadOnly = True
        Me.BudgetDataGridView.RowHeadersVisible = False
        Me.BudgetDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BudgetDataGridView.Size = New System.Drawing.Size(420, 229)
        Me.BudgetDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "KontoNummer"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Konto"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "KontoNavn"
        Me.DataGridViewTextBoxColumn21.HeaderText = ""
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 200
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "BudgetKredit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn22.HeaderText = "Budget"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "SidsteResultat"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn23.HeaderText = "Resultat"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 200
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "KontoIdent"
        Me.DataGridViewTextBoxColumn19.HeaderText = "KontoIdent"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "KontoPlanIdent"
        Me.DataGridViewTextBoxColumn18.HeaderText = "KontoPlanIdent"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'BudgetBindingSource
        '
        Me.BudgetBindingSource.DataMember = "Budget"
        Me.BudgetBindingSource.DataSource = Me.DsArsRegnskabEdit
        '
        'ButtonBudget
        '
        Me.ButtonBudget.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonBudget.Location = New System.Drawing.Point(432, 212)
        Me.ButtonBudget.Name = "ButtonBudget"
        Me.ButtonBudget.Size = New System.Drawing.Size(75, 23)
        Me.ButtonBudget.TabIndex = 8
        Me.ButtonBudget.Text = "Redigér"
        Me.ButtonBudget.UseVisualStyleBackColor = True
        '
        'ArsRegnskabListeDataGridView
        '
        Me.ArsRegnskabListeDataGridView.AllowUserToAddRows = False
        Me.ArsRegnskabListeDataGridView.AllowUserToDeleteRows = False
        Me.ArsRegnskabListeDataGridView.AllowUserToResizeColumns = False
        Me.ArsRegnskabListeDataGridView.AllowUserToResizeRows = False
        Me.ArsRegnskabListeDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ArsRegnskabListeDataGridView.AutoGenerateColumns = False
        Me.ArsRegnskabListeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArsRegnskabListeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colArsRegnskabNavn, Me.colArsRegnskabID, Me.AfdelingIDDataGridViewTextBoxColumn, Me.FraDatoDataGridViewTextBoxColumn, Me.TilDatoDataGridViewTextBoxColumn, Me.AfsluttetDataGridViewTextBoxColumn, Me.ParentDataGridViewTextBoxColumn, Me.MomsPctDataGridViewTextBoxColumn, Me.ParentNavnDataGridViewTextBoxColumn, Me.colAfsluttet})
        Me.ArsRegnskabListeDataGridView.DataSource = Me.FKArsRegnskabAfdelingBindingSource
        Me.ArsRegnskabListeDataGridView.Location = New System.Drawing.Point(3, 6)
        Me.ArsRegnskabListeDataGridView.MultiSelect = False
        Me.ArsRegnskabListeDataGridView.Name = "ArsRegnskabListeDataGridView"
        Me.ArsRegnskabListeDataGridView.ReadOnly = True
        Me.ArsRegnskabListeDataGridView.RowHeadersVisible = False
        Me.ArsRegnskabListeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ArsRegnskabListeDataGridView.Size = New System.Drawing.Size(220, 180)
        Me.ArsRegnskabListeDataGridView.TabIndex = 0
        '
        'colArsRegnskabNavn
        '
        Me.colArsRegnskabNavn.DataPropertyName = "ArsRegnskabNavn"
        Me.colArsRegnskabNavn.HeaderText = "Regnskab"
        Me.colArsRegnskabNavn.Name = "colArsRegnskabNavn"
        Me.colArsRegnskabNavn.ReadOnly = True
        Me.colArsRegnskabNavn.Width = 200
        '
        'colArsRegnskabID
        '
        Me.colArsRegnskabID.DataPropertyName = "ArsRegnskabIdent"
        Me.colArsRegnskabID.HeaderText = "ArsRegnskabIdent"
        Me.colArsRegnskabID.Name = "colArsRegnskabID"
        Me.colArsRegnskabID.ReadOnly = True
        Me.colArsRegnskabID.Visible = False
        '
        'AfdelingIDDataGridViewTextBoxColumn
        '
        Me.AfdelingIDDataGridViewTextBoxColumn.DataPropertyName = "AfdelingID"
        Me.AfdelingIDDataGridViewTextBoxColumn.HeaderText = "AfdelingID"
        Me.AfdelingIDDataGridViewTextBoxColumn.Name = "AfdelingIDDataGridViewTextBoxColumn"
        Me.AfdelingIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.AfdelingIDDataGridViewTextBoxColumn.Visible = False
        '
        'FraDatoDataGridViewTextBoxColumn
        '
        Me.FraDatoDataGridViewTextBoxColumn.DataPropertyName = "FraDato"
        Me.FraDatoDataGridViewTextBoxColumn.HeaderText = "FraDato"
        Me.FraDatoDataGridViewTextBoxColumn.Name = "FraDatoDataGridViewTextBoxColumn"
        Me.FraDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.FraDatoDataGridViewTextBoxColumn.Visible = False
        '
        'TilDatoDataGridViewTextBoxColumn
        '
        Me.TilDatoDataGridViewTextBoxColumn.DataPropertyName = "TilDato"
        Me.TilDatoDataGridViewTextBoxColumn.HeaderText = "TilDato"
        Me.TilDatoDataGridViewTextBoxColumn.Name = "TilDatoDataGridViewTextBoxColumn"
        Me.TilDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TilDatoDataGridViewTextBoxColumn.Visible = False
        '
        'AfsluttetDataGridViewTextBoxColumn
        '
        Me.AfsluttetDataGridViewTextBoxColumn.DataPropertyName = "Afsluttet"
        Me.AfsluttetDataGridViewTextBoxColumn.HeaderText = "Afsluttet"
        Me.AfsluttetDataGridViewTextBoxColumn.Name = "AfsluttetDataGridViewTextBoxColumn"
        Me.AfsluttetDataGridViewTextBoxColumn.ReadOnly = True
        Me.AfsluttetDataGridViewTextBoxColumn.Visible = False
        '
        'ParentDataGridViewTextBoxColumn
        '
        Me.ParentDataGridViewTextBoxColumn.DataPropertyName = "Parent"
        Me.ParentDataGridViewTextBoxColumn.HeaderText = "Parent"
        Me.ParentDataGridViewTextBoxColumn.Name = "ParentDataGridViewTextBoxColumn"
        Me.ParentDataGridViewTextBoxColumn.ReadOnly = True
        Me.ParentDataGridViewTextBoxColumn.Visible = False
        '
        'MomsPctDataGridViewTextBoxColumn
        '
        Me.MomsPctDataGridViewTextBoxColumn.DataPropertyName = "MomsPct"
        Me.MomsPctDataGridViewTextBoxColumn.HeaderText = "MomsPct"
        Me.MomsPctDataGridViewTextBoxColumn.Name = "MomsPctDataGridViewTextBoxColumn"
        Me.MomsPctDataGridViewTextBoxColumn.ReadOnly = True
        Me.MomsPctDataGridViewTextBoxColumn.Visible = False
        '
        'ParentNavnDataGridViewTextBoxColumn
        '
        Me.ParentNavnDataGridViewTextBoxColumn.DataPropertyName = "ParentNavn"
        Me.ParentNavnDataGridViewTextBoxColumn.HeaderText = "ParentNavn"
        Me.ParentNavnDataGridViewTextBoxColumn.Name = "ParentNavnDataGridViewTextBoxColumn"
        Me.ParentNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.ParentNavnDataGridViewTextBoxColumn.Visible = False
        '
        'colAfsluttet
        '
        Me.colAfsluttet.DataPropertyName = "swAfsluttet"
        Me.colAfsluttet.HeaderText = "swAfsluttet"
        Me.colAfsluttet.Name = "colAfsluttet"
        Me.colAfsluttet.ReadOnly = True
        Me.colAfsluttet.Visible = False
        '
        'ButtonNyRegnskab
        '
        Me.ButtonNyRegnskab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonNyRegnskab.Location = New System.Drawing.Point(148, 192)
        Me.ButtonNyRegnskab.Name = "ButtonNyRegnskab"
        Me.ButtonNyRegnskab.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNyRegnskab.TabIndex = 4
        Me.ButtonNyRegnskab.Text = "Nyt"
        Me.ButtonNyRegnskab.UseVisualStyleBackColor = True
        '
        'ButtonRedigerRegnskab
        '
        Me.ButtonRedigerRegnskab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonRedigerRegnskab.Location = New System.Drawing.Point(148, 221)
        Me.ButtonRedigerRegnskab.Name = "ButtonRedigerRegnskab"
        Me.ButtonRedigerRegnskab.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRedigerRegnskab.TabIndex = 5
        Me.ButtonRedigerRegnskab.Text = "Redigér"
        Me.ButtonRedigerRegnskab.UseVisualStyleBackColor = True
        '
        'ButtonKontoPlan
        '
        Me.ButtonKontoPlan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonKontoPlan.Location = New System.Drawing.Point(6, 192)
        Me.ButtonKontoPlan.Name = "ButtonKontoPlan"
        Me.ButtonKontoPlan.Size = New System.Drawing.Size(75, 23)
        Me.ButtonKontoPlan.TabIndex = 2
        Me.ButtonKontoPlan.Text = "Kontoplan"
        Me.ButtonKontoPlan.UseVisualStyleBackColor = True
        '
        'ButtonSletRegnskab
        '
        Me.ButtonSletRegnskab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSletRegnskab.Location = New System.Drawing.Point(148, 250)
        Me.ButtonSletRegnskab.Name = "ButtonSletRegnskab"
        Me.ButtonSletRegnskab.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSletRegnskab.TabIndex = 6
        Me.ButtonSletRegnskab.Text = "Slet"
        Me.ButtonSletRegnskab.UseVisualStyleBackColor = True
        '
        'ButtonAfslutRegnskab
        '
        Me.ButtonAfslutRegnskab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonAfslutRegnskab.Location = New System.Drawing.Point(6, 250)
        Me.ButtonAfslutRegnskab.Name = "ButtonAfslutRegnskab"
        Me.ButtonAfslutRegnskab.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAfslutRegnskab.TabIndex = 1
        Me.ButtonAfslutRegnskab.Text = "Afslut drift"
        Me.ButtonAfslutRegnskab.UseVisualStyleBackColor = True
        '
        'ButtonSletAfdeling
        '
        Me.ButtonSletAfdeling.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSletAfdeling.Location = New System.Drawing.Point(151, 301)
        Me.ButtonSletAfdeling.Name = "ButtonSletAfdeling"
        Me.ButtonSletAfdeling.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSletAfdeling.TabIndex = 3
        Me.ButtonSletAfdeling.Text = "Slet"
        Me.ButtonSletAfdeling.UseVisualStyleBackColor = True
        '
        'ButtonRedigerAfdeling
        '
        Me.ButtonRedigerAfdeling.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonRedigerAfdeling.Location = New System.Drawing.Point(151, 272)
        Me.ButtonRedigerAfdeling.Name = "ButtonRedigerAfdeling"
        Me.ButtonRedigerAfdeling.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRedigerAfdeling.TabIndex = 2
        Me.ButtonRedigerAfdeling.Text = "Redigér"
        Me.ButtonRedigerAfdeling.UseVisualStyleBackColor = True
        '
        'ButtonNyAfdeling
        '
        Me.ButtonNyAfdeling.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonNyAfdeling.Location = New System.Drawing.Point(151, 243)
        Me.ButtonNyAfdeling.Name = "ButtonNyAfdeling"
        Me.ButtonNyAfdeling.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNyAfdeling.TabIndex = 1
        Me.ButtonNyAfdeling.Text = "Ny"
        Me.ButtonNyAfdeling.UseVisualStyleBackColor = True
        '
        'AfdelingListeDataGridView
        '
        Me.AfdelingListeDataGridView.AllowUserToAddRows = False
        Me.AfdelingListeDataGridView.AllowUserToDeleteRows = False
        Me.AfdelingListeDataGridView.AllowUserToResizeColumns = False
        Me.AfdelingListeDataGridView.AllowUserToResizeRows = False
        Me.AfdelingListeDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AfdelingListeDataGridView.AutoGenerateColumns = False
        Me.AfdelingListeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AfdelingListeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colAfdelingNavn, Me.colAfdelingID})
        Me.AfdelingListeDataGridView.DataSource = Me.AfdelingListeBindingSource
        Me.AfdelingListeDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.AfdelingListeDataGridView.MultiSelect = False
        Me.AfdelingListeDataGridView.Name = "AfdelingListeDataGridView"
        Me.AfdelingListeDataGridView.ReadOnly = True
        Me.AfdelingListeDataGridView.RowHeadersVisible = False
        Me.AfdelingListeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AfdelingListeDataGridView.Size = New System.Drawing.Size(220, 218)
        Me.AfdelingListeDataGridView.TabIndex = 0
        '
        'colAfdelingNavn
        '
        Me.colAfdelingNavn.DataPropertyName = "AfdelingNavn"
        Me.colAfdelingNavn.HeaderText = "Afdeling"
        Me.colAfdelingNavn.Name = "colAfdelingNavn"
        Me.colAfdelingNavn.ReadOnly = True
        Me.colAfdelingNavn.Width = 200
        '
        'colAfdelingID
        '
        Me.colAfdelingID.DataPropertyName = "AfdelingID"
        Me.colAfdelingID.HeaderText = "AfdelingID"
        Me.colAfdelingID.Name = "colAfdelingID"
        Me.colAfdelingID.ReadOnly = True
        Me.colAfdelingID.Visible = False
        '
        'ArsRegnskabListeBindingSource
        '
        Me.ArsRegnskabListeBindingSource.DataSource = Me.FKArsRegnskabAfdelingBindingSource
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ButtonSkiftRegnskab)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.TextBoxcurrRegnskab)
        Me.GroupBox7.Controls.Add(Me.TextBoxcurrAfdeling)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(999, 67)
        Me.GroupBox7.TabIndex = 35
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Aktiv afdeling og regnskab"
        '
        'ButtonSkiftRegnskab
        '
        Me.ButtonSkiftRegnskab.Location = New System.Drawing.Point(694, 26)
        Me.ButtonSkiftRegnskab.Name = "ButtonSkiftRegnskab"
        Me.ButtonSkiftRegnskab.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSkiftRegnskab.TabIndex = 4
        Me.ButtonSkiftRegnskab.Text = "Skift"
        Me.ButtonSkiftRegnskab.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Afdeling"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(293, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Regnskab"
        '
        'TextBoxcurrRegnskab
        '
        Me.TextBoxcurrRegnskab.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxcurrRegnskab.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBoxcurrRegnskab.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxcurrRegnskab.Location = New System.Drawing.Point(355, 28)
        Me.TextBoxcurrRegnskab.Name = "TextBoxcurrRegnskab"
        Me.TextBoxcurrRegnskab.ReadOnly = True
        Me.TextBoxcurrRegnskab.Size = New System.Drawing.Size(185, 20)
        Me.TextBoxcurrRegnskab.TabIndex = 1
        Me.TextBoxcurrRegnskab.TabStop = False
        '
        'TextBoxcurrAfdeling
        '
        Me.TextBoxcurrAfdeling.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxcurrAfdeling.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBoxcurrAfdeling.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxcurrAfdeling.Location = New System.Drawing.Point(64, 28)
        Me.TextBoxcurrAfdeling.Name = "TextBoxcurrAfdeling"
        Me.TextBoxcurrAfdeling.ReadOnly = True
        Me.TextBoxcurrAfdeling.Size = New System.Drawing.Size(185, 20)
        Me.TextBoxcurrAfdeling.TabIndex = 0
        Me.TextBoxcurrAfdeling.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.UserDataGridView)
        Me.GroupBox8.Location = New System.Drawing.Point(1017, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(334, 258)
        Me.GroupBox8.TabIndex = 36
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Brugere"
        '
        'UserDataGridView
        '
        Me.UserDataGridView.AllowUserToAddRows = False
        Me.UserDataGridView.AllowUserToDeleteRows = False
        Me.UserDataGridView.AllowUserToResizeRows = False
        Me.UserDataGridView.AutoGenerateColumns = False
        Me.UserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.colUserID})
        Me.UserDataGridView.DataSource = Me.UserBindingSource
        Me.UserDataGridView.Location = New System.Drawing.Point(9, 19)
        Me.UserDataGridView.MultiSelect = False
        Me.UserDataGridView.Name = "UserDataGridView"
        Me.UserDataGridView.ReadOnly = True
        Me.UserDataGridView.RowHeadersVisible = False
        Me.UserDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UserDataGridView.Size = New System.Drawing.Size(312, 226)
        Me.UserDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UserNavn"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Brugernavn"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Password"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Password"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LastLoginTime"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LastLoginTime"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Navn"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 110
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LoginTime"
        DataGridViewCellStyle10.Format = "G"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn14.HeaderText = "Låst"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 112
        '
        'colUserID
        '
        Me.colUserID.DataPropertyName = "UserID"
        Me.colUserID.HeaderText = "UserID"
        Me.colUserID.Name = "colUserID"
        Me.colUserID.ReadOnly = True
        Me.colUserID.Visible = False
        '
        'UserBindingSource
        '
        Me.UserBindingSource.DataMember = "User"
        Me.UserBindingSource.DataSource = Me.DsSetup
        '
        'PrimoSaldiTableAdapter
        '
        Me.PrimoSaldiTableAdapter.ClearBeforeFill = True
        '
        'BudgetTableAdapter
        '
        Me.BudgetTableAdapter.ClearBeforeFill = True
        '
        'GebyrerBindingSource
        '
        Me.GebyrerBindingSource.DataMember = "Gebyrer"
        Me.GebyrerBindingSource.DataSource = Me.DsAfdeling
        '
        'DsAfdeling
        '
        Me.DsAfdeling.DataSetName = "dsAfdeling"
        Me.DsAfdeling.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GebyrerTableAdapter
        '
        Me.GebyrerTableAdapter.ClearBeforeFill = True
        '
        'StamDataTableAdapter
        '
        Me.StamDataTableAdapter.ClearBeforeFill = True
        '
        'AfdelingListeTableAdapter
        '
        Me.AfdelingListeTableAdapter.ClearBeforeFill = True
        '
        'ArsRegnskabListeTableAdapter
        '
        Me.ArsRegnskabListeTableAdapter.ClearBeforeFill = True
        '
        'UserTableAdapter
        '
        Me.UserTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserSettingsTableAdapter = Nothing
        Me.TableAdapterManager.UserTableAdapter = Me.UserTableAdapter
        '
        'KontoPlanTableAdapter
        '
        Me.KontoPlanTableAdapter.ClearBeforeFill = True
        '
        'RykkerGebyrKontoTableAdapter
        '
        Me.RykkerGebyrKontoTableAdapter.ClearBeforeFill = True
        '
        'MedlCheck1TekstTextBox
        '
        Me.MedlCheck1TekstTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlCheck1TekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "MedlCheck1Tekst", True))
        Me.MedlCheck1TekstTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlCheck1TekstTextBox.Location = New System.Drawing.Point(809, 48)
        Me.MedlCheck1TekstTextBox.Name = "MedlCheck1TekstTextBox"
        Me.MedlCheck1TekstTextBox.ReadOnly = True
        Me.MedlCheck1TekstTextBox.Size = New System.Drawing.Size(184, 20)
        Me.MedlCheck1TekstTextBox.TabIndex = 1
        '
        'MedlCheck2TekstTextBox
        '
        Me.MedlCheck2TekstTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MedlCheck2TekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StamDataBindingSource, "MedlCheck2Tekst", True))
        Me.MedlCheck2TekstTextBox.ForeColor = System.Drawing.Color.Blue
        Me.MedlCheck2TekstTextBox.Location = New System.Drawing.Point(809, 74)
        Me.MedlCheck2TekstTextBox.Name = "MedlCheck2TekstTextBox"
        Me.MedlCheck2TekstTextBox.ReadOnly = True
        Me.MedlCheck2TekstTextBox.Size = New System.Drawing.Size(184, 20)
        Me.MedlCheck2TekstTextBox.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(806, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(187, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Afkrydsningsfelter på medlemstamdata"
        '
        'Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1430, 618)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Setup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opsætning"
        CType(Me.StamDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LogoBilledePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabControlAfdelingDetaljer.ResumeLayout(False)
        Me.TabOpsaetning.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabAdresse.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.AfdelingListeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabFaktura.ResumeLayout(False)
        Me.TabFaktura.PerformLayout()
        Me.GroupBoxFakturaFølgeTekster.ResumeLayout(False)
        Me.GroupBoxFakturaFølgeTekster.PerformLayout()
        Me.GroupBoxFakturaTekster.ResumeLayout(False)
        Me.GroupBoxFakturaTekster.PerformLayout()
        Me.GroupBoxPapirfaktura.ResumeLayout(False)
        Me.GroupBoxPapirfaktura.PerformLayout()
        Me.TabOpkrævning.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBoxBank.ResumeLayout(False)
        Me.GroupBoxBank.PerformLayout()
        Me.TabKontoUdtog.ResumeLayout(False)
        Me.TabKontoUdtog.PerformLayout()
        Me.GroupBoxKontoudtogMailTekst.ResumeLayout(False)
        Me.GroupBoxKontoudtogMailTekst.PerformLayout()
        Me.GroupBoxKontoudtogTekster.ResumeLayout(False)
        Me.GroupBoxKontoudtogTekster.PerformLayout()
        Me.TabRykker.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBoxRykkerTekst.ResumeLayout(False)
        Me.GroupBoxRykkerTekst.PerformLayout()
        Me.TabGebyrer.ResumeLayout(False)
        Me.GroupBoxRykkergebyr.ResumeLayout(False)
        Me.GroupBoxRykkergebyr.PerformLayout()
        CType(Me.RykkerGebyrKontoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAdmGebyrer.ResumeLayout(False)
        Me.GroupBoxAdmGebyrer.PerformLayout()
        CType(Me.PortoKontoNavnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMail.ResumeLayout(False)
        Me.GroupBoxBccCC.ResumeLayout(False)
        Me.GroupBoxBccCC.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBoxMailAfsender.ResumeLayout(False)
        Me.GroupBoxMailAfsender.PerformLayout()
        Me.TabDiverse.ResumeLayout(False)
        Me.TabDiverse.PerformLayout()
        Me.TabRegnskaber.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.FKArsRegnskabAfdelingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.PrimoKontiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimoSaldiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArsRegnskabEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.BudgetDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudgetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArsRegnskabListeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AfdelingListeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArsRegnskabListeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.UserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GebyrerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAfdeling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
