<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSetupAfdeling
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
        Dim RykkerText1Label As System.Windows.Forms.Label
        Dim RykkerGebyrTextLabel As System.Windows.Forms.Label
        Dim RykkerGebyrKontoLabel As System.Windows.Forms.Label
        Dim RykkerGebyrBeløbLabel As System.Windows.Forms.Label
        Dim PortoKontoLabel As System.Windows.Forms.Label
        Dim PortoTextLabel As System.Windows.Forms.Label
        Dim KontoUdtogFastTekstLabel As System.Windows.Forms.Label
        Dim KontoUdtogTilgodeTextLabel As System.Windows.Forms.Label
        Dim KontoUdtogSkyldigTextLabel As System.Windows.Forms.Label
        Dim KontoUdtogManederBagudLabel As System.Windows.Forms.Label
        Dim BankNavnLabel As System.Windows.Forms.Label
        Dim RegNrLabel As System.Windows.Forms.Label
        Dim KontoNrLabel As System.Windows.Forms.Label
        Dim KreditorNummerLabel As System.Windows.Forms.Label
        Dim EMail_FromLabel As System.Windows.Forms.Label
        Dim EMail_FromNameLabel As System.Windows.Forms.Label
        Dim PBS_NummerLabel As System.Windows.Forms.Label
        Dim PBS_DelSystemLabel As System.Windows.Forms.Label
        Dim PBS_DebitorGruppeLabel As System.Windows.Forms.Label
        Dim FakturaNummerLabel As System.Windows.Forms.Label
        Dim FakturaFastTekstLabel As System.Windows.Forms.Label
        Dim EMailCCAdresseLabel As System.Windows.Forms.Label
        Dim VisBetalerIdentTekstLabel As System.Windows.Forms.Label
        Dim VisBankInfoTekstLabel As System.Windows.Forms.Label
        Dim KortNummerLabel As System.Windows.Forms.Label
        Dim EMailBccAdresseLabel As System.Windows.Forms.Label
        Dim EMail_ReplyToLabel1 As System.Windows.Forms.Label
        Dim EMail_ReplyToNameLabel1 As System.Windows.Forms.Label
        Dim BrevHoved1Label As System.Windows.Forms.Label
        Dim BrevHoved2Label As System.Windows.Forms.Label
        Dim BrevHoved3Label As System.Windows.Forms.Label
        Dim BrevHoved4Label As System.Windows.Forms.Label
        Dim TlfSted1Label As System.Windows.Forms.Label
        Dim Tlf1Label As System.Windows.Forms.Label
        Dim TlfSted2Label As System.Windows.Forms.Label
        Dim Tlf2Label As System.Windows.Forms.Label
        Dim Gebyr1Label As System.Windows.Forms.Label
        Dim Gebyr2Label As System.Windows.Forms.Label
        Dim Gebyr3Label As System.Windows.Forms.Label
        Me.AfdelingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAfdeling = New IxdeRix.dsAfdeling()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabAdresse = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Tlf2TextBox = New System.Windows.Forms.TextBox()
        Me.TlfSted2TextBox = New System.Windows.Forms.TextBox()
        Me.Tlf1TextBox = New System.Windows.Forms.TextBox()
        Me.TlfSted1TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.BrevHoved1TextBox = New System.Windows.Forms.TextBox()
        Me.BrevHoved4TextBox = New System.Windows.Forms.TextBox()
        Me.BrevHoved2TextBox = New System.Windows.Forms.TextBox()
        Me.BrevHoved3TextBox = New System.Windows.Forms.TextBox()
        Me.TabPageFaktura = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AnvendtPapirFakturaComboBox = New System.Windows.Forms.ComboBox()
        Me.PapirFakturaerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.FakturaFastTekstTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EMailOpkrTxtTextBox = New System.Windows.Forms.TextBox()
        Me.FakturaNummerTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageBankPBS = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.KortNummerComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VisBetalerIdentTekstTextBox = New System.Windows.Forms.TextBox()
        Me.RadioButtonFaktura = New System.Windows.Forms.RadioButton()
        Me.KreditorNummerTextBox = New System.Windows.Forms.TextBox()
        Me.BetIdMedlemNrRadioButton = New System.Windows.Forms.RadioButton()
        Me.VisBetalerIdentCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PBS_DebitorGruppeTextBox = New System.Windows.Forms.TextBox()
        Me.PBS_DelSystemTextBox = New System.Windows.Forms.TextBox()
        Me.PBS_NummerTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.BankNavnTextBox = New System.Windows.Forms.TextBox()
        Me.VisBankInfoTekstTextBox = New System.Windows.Forms.TextBox()
        Me.RegNrTextBox = New System.Windows.Forms.TextBox()
        Me.VisBankInfoCheckBox = New System.Windows.Forms.CheckBox()
        Me.KontoNrTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageKontoudtog = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TextBoxKontoUdtogMailFolgeText = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.KontoUdtogSkyldigTextTextBox = New System.Windows.Forms.TextBox()
        Me.KontoUdtogTilgodeTextTextBox = New System.Windows.Forms.TextBox()
        Me.KontoUdtogFastTekstTextBox = New System.Windows.Forms.TextBox()
        Me.KontoUdtogManederBagudTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageRykker = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.RykkerMailFolgeTextTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RykkerText1TextBox = New System.Windows.Forms.TextBox()
        Me.TabPageGebyrer = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RykkerGebyrBeløbTextBox = New System.Windows.Forms.TextBox()
        Me.RykkerGebyrTextTextBox = New System.Windows.Forms.TextBox()
        Me.RykkerGebyrKontoComboBox = New System.Windows.Forms.ComboBox()
        Me.KontiAfdelingBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComboBox = New IxdeRix.dsComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BSGebyrTextBox = New System.Windows.Forms.TextBox()
        Me.MailGebyrTextBox = New System.Windows.Forms.TextBox()
        Me.FakturaGebyrTextBox = New System.Windows.Forms.TextBox()
        Me.PortoTextTextBox = New System.Windows.Forms.TextBox()
        Me.PortoKontoComboBox = New System.Windows.Forms.ComboBox()
        Me.KontiAfdelingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageeMail = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.EMail_ReplyToNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.EMail_ReplyToTextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.EMail_FromTextBox = New System.Windows.Forms.TextBox()
        Me.EMail_FromNameTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EMailCCAdresseTextBox = New System.Windows.Forms.TextBox()
        Me.EMailBccAdresseTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageDiverse = New System.Windows.Forms.TabPage()
        Me.VisCprCheckBox = New System.Windows.Forms.CheckBox()
        Me.GebyrerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontiRykkerGebyrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontiAdmGebyrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AfdelingTableAdapter = New IxdeRix.dsAfdelingTableAdapters.AfdelingTableAdapter()
        Me.KontiAdmGebyrTableAdapter = New IxdeRix.dsAfdelingTableAdapters.KontiAdmGebyrTableAdapter()
        Me.KontiRykkerGebyrTableAdapter = New IxdeRix.dsAfdelingTableAdapters.KontiRykkerGebyrTableAdapter()
        Me.PapirFakturaerTableAdapter = New IxdeRix.dsAfdelingTableAdapters.PapirFakturaerTableAdapter()
        Me.GebyrerTableAdapter = New IxdeRix.dsAfdelingTableAdapters.GebyrerTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsAfdelingTableAdapters.TableAdapterManager()
        Me.Konti_AfdelingTableAdapter = New IxdeRix.dsComboBoxTableAdapters.Konti_AfdelingTableAdapter()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        RykkerText1Label = New System.Windows.Forms.Label()
        RykkerGebyrTextLabel = New System.Windows.Forms.Label()
        RykkerGebyrKontoLabel = New System.Windows.Forms.Label()
        RykkerGebyrBeløbLabel = New System.Windows.Forms.Label()
        PortoKontoLabel = New System.Windows.Forms.Label()
        PortoTextLabel = New System.Windows.Forms.Label()
        KontoUdtogFastTekstLabel = New System.Windows.Forms.Label()
        KontoUdtogTilgodeTextLabel = New System.Windows.Forms.Label()
        KontoUdtogSkyldigTextLabel = New System.Windows.Forms.Label()
        KontoUdtogManederBagudLabel = New System.Windows.Forms.Label()
        BankNavnLabel = New System.Windows.Forms.Label()
        RegNrLabel = New System.Windows.Forms.Label()
        KontoNrLabel = New System.Windows.Forms.Label()
        KreditorNummerLabel = New System.Windows.Forms.Label()
        EMail_FromLabel = New System.Windows.Forms.Label()
        EMail_FromNameLabel = New System.Windows.Forms.Label()
        PBS_NummerLabel = New System.Windows.Forms.Label()
        PBS_DelSystemLabel = New System.Windows.Forms.Label()
        PBS_DebitorGruppeLabel = New System.Windows.Forms.Label()
        FakturaNummerLabel = New System.Windows.Forms.Label()
        FakturaFastTekstLabel = New System.Windows.Forms.Label()
        EMailCCAdresseLabel = New System.Windows.Forms.Label()
        VisBetalerIdentTekstLabel = New System.Windows.Forms.Label()
        VisBankInfoTekstLabel = New System.Windows.Forms.Label()
        KortNummerLabel = New System.Windows.Forms.Label()
        EMailBccAdresseLabel = New System.Windows.Forms.Label()
        EMail_ReplyToLabel1 = New System.Windows.Forms.Label()
        EMail_ReplyToNameLabel1 = New System.Windows.Forms.Label()
        BrevHoved1Label = New System.Windows.Forms.Label()
        BrevHoved2Label = New System.Windows.Forms.Label()
        BrevHoved3Label = New System.Windows.Forms.Label()
        BrevHoved4Label = New System.Windows.Forms.Label()
        TlfSted1Label = New System.Windows.Forms.Label()
        Tlf1Label = New System.Windows.Forms.Label()
        TlfSted2Label = New System.Windows.Forms.Label()
        Tlf2Label = New System.Windows.Forms.Label()
        Gebyr1Label = New System.Windows.Forms.Label()
        Gebyr2Label = New System.Windows.Forms.Label()
        Gebyr3Label = New System.Windows.Forms.Label()
        CType(Me.AfdelingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAfdeling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabAdresse.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPageFaktura.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PapirFakturaerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPageBankPBS.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPageKontoudtog.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPageRykker.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPageGebyrer.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.KontiAfdelingBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KontiAfdelingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageeMail.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPageDiverse.SuspendLayout()
        CType(Me.GebyrerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontiRykkerGebyrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontiAdmGebyrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RykkerText1Label
        '
        RykkerText1Label.AutoSize = True
        RykkerText1Label.Location = New System.Drawing.Point(8, 27)
        RykkerText1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RykkerText1Label.Name = "RykkerText1Label"
        RykkerText1Label.Size = New System.Drawing.Size(132, 17)
        RykkerText1Label.TabIndex = 16
        RykkerText1Label.Text = "Fast tekst på rykker"
        '
        'RykkerGebyrTextLabel
        '
        RykkerGebyrTextLabel.AutoSize = True
        RykkerGebyrTextLabel.Location = New System.Drawing.Point(4, 59)
        RykkerGebyrTextLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RykkerGebyrTextLabel.Name = "RykkerGebyrTextLabel"
        RykkerGebyrTextLabel.Size = New System.Drawing.Size(111, 17)
        RykkerGebyrTextLabel.TabIndex = 20
        RykkerGebyrTextLabel.Text = "Tekst på faktura"
        '
        'RykkerGebyrKontoLabel
        '
        RykkerGebyrKontoLabel.AutoSize = True
        RykkerGebyrKontoLabel.Location = New System.Drawing.Point(4, 91)
        RykkerGebyrKontoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RykkerGebyrKontoLabel.Name = "RykkerGebyrKontoLabel"
        RykkerGebyrKontoLabel.Size = New System.Drawing.Size(109, 17)
        RykkerGebyrKontoLabel.TabIndex = 18
        RykkerGebyrKontoLabel.Text = "Bogfør på konto"
        '
        'RykkerGebyrBeløbLabel
        '
        RykkerGebyrBeløbLabel.AutoSize = True
        RykkerGebyrBeløbLabel.Location = New System.Drawing.Point(4, 27)
        RykkerGebyrBeløbLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RykkerGebyrBeløbLabel.Name = "RykkerGebyrBeløbLabel"
        RykkerGebyrBeløbLabel.Size = New System.Drawing.Size(44, 17)
        RykkerGebyrBeløbLabel.TabIndex = 16
        RykkerGebyrBeløbLabel.Text = "Beløb"
        '
        'PortoKontoLabel
        '
        PortoKontoLabel.AutoSize = True
        PortoKontoLabel.Location = New System.Drawing.Point(8, 155)
        PortoKontoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PortoKontoLabel.Name = "PortoKontoLabel"
        PortoKontoLabel.Size = New System.Drawing.Size(109, 17)
        PortoKontoLabel.TabIndex = 23
        PortoKontoLabel.Text = "Bogfør på konto"
        '
        'PortoTextLabel
        '
        PortoTextLabel.AutoSize = True
        PortoTextLabel.Location = New System.Drawing.Point(8, 123)
        PortoTextLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PortoTextLabel.Name = "PortoTextLabel"
        PortoTextLabel.Size = New System.Drawing.Size(111, 17)
        PortoTextLabel.TabIndex = 24
        PortoTextLabel.Text = "Tekst på faktura"
        '
        'KontoUdtogFastTekstLabel
        '
        KontoUdtogFastTekstLabel.AutoSize = True
        KontoUdtogFastTekstLabel.Location = New System.Drawing.Point(8, 84)
        KontoUdtogFastTekstLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KontoUdtogFastTekstLabel.Name = "KontoUdtogFastTekstLabel"
        KontoUdtogFastTekstLabel.Size = New System.Drawing.Size(169, 17)
        KontoUdtogFastTekstLabel.TabIndex = 26
        KontoUdtogFastTekstLabel.Text = "Fast Tekst på kontoudtog"
        '
        'KontoUdtogTilgodeTextLabel
        '
        KontoUdtogTilgodeTextLabel.AutoSize = True
        KontoUdtogTilgodeTextLabel.Location = New System.Drawing.Point(8, 52)
        KontoUdtogTilgodeTextLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KontoUdtogTilgodeTextLabel.Name = "KontoUdtogTilgodeTextLabel"
        KontoUdtogTilgodeTextLabel.Size = New System.Drawing.Size(148, 17)
        KontoUdtogTilgodeTextLabel.TabIndex = 25
        KontoUdtogTilgodeTextLabel.Text = "Tilgode (Positiv saldo)"
        '
        'KontoUdtogSkyldigTextLabel
        '
        KontoUdtogSkyldigTextLabel.AutoSize = True
        KontoUdtogSkyldigTextLabel.Location = New System.Drawing.Point(8, 20)
        KontoUdtogSkyldigTextLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KontoUdtogSkyldigTextLabel.Name = "KontoUdtogSkyldigTextLabel"
        KontoUdtogSkyldigTextLabel.Size = New System.Drawing.Size(153, 17)
        KontoUdtogSkyldigTextLabel.TabIndex = 23
        KontoUdtogSkyldigTextLabel.Text = "Skyldig (Negativ saldo)"
        '
        'KontoUdtogManederBagudLabel
        '
        KontoUdtogManederBagudLabel.AutoSize = True
        KontoUdtogManederBagudLabel.Location = New System.Drawing.Point(16, 425)
        KontoUdtogManederBagudLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KontoUdtogManederBagudLabel.Name = "KontoUdtogManederBagudLabel"
        KontoUdtogManederBagudLabel.Size = New System.Drawing.Size(109, 17)
        KontoUdtogManederBagudLabel.TabIndex = 28
        KontoUdtogManederBagudLabel.Text = "Vis for de sidste"
        '
        'BankNavnLabel
        '
        BankNavnLabel.AutoSize = True
        BankNavnLabel.Location = New System.Drawing.Point(8, 20)
        BankNavnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BankNavnLabel.Name = "BankNavnLabel"
        BankNavnLabel.Size = New System.Drawing.Size(41, 17)
        BankNavnLabel.TabIndex = 0
        BankNavnLabel.Text = "Navn"
        '
        'RegNrLabel
        '
        RegNrLabel.AutoSize = True
        RegNrLabel.Location = New System.Drawing.Point(8, 52)
        RegNrLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RegNrLabel.Name = "RegNrLabel"
        RegNrLabel.Size = New System.Drawing.Size(109, 17)
        RegNrLabel.TabIndex = 2
        RegNrLabel.Text = "Registrerings nr"
        '
        'KontoNrLabel
        '
        KontoNrLabel.AutoSize = True
        KontoNrLabel.Location = New System.Drawing.Point(232, 52)
        KontoNrLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KontoNrLabel.Name = "KontoNrLabel"
        KontoNrLabel.Size = New System.Drawing.Size(62, 17)
        KontoNrLabel.TabIndex = 4
        KontoNrLabel.Text = "Konto nr"
        '
        'KreditorNummerLabel
        '
        KreditorNummerLabel.AutoSize = True
        KreditorNummerLabel.Location = New System.Drawing.Point(500, 63)
        KreditorNummerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KreditorNummerLabel.Name = "KreditorNummerLabel"
        KreditorNummerLabel.Size = New System.Drawing.Size(79, 17)
        KreditorNummerLabel.TabIndex = 6
        KreditorNummerLabel.Text = "Kreditor nr."
        '
        'EMail_FromLabel
        '
        EMail_FromLabel.AutoSize = True
        EMail_FromLabel.Enabled = False
        EMail_FromLabel.Location = New System.Drawing.Point(8, 27)
        EMail_FromLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        EMail_FromLabel.Name = "EMail_FromLabel"
        EMail_FromLabel.Size = New System.Drawing.Size(60, 17)
        EMail_FromLabel.TabIndex = 14
        EMail_FromLabel.Text = "Adresse"
        '
        'EMail_FromNameLabel
        '
        EMail_FromNameLabel.AutoSize = True
        EMail_FromNameLabel.Enabled = False
        EMail_FromNameLabel.Location = New System.Drawing.Point(8, 59)
        EMail_FromNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        EMail_FromNameLabel.Name = "EMail_FromNameLabel"
        EMail_FromNameLabel.Size = New System.Drawing.Size(41, 17)
        EMail_FromNameLabel.TabIndex = 16
        EMail_FromNameLabel.Text = "Navn"
        '
        'PBS_NummerLabel
        '
        PBS_NummerLabel.AutoSize = True
        PBS_NummerLabel.Location = New System.Drawing.Point(8, 27)
        PBS_NummerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PBS_NummerLabel.Name = "PBS_NummerLabel"
        PBS_NummerLabel.Size = New System.Drawing.Size(90, 17)
        PBS_NummerLabel.TabIndex = 0
        PBS_NummerLabel.Text = "PBS nummer"
        '
        'PBS_DelSystemLabel
        '
        PBS_DelSystemLabel.AutoSize = True
        PBS_DelSystemLabel.Location = New System.Drawing.Point(8, 59)
        PBS_DelSystemLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PBS_DelSystemLabel.Name = "PBS_DelSystemLabel"
        PBS_DelSystemLabel.Size = New System.Drawing.Size(73, 17)
        PBS_DelSystemLabel.TabIndex = 2
        PBS_DelSystemLabel.Text = "Delsystem"
        '
        'PBS_DebitorGruppeLabel
        '
        PBS_DebitorGruppeLabel.AutoSize = True
        PBS_DebitorGruppeLabel.Location = New System.Drawing.Point(8, 91)
        PBS_DebitorGruppeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PBS_DebitorGruppeLabel.Name = "PBS_DebitorGruppeLabel"
        PBS_DebitorGruppeLabel.Size = New System.Drawing.Size(99, 17)
        PBS_DebitorGruppeLabel.TabIndex = 4
        PBS_DebitorGruppeLabel.Text = "Debitorgruppe"
        '
        'FakturaNummerLabel
        '
        FakturaNummerLabel.AutoSize = True
        FakturaNummerLabel.Location = New System.Drawing.Point(4, 449)
        FakturaNummerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FakturaNummerLabel.Name = "FakturaNummerLabel"
        FakturaNummerLabel.Size = New System.Drawing.Size(111, 17)
        FakturaNummerLabel.TabIndex = 2
        FakturaNummerLabel.Text = "Næste fakturanr"
        '
        'FakturaFastTekstLabel
        '
        FakturaFastTekstLabel.AutoSize = True
        FakturaFastTekstLabel.Location = New System.Drawing.Point(8, 27)
        FakturaFastTekstLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FakturaFastTekstLabel.Name = "FakturaFastTekstLabel"
        FakturaFastTekstLabel.Size = New System.Drawing.Size(137, 17)
        FakturaFastTekstLabel.TabIndex = 4
        FakturaFastTekstLabel.Text = "Fast tekst på faktura"
        '
        'EMailCCAdresseLabel
        '
        EMailCCAdresseLabel.AutoSize = True
        EMailCCAdresseLabel.Location = New System.Drawing.Point(8, 59)
        EMailCCAdresseLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        EMailCCAdresseLabel.Name = "EMailCCAdresseLabel"
        EMailCCAdresseLabel.Size = New System.Drawing.Size(26, 17)
        EMailCCAdresseLabel.TabIndex = 10
        EMailCCAdresseLabel.Text = "CC"
        '
        'VisBetalerIdentTekstLabel
        '
        VisBetalerIdentTekstLabel.AutoSize = True
        VisBetalerIdentTekstLabel.Location = New System.Drawing.Point(8, 95)
        VisBetalerIdentTekstLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        VisBetalerIdentTekstLabel.Name = "VisBetalerIdentTekstLabel"
        VisBetalerIdentTekstLabel.Size = New System.Drawing.Size(93, 17)
        VisBetalerIdentTekstLabel.TabIndex = 2
        VisBetalerIdentTekstLabel.Text = "Ledsagetekst"
        '
        'VisBankInfoTekstLabel
        '
        VisBankInfoTekstLabel.AutoSize = True
        VisBankInfoTekstLabel.Location = New System.Drawing.Point(7, 132)
        VisBankInfoTekstLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        VisBankInfoTekstLabel.Name = "VisBankInfoTekstLabel"
        VisBankInfoTekstLabel.Size = New System.Drawing.Size(93, 17)
        VisBankInfoTekstLabel.TabIndex = 13
        VisBankInfoTekstLabel.Text = "Ledsagetekst"
        '
        'KortNummerLabel
        '
        KortNummerLabel.AutoSize = True
        KortNummerLabel.Location = New System.Drawing.Point(299, 63)
        KortNummerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KortNummerLabel.Name = "KortNummerLabel"
        KortNummerLabel.Size = New System.Drawing.Size(85, 17)
        KortNummerLabel.TabIndex = 11
        KortNummerLabel.Text = "Kortnummer"
        '
        'EMailBccAdresseLabel
        '
        EMailBccAdresseLabel.AutoSize = True
        EMailBccAdresseLabel.Location = New System.Drawing.Point(8, 27)
        EMailBccAdresseLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        EMailBccAdresseLabel.Name = "EMailBccAdresseLabel"
        EMailBccAdresseLabel.Size = New System.Drawing.Size(31, 17)
        EMailBccAdresseLabel.TabIndex = 17
        EMailBccAdresseLabel.Text = "Bcc"
        '
        'EMail_ReplyToLabel1
        '
        EMail_ReplyToLabel1.AutoSize = True
        EMail_ReplyToLabel1.Location = New System.Drawing.Point(8, 27)
        EMail_ReplyToLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        EMail_ReplyToLabel1.Name = "EMail_ReplyToLabel1"
        EMail_ReplyToLabel1.Size = New System.Drawing.Size(60, 17)
        EMail_ReplyToLabel1.TabIndex = 0
        EMail_ReplyToLabel1.Text = "Adresse"
        '
        'EMail_ReplyToNameLabel1
        '
        EMail_ReplyToNameLabel1.AutoSize = True
        EMail_ReplyToNameLabel1.Location = New System.Drawing.Point(8, 59)
        EMail_ReplyToNameLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        EMail_ReplyToNameLabel1.Name = "EMail_ReplyToNameLabel1"
        EMail_ReplyToNameLabel1.Size = New System.Drawing.Size(41, 17)
        EMail_ReplyToNameLabel1.TabIndex = 2
        EMail_ReplyToNameLabel1.Text = "Navn"
        '
        'BrevHoved1Label
        '
        BrevHoved1Label.AutoSize = True
        BrevHoved1Label.Location = New System.Drawing.Point(8, 31)
        BrevHoved1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BrevHoved1Label.Name = "BrevHoved1Label"
        BrevHoved1Label.Size = New System.Drawing.Size(41, 17)
        BrevHoved1Label.TabIndex = 0
        BrevHoved1Label.Text = "Navn"
        '
        'BrevHoved2Label
        '
        BrevHoved2Label.AutoSize = True
        BrevHoved2Label.Location = New System.Drawing.Point(8, 63)
        BrevHoved2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BrevHoved2Label.Name = "BrevHoved2Label"
        BrevHoved2Label.Size = New System.Drawing.Size(68, 17)
        BrevHoved2Label.TabIndex = 2
        BrevHoved2Label.Text = "Adresse1"
        '
        'BrevHoved3Label
        '
        BrevHoved3Label.AutoSize = True
        BrevHoved3Label.Location = New System.Drawing.Point(8, 95)
        BrevHoved3Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BrevHoved3Label.Name = "BrevHoved3Label"
        BrevHoved3Label.Size = New System.Drawing.Size(68, 17)
        BrevHoved3Label.TabIndex = 4
        BrevHoved3Label.Text = "Adresse2"
        '
        'BrevHoved4Label
        '
        BrevHoved4Label.AutoSize = True
        BrevHoved4Label.Location = New System.Drawing.Point(8, 127)
        BrevHoved4Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BrevHoved4Label.Name = "BrevHoved4Label"
        BrevHoved4Label.Size = New System.Drawing.Size(73, 17)
        BrevHoved4Label.TabIndex = 6
        BrevHoved4Label.Text = "Postnr. By"
        '
        'TlfSted1Label
        '
        TlfSted1Label.AutoSize = True
        TlfSted1Label.Location = New System.Drawing.Point(8, 27)
        TlfSted1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TlfSted1Label.Name = "TlfSted1Label"
        TlfSted1Label.Size = New System.Drawing.Size(102, 17)
        TlfSted1Label.TabIndex = 0
        TlfSted1Label.Text = "Telefon 1 tekst"
        '
        'Tlf1Label
        '
        Tlf1Label.AutoSize = True
        Tlf1Label.Location = New System.Drawing.Point(563, 27)
        Tlf1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Tlf1Label.Name = "Tlf1Label"
        Tlf1Label.Size = New System.Drawing.Size(61, 17)
        Tlf1Label.TabIndex = 2
        Tlf1Label.Text = "Nummer"
        '
        'TlfSted2Label
        '
        TlfSted2Label.AutoSize = True
        TlfSted2Label.Location = New System.Drawing.Point(8, 59)
        TlfSted2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TlfSted2Label.Name = "TlfSted2Label"
        TlfSted2Label.Size = New System.Drawing.Size(102, 17)
        TlfSted2Label.TabIndex = 4
        TlfSted2Label.Text = "Telefon 2 tekst"
        '
        'Tlf2Label
        '
        Tlf2Label.AutoSize = True
        Tlf2Label.Location = New System.Drawing.Point(563, 59)
        Tlf2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Tlf2Label.Name = "Tlf2Label"
        Tlf2Label.Size = New System.Drawing.Size(61, 17)
        Tlf2Label.TabIndex = 6
        Tlf2Label.Text = "Nummer"
        '
        'Gebyr1Label
        '
        Gebyr1Label.AutoSize = True
        Gebyr1Label.Location = New System.Drawing.Point(8, 27)
        Gebyr1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Gebyr1Label.Name = "Gebyr1Label"
        Gebyr1Label.Size = New System.Drawing.Size(111, 17)
        Gebyr1Label.TabIndex = 24
        Gebyr1Label.Text = "Faktura/Giro/FIK"
        '
        'Gebyr2Label
        '
        Gebyr2Label.AutoSize = True
        Gebyr2Label.Location = New System.Drawing.Point(8, 59)
        Gebyr2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Gebyr2Label.Name = "Gebyr2Label"
        Gebyr2Label.Size = New System.Drawing.Size(33, 17)
        Gebyr2Label.TabIndex = 25
        Gebyr2Label.Text = "Mail"
        '
        'Gebyr3Label
        '
        Gebyr3Label.AutoSize = True
        Gebyr3Label.Location = New System.Drawing.Point(8, 91)
        Gebyr3Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Gebyr3Label.Name = "Gebyr3Label"
        Gebyr3Label.Size = New System.Drawing.Size(111, 17)
        Gebyr3Label.TabIndex = 26
        Gebyr3Label.Text = "Betalingsservice"
        '
        'AfdelingBindingSource
        '
        Me.AfdelingBindingSource.DataMember = "Afdeling"
        Me.AfdelingBindingSource.DataSource = Me.DsAfdeling
        '
        'DsAfdeling
        '
        Me.DsAfdeling.DataSetName = "dsAfdeling"
        Me.DsAfdeling.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Location = New System.Drawing.Point(836, 580)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 28)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "&Gem"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabAdresse)
        Me.TabControl1.Controls.Add(Me.TabPageFaktura)
        Me.TabControl1.Controls.Add(Me.TabPageBankPBS)
        Me.TabControl1.Controls.Add(Me.TabPageKontoudtog)
        Me.TabControl1.Controls.Add(Me.TabPageRykker)
        Me.TabControl1.Controls.Add(Me.TabPageGebyrer)
        Me.TabControl1.Controls.Add(Me.TabPageeMail)
        Me.TabControl1.Controls.Add(Me.TabPageDiverse)
        Me.TabControl1.Location = New System.Drawing.Point(16, 15)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1030, 557)
        Me.TabControl1.TabIndex = 0
        '
        'TabAdresse
        '
        Me.TabAdresse.Controls.Add(Me.GroupBox16)
        Me.TabAdresse.Controls.Add(Me.GroupBox7)
        Me.TabAdresse.Location = New System.Drawing.Point(4, 25)
        Me.TabAdresse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabAdresse.Name = "TabAdresse"
        Me.TabAdresse.Size = New System.Drawing.Size(1163, 502)
        Me.TabAdresse.TabIndex = 9
        Me.TabAdresse.Text = "Adresse"
        Me.TabAdresse.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Tlf2Label)
        Me.GroupBox16.Controls.Add(Me.Tlf2TextBox)
        Me.GroupBox16.Controls.Add(TlfSted2Label)
        Me.GroupBox16.Controls.Add(Me.TlfSted2TextBox)
        Me.GroupBox16.Controls.Add(Tlf1Label)
        Me.GroupBox16.Controls.Add(Me.Tlf1TextBox)
        Me.GroupBox16.Controls.Add(TlfSted1Label)
        Me.GroupBox16.Controls.Add(Me.TlfSted1TextBox)
        Me.GroupBox16.Location = New System.Drawing.Point(8, 177)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(999, 100)
        Me.GroupBox16.TabIndex = 9
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Telefoner"
        '
        'Tlf2TextBox
        '
        Me.Tlf2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "Tlf2", True))
        Me.Tlf2TextBox.Location = New System.Drawing.Point(632, 55)
        Me.Tlf2TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tlf2TextBox.MaxLength = 9
        Me.Tlf2TextBox.Name = "Tlf2TextBox"
        Me.Tlf2TextBox.Size = New System.Drawing.Size(104, 22)
        Me.Tlf2TextBox.TabIndex = 7
        '
        'TlfSted2TextBox
        '
        Me.TlfSted2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "TlfSted2", True))
        Me.TlfSted2TextBox.Location = New System.Drawing.Point(120, 55)
        Me.TlfSted2TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TlfSted2TextBox.MaxLength = 50
        Me.TlfSted2TextBox.Name = "TlfSted2TextBox"
        Me.TlfSted2TextBox.Size = New System.Drawing.Size(433, 22)
        Me.TlfSted2TextBox.TabIndex = 5
        '
        'Tlf1TextBox
        '
        Me.Tlf1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "Tlf1", True))
        Me.Tlf1TextBox.Location = New System.Drawing.Point(632, 23)
        Me.Tlf1TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tlf1TextBox.MaxLength = 9
        Me.Tlf1TextBox.Name = "Tlf1TextBox"
        Me.Tlf1TextBox.Size = New System.Drawing.Size(104, 22)
        Me.Tlf1TextBox.TabIndex = 3
        '
        'TlfSted1TextBox
        '
        Me.TlfSted1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "TlfSted1", True))
        Me.TlfSted1TextBox.Location = New System.Drawing.Point(120, 23)
        Me.TlfSted1TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TlfSted1TextBox.MaxLength = 50
        Me.TlfSted1TextBox.Name = "TlfSted1TextBox"
        Me.TlfSted1TextBox.Size = New System.Drawing.Size(433, 22)
        Me.TlfSted1TextBox.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(BrevHoved1Label)
        Me.GroupBox7.Controls.Add(BrevHoved4Label)
        Me.GroupBox7.Controls.Add(Me.BrevHoved1TextBox)
        Me.GroupBox7.Controls.Add(Me.BrevHoved4TextBox)
        Me.GroupBox7.Controls.Add(BrevHoved2Label)
        Me.GroupBox7.Controls.Add(BrevHoved3Label)
        Me.GroupBox7.Controls.Add(Me.BrevHoved2TextBox)
        Me.GroupBox7.Controls.Add(Me.BrevHoved3TextBox)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(999, 162)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Brevhoved"
        '
        'BrevHoved1TextBox
        '
        Me.BrevHoved1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "BrevHoved1", True))
        Me.BrevHoved1TextBox.Location = New System.Drawing.Point(120, 27)
        Me.BrevHoved1TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BrevHoved1TextBox.MaxLength = 100
        Me.BrevHoved1TextBox.Name = "BrevHoved1TextBox"
        Me.BrevHoved1TextBox.Size = New System.Drawing.Size(869, 22)
        Me.BrevHoved1TextBox.TabIndex = 1
        '
        'BrevHoved4TextBox
        '
        Me.BrevHoved4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "BrevHoved4", True))
        Me.BrevHoved4TextBox.Location = New System.Drawing.Point(120, 123)
        Me.BrevHoved4TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BrevHoved4TextBox.MaxLength = 100
        Me.BrevHoved4TextBox.Name = "BrevHoved4TextBox"
        Me.BrevHoved4TextBox.Size = New System.Drawing.Size(869, 22)
        Me.BrevHoved4TextBox.TabIndex = 7
        '
        'BrevHoved2TextBox
        '
        Me.BrevHoved2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "BrevHoved2", True))
        Me.BrevHoved2TextBox.Location = New System.Drawing.Point(120, 59)
        Me.BrevHoved2TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BrevHoved2TextBox.MaxLength = 100
        Me.BrevHoved2TextBox.Name = "BrevHoved2TextBox"
        Me.BrevHoved2TextBox.Size = New System.Drawing.Size(869, 22)
        Me.BrevHoved2TextBox.TabIndex = 3
        '
        'BrevHoved3TextBox
        '
        Me.BrevHoved3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "BrevHoved3", True))
        Me.BrevHoved3TextBox.Location = New System.Drawing.Point(120, 91)
        Me.BrevHoved3TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BrevHoved3TextBox.MaxLength = 100
        Me.BrevHoved3TextBox.Name = "BrevHoved3TextBox"
        Me.BrevHoved3TextBox.Size = New System.Drawing.Size(869, 22)
        Me.BrevHoved3TextBox.TabIndex = 5
        '
        'TabPageFaktura
        '
        Me.TabPageFaktura.Controls.Add(Me.GroupBox11)
        Me.TabPageFaktura.Controls.Add(Me.GroupBox10)
        Me.TabPageFaktura.Controls.Add(Me.GroupBox9)
        Me.TabPageFaktura.Controls.Add(FakturaNummerLabel)
        Me.TabPageFaktura.Controls.Add(Me.FakturaNummerTextBox)
        Me.TabPageFaktura.Location = New System.Drawing.Point(4, 25)
        Me.TabPageFaktura.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageFaktura.Name = "TabPageFaktura"
        Me.TabPageFaktura.Size = New System.Drawing.Size(1026, 493)
        Me.TabPageFaktura.TabIndex = 3
        Me.TabPageFaktura.Text = "Faktura"
        Me.TabPageFaktura.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label1)
        Me.GroupBox11.Controls.Add(Me.AnvendtPapirFakturaComboBox)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Size = New System.Drawing.Size(999, 50)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Faktura/Girokort/FIK"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 21)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Anvend"
        '
        'AnvendtPapirFakturaComboBox
        '
        Me.AnvendtPapirFakturaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AfdelingBindingSource, "AnvendtPapirFaktura", True))
        Me.AnvendtPapirFakturaComboBox.DataSource = Me.PapirFakturaerBindingSource
        Me.AnvendtPapirFakturaComboBox.DisplayMember = "Betegnelse"
        Me.AnvendtPapirFakturaComboBox.FormattingEnabled = True
        Me.AnvendtPapirFakturaComboBox.Location = New System.Drawing.Point(155, 17)
        Me.AnvendtPapirFakturaComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AnvendtPapirFakturaComboBox.Name = "AnvendtPapirFakturaComboBox"
        Me.AnvendtPapirFakturaComboBox.Size = New System.Drawing.Size(552, 24)
        Me.AnvendtPapirFakturaComboBox.TabIndex = 0
        Me.AnvendtPapirFakturaComboBox.ValueMember = "FIK_ID"
        '
        'PapirFakturaerBindingSource
        '
        Me.PapirFakturaerBindingSource.DataMember = "PapirFakturaer"
        Me.PapirFakturaerBindingSource.DataSource = Me.DsAfdeling
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(FakturaFastTekstLabel)
        Me.GroupBox10.Controls.Add(Me.FakturaFastTekstTextBox)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 65)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(999, 170)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Tekster på faktura"
        '
        'FakturaFastTekstTextBox
        '
        Me.FakturaFastTekstTextBox.CausesValidation = False
        Me.FakturaFastTekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "FakturaFastTekst", True))
        Me.FakturaFastTekstTextBox.Location = New System.Drawing.Point(155, 23)
        Me.FakturaFastTekstTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FakturaFastTekstTextBox.MaxLength = 4000
        Me.FakturaFastTekstTextBox.Multiline = True
        Me.FakturaFastTekstTextBox.Name = "FakturaFastTekstTextBox"
        Me.FakturaFastTekstTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FakturaFastTekstTextBox.Size = New System.Drawing.Size(552, 122)
        Me.FakturaFastTekstTextBox.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.EMailOpkrTxtTextBox)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 247)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(999, 170)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Følgetekster"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 27)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 17)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Mailudsendelse"
        '
        'EMailOpkrTxtTextBox
        '
        Me.EMailOpkrTxtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "eMailOpkrTxt", True))
        Me.EMailOpkrTxtTextBox.Location = New System.Drawing.Point(155, 23)
        Me.EMailOpkrTxtTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EMailOpkrTxtTextBox.MaxLength = 400
        Me.EMailOpkrTxtTextBox.Multiline = True
        Me.EMailOpkrTxtTextBox.Name = "EMailOpkrTxtTextBox"
        Me.EMailOpkrTxtTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EMailOpkrTxtTextBox.Size = New System.Drawing.Size(552, 122)
        Me.EMailOpkrTxtTextBox.TabIndex = 0
        '
        'FakturaNummerTextBox
        '
        Me.FakturaNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "FakturaNummer", True))
        Me.FakturaNummerTextBox.Location = New System.Drawing.Point(163, 446)
        Me.FakturaNummerTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FakturaNummerTextBox.Name = "FakturaNummerTextBox"
        Me.FakturaNummerTextBox.Size = New System.Drawing.Size(97, 22)
        Me.FakturaNummerTextBox.TabIndex = 3
        '
        'TabPageBankPBS
        '
        Me.TabPageBankPBS.AutoScroll = True
        Me.TabPageBankPBS.Controls.Add(Me.GroupBox6)
        Me.TabPageBankPBS.Controls.Add(Me.GroupBox5)
        Me.TabPageBankPBS.Controls.Add(Me.GroupBox4)
        Me.TabPageBankPBS.Location = New System.Drawing.Point(4, 25)
        Me.TabPageBankPBS.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageBankPBS.Name = "TabPageBankPBS"
        Me.TabPageBankPBS.Size = New System.Drawing.Size(1026, 493)
        Me.TabPageBankPBS.TabIndex = 5
        Me.TabPageBankPBS.Text = "Opkrævning"
        Me.TabPageBankPBS.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(KortNummerLabel)
        Me.GroupBox6.Controls.Add(Me.KortNummerComboBox)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(KreditorNummerLabel)
        Me.GroupBox6.Controls.Add(Me.VisBetalerIdentTekstTextBox)
        Me.GroupBox6.Controls.Add(Me.RadioButtonFaktura)
        Me.GroupBox6.Controls.Add(Me.KreditorNummerTextBox)
        Me.GroupBox6.Controls.Add(Me.BetIdMedlemNrRadioButton)
        Me.GroupBox6.Controls.Add(Me.VisBetalerIdentCheckBox)
        Me.GroupBox6.Controls.Add(VisBetalerIdentTekstLabel)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 239)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(1003, 185)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Betaleridentifikation"
        '
        'KortNummerComboBox
        '
        Me.KortNummerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.AfdelingBindingSource, "KortNummer", True))
        Me.KortNummerComboBox.FormattingEnabled = True
        Me.KortNummerComboBox.Items.AddRange(New Object() {"  ", "01", "04", "71", "73", "75"})
        Me.KortNummerComboBox.Location = New System.Drawing.Point(401, 59)
        Me.KortNummerComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KortNummerComboBox.Name = "KortNummerComboBox"
        Me.KortNummerComboBox.Size = New System.Drawing.Size(65, 24)
        Me.KortNummerComboBox.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(299, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 17)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Byg op ud fra"
        '
        'VisBetalerIdentTekstTextBox
        '
        Me.VisBetalerIdentTekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "visBetalerIdentTekst", True))
        Me.VisBetalerIdentTekstTextBox.Location = New System.Drawing.Point(123, 91)
        Me.VisBetalerIdentTekstTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VisBetalerIdentTekstTextBox.MaxLength = 256
        Me.VisBetalerIdentTekstTextBox.Multiline = True
        Me.VisBetalerIdentTekstTextBox.Name = "VisBetalerIdentTekstTextBox"
        Me.VisBetalerIdentTekstTextBox.Size = New System.Drawing.Size(453, 78)
        Me.VisBetalerIdentTekstTextBox.TabIndex = 5
        '
        'RadioButtonFaktura
        '
        Me.RadioButtonFaktura.AutoSize = True
        Me.RadioButtonFaktura.Location = New System.Drawing.Point(548, 27)
        Me.RadioButtonFaktura.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButtonFaktura.Name = "RadioButtonFaktura"
        Me.RadioButtonFaktura.Size = New System.Drawing.Size(128, 21)
        Me.RadioButtonFaktura.TabIndex = 2
        Me.RadioButtonFaktura.TabStop = True
        Me.RadioButtonFaktura.Text = "Fakturanummer"
        Me.RadioButtonFaktura.UseVisualStyleBackColor = True
        '
        'KreditorNummerTextBox
        '
        Me.KreditorNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "KreditorNummer", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "00 00 00 00"))
        Me.KreditorNummerTextBox.Location = New System.Drawing.Point(585, 59)
        Me.KreditorNummerTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KreditorNummerTextBox.MaxLength = 8
        Me.KreditorNummerTextBox.Name = "KreditorNummerTextBox"
        Me.KreditorNummerTextBox.Size = New System.Drawing.Size(132, 22)
        Me.KreditorNummerTextBox.TabIndex = 4
        '
        'BetIdMedlemNrRadioButton
        '
        Me.BetIdMedlemNrRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AfdelingBindingSource, "BetIdMedlemNr", True))
        Me.BetIdMedlemNrRadioButton.Location = New System.Drawing.Point(401, 22)
        Me.BetIdMedlemNrRadioButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BetIdMedlemNrRadioButton.Name = "BetIdMedlemNrRadioButton"
        Me.BetIdMedlemNrRadioButton.Size = New System.Drawing.Size(139, 30)
        Me.BetIdMedlemNrRadioButton.TabIndex = 1
        Me.BetIdMedlemNrRadioButton.TabStop = True
        Me.BetIdMedlemNrRadioButton.Text = "Medlemnummer"
        Me.BetIdMedlemNrRadioButton.UseVisualStyleBackColor = True
        '
        'VisBetalerIdentCheckBox
        '
        Me.VisBetalerIdentCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AfdelingBindingSource, "visBetalerIdent", True))
        Me.VisBetalerIdentCheckBox.Location = New System.Drawing.Point(12, 23)
        Me.VisBetalerIdentCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VisBetalerIdentCheckBox.Name = "VisBetalerIdentCheckBox"
        Me.VisBetalerIdentCheckBox.Size = New System.Drawing.Size(237, 30)
        Me.VisBetalerIdentCheckBox.TabIndex = 0
        Me.VisBetalerIdentCheckBox.Text = "Anvend betaleridentifikation"
        Me.VisBetalerIdentCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(PBS_DebitorGruppeLabel)
        Me.GroupBox5.Controls.Add(Me.PBS_DebitorGruppeTextBox)
        Me.GroupBox5.Controls.Add(PBS_DelSystemLabel)
        Me.GroupBox5.Controls.Add(Me.PBS_DelSystemTextBox)
        Me.GroupBox5.Controls.Add(PBS_NummerLabel)
        Me.GroupBox5.Controls.Add(Me.PBS_NummerTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(684, 7)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(327, 224)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PBS"
        '
        'PBS_DebitorGruppeTextBox
        '
        Me.PBS_DebitorGruppeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "PBS_DebitorGruppe", True))
        Me.PBS_DebitorGruppeTextBox.Location = New System.Drawing.Point(139, 87)
        Me.PBS_DebitorGruppeTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBS_DebitorGruppeTextBox.MaxLength = 5
        Me.PBS_DebitorGruppeTextBox.Name = "PBS_DebitorGruppeTextBox"
        Me.PBS_DebitorGruppeTextBox.Size = New System.Drawing.Size(132, 22)
        Me.PBS_DebitorGruppeTextBox.TabIndex = 2
        '
        'PBS_DelSystemTextBox
        '
        Me.PBS_DelSystemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "PBS_DelSystem", True))
        Me.PBS_DelSystemTextBox.Location = New System.Drawing.Point(139, 55)
        Me.PBS_DelSystemTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBS_DelSystemTextBox.MaxLength = 3
        Me.PBS_DelSystemTextBox.Name = "PBS_DelSystemTextBox"
        Me.PBS_DelSystemTextBox.Size = New System.Drawing.Size(132, 22)
        Me.PBS_DelSystemTextBox.TabIndex = 1
        '
        'PBS_NummerTextBox
        '
        Me.PBS_NummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "PBS_Nummer", True))
        Me.PBS_NummerTextBox.Location = New System.Drawing.Point(139, 23)
        Me.PBS_NummerTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBS_NummerTextBox.MaxLength = 8
        Me.PBS_NummerTextBox.Name = "PBS_NummerTextBox"
        Me.PBS_NummerTextBox.Size = New System.Drawing.Size(132, 22)
        Me.PBS_NummerTextBox.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.BankNavnTextBox)
        Me.GroupBox4.Controls.Add(VisBankInfoTekstLabel)
        Me.GroupBox4.Controls.Add(BankNavnLabel)
        Me.GroupBox4.Controls.Add(Me.VisBankInfoTekstTextBox)
        Me.GroupBox4.Controls.Add(Me.RegNrTextBox)
        Me.GroupBox4.Controls.Add(Me.VisBankInfoCheckBox)
        Me.GroupBox4.Controls.Add(KontoNrLabel)
        Me.GroupBox4.Controls.Add(RegNrLabel)
        Me.GroupBox4.Controls.Add(Me.KontoNrTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(668, 224)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bank"
        '
        'BankNavnTextBox
        '
        Me.BankNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "BankNavn", True))
        Me.BankNavnTextBox.Location = New System.Drawing.Point(123, 16)
        Me.BankNavnTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BankNavnTextBox.MaxLength = 50
        Me.BankNavnTextBox.Name = "BankNavnTextBox"
        Me.BankNavnTextBox.Size = New System.Drawing.Size(472, 22)
        Me.BankNavnTextBox.TabIndex = 0
        '
        'VisBankInfoTekstTextBox
        '
        Me.VisBankInfoTekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "visBankInfoTekst", True))
        Me.VisBankInfoTekstTextBox.Location = New System.Drawing.Point(123, 128)
        Me.VisBankInfoTekstTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VisBankInfoTekstTextBox.MaxLength = 256
        Me.VisBankInfoTekstTextBox.Multiline = True
        Me.VisBankInfoTekstTextBox.Name = "VisBankInfoTekstTextBox"
        Me.VisBankInfoTekstTextBox.Size = New System.Drawing.Size(453, 78)
        Me.VisBankInfoTekstTextBox.TabIndex = 4
        '
        'RegNrTextBox
        '
        Me.RegNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "RegNr", True))
        Me.RegNrTextBox.Location = New System.Drawing.Point(123, 48)
        Me.RegNrTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RegNrTextBox.MaxLength = 4
        Me.RegNrTextBox.Name = "RegNrTextBox"
        Me.RegNrTextBox.Size = New System.Drawing.Size(52, 22)
        Me.RegNrTextBox.TabIndex = 1
        '
        'VisBankInfoCheckBox
        '
        Me.VisBankInfoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AfdelingBindingSource, "visBankInfo", True))
        Me.VisBankInfoCheckBox.Location = New System.Drawing.Point(8, 91)
        Me.VisBankInfoCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VisBankInfoCheckBox.Name = "VisBankInfoCheckBox"
        Me.VisBankInfoCheckBox.Size = New System.Drawing.Size(157, 30)
        Me.VisBankInfoCheckBox.TabIndex = 3
        Me.VisBankInfoCheckBox.Text = "Anvend Bankinfo"
        Me.VisBankInfoCheckBox.UseVisualStyleBackColor = True
        '
        'KontoNrTextBox
        '
        Me.KontoNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "KontoNr", True))
        Me.KontoNrTextBox.Location = New System.Drawing.Point(303, 48)
        Me.KontoNrTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KontoNrTextBox.MaxLength = 10
        Me.KontoNrTextBox.Name = "KontoNrTextBox"
        Me.KontoNrTextBox.Size = New System.Drawing.Size(132, 22)
        Me.KontoNrTextBox.TabIndex = 2
        '
        'TabPageKontoudtog
        '
        Me.TabPageKontoudtog.AutoScroll = True
        Me.TabPageKontoudtog.Controls.Add(Me.Label5)
        Me.TabPageKontoudtog.Controls.Add(Me.GroupBox13)
        Me.TabPageKontoudtog.Controls.Add(Me.GroupBox12)
        Me.TabPageKontoudtog.Controls.Add(KontoUdtogManederBagudLabel)
        Me.TabPageKontoudtog.Controls.Add(Me.KontoUdtogManederBagudTextBox)
        Me.TabPageKontoudtog.Location = New System.Drawing.Point(4, 25)
        Me.TabPageKontoudtog.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageKontoudtog.Name = "TabPageKontoudtog"
        Me.TabPageKontoudtog.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageKontoudtog.Size = New System.Drawing.Size(1026, 493)
        Me.TabPageKontoudtog.TabIndex = 1
        Me.TabPageKontoudtog.Text = "Kontoudtog"
        Me.TabPageKontoudtog.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(181, 425)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 17)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "måneder"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBoxKontoUdtogMailFolgeText)
        Me.GroupBox13.Controls.Add(Me.Label3)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 228)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(999, 161)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Følgetekster"
        '
        'TextBoxKontoUdtogMailFolgeText
        '
        Me.TextBoxKontoUdtogMailFolgeText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "KontoudtogMailFolgeText", True))
        Me.TextBoxKontoUdtogMailFolgeText.Location = New System.Drawing.Point(188, 23)
        Me.TextBoxKontoUdtogMailFolgeText.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxKontoUdtogMailFolgeText.Multiline = True
        Me.TextBoxKontoUdtogMailFolgeText.Name = "TextBoxKontoUdtogMailFolgeText"
        Me.TextBoxKontoUdtogMailFolgeText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxKontoUdtogMailFolgeText.Size = New System.Drawing.Size(799, 126)
        Me.TextBoxKontoUdtogMailFolgeText.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 27)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 17)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Mailudsendelse"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(KontoUdtogSkyldigTextLabel)
        Me.GroupBox12.Controls.Add(Me.KontoUdtogSkyldigTextTextBox)
        Me.GroupBox12.Controls.Add(Me.KontoUdtogTilgodeTextTextBox)
        Me.GroupBox12.Controls.Add(KontoUdtogTilgodeTextLabel)
        Me.GroupBox12.Controls.Add(Me.KontoUdtogFastTekstTextBox)
        Me.GroupBox12.Controls.Add(KontoUdtogFastTekstLabel)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(999, 213)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Tekster på kontoudtog"
        '
        'KontoUdtogSkyldigTextTextBox
        '
        Me.KontoUdtogSkyldigTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "KontoUdtogSkyldigText", True))
        Me.KontoUdtogSkyldigTextTextBox.Location = New System.Drawing.Point(188, 16)
        Me.KontoUdtogSkyldigTextTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KontoUdtogSkyldigTextTextBox.MaxLength = 50
        Me.KontoUdtogSkyldigTextTextBox.Name = "KontoUdtogSkyldigTextTextBox"
        Me.KontoUdtogSkyldigTextTextBox.Size = New System.Drawing.Size(799, 22)
        Me.KontoUdtogSkyldigTextTextBox.TabIndex = 0
        '
        'KontoUdtogTilgodeTextTextBox
        '
        Me.KontoUdtogTilgodeTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "KontoUdtogTilgodeText", True))
        Me.KontoUdtogTilgodeTextTextBox.Location = New System.Drawing.Point(188, 48)
        Me.KontoUdtogTilgodeTextTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KontoUdtogTilgodeTextTextBox.MaxLength = 50
        Me.KontoUdtogTilgodeTextTextBox.Name = "KontoUdtogTilgodeTextTextBox"
        Me.KontoUdtogTilgodeTextTextBox.Size = New System.Drawing.Size(799, 22)
        Me.KontoUdtogTilgodeTextTextBox.TabIndex = 1
        '
        'KontoUdtogFastTekstTextBox
        '
        Me.KontoUdtogFastTekstTextBox.CausesValidation = False
        Me.KontoUdtogFastTekstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "KontoUdtogFastTekst", True))
        Me.KontoUdtogFastTekstTextBox.Location = New System.Drawing.Point(188, 80)
        Me.KontoUdtogFastTekstTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KontoUdtogFastTekstTextBox.MaxLength = 4000
        Me.KontoUdtogFastTekstTextBox.Multiline = True
        Me.KontoUdtogFastTekstTextBox.Name = "KontoUdtogFastTekstTextBox"
        Me.KontoUdtogFastTekstTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.KontoUdtogFastTekstTextBox.Size = New System.Drawing.Size(799, 122)
        Me.KontoUdtogFastTekstTextBox.TabIndex = 2
        '
        'KontoUdtogManederBagudTextBox
        '
        Me.KontoUdtogManederBagudTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "KontoUdtogManederBagud", True))
        Me.KontoUdtogManederBagudTextBox.Location = New System.Drawing.Point(132, 421)
        Me.KontoUdtogManederBagudTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KontoUdtogManederBagudTextBox.Name = "KontoUdtogManederBagudTextBox"
        Me.KontoUdtogManederBagudTextBox.Size = New System.Drawing.Size(40, 22)
        Me.KontoUdtogManederBagudTextBox.TabIndex = 2
        '
        'TabPageRykker
        '
        Me.TabPageRykker.Controls.Add(Me.GroupBox17)
        Me.TabPageRykker.Controls.Add(Me.GroupBox14)
        Me.TabPageRykker.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRykker.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageRykker.Name = "TabPageRykker"
        Me.TabPageRykker.Size = New System.Drawing.Size(1026, 493)
        Me.TabPageRykker.TabIndex = 7
        Me.TabPageRykker.Text = "Rykker"
        Me.TabPageRykker.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RykkerMailFolgeTextTextBox)
        Me.GroupBox17.Controls.Add(Me.Label6)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 172)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(999, 161)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Følgetekster"
        '
        'RykkerMailFolgeTextTextBox
        '
        Me.RykkerMailFolgeTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "RykkerMailFolgeText", True))
        Me.RykkerMailFolgeTextTextBox.Location = New System.Drawing.Point(188, 23)
        Me.RykkerMailFolgeTextTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RykkerMailFolgeTextTextBox.MaxLength = 4000
        Me.RykkerMailFolgeTextTextBox.Multiline = True
        Me.RykkerMailFolgeTextTextBox.Name = "RykkerMailFolgeTextTextBox"
        Me.RykkerMailFolgeTextTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RykkerMailFolgeTextTextBox.Size = New System.Drawing.Size(799, 122)
        Me.RykkerMailFolgeTextTextBox.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 27)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Mailudsendelse"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RykkerText1TextBox)
        Me.GroupBox14.Controls.Add(RykkerText1Label)
        Me.GroupBox14.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(999, 158)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Rykkertekst"
        '
        'RykkerText1TextBox
        '
        Me.RykkerText1TextBox.CausesValidation = False
        Me.RykkerText1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "RykkerText1", True))
        Me.RykkerText1TextBox.Location = New System.Drawing.Point(188, 23)
        Me.RykkerText1TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RykkerText1TextBox.MaxLength = 4000
        Me.RykkerText1TextBox.Multiline = True
        Me.RykkerText1TextBox.Name = "RykkerText1TextBox"
        Me.RykkerText1TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RykkerText1TextBox.Size = New System.Drawing.Size(799, 122)
        Me.RykkerText1TextBox.TabIndex = 0
        '
        'TabPageGebyrer
        '
        Me.TabPageGebyrer.Controls.Add(Me.GroupBox3)
        Me.TabPageGebyrer.Controls.Add(Me.GroupBox1)
        Me.TabPageGebyrer.Location = New System.Drawing.Point(4, 25)
        Me.TabPageGebyrer.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageGebyrer.Name = "TabPageGebyrer"
        Me.TabPageGebyrer.Size = New System.Drawing.Size(1026, 493)
        Me.TabPageGebyrer.TabIndex = 2
        Me.TabPageGebyrer.Text = "Gebyrer"
        Me.TabPageGebyrer.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.RykkerGebyrBeløbTextBox)
        Me.GroupBox3.Controls.Add(RykkerGebyrBeløbLabel)
        Me.GroupBox3.Controls.Add(RykkerGebyrTextLabel)
        Me.GroupBox3.Controls.Add(Me.RykkerGebyrTextTextBox)
        Me.GroupBox3.Controls.Add(Me.RykkerGebyrKontoComboBox)
        Me.GroupBox3.Controls.Add(RykkerGebyrKontoLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 213)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(1002, 130)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rykkergebyr"
        '
        'RykkerGebyrBeløbTextBox
        '
        Me.RykkerGebyrBeløbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "RykkerGebyrBeløb", True))
        Me.RykkerGebyrBeløbTextBox.Location = New System.Drawing.Point(125, 23)
        Me.RykkerGebyrBeløbTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RykkerGebyrBeløbTextBox.Name = "RykkerGebyrBeløbTextBox"
        Me.RykkerGebyrBeløbTextBox.Size = New System.Drawing.Size(93, 22)
        Me.RykkerGebyrBeløbTextBox.TabIndex = 0
        '
        'RykkerGebyrTextTextBox
        '
        Me.RykkerGebyrTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "RykkerGebyrText", True))
        Me.RykkerGebyrTextTextBox.Location = New System.Drawing.Point(125, 55)
        Me.RykkerGebyrTextTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RykkerGebyrTextTextBox.MaxLength = 25
        Me.RykkerGebyrTextTextBox.Name = "RykkerGebyrTextTextBox"
        Me.RykkerGebyrTextTextBox.Size = New System.Drawing.Size(420, 22)
        Me.RykkerGebyrTextTextBox.TabIndex = 1
        '
        'RykkerGebyrKontoComboBox
        '
        Me.RykkerGebyrKontoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AfdelingBindingSource, "RykkerGebyrKonto", True))
        Me.RykkerGebyrKontoComboBox.DataSource = Me.KontiAfdelingBindingSource1
        Me.RykkerGebyrKontoComboBox.DisplayMember = "Konto"
        Me.RykkerGebyrKontoComboBox.FormattingEnabled = True
        Me.RykkerGebyrKontoComboBox.Location = New System.Drawing.Point(125, 87)
        Me.RykkerGebyrKontoComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RykkerGebyrKontoComboBox.Name = "RykkerGebyrKontoComboBox"
        Me.RykkerGebyrKontoComboBox.Size = New System.Drawing.Size(287, 24)
        Me.RykkerGebyrKontoComboBox.TabIndex = 2
        Me.RykkerGebyrKontoComboBox.ValueMember = "KontoIdent"
        '
        'KontiAfdelingBindingSource1
        '
        Me.KontiAfdelingBindingSource1.DataMember = "Konti_Afdeling"
        Me.KontiAfdelingBindingSource1.DataSource = Me.DsComboBox
        '
        'DsComboBox
        '
        Me.DsComboBox.DataSetName = "dsComboBox"
        Me.DsComboBox.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Gebyr3Label)
        Me.GroupBox1.Controls.Add(Me.BSGebyrTextBox)
        Me.GroupBox1.Controls.Add(Gebyr2Label)
        Me.GroupBox1.Controls.Add(Me.MailGebyrTextBox)
        Me.GroupBox1.Controls.Add(Gebyr1Label)
        Me.GroupBox1.Controls.Add(Me.FakturaGebyrTextBox)
        Me.GroupBox1.Controls.Add(PortoTextLabel)
        Me.GroupBox1.Controls.Add(Me.PortoTextTextBox)
        Me.GroupBox1.Controls.Add(PortoKontoLabel)
        Me.GroupBox1.Controls.Add(Me.PortoKontoComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(1002, 198)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Administrations- / portogebyr"
        '
        'BSGebyrTextBox
        '
        Me.BSGebyrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "Gebyr3", True))
        Me.BSGebyrTextBox.Location = New System.Drawing.Point(133, 87)
        Me.BSGebyrTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BSGebyrTextBox.Name = "BSGebyrTextBox"
        Me.BSGebyrTextBox.Size = New System.Drawing.Size(85, 22)
        Me.BSGebyrTextBox.TabIndex = 27
        '
        'MailGebyrTextBox
        '
        Me.MailGebyrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "Gebyr2", True))
        Me.MailGebyrTextBox.Location = New System.Drawing.Point(133, 55)
        Me.MailGebyrTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MailGebyrTextBox.Name = "MailGebyrTextBox"
        Me.MailGebyrTextBox.Size = New System.Drawing.Size(85, 22)
        Me.MailGebyrTextBox.TabIndex = 26
        '
        'FakturaGebyrTextBox
        '
        Me.FakturaGebyrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "Gebyr1", True))
        Me.FakturaGebyrTextBox.Location = New System.Drawing.Point(133, 23)
        Me.FakturaGebyrTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FakturaGebyrTextBox.Name = "FakturaGebyrTextBox"
        Me.FakturaGebyrTextBox.Size = New System.Drawing.Size(85, 22)
        Me.FakturaGebyrTextBox.TabIndex = 25
        '
        'PortoTextTextBox
        '
        Me.PortoTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "PortoText", True))
        Me.PortoTextTextBox.Location = New System.Drawing.Point(133, 119)
        Me.PortoTextTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PortoTextTextBox.MaxLength = 25
        Me.PortoTextTextBox.Name = "PortoTextTextBox"
        Me.PortoTextTextBox.Size = New System.Drawing.Size(313, 22)
        Me.PortoTextTextBox.TabIndex = 1
        '
        'PortoKontoComboBox
        '
        Me.PortoKontoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AfdelingBindingSource, "PortoKonto", True))
        Me.PortoKontoComboBox.DataSource = Me.KontiAfdelingBindingSource
        Me.PortoKontoComboBox.DisplayMember = "Konto"
        Me.PortoKontoComboBox.FormattingEnabled = True
        Me.PortoKontoComboBox.Location = New System.Drawing.Point(133, 151)
        Me.PortoKontoComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PortoKontoComboBox.Name = "PortoKontoComboBox"
        Me.PortoKontoComboBox.Size = New System.Drawing.Size(313, 24)
        Me.PortoKontoComboBox.TabIndex = 2
        Me.PortoKontoComboBox.ValueMember = "KontoIdent"
        '
        'KontiAfdelingBindingSource
        '
        Me.KontiAfdelingBindingSource.DataMember = "Konti_Afdeling"
        Me.KontiAfdelingBindingSource.DataSource = Me.DsComboBox
        '
        'TabPageeMail
        '
        Me.TabPageeMail.Controls.Add(Me.GroupBox15)
        Me.TabPageeMail.Controls.Add(Me.GroupBox8)
        Me.TabPageeMail.Controls.Add(Me.GroupBox2)
        Me.TabPageeMail.Location = New System.Drawing.Point(4, 25)
        Me.TabPageeMail.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageeMail.Name = "TabPageeMail"
        Me.TabPageeMail.Size = New System.Drawing.Size(1026, 493)
        Me.TabPageeMail.TabIndex = 4
        Me.TabPageeMail.Text = "Mail"
        Me.TabPageeMail.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(EMail_ReplyToNameLabel1)
        Me.GroupBox15.Controls.Add(Me.EMail_ReplyToNameTextBox1)
        Me.GroupBox15.Controls.Add(EMail_ReplyToLabel1)
        Me.GroupBox15.Controls.Add(Me.EMail_ReplyToTextBox1)
        Me.GroupBox15.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox15.Size = New System.Drawing.Size(999, 97)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Svarmodtager, hvis forskellig fra afsender"
        '
        'EMail_ReplyToNameTextBox1
        '
        Me.EMail_ReplyToNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "eMail_ReplyToName", True))
        Me.EMail_ReplyToNameTextBox1.Location = New System.Drawing.Point(187, 55)
        Me.EMail_ReplyToNameTextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EMail_ReplyToNameTextBox1.Name = "EMail_ReplyToNameTextBox1"
        Me.EMail_ReplyToNameTextBox1.Size = New System.Drawing.Size(435, 22)
        Me.EMail_ReplyToNameTextBox1.TabIndex = 1
        '
        'EMail_ReplyToTextBox1
        '
        Me.EMail_ReplyToTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "eMail_ReplyTo", True))
        Me.EMail_ReplyToTextBox1.Location = New System.Drawing.Point(187, 23)
        Me.EMail_ReplyToTextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EMail_ReplyToTextBox1.Name = "EMail_ReplyToTextBox1"
        Me.EMail_ReplyToTextBox1.Size = New System.Drawing.Size(435, 22)
        Me.EMail_ReplyToTextBox1.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.EMail_FromTextBox)
        Me.GroupBox8.Controls.Add(EMail_FromLabel)
        Me.GroupBox8.Controls.Add(Me.EMail_FromNameTextBox)
        Me.GroupBox8.Controls.Add(EMail_FromNameLabel)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(1002, 97)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Afsender"
        '
        'EMail_FromTextBox
        '
        Me.EMail_FromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "eMail_From", True))
        Me.EMail_FromTextBox.Enabled = False
        Me.EMail_FromTextBox.Location = New System.Drawing.Point(187, 23)
        Me.EMail_FromTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EMail_FromTextBox.Name = "EMail_FromTextBox"
        Me.EMail_FromTextBox.Size = New System.Drawing.Size(435, 22)
        Me.EMail_FromTextBox.TabIndex = 0
        '
        'EMail_FromNameTextBox
        '
        Me.EMail_FromNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "eMail_FromName", True))
        Me.EMail_FromNameTextBox.Enabled = False
        Me.EMail_FromNameTextBox.Location = New System.Drawing.Point(187, 55)
        Me.EMail_FromNameTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EMail_FromNameTextBox.Name = "EMail_FromNameTextBox"
        Me.EMail_FromNameTextBox.Size = New System.Drawing.Size(435, 22)
        Me.EMail_FromNameTextBox.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(EMailCCAdresseLabel)
        Me.GroupBox2.Controls.Add(Me.EMailCCAdresseTextBox)
        Me.GroupBox2.Controls.Add(Me.EMailBccAdresseTextBox)
        Me.GroupBox2.Controls.Add(EMailBccAdresseLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 217)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(999, 97)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Bcc/CC"
        '
        'EMailCCAdresseTextBox
        '
        Me.EMailCCAdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "eMailCCAdresse", True))
        Me.EMailCCAdresseTextBox.Location = New System.Drawing.Point(187, 55)
        Me.EMailCCAdresseTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EMailCCAdresseTextBox.Name = "EMailCCAdresseTextBox"
        Me.EMailCCAdresseTextBox.Size = New System.Drawing.Size(435, 22)
        Me.EMailCCAdresseTextBox.TabIndex = 1
        '
        'EMailBccAdresseTextBox
        '
        Me.EMailBccAdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "eMailBccAdresse", True))
        Me.EMailBccAdresseTextBox.Location = New System.Drawing.Point(187, 23)
        Me.EMailBccAdresseTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EMailBccAdresseTextBox.Name = "EMailBccAdresseTextBox"
        Me.EMailBccAdresseTextBox.Size = New System.Drawing.Size(435, 22)
        Me.EMailBccAdresseTextBox.TabIndex = 0
        '
        'TabPageDiverse
        '
        Me.TabPageDiverse.Controls.Add(Me.VisCprCheckBox)
        Me.TabPageDiverse.Location = New System.Drawing.Point(4, 25)
        Me.TabPageDiverse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageDiverse.Name = "TabPageDiverse"
        Me.TabPageDiverse.Size = New System.Drawing.Size(1022, 528)
        Me.TabPageDiverse.TabIndex = 8
        Me.TabPageDiverse.Text = "Diverse"
        Me.TabPageDiverse.UseVisualStyleBackColor = True
        '
        'VisCprCheckBox
        '
        Me.VisCprCheckBox.AutoSize = True
        Me.VisCprCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AfdelingBindingSource, "VisCpr", True))
        Me.VisCprCheckBox.Location = New System.Drawing.Point(29, 33)
        Me.VisCprCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VisCprCheckBox.Name = "VisCprCheckBox"
        Me.VisCprCheckBox.Size = New System.Drawing.Size(193, 21)
        Me.VisCprCheckBox.TabIndex = 1
        Me.VisCprCheckBox.Text = "Anvend CPR-løbenummer"
        Me.VisCprCheckBox.UseVisualStyleBackColor = True
        '
        'GebyrerBindingSource
        '
        Me.GebyrerBindingSource.DataMember = "Gebyrer"
        Me.GebyrerBindingSource.DataSource = Me.DsAfdeling
        '
        'KontiRykkerGebyrBindingSource
        '
        Me.KontiRykkerGebyrBindingSource.DataMember = "KontiRykkerGebyr"
        Me.KontiRykkerGebyrBindingSource.DataSource = Me.DsAfdeling
        '
        'KontiAdmGebyrBindingSource
        '
        Me.KontiAdmGebyrBindingSource.DataMember = "KontiAdmGebyr"
        Me.KontiAdmGebyrBindingSource.DataSource = Me.DsAfdeling
        '
        'AfdelingTableAdapter
        '
        Me.AfdelingTableAdapter.ClearBeforeFill = True
        '
        'KontiAdmGebyrTableAdapter
        '
        Me.KontiAdmGebyrTableAdapter.ClearBeforeFill = True
        '
        'KontiRykkerGebyrTableAdapter
        '
        Me.KontiRykkerGebyrTableAdapter.ClearBeforeFill = True
        '
        'PapirFakturaerTableAdapter
        '
        Me.PapirFakturaerTableAdapter.ClearBeforeFill = True
        '
        'GebyrerTableAdapter
        '
        Me.GebyrerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AfdelingTableAdapter = Me.AfdelingTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GebyrerTableAdapter = Me.GebyrerTableAdapter
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsAfdelingTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Konti_AfdelingTableAdapter
        '
        Me.Konti_AfdelingTableAdapter.ClearBeforeFill = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(944, 580)
        Me.ButtonFortryd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(100, 28)
        Me.ButtonFortryd.TabIndex = 2
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'formSetupAfdeling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFortryd
        Me.ClientSize = New System.Drawing.Size(1062, 651)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formSetupAfdeling"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opsætning Afdeling"
        CType(Me.AfdelingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAfdeling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabAdresse.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPageFaktura.ResumeLayout(False)
        Me.TabPageFaktura.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PapirFakturaerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPageBankPBS.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPageKontoudtog.ResumeLayout(False)
        Me.TabPageKontoudtog.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPageRykker.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPageGebyrer.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.KontiAfdelingBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KontiAfdelingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageeMail.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPageDiverse.ResumeLayout(False)
        Me.TabPageDiverse.PerformLayout()
        CType(Me.GebyrerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontiRykkerGebyrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontiAdmGebyrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsAfdeling As IxdeRix.dsAfdeling
    Friend WithEvents AfdelingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AfdelingTableAdapter As IxdeRix.dsAfdelingTableAdapters.AfdelingTableAdapter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageKontoudtog As System.Windows.Forms.TabPage
    Friend WithEvents TabPageGebyrer As System.Windows.Forms.TabPage
    Friend WithEvents TabPageFaktura As System.Windows.Forms.TabPage
    Friend WithEvents TabPageeMail As System.Windows.Forms.TabPage
    Friend WithEvents TabPageBankPBS As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRykker As System.Windows.Forms.TabPage
    Friend WithEvents RykkerText1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortoTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortoKontoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RykkerGebyrTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RykkerGebyrKontoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RykkerGebyrBeløbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KontoUdtogManederBagudTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontoUdtogFastTekstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontoUdtogTilgodeTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontoUdtogSkyldigTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BankNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontoNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KreditorNummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PBS_DebitorGruppeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PBS_DelSystemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PBS_NummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnvendtPapirFakturaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FakturaNummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FakturaFastTekstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontiRykkerGebyrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontiAdmGebyrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontiAdmGebyrTableAdapter As IxdeRix.dsAfdelingTableAdapters.KontiAdmGebyrTableAdapter
    Friend WithEvents KontiRykkerGebyrTableAdapter As IxdeRix.dsAfdelingTableAdapters.KontiRykkerGebyrTableAdapter
    Friend WithEvents PapirFakturaerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PapirFakturaerTableAdapter As IxdeRix.dsAfdelingTableAdapters.PapirFakturaerTableAdapter
    Friend WithEvents EMailCCAdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMail_FromNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMail_FromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VisBetalerIdentTekstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonFaktura As System.Windows.Forms.RadioButton
    Friend WithEvents BetIdMedlemNrRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents VisBetalerIdentCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents VisBankInfoTekstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VisBankInfoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents KortNummerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EMailBccAdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents EMailOpkrTxtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GebyrerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GebyrerTableAdapter As IxdeRix.dsAfdelingTableAdapters.GebyrerTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPageDiverse As System.Windows.Forms.TabPage
    Friend WithEvents TableAdapterManager As IxdeRix.dsAfdelingTableAdapters.TableAdapterManager
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxKontoUdtogMailFolgeText As System.Windows.Forms.TextBox
    Friend WithEvents KontiAfdelingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsComboBox As IxdeRix.dsComboBox
    Friend WithEvents Konti_AfdelingTableAdapter As IxdeRix.dsComboBoxTableAdapters.Konti_AfdelingTableAdapter
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents KontiAfdelingBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents EMail_ReplyToNameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EMail_ReplyToTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VisCprCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabAdresse As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents BrevHoved4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrevHoved3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrevHoved2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrevHoved1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Tlf2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TlfSted2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tlf1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TlfSted1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BSGebyrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailGebyrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FakturaGebyrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RykkerMailFolgeTextTextBox As System.Windows.Forms.TextBox

End Class
