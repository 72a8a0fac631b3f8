<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Katalog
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
        Dim FakturaTextKortLabel As System.Windows.Forms.Label
        Dim PrisPeriodeTekstLabel As System.Windows.Forms.Label
        Dim BogføringsKontoLabel As System.Windows.Forms.Label
        Dim YdelsePrisLabel As System.Windows.Forms.Label
        Dim YdelseBemærkningLabel As System.Windows.Forms.Label
        Dim YdelseMomsLabel As System.Windows.Forms.Label
        Dim YdelseNavnLabel1 As System.Windows.Forms.Label
        Dim YdelseBemarkningLabel As System.Windows.Forms.Label
        Dim YdelsePrisLabel1 As System.Windows.Forms.Label
        Dim YdelseMomsLabel1 As System.Windows.Forms.Label
        Dim FakturaTextKortLabel1 As System.Windows.Forms.Label
        Dim FakturaTextLangLabel1 As System.Windows.Forms.Label
        Dim BogforKontoLabel As System.Windows.Forms.Label
        Dim FakturaTextLangLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gwYdelse = New System.Windows.Forms.DataGridView()
        Me.YdelseNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwYdelseIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KatalogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKatalog = New IxdeRix.dsKatalog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnNyYdelse = New System.Windows.Forms.Button()
        Me.btnRedigerYdelse = New System.Windows.Forms.Button()
        Me.btnSletYdelse = New System.Windows.Forms.Button()
        Me.lbFakturaTekstKort = New System.Windows.Forms.Label()
        Me.lbKonto = New System.Windows.Forms.Label()
        Me.lbFakturaTekstLang = New System.Windows.Forms.Label()
        Me.lbYdelseBemarkning = New System.Windows.Forms.Label()
        Me.lbYdelseNavn = New System.Windows.Forms.Label()
        Me.lbForud = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbMoms = New System.Windows.Forms.Label()
        Me.lbPrisPeriode = New System.Windows.Forms.Label()
        Me.lbPris = New System.Windows.Forms.Label()
        Me.lbBetalingsfriHeader = New System.Windows.Forms.Label()
        Me.lbBetalingsFri = New System.Windows.Forms.Label()
        Me.btnNyAftale = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonPrintYdelseModtagere = New System.Windows.Forms.Button()
        Me.AftaleMedlemmerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AftaleMedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.gwKasseSalg = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KatalogBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KatalogKassesalg = New IxdeRix.KatalogKassesalg()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnkSlet = New System.Windows.Forms.Button()
        Me.btnkRediger = New System.Windows.Forms.Button()
        Me.btnkNy = New System.Windows.Forms.Button()
        Me.lbkMoms = New System.Windows.Forms.Label()
        Me.lbkPris = New System.Windows.Forms.Label()
        Me.lbkLangFakturaTekst = New System.Windows.Forms.Label()
        Me.lbkKortFakturaTekst = New System.Windows.Forms.Label()
        Me.lbkBogforKonto = New System.Windows.Forms.Label()
        Me.lbkYdelseBemarkning = New System.Windows.Forms.Label()
        Me.lbkYdelseNavn = New System.Windows.Forms.Label()
        Me.KatalogTableAdapter1 = New IxdeRix.KatalogKassesalgTableAdapters.KatalogTableAdapter()
        Me.TableAdapterManager1 = New IxdeRix.KatalogKassesalgTableAdapters.TableAdapterManager()
        Me.KatalogTableAdapter = New IxdeRix.dsKatalogTableAdapters.KatalogTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsKatalogTableAdapters.TableAdapterManager()
        Me.AftaleMedlemmerTableAdapter = New IxdeRix.dsKatalogTableAdapters.AftaleMedlemmerTableAdapter()
        Me.ExcelButton = New System.Windows.Forms.Button()
        Me.PDFbutton = New System.Windows.Forms.Button()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        YdelseNavnLabel = New System.Windows.Forms.Label()
        FakturaTextKortLabel = New System.Windows.Forms.Label()
        PrisPeriodeTekstLabel = New System.Windows.Forms.Label()
        BogføringsKontoLabel = New System.Windows.Forms.Label()
        YdelsePrisLabel = New System.Windows.Forms.Label()
        YdelseBemærkningLabel = New System.Windows.Forms.Label()
        YdelseMomsLabel = New System.Windows.Forms.Label()
        YdelseNavnLabel1 = New System.Windows.Forms.Label()
        YdelseBemarkningLabel = New System.Windows.Forms.Label()
        YdelsePrisLabel1 = New System.Windows.Forms.Label()
        YdelseMomsLabel1 = New System.Windows.Forms.Label()
        FakturaTextKortLabel1 = New System.Windows.Forms.Label()
        FakturaTextLangLabel1 = New System.Windows.Forms.Label()
        BogforKontoLabel = New System.Windows.Forms.Label()
        FakturaTextLangLabel = New System.Windows.Forms.Label()
        CType(Me.gwYdelse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKatalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AftaleMedlemmerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AftaleMedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.gwKasseSalg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatalogBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatalogKassesalg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'YdelseNavnLabel
        '
        YdelseNavnLabel.AutoSize = True
        YdelseNavnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YdelseNavnLabel.Location = New System.Drawing.Point(19, 27)
        YdelseNavnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YdelseNavnLabel.Name = "YdelseNavnLabel"
        YdelseNavnLabel.Size = New System.Drawing.Size(45, 17)
        YdelseNavnLabel.TabIndex = 0
        YdelseNavnLabel.Text = "Navn:"
        '
        'FakturaTextKortLabel
        '
        FakturaTextKortLabel.AutoSize = True
        FakturaTextKortLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FakturaTextKortLabel.Location = New System.Drawing.Point(19, 94)
        FakturaTextKortLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FakturaTextKortLabel.Name = "FakturaTextKortLabel"
        FakturaTextKortLabel.Size = New System.Drawing.Size(116, 17)
        FakturaTextKortLabel.TabIndex = 13
        FakturaTextKortLabel.Text = "Kort fakturatekst:"
        '
        'PrisPeriodeTekstLabel
        '
        PrisPeriodeTekstLabel.AutoSize = True
        PrisPeriodeTekstLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PrisPeriodeTekstLabel.Location = New System.Drawing.Point(19, 270)
        PrisPeriodeTekstLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PrisPeriodeTekstLabel.Name = "PrisPeriodeTekstLabel"
        PrisPeriodeTekstLabel.Size = New System.Drawing.Size(84, 17)
        PrisPeriodeTekstLabel.TabIndex = 10
        PrisPeriodeTekstLabel.Text = "Prisperiode:"
        '
        'BogføringsKontoLabel
        '
        BogføringsKontoLabel.AutoSize = True
        BogføringsKontoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BogføringsKontoLabel.Location = New System.Drawing.Point(19, 202)
        BogføringsKontoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BogføringsKontoLabel.Name = "BogføringsKontoLabel"
        BogføringsKontoLabel.Size = New System.Drawing.Size(49, 17)
        BogføringsKontoLabel.TabIndex = 6
        BogføringsKontoLabel.Text = "Konto:"
        '
        'YdelsePrisLabel
        '
        YdelsePrisLabel.AutoSize = True
        YdelsePrisLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YdelsePrisLabel.Location = New System.Drawing.Point(19, 236)
        YdelsePrisLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YdelsePrisLabel.Name = "YdelsePrisLabel"
        YdelsePrisLabel.Size = New System.Drawing.Size(36, 17)
        YdelsePrisLabel.TabIndex = 4
        YdelsePrisLabel.Text = "Pris:"
        '
        'YdelseBemærkningLabel
        '
        YdelseBemærkningLabel.AutoSize = True
        YdelseBemærkningLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YdelseBemærkningLabel.Location = New System.Drawing.Point(19, 59)
        YdelseBemærkningLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YdelseBemærkningLabel.Name = "YdelseBemærkningLabel"
        YdelseBemærkningLabel.Size = New System.Drawing.Size(92, 17)
        YdelseBemærkningLabel.TabIndex = 2
        YdelseBemærkningLabel.Text = "Bemærkning:"
        '
        'YdelseMomsLabel
        '
        YdelseMomsLabel.AutoSize = True
        YdelseMomsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YdelseMomsLabel.Location = New System.Drawing.Point(352, 236)
        YdelseMomsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YdelseMomsLabel.Name = "YdelseMomsLabel"
        YdelseMomsLabel.Size = New System.Drawing.Size(49, 17)
        YdelseMomsLabel.TabIndex = 8
        YdelseMomsLabel.Text = "Moms:"
        '
        'YdelseNavnLabel1
        '
        YdelseNavnLabel1.AutoSize = True
        YdelseNavnLabel1.Location = New System.Drawing.Point(19, 27)
        YdelseNavnLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YdelseNavnLabel1.Name = "YdelseNavnLabel1"
        YdelseNavnLabel1.Size = New System.Drawing.Size(45, 17)
        YdelseNavnLabel1.TabIndex = 2
        YdelseNavnLabel1.Text = "Navn:"
        '
        'YdelseBemarkningLabel
        '
        YdelseBemarkningLabel.AutoSize = True
        YdelseBemarkningLabel.Location = New System.Drawing.Point(19, 59)
        YdelseBemarkningLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YdelseBemarkningLabel.Name = "YdelseBemarkningLabel"
        YdelseBemarkningLabel.Size = New System.Drawing.Size(92, 17)
        YdelseBemarkningLabel.TabIndex = 4
        YdelseBemarkningLabel.Text = "Bemærkning:"
        '
        'YdelsePrisLabel1
        '
        YdelsePrisLabel1.AutoSize = True
        YdelsePrisLabel1.Location = New System.Drawing.Point(19, 236)
        YdelsePrisLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YdelsePrisLabel1.Name = "YdelsePrisLabel1"
        YdelsePrisLabel1.Size = New System.Drawing.Size(36, 17)
        YdelsePrisLabel1.TabIndex = 6
        YdelsePrisLabel1.Text = "Pris:"
        '
        'YdelseMomsLabel1
        '
        YdelseMomsLabel1.AutoSize = True
        YdelseMomsLabel1.Location = New System.Drawing.Point(352, 236)
        YdelseMomsLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YdelseMomsLabel1.Name = "YdelseMomsLabel1"
        YdelseMomsLabel1.Size = New System.Drawing.Size(49, 17)
        YdelseMomsLabel1.TabIndex = 8
        YdelseMomsLabel1.Text = "Moms:"
        '
        'FakturaTextKortLabel1
        '
        FakturaTextKortLabel1.AutoSize = True
        FakturaTextKortLabel1.Location = New System.Drawing.Point(19, 94)
        FakturaTextKortLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FakturaTextKortLabel1.Name = "FakturaTextKortLabel1"
        FakturaTextKortLabel1.Size = New System.Drawing.Size(116, 17)
        FakturaTextKortLabel1.TabIndex = 10
        FakturaTextKortLabel1.Text = "Kort fakturatekst:"
        '
        'FakturaTextLangLabel1
        '
        FakturaTextLangLabel1.AutoSize = True
        FakturaTextLangLabel1.Location = New System.Drawing.Point(19, 126)
        FakturaTextLangLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FakturaTextLangLabel1.Name = "FakturaTextLangLabel1"
        FakturaTextLangLabel1.Size = New System.Drawing.Size(122, 17)
        FakturaTextLangLabel1.TabIndex = 12
        FakturaTextLangLabel1.Text = "Lang fakturatekst:"
        '
        'BogforKontoLabel
        '
        BogforKontoLabel.AutoSize = True
        BogforKontoLabel.Location = New System.Drawing.Point(19, 202)
        BogforKontoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BogforKontoLabel.Name = "BogforKontoLabel"
        BogforKontoLabel.Size = New System.Drawing.Size(49, 17)
        BogforKontoLabel.TabIndex = 14
        BogforKontoLabel.Text = "Konto:"
        '
        'FakturaTextLangLabel
        '
        FakturaTextLangLabel.AutoSize = True
        FakturaTextLangLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FakturaTextLangLabel.Location = New System.Drawing.Point(19, 126)
        FakturaTextLangLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FakturaTextLangLabel.Name = "FakturaTextLangLabel"
        FakturaTextLangLabel.Size = New System.Drawing.Size(122, 17)
        FakturaTextLangLabel.TabIndex = 15
        FakturaTextLangLabel.Text = "Lang fakturatekst:"
        '
        'gwYdelse
        '
        Me.gwYdelse.AllowUserToAddRows = False
        Me.gwYdelse.AllowUserToDeleteRows = False
        Me.gwYdelse.AllowUserToResizeColumns = False
        Me.gwYdelse.AllowUserToResizeRows = False
        Me.gwYdelse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gwYdelse.AutoGenerateColumns = False
        Me.gwYdelse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gwYdelse.ColumnHeadersVisible = False
        Me.gwYdelse.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YdelseNavnDataGridViewTextBoxColumn, Me.dgwYdelseIdent})
        Me.gwYdelse.DataSource = Me.KatalogBindingSource
        Me.gwYdelse.Location = New System.Drawing.Point(11, 14)
        Me.gwYdelse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gwYdelse.MultiSelect = False
        Me.gwYdelse.Name = "gwYdelse"
        Me.gwYdelse.ReadOnly = True
        Me.gwYdelse.RowHeadersVisible = False
        Me.gwYdelse.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gwYdelse.Size = New System.Drawing.Size(364, 757)
        Me.gwYdelse.TabIndex = 1
        '
        'YdelseNavnDataGridViewTextBoxColumn
        '
        Me.YdelseNavnDataGridViewTextBoxColumn.DataPropertyName = "YdelseNavn"
        Me.YdelseNavnDataGridViewTextBoxColumn.HeaderText = "Ydelse"
        Me.YdelseNavnDataGridViewTextBoxColumn.Name = "YdelseNavnDataGridViewTextBoxColumn"
        Me.YdelseNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.YdelseNavnDataGridViewTextBoxColumn.Width = 250
        '
        'dgwYdelseIdent
        '
        Me.dgwYdelseIdent.DataPropertyName = "YdelseIdent"
        Me.dgwYdelseIdent.HeaderText = "YdelseIdent"
        Me.dgwYdelseIdent.Name = "dgwYdelseIdent"
        Me.dgwYdelseIdent.ReadOnly = True
        Me.dgwYdelseIdent.Visible = False
        '
        'KatalogBindingSource
        '
        Me.KatalogBindingSource.DataMember = "Katalog"
        Me.KatalogBindingSource.DataSource = Me.DsKatalog
        '
        'DsKatalog
        '
        Me.DsKatalog.DataSetName = "dsKatalog"
        Me.DsKatalog.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnNyYdelse)
        Me.GroupBox1.Controls.Add(Me.btnRedigerYdelse)
        Me.GroupBox1.Controls.Add(Me.btnSletYdelse)
        Me.GroupBox1.Controls.Add(Me.lbFakturaTekstKort)
        Me.GroupBox1.Controls.Add(Me.lbKonto)
        Me.GroupBox1.Controls.Add(Me.lbFakturaTekstLang)
        Me.GroupBox1.Controls.Add(Me.lbYdelseBemarkning)
        Me.GroupBox1.Controls.Add(Me.lbYdelseNavn)
        Me.GroupBox1.Controls.Add(Me.lbForud)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lbMoms)
        Me.GroupBox1.Controls.Add(Me.lbPrisPeriode)
        Me.GroupBox1.Controls.Add(Me.lbPris)
        Me.GroupBox1.Controls.Add(Me.lbBetalingsfriHeader)
        Me.GroupBox1.Controls.Add(Me.lbBetalingsFri)
        Me.GroupBox1.Controls.Add(FakturaTextLangLabel)
        Me.GroupBox1.Controls.Add(FakturaTextKortLabel)
        Me.GroupBox1.Controls.Add(PrisPeriodeTekstLabel)
        Me.GroupBox1.Controls.Add(YdelseMomsLabel)
        Me.GroupBox1.Controls.Add(BogføringsKontoLabel)
        Me.GroupBox1.Controls.Add(YdelsePrisLabel)
        Me.GroupBox1.Controls.Add(YdelseBemærkningLabel)
        Me.GroupBox1.Controls.Add(YdelseNavnLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(397, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(833, 366)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'btnNyYdelse
        '
        Me.btnNyYdelse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNyYdelse.Location = New System.Drawing.Point(712, 330)
        Me.btnNyYdelse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnNyYdelse.Name = "btnNyYdelse"
        Me.btnNyYdelse.Size = New System.Drawing.Size(113, 28)
        Me.btnNyYdelse.TabIndex = 31
        Me.btnNyYdelse.Text = "&Ny"
        Me.btnNyYdelse.UseVisualStyleBackColor = True
        '
        'btnRedigerYdelse
        '
        Me.btnRedigerYdelse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRedigerYdelse.Location = New System.Drawing.Point(712, 294)
        Me.btnRedigerYdelse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnRedigerYdelse.Name = "btnRedigerYdelse"
        Me.btnRedigerYdelse.Size = New System.Drawing.Size(113, 28)
        Me.btnRedigerYdelse.TabIndex = 32
        Me.btnRedigerYdelse.Text = "&Redigér"
        Me.btnRedigerYdelse.UseVisualStyleBackColor = True
        '
        'btnSletYdelse
        '
        Me.btnSletYdelse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSletYdelse.Location = New System.Drawing.Point(712, 258)
        Me.btnSletYdelse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnSletYdelse.Name = "btnSletYdelse"
        Me.btnSletYdelse.Size = New System.Drawing.Size(113, 28)
        Me.btnSletYdelse.TabIndex = 33
        Me.btnSletYdelse.Text = "&Slet"
        Me.btnSletYdelse.UseVisualStyleBackColor = True
        '
        'lbFakturaTekstKort
        '
        Me.lbFakturaTekstKort.AutoSize = True
        Me.lbFakturaTekstKort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "FakturaTextKort", True))
        Me.lbFakturaTekstKort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFakturaTekstKort.ForeColor = System.Drawing.Color.Blue
        Me.lbFakturaTekstKort.Location = New System.Drawing.Point(165, 94)
        Me.lbFakturaTekstKort.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbFakturaTekstKort.Name = "lbFakturaTekstKort"
        Me.lbFakturaTekstKort.Size = New System.Drawing.Size(146, 17)
        Me.lbFakturaTekstKort.TabIndex = 30
        Me.lbFakturaTekstKort.Text = "lbFakturaTekstKort"
        '
        'lbKonto
        '
        Me.lbKonto.AutoSize = True
        Me.lbKonto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "BogforKonto", True))
        Me.lbKonto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKonto.ForeColor = System.Drawing.Color.Blue
        Me.lbKonto.Location = New System.Drawing.Point(165, 202)
        Me.lbKonto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbKonto.Name = "lbKonto"
        Me.lbKonto.Size = New System.Drawing.Size(63, 17)
        Me.lbKonto.TabIndex = 29
        Me.lbKonto.Text = "lbKonto"
        '
        'lbFakturaTekstLang
        '
        Me.lbFakturaTekstLang.AutoSize = True
        Me.lbFakturaTekstLang.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "FakturaTextLang", True))
        Me.lbFakturaTekstLang.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFakturaTekstLang.ForeColor = System.Drawing.Color.Blue
        Me.lbFakturaTekstLang.Location = New System.Drawing.Point(165, 126)
        Me.lbFakturaTekstLang.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbFakturaTekstLang.Name = "lbFakturaTekstLang"
        Me.lbFakturaTekstLang.Size = New System.Drawing.Size(152, 17)
        Me.lbFakturaTekstLang.TabIndex = 28
        Me.lbFakturaTekstLang.Text = "lbFakturaTekstLang"
        '
        'lbYdelseBemarkning
        '
        Me.lbYdelseBemarkning.AutoSize = True
        Me.lbYdelseBemarkning.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "YdelseBemarkning", True))
        Me.lbYdelseBemarkning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbYdelseBemarkning.ForeColor = System.Drawing.Color.Blue
        Me.lbYdelseBemarkning.Location = New System.Drawing.Point(165, 59)
        Me.lbYdelseBemarkning.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbYdelseBemarkning.Name = "lbYdelseBemarkning"
        Me.lbYdelseBemarkning.Size = New System.Drawing.Size(155, 17)
        Me.lbYdelseBemarkning.TabIndex = 27
        Me.lbYdelseBemarkning.Text = "lbYdelseBemarkning"
        '
        'lbYdelseNavn
        '
        Me.lbYdelseNavn.AutoSize = True
        Me.lbYdelseNavn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "YdelseNavn", True))
        Me.lbYdelseNavn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbYdelseNavn.ForeColor = System.Drawing.Color.Blue
        Me.lbYdelseNavn.Location = New System.Drawing.Point(165, 27)
        Me.lbYdelseNavn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbYdelseNavn.Name = "lbYdelseNavn"
        Me.lbYdelseNavn.Size = New System.Drawing.Size(107, 17)
        Me.lbYdelseNavn.TabIndex = 26
        Me.lbYdelseNavn.Text = "lbYdelseNavn"
        '
        'lbForud
        '
        Me.lbForud.AutoSize = True
        Me.lbForud.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "Forudbetaling", True))
        Me.lbForud.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbForud.ForeColor = System.Drawing.Color.Blue
        Me.lbForud.Location = New System.Drawing.Point(165, 329)
        Me.lbForud.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbForud.Name = "lbForud"
        Me.lbForud.Size = New System.Drawing.Size(63, 17)
        Me.lbForud.TabIndex = 24
        Me.lbForud.Text = "lbForud"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 329)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 17)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Forudbetaling:"
        '
        'lbMoms
        '
        Me.lbMoms.AutoSize = True
        Me.lbMoms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMoms.ForeColor = System.Drawing.Color.Blue
        Me.lbMoms.Location = New System.Drawing.Point(499, 236)
        Me.lbMoms.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbMoms.Name = "lbMoms"
        Me.lbMoms.Size = New System.Drawing.Size(62, 17)
        Me.lbMoms.TabIndex = 22
        Me.lbMoms.Text = "lbMoms"
        '
        'lbPrisPeriode
        '
        Me.lbPrisPeriode.AutoSize = True
        Me.lbPrisPeriode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "PrisPeriode", True))
        Me.lbPrisPeriode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrisPeriode.ForeColor = System.Drawing.Color.Blue
        Me.lbPrisPeriode.Location = New System.Drawing.Point(165, 270)
        Me.lbPrisPeriode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbPrisPeriode.Name = "lbPrisPeriode"
        Me.lbPrisPeriode.Size = New System.Drawing.Size(105, 17)
        Me.lbPrisPeriode.TabIndex = 21
        Me.lbPrisPeriode.Text = "lbPrisPeriode"
        '
        'lbPris
        '
        Me.lbPris.AutoSize = True
        Me.lbPris.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPris.ForeColor = System.Drawing.Color.Blue
        Me.lbPris.Location = New System.Drawing.Point(165, 236)
        Me.lbPris.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbPris.Name = "lbPris"
        Me.lbPris.Size = New System.Drawing.Size(49, 17)
        Me.lbPris.TabIndex = 20
        Me.lbPris.Text = "lbPris"
        '
        'lbBetalingsfriHeader
        '
        Me.lbBetalingsfriHeader.AutoSize = True
        Me.lbBetalingsfriHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBetalingsfriHeader.Location = New System.Drawing.Point(352, 270)
        Me.lbBetalingsfriHeader.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbBetalingsfriHeader.Name = "lbBetalingsfriHeader"
        Me.lbBetalingsfriHeader.Size = New System.Drawing.Size(129, 17)
        Me.lbBetalingsfriHeader.TabIndex = 19
        Me.lbBetalingsfriHeader.Text = "Betalingsfri måned:"
        '
        'lbBetalingsFri
        '
        Me.lbBetalingsFri.AutoSize = True
        Me.lbBetalingsFri.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource, "Betalingsfri", True))
        Me.lbBetalingsFri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBetalingsFri.ForeColor = System.Drawing.Color.Blue
        Me.lbBetalingsFri.Location = New System.Drawing.Point(499, 270)
        Me.lbBetalingsFri.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbBetalingsFri.Name = "lbBetalingsFri"
        Me.lbBetalingsFri.Size = New System.Drawing.Size(107, 17)
        Me.lbBetalingsFri.TabIndex = 18
        Me.lbBetalingsFri.Text = "lbBetalingsFri"
        '
        'btnNyAftale
        '
        Me.btnNyAftale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNyAftale.Location = New System.Drawing.Point(712, 354)
        Me.btnNyAftale.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnNyAftale.Name = "btnNyAftale"
        Me.btnNyAftale.Size = New System.Drawing.Size(113, 28)
        Me.btnNyAftale.TabIndex = 35
        Me.btnNyAftale.Text = "Ny afta&le"
        Me.btnNyAftale.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(16, 15)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1295, 815)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.gwYdelse)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1287, 786)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Abonnement"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.PDFbutton)
        Me.GroupBox3.Controls.Add(Me.ExcelButton)
        Me.GroupBox3.Controls.Add(Me.ButtonPrintYdelseModtagere)
        Me.GroupBox3.Controls.Add(Me.AftaleMedlemmerDataGridView)
        Me.GroupBox3.Controls.Add(Me.btnNyAftale)
        Me.GroupBox3.Location = New System.Drawing.Point(397, 380)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(833, 390)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Aftaler"
        '
        'ButtonPrintYdelseModtagere
        '
        Me.ButtonPrintYdelseModtagere.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrintYdelseModtagere.Location = New System.Drawing.Point(712, 319)
        Me.ButtonPrintYdelseModtagere.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonPrintYdelseModtagere.Name = "ButtonPrintYdelseModtagere"
        Me.ButtonPrintYdelseModtagere.Size = New System.Drawing.Size(113, 28)
        Me.ButtonPrintYdelseModtagere.TabIndex = 36
        Me.ButtonPrintYdelseModtagere.Text = "&Print"
        Me.ButtonPrintYdelseModtagere.UseVisualStyleBackColor = True
        '
        'AftaleMedlemmerDataGridView
        '
        Me.AftaleMedlemmerDataGridView.AllowUserToAddRows = False
        Me.AftaleMedlemmerDataGridView.AllowUserToDeleteRows = False
        Me.AftaleMedlemmerDataGridView.AllowUserToResizeColumns = False
        Me.AftaleMedlemmerDataGridView.AllowUserToResizeRows = False
        Me.AftaleMedlemmerDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AftaleMedlemmerDataGridView.AutoGenerateColumns = False
        Me.AftaleMedlemmerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AftaleMedlemmerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.AftaleMedlemmerDataGridView.DataSource = Me.AftaleMedlemmerBindingSource
        Me.AftaleMedlemmerDataGridView.Location = New System.Drawing.Point(23, 23)
        Me.AftaleMedlemmerDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AftaleMedlemmerDataGridView.MultiSelect = False
        Me.AftaleMedlemmerDataGridView.Name = "AftaleMedlemmerDataGridView"
        Me.AftaleMedlemmerDataGridView.ReadOnly = True
        Me.AftaleMedlemmerDataGridView.RowHeadersVisible = False
        Me.AftaleMedlemmerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AftaleMedlemmerDataGridView.Size = New System.Drawing.Size(681, 359)
        Me.AftaleMedlemmerDataGridView.TabIndex = 35
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MedlemNummer"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Nr."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MedlemNavn"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "StartDato"
        DataGridViewCellStyle1.Format = "d"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Startdato"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "YdelseIdent"
        Me.DataGridViewTextBoxColumn5.HeaderText = "YdelseIdent"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OpkrævetTilDato"
        DataGridViewCellStyle2.Format = "d"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn6.HeaderText = "Opgjort"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'AftaleMedlemmerBindingSource
        '
        Me.AftaleMedlemmerBindingSource.DataSource = Me.KatalogBindingSource
        Me.AftaleMedlemmerBindingSource.DataMember = "Katalog_AftaleMedlemmer"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.gwKasseSalg)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(1287, 786)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Kassesalg"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gwKasseSalg
        '
        Me.gwKasseSalg.AllowUserToAddRows = False
        Me.gwKasseSalg.AllowUserToDeleteRows = False
        Me.gwKasseSalg.AllowUserToResizeColumns = False
        Me.gwKasseSalg.AllowUserToResizeRows = False
        Me.gwKasseSalg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gwKasseSalg.AutoGenerateColumns = False
        Me.gwKasseSalg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gwKasseSalg.ColumnHeadersVisible = False
        Me.gwKasseSalg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.gwKasseSalg.DataSource = Me.KatalogBindingSource1
        Me.gwKasseSalg.Location = New System.Drawing.Point(11, 14)
        Me.gwKasseSalg.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.gwKasseSalg.MultiSelect = False
        Me.gwKasseSalg.Name = "gwKasseSalg"
        Me.gwKasseSalg.ReadOnly = True
        Me.gwKasseSalg.RowHeadersVisible = False
        Me.gwKasseSalg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gwKasseSalg.Size = New System.Drawing.Size(364, 762)
        Me.gwKasseSalg.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "YdelseNavn"
        Me.DataGridViewTextBoxColumn2.HeaderText = "YdelseNavn"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'KatalogBindingSource1
        '
        Me.KatalogBindingSource1.DataMember = "Katalog"
        Me.KatalogBindingSource1.DataSource = Me.KatalogKassesalg
        '
        'KatalogKassesalg
        '
        Me.KatalogKassesalg.DataSetName = "KatalogKassesalg"
        Me.KatalogKassesalg.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnkSlet)
        Me.GroupBox2.Controls.Add(Me.btnkRediger)
        Me.GroupBox2.Controls.Add(Me.btnkNy)
        Me.GroupBox2.Controls.Add(Me.lbkMoms)
        Me.GroupBox2.Controls.Add(Me.lbkPris)
        Me.GroupBox2.Controls.Add(Me.lbkLangFakturaTekst)
        Me.GroupBox2.Controls.Add(Me.lbkKortFakturaTekst)
        Me.GroupBox2.Controls.Add(Me.lbkBogforKonto)
        Me.GroupBox2.Controls.Add(Me.lbkYdelseBemarkning)
        Me.GroupBox2.Controls.Add(Me.lbkYdelseNavn)
        Me.GroupBox2.Controls.Add(YdelseNavnLabel1)
        Me.GroupBox2.Controls.Add(YdelseBemarkningLabel)
        Me.GroupBox2.Controls.Add(YdelsePrisLabel1)
        Me.GroupBox2.Controls.Add(YdelseMomsLabel1)
        Me.GroupBox2.Controls.Add(FakturaTextKortLabel1)
        Me.GroupBox2.Controls.Add(FakturaTextLangLabel1)
        Me.GroupBox2.Controls.Add(BogforKontoLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(397, 7)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(879, 768)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'btnkSlet
        '
        Me.btnkSlet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnkSlet.Location = New System.Drawing.Point(757, 732)
        Me.btnkSlet.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnkSlet.Name = "btnkSlet"
        Me.btnkSlet.Size = New System.Drawing.Size(113, 28)
        Me.btnkSlet.TabIndex = 25
        Me.btnkSlet.Text = "&Slet"
        Me.btnkSlet.UseVisualStyleBackColor = True
        '
        'btnkRediger
        '
        Me.btnkRediger.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnkRediger.Location = New System.Drawing.Point(636, 732)
        Me.btnkRediger.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnkRediger.Name = "btnkRediger"
        Me.btnkRediger.Size = New System.Drawing.Size(113, 28)
        Me.btnkRediger.TabIndex = 24
        Me.btnkRediger.Text = "&Redigér"
        Me.btnkRediger.UseVisualStyleBackColor = True
        '
        'btnkNy
        '
        Me.btnkNy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnkNy.Location = New System.Drawing.Point(515, 732)
        Me.btnkNy.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnkNy.Name = "btnkNy"
        Me.btnkNy.Size = New System.Drawing.Size(113, 28)
        Me.btnkNy.TabIndex = 23
        Me.btnkNy.Text = "&Ny"
        Me.btnkNy.UseVisualStyleBackColor = True
        '
        'lbkMoms
        '
        Me.lbkMoms.AutoSize = True
        Me.lbkMoms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbkMoms.ForeColor = System.Drawing.Color.Blue
        Me.lbkMoms.Location = New System.Drawing.Point(499, 236)
        Me.lbkMoms.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbkMoms.Name = "lbkMoms"
        Me.lbkMoms.Size = New System.Drawing.Size(70, 17)
        Me.lbkMoms.TabIndex = 22
        Me.lbkMoms.Text = "lbkMoms"
        '
        'lbkPris
        '
        Me.lbkPris.AutoSize = True
        Me.lbkPris.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbkPris.ForeColor = System.Drawing.Color.Blue
        Me.lbkPris.Location = New System.Drawing.Point(165, 236)
        Me.lbkPris.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbkPris.Name = "lbkPris"
        Me.lbkPris.Size = New System.Drawing.Size(57, 17)
        Me.lbkPris.TabIndex = 21
        Me.lbkPris.Text = "lbkPris"
        '
        'lbkLangFakturaTekst
        '
        Me.lbkLangFakturaTekst.AutoSize = True
        Me.lbkLangFakturaTekst.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource1, "FakturaTextLang", True))
        Me.lbkLangFakturaTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbkLangFakturaTekst.ForeColor = System.Drawing.Color.Blue
        Me.lbkLangFakturaTekst.Location = New System.Drawing.Point(165, 126)
        Me.lbkLangFakturaTekst.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbkLangFakturaTekst.Name = "lbkLangFakturaTekst"
        Me.lbkLangFakturaTekst.Size = New System.Drawing.Size(160, 17)
        Me.lbkLangFakturaTekst.TabIndex = 20
        Me.lbkLangFakturaTekst.Text = "lbkLangFakturaTekst"
        '
        'lbkKortFakturaTekst
        '
        Me.lbkKortFakturaTekst.AutoSize = True
        Me.lbkKortFakturaTekst.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource1, "FakturaTextKort", True))
        Me.lbkKortFakturaTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbkKortFakturaTekst.ForeColor = System.Drawing.Color.Blue
        Me.lbkKortFakturaTekst.Location = New System.Drawing.Point(165, 94)
        Me.lbkKortFakturaTekst.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbkKortFakturaTekst.Name = "lbkKortFakturaTekst"
        Me.lbkKortFakturaTekst.Size = New System.Drawing.Size(154, 17)
        Me.lbkKortFakturaTekst.TabIndex = 19
        Me.lbkKortFakturaTekst.Text = "lbkKortFakturaTekst"
        '
        'lbkBogforKonto
        '
        Me.lbkBogforKonto.AutoSize = True
        Me.lbkBogforKonto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource1, "BogforKonto", True))
        Me.lbkBogforKonto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbkBogforKonto.ForeColor = System.Drawing.Color.Blue
        Me.lbkBogforKonto.Location = New System.Drawing.Point(165, 202)
        Me.lbkBogforKonto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbkBogforKonto.Name = "lbkBogforKonto"
        Me.lbkBogforKonto.Size = New System.Drawing.Size(119, 17)
        Me.lbkBogforKonto.TabIndex = 18
        Me.lbkBogforKonto.Text = "lbkBogforKonto"
        '
        'lbkYdelseBemarkning
        '
        Me.lbkYdelseBemarkning.AutoSize = True
        Me.lbkYdelseBemarkning.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource1, "YdelseBemarkning", True))
        Me.lbkYdelseBemarkning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbkYdelseBemarkning.ForeColor = System.Drawing.Color.Blue
        Me.lbkYdelseBemarkning.Location = New System.Drawing.Point(165, 59)
        Me.lbkYdelseBemarkning.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbkYdelseBemarkning.Name = "lbkYdelseBemarkning"
        Me.lbkYdelseBemarkning.Size = New System.Drawing.Size(163, 17)
        Me.lbkYdelseBemarkning.TabIndex = 17
        Me.lbkYdelseBemarkning.Text = "lbkYdelseBemarkning"
        '
        'lbkYdelseNavn
        '
        Me.lbkYdelseNavn.AutoSize = True
        Me.lbkYdelseNavn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KatalogBindingSource1, "YdelseNavn", True))
        Me.lbkYdelseNavn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbkYdelseNavn.ForeColor = System.Drawing.Color.Blue
        Me.lbkYdelseNavn.Location = New System.Drawing.Point(165, 27)
        Me.lbkYdelseNavn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbkYdelseNavn.Name = "lbkYdelseNavn"
        Me.lbkYdelseNavn.Size = New System.Drawing.Size(115, 17)
        Me.lbkYdelseNavn.TabIndex = 16
        Me.lbkYdelseNavn.Text = "lbkYdelseNavn"
        '
        'KatalogTableAdapter1
        '
        Me.KatalogTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.UpdateOrder = IxdeRix.KatalogKassesalgTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KatalogTableAdapter
        '
        Me.KatalogTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsKatalogTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AftaleMedlemmerTableAdapter
        '
        Me.AftaleMedlemmerTableAdapter.ClearBeforeFill = True
        '
        'ExcelButton
        '
        Me.ExcelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcelButton.Location = New System.Drawing.Point(711, 250)
        Me.ExcelButton.Name = "ExcelButton"
        Me.ExcelButton.Size = New System.Drawing.Size(113, 28)
        Me.ExcelButton.TabIndex = 37
        Me.ExcelButton.Text = "Excel"
        Me.ExcelButton.UseVisualStyleBackColor = True
        '
        'PDFbutton
        '
        Me.PDFbutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PDFbutton.Location = New System.Drawing.Point(711, 284)
        Me.PDFbutton.Name = "PDFbutton"
        Me.PDFbutton.Size = New System.Drawing.Size(113, 28)
        Me.PDFbutton.TabIndex = 38
        Me.PDFbutton.Text = "PDF"
        Me.PDFbutton.UseVisualStyleBackColor = True
        '
        'Katalog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1332, 844)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Katalog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Katalog"
        CType(Me.gwYdelse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKatalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.AftaleMedlemmerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AftaleMedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.gwKasseSalg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatalogBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatalogKassesalg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gwYdelse As System.Windows.Forms.DataGridView
    Friend WithEvents DsKatalog As IxdeRix.dsKatalog
    Friend WithEvents KatalogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KatalogTableAdapter As IxdeRix.dsKatalogTableAdapters.KatalogTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableAdapterManager As IxdeRix.dsKatalogTableAdapters.TableAdapterManager
    Friend WithEvents lbBetalingsFri As System.Windows.Forms.Label
    Friend WithEvents lbBetalingsfriHeader As System.Windows.Forms.Label
    Friend WithEvents lbPris As System.Windows.Forms.Label
    Friend WithEvents lbPrisPeriode As System.Windows.Forms.Label
    Friend WithEvents lbMoms As System.Windows.Forms.Label
    Friend WithEvents lbForud As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbYdelseNavn As System.Windows.Forms.Label
    Friend WithEvents lbFakturaTekstKort As System.Windows.Forms.Label
    Friend WithEvents lbKonto As System.Windows.Forms.Label
    Friend WithEvents lbFakturaTekstLang As System.Windows.Forms.Label
    Friend WithEvents lbYdelseBemarkning As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btnSletYdelse As System.Windows.Forms.Button
    Friend WithEvents btnRedigerYdelse As System.Windows.Forms.Button
    Friend WithEvents btnNyYdelse As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbkYdelseBemarkning As System.Windows.Forms.Label
    Friend WithEvents lbkYdelseNavn As System.Windows.Forms.Label
    Friend WithEvents lbkPris As System.Windows.Forms.Label
    Friend WithEvents lbkLangFakturaTekst As System.Windows.Forms.Label
    Friend WithEvents lbkKortFakturaTekst As System.Windows.Forms.Label
    Friend WithEvents lbkBogforKonto As System.Windows.Forms.Label
    Friend WithEvents btnkSlet As System.Windows.Forms.Button
    Friend WithEvents btnkRediger As System.Windows.Forms.Button
    Friend WithEvents btnkNy As System.Windows.Forms.Button
    Friend WithEvents lbkMoms As System.Windows.Forms.Label
    Friend WithEvents KatalogKassesalg As IxdeRix.KatalogKassesalg
    Friend WithEvents KatalogBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KatalogTableAdapter1 As IxdeRix.KatalogKassesalgTableAdapters.KatalogTableAdapter
    Friend WithEvents TableAdapterManager1 As IxdeRix.KatalogKassesalgTableAdapters.TableAdapterManager
    Friend WithEvents gwKasseSalg As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnNyAftale As System.Windows.Forms.Button
    Friend WithEvents YdelseNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwYdelseIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents AftaleMedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AftaleMedlemmerTableAdapter As IxdeRix.dsKatalogTableAdapters.AftaleMedlemmerTableAdapter
    Friend WithEvents AftaleMedlemmerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonPrintYdelseModtagere As System.Windows.Forms.Button
    Friend WithEvents PDFbutton As System.Windows.Forms.Button
    Friend WithEvents ExcelButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
End Class
