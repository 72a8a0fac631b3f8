<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FakturaKladdeEdit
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FakturaKladdeEdit))
        Me.btnLuk = New System.Windows.Forms.Button()
        Me.DsKasseKladdeFakturaKladdeEdit = New IxdeRix.dsKasseKladdeFakturaKladdeEdit()
        Me.PosteringerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PosteringerTableAdapter = New IxdeRix.dsKasseKladdeFakturaKladdeEditTableAdapters.PosteringerTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsKasseKladdeFakturaKladdeEditTableAdapters.TableAdapterManager()
        Me.PosteringerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MedlemmerAlleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupMedlem = New IxdeRix.dslookupMedlem()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteringIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AftaleIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FakturaMedlem = New Edneeis.Controls.MultiColumnComboBox()
        Me.MedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupMedlemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlemmerTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.MedlemmerTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnTilfojKasseSalg = New System.Windows.Forms.Button()
        Me.btnTilfojFakturaLinie = New System.Windows.Forms.Button()
        Me.btnTilbageførFakturaLinie = New System.Windows.Forms.Button()
        Me.btnSletFakturaLinie = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbMoms = New System.Windows.Forms.TextBox()
        Me.tbBelob = New System.Windows.Forms.TextBox()
        Me.cbKonto = New Edneeis.Controls.MultiColumnComboBox()
        Me.KontoPlanNummerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupKonti = New IxdeRix.dslookupKonti()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbKontonavn = New Edneeis.Controls.MultiColumnComboBox()
        Me.KontoPlanNavnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbFakturaTekst = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbKasseSalg = New Edneeis.Controls.MultiColumnComboBox()
        Me.KatalogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KatalogKassesalg = New IxdeRix.KatalogKassesalg()
        Me.KatalogTableAdapter = New IxdeRix.KatalogKassesalgTableAdapters.KatalogTableAdapter()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelGebyr = New System.Windows.Forms.Label()
        Me.FakturaMedlemNavn = New Edneeis.Controls.MultiColumnComboBox()
        Me.FakturaMedlemAdresse = New Edneeis.Controls.MultiColumnComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KontoPlanNummerTableAdapter = New IxdeRix.dslookupKontiTableAdapters.KontoPlanNummerTableAdapter()
        Me.KontoPlanNavnTableAdapter = New IxdeRix.dslookupKontiTableAdapters.KontoPlanNavnTableAdapter()
        Me.MedlemmerAlleTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.MedlemmerAlleTableAdapter()
        Me.AntalEnheder = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.DsKasseKladdeFakturaKladdeEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosteringerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosteringerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerAlleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupMedlemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KontoPlanNummerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupKonti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanNavnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatalogKassesalg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AntalEnheder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnLuk
        '
        Me.btnLuk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLuk.Location = New System.Drawing.Point(864, 471)
        Me.btnLuk.Name = "btnLuk"
        Me.btnLuk.Size = New System.Drawing.Size(90, 23)
        Me.btnLuk.TabIndex = 6
        Me.btnLuk.Text = "&Luk"
        Me.btnLuk.UseVisualStyleBackColor = True
        '
        'DsKasseKladdeFakturaKladdeEdit
        '
        Me.DsKasseKladdeFakturaKladdeEdit.DataSetName = "dsKasseKladdeFakturaKladdeEdit"
        Me.DsKasseKladdeFakturaKladdeEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PosteringerBindingSource
        '
        Me.PosteringerBindingSource.DataMember = "Posteringer"
        Me.PosteringerBindingSource.DataSource = Me.DsKasseKladdeFakturaKladdeEdit
        '
        'PosteringerTableAdapter
        '
        Me.PosteringerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PosteringerTableAdapter = Me.PosteringerTableAdapter
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsKasseKladdeFakturaKladdeEditTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PosteringerDataGridView
        '
        Me.PosteringerDataGridView.AllowUserToAddRows = False
        Me.PosteringerDataGridView.AllowUserToDeleteRows = False
        Me.PosteringerDataGridView.AllowUserToResizeColumns = False
        Me.PosteringerDataGridView.AllowUserToResizeRows = False
        Me.PosteringerDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PosteringerDataGridView.AutoGenerateColumns = False
        Me.PosteringerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PosteringerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn19, Me.PosteringIdent, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.AftaleIdent, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewCheckBoxColumn1})
        Me.PosteringerDataGridView.DataSource = Me.PosteringerBindingSource
        Me.PosteringerDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.PosteringerDataGridView.Name = "PosteringerDataGridView"
        Me.PosteringerDataGridView.ReadOnly = True
        Me.PosteringerDataGridView.RowHeadersVisible = False
        Me.PosteringerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PosteringerDataGridView.Size = New System.Drawing.Size(769, 260)
        Me.PosteringerDataGridView.TabIndex = 0
        Me.PosteringerDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MedlemIdent"
        Me.DataGridViewTextBoxColumn4.DataSource = Me.MedlemmerAlleBindingSource
        Me.DataGridViewTextBoxColumn4.DisplayMember = "MedlemNavn"
        Me.DataGridViewTextBoxColumn4.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nyder"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn4.ValueMember = "MedlemIdent"
        '
        'MedlemmerAlleBindingSource
        '
        Me.MedlemmerAlleBindingSource.DataMember = "MedlemmerAlle"
        Me.MedlemmerAlleBindingSource.DataSource = Me.DslookupMedlem
        '
        'DslookupMedlem
        '
        Me.DslookupMedlem.DataSetName = "dslookupMedlem"
        Me.DslookupMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LangPosteringText"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Tekst"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 250
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PeriodeFra"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Periode fra"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PeriodeTil"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Til"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Kredit"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn16.HeaderText = "Beløb"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "KreditMoms"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn19.HeaderText = "Moms"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'PosteringIdent
        '
        Me.PosteringIdent.DataPropertyName = "PosteringIdent"
        Me.PosteringIdent.HeaderText = "PosteringIdent"
        Me.PosteringIdent.Name = "PosteringIdent"
        Me.PosteringIdent.ReadOnly = True
        Me.PosteringIdent.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Konto"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Konto"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BetalerMedlemIdent"
        Me.DataGridViewTextBoxColumn5.HeaderText = "BetalerMedlemIdent"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "KreditorIdent"
        Me.DataGridViewTextBoxColumn6.HeaderText = "KreditorIdent"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'AftaleIdent
        '
        Me.AftaleIdent.DataPropertyName = "AftaleIdent"
        Me.AftaleIdent.HeaderText = "AftaleIdent"
        Me.AftaleIdent.Name = "AftaleIdent"
        Me.AftaleIdent.ReadOnly = True
        Me.AftaleIdent.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "HestIdent"
        Me.DataGridViewTextBoxColumn8.HeaderText = "HestIdent"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "BilagNummer"
        Me.DataGridViewTextBoxColumn10.HeaderText = "BilagNummer"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "KortPosteringText"
        Me.DataGridViewTextBoxColumn14.HeaderText = "KortPosteringText"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Debet"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Debet"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "MomsKonto"
        Me.DataGridViewTextBoxColumn18.HeaderText = "MomsKonto"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "DebetMoms"
        Me.DataGridViewTextBoxColumn20.HeaderText = "DebetMoms"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MomsAfregningsDato"
        Me.DataGridViewTextBoxColumn21.HeaderText = "MomsAfregningsDato"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Flag"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Flag"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'FakturaMedlem
        '
        Me.FakturaMedlem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FakturaMedlem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FakturaMedlem.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.FakturaMedlem.Columns.Add(CType(resources.GetObject("FakturaMedlem.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlem.Columns.Add(CType(resources.GetObject("FakturaMedlem.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlem.Columns.Add(CType(resources.GetObject("FakturaMedlem.Columns2"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlem.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "MedlemIdent", True))
        Me.FakturaMedlem.DataSource = Me.MedlemmerBindingSource
        Me.FakturaMedlem.DisplayMember = "MedlemNummer"
        Me.FakturaMedlem.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FakturaMedlem.FormattingEnabled = True
        Me.FakturaMedlem.ImageIndexMember = ""
        Me.FakturaMedlem.ImageList = Nothing
        Me.FakturaMedlem.Location = New System.Drawing.Point(80, 16)
        Me.FakturaMedlem.MaxDropDownItems = 30
        Me.FakturaMedlem.Name = "FakturaMedlem"
        Me.FakturaMedlem.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.FakturaMedlem.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.FakturaMedlem.ShowColumnHeader = False
        Me.FakturaMedlem.ShowColumns = True
        Me.FakturaMedlem.ShowImageInText = False
        Me.FakturaMedlem.Size = New System.Drawing.Size(78, 21)
        Me.FakturaMedlem.TabIndex = 1
        Me.FakturaMedlem.ValueMember = "MedlemIdent"
        '
        'MedlemmerBindingSource
        '
        Me.MedlemmerBindingSource.DataMember = "Medlemmer"
        Me.MedlemmerBindingSource.DataSource = Me.DslookupMedlem
        '
        'DslookupMedlemBindingSource
        '
        Me.DslookupMedlemBindingSource.DataSource = Me.DslookupMedlem
        Me.DslookupMedlemBindingSource.Position = 0
        '
        'MedlemmerTableAdapter
        '
        Me.MedlemmerTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Medlem nr."
        '
        'btnTilfojKasseSalg
        '
        Me.btnTilfojKasseSalg.Location = New System.Drawing.Point(658, 17)
        Me.btnTilfojKasseSalg.Name = "btnTilfojKasseSalg"
        Me.btnTilfojKasseSalg.Size = New System.Drawing.Size(90, 23)
        Me.btnTilfojKasseSalg.TabIndex = 1
        Me.btnTilfojKasseSalg.Text = "T&ilføj"
        Me.btnTilfojKasseSalg.UseVisualStyleBackColor = True
        '
        'btnTilfojFakturaLinie
        '
        Me.btnTilfojFakturaLinie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTilfojFakturaLinie.Location = New System.Drawing.Point(838, 29)
        Me.btnTilfojFakturaLinie.Name = "btnTilfojFakturaLinie"
        Me.btnTilfojFakturaLinie.Size = New System.Drawing.Size(90, 23)
        Me.btnTilfojFakturaLinie.TabIndex = 5
        Me.btnTilfojFakturaLinie.Text = "Til&føj"
        Me.btnTilfojFakturaLinie.UseVisualStyleBackColor = True
        '
        'btnTilbageførFakturaLinie
        '
        Me.btnTilbageførFakturaLinie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTilbageførFakturaLinie.Location = New System.Drawing.Point(838, 256)
        Me.btnTilbageførFakturaLinie.Name = "btnTilbageførFakturaLinie"
        Me.btnTilbageførFakturaLinie.Size = New System.Drawing.Size(90, 23)
        Me.btnTilbageførFakturaLinie.TabIndex = 2
        Me.btnTilbageførFakturaLinie.TabStop = False
        Me.btnTilbageførFakturaLinie.Text = "&Tilbagefør"
        Me.btnTilbageførFakturaLinie.UseVisualStyleBackColor = True
        '
        'btnSletFakturaLinie
        '
        Me.btnSletFakturaLinie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSletFakturaLinie.Location = New System.Drawing.Point(838, 227)
        Me.btnSletFakturaLinie.Name = "btnSletFakturaLinie"
        Me.btnSletFakturaLinie.Size = New System.Drawing.Size(90, 23)
        Me.btnSletFakturaLinie.TabIndex = 1
        Me.btnSletFakturaLinie.TabStop = False
        Me.btnSletFakturaLinie.Text = "&Slet"
        Me.btnSletFakturaLinie.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.tbMoms)
        Me.GroupBox1.Controls.Add(Me.tbBelob)
        Me.GroupBox1.Controls.Add(Me.cbKonto)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cbKontonavn)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.btnTilfojFakturaLinie)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tbFakturaTekst)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 375)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(943, 63)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ny fakturalinie"
        '
        'tbMoms
        '
        Me.tbMoms.Location = New System.Drawing.Point(661, 32)
        Me.tbMoms.Name = "tbMoms"
        Me.tbMoms.Size = New System.Drawing.Size(87, 20)
        Me.tbMoms.TabIndex = 4
        '
        'tbBelob
        '
        Me.tbBelob.Location = New System.Drawing.Point(568, 32)
        Me.tbBelob.Name = "tbBelob"
        Me.tbBelob.Size = New System.Drawing.Size(87, 20)
        Me.tbBelob.TabIndex = 3
        '
        'cbKonto
        '
        Me.cbKonto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbKonto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKonto.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.cbKonto.Columns.Add(CType(resources.GetObject("cbKonto.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbKonto.Columns.Add(CType(resources.GetObject("cbKonto.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbKonto.DataSource = Me.KontoPlanNummerBindingSource
        Me.cbKonto.DisplayMember = "KontoNummer"
        Me.cbKonto.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbKonto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKonto.FormattingEnabled = True
        Me.cbKonto.ImageIndexMember = ""
        Me.cbKonto.ImageList = Nothing
        Me.cbKonto.Location = New System.Drawing.Point(275, 31)
        Me.cbKonto.MaxDropDownItems = 24
        Me.cbKonto.Name = "cbKonto"
        Me.cbKonto.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.cbKonto.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.cbKonto.ShowColumnHeader = False
        Me.cbKonto.ShowColumns = True
        Me.cbKonto.ShowImageInText = False
        Me.cbKonto.Size = New System.Drawing.Size(105, 21)
        Me.cbKonto.TabIndex = 1
        Me.cbKonto.ValueMember = "KontoIdent"
        '
        'KontoPlanNummerBindingSource
        '
        Me.KontoPlanNummerBindingSource.DataMember = "KontoPlanNummer"
        Me.KontoPlanNummerBindingSource.DataSource = Me.DslookupKonti
        '
        'DslookupKonti
        '
        Me.DslookupKonti.DataSetName = "dslookupKonti"
        Me.DslookupKonti.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(383, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Kontonavn"
        '
        'cbKontonavn
        '
        Me.cbKontonavn.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbKontonavn.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKontonavn.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.cbKontonavn.Columns.Add(CType(resources.GetObject("cbKontonavn.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbKontonavn.Columns.Add(CType(resources.GetObject("cbKontonavn.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbKontonavn.DataSource = Me.KontoPlanNavnBindingSource
        Me.cbKontonavn.DisplayMember = "KontoNavn"
        Me.cbKontonavn.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbKontonavn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKontonavn.FormattingEnabled = True
        Me.cbKontonavn.ImageIndexMember = ""
        Me.cbKontonavn.ImageList = Nothing
        Me.cbKontonavn.Location = New System.Drawing.Point(386, 31)
        Me.cbKontonavn.MaxDropDownItems = 24
        Me.cbKontonavn.Name = "cbKontonavn"
        Me.cbKontonavn.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.cbKontonavn.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.cbKontonavn.ShowColumnHeader = False
        Me.cbKontonavn.ShowColumns = True
        Me.cbKontonavn.ShowImageInText = False
        Me.cbKontonavn.Size = New System.Drawing.Size(176, 21)
        Me.cbKontonavn.TabIndex = 2
        Me.cbKontonavn.ValueMember = "KontoIdent"
        '
        'KontoPlanNavnBindingSource
        '
        Me.KontoPlanNavnBindingSource.DataMember = "KontoPlanNavn"
        Me.KontoPlanNavnBindingSource.DataSource = Me.DslookupKonti
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(272, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Kontonr."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(658, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Moms"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(565, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Beløb"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Fakturatekst"
        '
        'tbFakturaTekst
        '
        Me.tbFakturaTekst.Location = New System.Drawing.Point(6, 32)
        Me.tbFakturaTekst.MaxLength = 43
        Me.tbFakturaTekst.Name = "tbFakturaTekst"
        Me.tbFakturaTekst.Size = New System.Drawing.Size(263, 20)
        Me.tbFakturaTekst.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.AntalEnheder)
        Me.GroupBox2.Controls.Add(Me.cbKasseSalg)
        Me.GroupBox2.Controls.Add(Me.btnTilfojKasseSalg)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 441)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(775, 53)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Kassesalg"
        '
        'cbKasseSalg
        '
        Me.cbKasseSalg.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbKasseSalg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKasseSalg.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.cbKasseSalg.Columns.Add(CType(resources.GetObject("cbKasseSalg.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbKasseSalg.Columns.Add(CType(resources.GetObject("cbKasseSalg.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbKasseSalg.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KatalogBindingSource, "YdelseIdent", True))
        Me.cbKasseSalg.DataSource = Me.KatalogBindingSource
        Me.cbKasseSalg.DisplayMember = "YdelseNavn"
        Me.cbKasseSalg.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbKasseSalg.FormattingEnabled = True
        Me.cbKasseSalg.ImageIndexMember = ""
        Me.cbKasseSalg.ImageList = Nothing
        Me.cbKasseSalg.Location = New System.Drawing.Point(6, 19)
        Me.cbKasseSalg.Name = "cbKasseSalg"
        Me.cbKasseSalg.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.cbKasseSalg.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.cbKasseSalg.ShowColumnHeader = False
        Me.cbKasseSalg.ShowColumns = True
        Me.cbKasseSalg.ShowImageInText = False
        Me.cbKasseSalg.Size = New System.Drawing.Size(263, 21)
        Me.cbKasseSalg.TabIndex = 0
        Me.cbKasseSalg.ValueMember = "YdelseIdent"
        '
        'KatalogBindingSource
        '
        Me.KatalogBindingSource.DataMember = "Katalog"
        Me.KatalogBindingSource.DataSource = Me.KatalogKassesalg
        '
        'KatalogKassesalg
        '
        Me.KatalogKassesalg.DataSetName = "KatalogKassesalg"
        Me.KatalogKassesalg.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KatalogTableAdapter
        '
        Me.KatalogTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.PosteringerDataGridView)
        Me.GroupBox3.Controls.Add(Me.btnSletFakturaLinie)
        Me.GroupBox3.Controls.Add(Me.btnTilbageførFakturaLinie)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 70)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(943, 299)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fakturakladde"
        '
        'LabelGebyr
        '
        Me.LabelGebyr.AutoSize = True
        Me.LabelGebyr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelGebyr.Location = New System.Drawing.Point(573, 46)
        Me.LabelGebyr.Name = "LabelGebyr"
        Me.LabelGebyr.Size = New System.Drawing.Size(158, 13)
        Me.LabelGebyr.TabIndex = 13
        Me.LabelGebyr.Text = "Gebyr (Tillægges ved bogføring)"
        '
        'FakturaMedlemNavn
        '
        Me.FakturaMedlemNavn.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FakturaMedlemNavn.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FakturaMedlemNavn.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.FakturaMedlemNavn.Columns.Add(CType(resources.GetObject("FakturaMedlemNavn.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlemNavn.Columns.Add(CType(resources.GetObject("FakturaMedlemNavn.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlemNavn.Columns.Add(CType(resources.GetObject("FakturaMedlemNavn.Columns2"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlemNavn.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "MedlemIdent", True))
        Me.FakturaMedlemNavn.DataSource = Me.MedlemmerBindingSource
        Me.FakturaMedlemNavn.DisplayMember = "MedlemNavn"
        Me.FakturaMedlemNavn.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FakturaMedlemNavn.FormattingEnabled = True
        Me.FakturaMedlemNavn.ImageIndexMember = ""
        Me.FakturaMedlemNavn.ImageList = Nothing
        Me.FakturaMedlemNavn.Location = New System.Drawing.Point(254, 16)
        Me.FakturaMedlemNavn.MaxDropDownItems = 30
        Me.FakturaMedlemNavn.Name = "FakturaMedlemNavn"
        Me.FakturaMedlemNavn.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.FakturaMedlemNavn.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.FakturaMedlemNavn.ShowColumnHeader = False
        Me.FakturaMedlemNavn.ShowColumns = True
        Me.FakturaMedlemNavn.ShowImageInText = False
        Me.FakturaMedlemNavn.Size = New System.Drawing.Size(158, 21)
        Me.FakturaMedlemNavn.TabIndex = 2
        Me.FakturaMedlemNavn.ValueMember = "MedlemIdent"
        '
        'FakturaMedlemAdresse
        '
        Me.FakturaMedlemAdresse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FakturaMedlemAdresse.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FakturaMedlemAdresse.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.FakturaMedlemAdresse.Columns.Add(CType(resources.GetObject("FakturaMedlemAdresse.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlemAdresse.Columns.Add(CType(resources.GetObject("FakturaMedlemAdresse.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlemAdresse.Columns.Add(CType(resources.GetObject("FakturaMedlemAdresse.Columns2"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.FakturaMedlemAdresse.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MedlemmerBindingSource, "MedlemIdent", True))
        Me.FakturaMedlemAdresse.DataSource = Me.MedlemmerBindingSource
        Me.FakturaMedlemAdresse.DisplayMember = "MedlemAdresse"
        Me.FakturaMedlemAdresse.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FakturaMedlemAdresse.FormattingEnabled = True
        Me.FakturaMedlemAdresse.ImageIndexMember = ""
        Me.FakturaMedlemAdresse.ImageList = Nothing
        Me.FakturaMedlemAdresse.Location = New System.Drawing.Point(254, 43)
        Me.FakturaMedlemAdresse.MaxDropDownItems = 30
        Me.FakturaMedlemAdresse.Name = "FakturaMedlemAdresse"
        Me.FakturaMedlemAdresse.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.FakturaMedlemAdresse.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.FakturaMedlemAdresse.ShowColumnHeader = False
        Me.FakturaMedlemAdresse.ShowColumns = True
        Me.FakturaMedlemAdresse.ShowImageInText = False
        Me.FakturaMedlemAdresse.Size = New System.Drawing.Size(158, 21)
        Me.FakturaMedlemAdresse.TabIndex = 3
        Me.FakturaMedlemAdresse.ValueMember = "MedlemIdent"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(164, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Medlem adresse"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(164, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Medlem navn"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(737, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Label8"
        '
        'KontoPlanNummerTableAdapter
        '
        Me.KontoPlanNummerTableAdapter.ClearBeforeFill = True
        '
        'KontoPlanNavnTableAdapter
        '
        Me.KontoPlanNavnTableAdapter.ClearBeforeFill = True
        '
        'MedlemmerAlleTableAdapter
        '
        Me.MedlemmerAlleTableAdapter.ClearBeforeFill = True
        '
        'AntalEnheder
        '
        Me.AntalEnheder.Location = New System.Drawing.Point(324, 20)
        Me.AntalEnheder.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AntalEnheder.Name = "AntalEnheder"
        Me.AntalEnheder.Size = New System.Drawing.Size(56, 20)
        Me.AntalEnheder.TabIndex = 2
        Me.AntalEnheder.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(287, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Antal"
        '
        'FakturaKladdeEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 506)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.FakturaMedlemAdresse)
        Me.Controls.Add(Me.FakturaMedlemNavn)
        Me.Controls.Add(Me.LabelGebyr)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FakturaMedlem)
        Me.Controls.Add(Me.btnLuk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FakturaKladdeEdit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Redigér fakturakladde"
        CType(Me.DsKasseKladdeFakturaKladdeEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosteringerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosteringerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerAlleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupMedlemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KontoPlanNummerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupKonti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanNavnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.KatalogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatalogKassesalg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.AntalEnheder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnLuk As System.Windows.Forms.Button
    Friend WithEvents DsKasseKladdeFakturaKladdeEdit As IxdeRix.dsKasseKladdeFakturaKladdeEdit
    Friend WithEvents PosteringerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PosteringerTableAdapter As IxdeRix.dsKasseKladdeFakturaKladdeEditTableAdapters.PosteringerTableAdapter
    Friend WithEvents TableAdapterManager As IxdeRix.dsKasseKladdeFakturaKladdeEditTableAdapters.TableAdapterManager
    Friend WithEvents PosteringerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FakturaMedlem As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents DslookupMedlemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DslookupMedlem As IxdeRix.dslookupMedlem
    Friend WithEvents MedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemmerTableAdapter As IxdeRix.dslookupMedlemTableAdapters.MedlemmerTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTilfojKasseSalg As System.Windows.Forms.Button
    Friend WithEvents btnTilfojFakturaLinie As System.Windows.Forms.Button
    Friend WithEvents btnTilbageførFakturaLinie As System.Windows.Forms.Button
    Friend WithEvents btnSletFakturaLinie As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbFakturaTekst As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbKasseSalg As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents KatalogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KatalogKassesalg As IxdeRix.KatalogKassesalg
    Friend WithEvents KatalogTableAdapter As IxdeRix.KatalogKassesalgTableAdapters.KatalogTableAdapter
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelGebyr As System.Windows.Forms.Label
    Friend WithEvents FakturaMedlemNavn As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents FakturaMedlemAdresse As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cbKontonavn As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents cbKonto As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents KontoPlanNummerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DslookupKonti As IxdeRix.dslookupKonti
    Friend WithEvents KontoPlanNavnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontoPlanNummerTableAdapter As IxdeRix.dslookupKontiTableAdapters.KontoPlanNummerTableAdapter
    Friend WithEvents KontoPlanNavnTableAdapter As IxdeRix.dslookupKontiTableAdapters.KontoPlanNavnTableAdapter
    Friend WithEvents tbMoms As System.Windows.Forms.TextBox
    Friend WithEvents tbBelob As System.Windows.Forms.TextBox
    Friend WithEvents MedlemmerAlleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemmerAlleTableAdapter As IxdeRix.dslookupMedlemTableAdapters.MedlemmerAlleTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosteringIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AftaleIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AntalEnheder As System.Windows.Forms.NumericUpDown
End Class
