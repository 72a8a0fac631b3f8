<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Postering_edit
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Postering_edit))
        Me.btnLuk = New System.Windows.Forms.Button()
        Me.KasseKladdeDataGridView = New System.Windows.Forms.DataGridView()
        Me.KontoNummer = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.KontoPlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupKonti = New IxdeRix.dslookupKonti()
        Me.KontoNavn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colKortPosteringText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDebet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colKredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDebetMoms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colKreditMoms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BilagNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BogførDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwTmpBilagNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MomsKontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArsRegnskabDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwPosteringIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colKonto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteringerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKasseKladdePosteringEdit = New IxdeRix.dsKasseKladdePosteringEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxKontoNavn = New Edneeis.Controls.MultiColumnComboBox()
        Me.KontoPlanNavnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbMoms = New System.Windows.Forms.TextBox()
        Me.ComboBoxKontoNr = New Edneeis.Controls.MultiColumnComboBox()
        Me.KontoPlanNummerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbPosteringsTekst = New System.Windows.Forms.TextBox()
        Me.tbBelob = New System.Windows.Forms.TextBox()
        Me.cbKreditor = New Edneeis.Controls.MultiColumnComboBox()
        Me.KreditorerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbMedlem = New Edneeis.Controls.MultiColumnComboBox()
        Me.SkyldigeMedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupMedlem = New IxdeRix.dslookupMedlem()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnRegistrer = New System.Windows.Forms.Button()
        Me.cbKreditDebet = New System.Windows.Forms.ComboBox()
        Me.LookupKreditDebetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbBilagNummer = New System.Windows.Forms.TextBox()
        Me.dtpBogforDato = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Labelbalance = New System.Windows.Forms.Label()
        Me.btnAfslutPostering = New System.Windows.Forms.Button()
        Me.KontoPlanNavnTableAdapter = New IxdeRix.dslookupKontiTableAdapters.KontoPlanNavnTableAdapter()
        Me.KontoPlanNummerTableAdapter = New IxdeRix.dslookupKontiTableAdapters.KontoPlanNummerTableAdapter()
        Me.KontoPlanTableAdapter = New IxdeRix.dslookupKontiTableAdapters.KontoPlanTableAdapter()
        Me.PosteringerTableAdapter = New IxdeRix.dsKasseKladdePosteringEditTableAdapters.PosteringerTableAdapter()
        Me.LookupKreditDebetTableAdapter = New IxdeRix.dsKasseKladdePosteringEditTableAdapters.lookupKreditDebetTableAdapter()
        Me.KreditorerTableAdapter = New IxdeRix.dsKasseKladdePosteringEditTableAdapters.KreditorerTableAdapter()
        Me.SkyldigeMedlemmerTableAdapter = New IxdeRix.dslookupMedlemTableAdapters.SkyldigeMedlemmerTableAdapter()
        CType(Me.KasseKladdeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupKonti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosteringerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKasseKladdePosteringEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KontoPlanNavnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanNummerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KreditorerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkyldigeMedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupKreditDebetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnLuk
        '
        Me.btnLuk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLuk.Location = New System.Drawing.Point(790, 489)
        Me.btnLuk.Name = "btnLuk"
        Me.btnLuk.Size = New System.Drawing.Size(99, 23)
        Me.btnLuk.TabIndex = 2
        Me.btnLuk.TabStop = False
        Me.btnLuk.Text = "&Luk"
        Me.btnLuk.UseVisualStyleBackColor = True
        '
        'KasseKladdeDataGridView
        '
        Me.KasseKladdeDataGridView.AllowUserToAddRows = False
        Me.KasseKladdeDataGridView.AllowUserToResizeRows = False
        Me.KasseKladdeDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KasseKladdeDataGridView.AutoGenerateColumns = False
        Me.KasseKladdeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KasseKladdeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KontoNummer, Me.KontoNavn, Me.colKortPosteringText, Me.colDebet, Me.colKredit, Me.colDebetMoms, Me.colKreditMoms, Me.BilagNummerDataGridViewTextBoxColumn, Me.BogførDatoDataGridViewTextBoxColumn, Me.dgwTmpBilagNummer, Me.MomsKontoDataGridViewTextBoxColumn, Me.ArsRegnskabDataGridViewTextBoxColumn, Me.dgwPosteringIdent, Me.colKonto})
        Me.KasseKladdeDataGridView.DataSource = Me.PosteringerBindingSource
        Me.KasseKladdeDataGridView.Location = New System.Drawing.Point(9, 49)
        Me.KasseKladdeDataGridView.MultiSelect = False
        Me.KasseKladdeDataGridView.Name = "KasseKladdeDataGridView"
        Me.KasseKladdeDataGridView.ReadOnly = True
        Me.KasseKladdeDataGridView.RowHeadersVisible = False
        Me.KasseKladdeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KasseKladdeDataGridView.Size = New System.Drawing.Size(760, 323)
        Me.KasseKladdeDataGridView.StandardTab = True
        Me.KasseKladdeDataGridView.TabIndex = 2
        Me.KasseKladdeDataGridView.TabStop = False
        '
        'KontoNummer
        '
        Me.KontoNummer.DataPropertyName = "Konto"
        Me.KontoNummer.DataSource = Me.KontoPlanBindingSource
        Me.KontoNummer.DisplayMember = "KontoNummer"
        Me.KontoNummer.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.KontoNummer.HeaderText = "Konto"
        Me.KontoNummer.Name = "KontoNummer"
        Me.KontoNummer.ReadOnly = True
        Me.KontoNummer.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KontoNummer.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.KontoNummer.ValueMember = "KontoIdent"
        Me.KontoNummer.Width = 50
        '
        'KontoPlanBindingSource
        '
        Me.KontoPlanBindingSource.DataMember = "KontoPlan"
        Me.KontoPlanBindingSource.DataSource = Me.DslookupKonti
        '
        'DslookupKonti
        '
        Me.DslookupKonti.DataSetName = "dslookupKonti"
        Me.DslookupKonti.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KontoNavn
        '
        Me.KontoNavn.DataPropertyName = "Konto"
        Me.KontoNavn.DataSource = Me.KontoPlanBindingSource
        Me.KontoNavn.DisplayMember = "KontoNavn"
        Me.KontoNavn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.KontoNavn.HeaderText = ""
        Me.KontoNavn.Name = "KontoNavn"
        Me.KontoNavn.ReadOnly = True
        Me.KontoNavn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KontoNavn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.KontoNavn.ValueMember = "KontoIdent"
        Me.KontoNavn.Width = 150
        '
        'colKortPosteringText
        '
        Me.colKortPosteringText.DataPropertyName = "KortPosteringText"
        Me.colKortPosteringText.HeaderText = "Postering Tekst"
        Me.colKortPosteringText.Name = "colKortPosteringText"
        Me.colKortPosteringText.ReadOnly = True
        Me.colKortPosteringText.Width = 150
        '
        'colDebet
        '
        Me.colDebet.DataPropertyName = "Debet"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.colDebet.DefaultCellStyle = DataGridViewCellStyle1
        Me.colDebet.HeaderText = "Debet"
        Me.colDebet.Name = "colDebet"
        Me.colDebet.ReadOnly = True
        Me.colDebet.Width = 80
        '
        'colKredit
        '
        Me.colKredit.DataPropertyName = "Kredit"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.colKredit.DefaultCellStyle = DataGridViewCellStyle2
        Me.colKredit.HeaderText = "Kredit"
        Me.colKredit.Name = "colKredit"
        Me.colKredit.ReadOnly = True
        Me.colKredit.Width = 80
        '
        'colDebetMoms
        '
        Me.colDebetMoms.DataPropertyName = "DebetMoms"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.colDebetMoms.DefaultCellStyle = DataGridViewCellStyle3
        Me.colDebetMoms.HeaderText = "Købsmoms"
        Me.colDebetMoms.Name = "colDebetMoms"
        Me.colDebetMoms.ReadOnly = True
        Me.colDebetMoms.Width = 80
        '
        'colKreditMoms
        '
        Me.colKreditMoms.DataPropertyName = "KreditMoms"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.colKreditMoms.DefaultCellStyle = DataGridViewCellStyle4
        Me.colKreditMoms.HeaderText = "Salgsmoms"
        Me.colKreditMoms.Name = "colKreditMoms"
        Me.colKreditMoms.ReadOnly = True
        Me.colKreditMoms.Width = 80
        '
        'BilagNummerDataGridViewTextBoxColumn
        '
        Me.BilagNummerDataGridViewTextBoxColumn.DataPropertyName = "BilagNummer"
        Me.BilagNummerDataGridViewTextBoxColumn.HeaderText = "Bilagnr"
        Me.BilagNummerDataGridViewTextBoxColumn.Name = "BilagNummerDataGridViewTextBoxColumn"
        Me.BilagNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.BilagNummerDataGridViewTextBoxColumn.Visible = False
        Me.BilagNummerDataGridViewTextBoxColumn.Width = 50
        '
        'BogførDatoDataGridViewTextBoxColumn
        '
        Me.BogførDatoDataGridViewTextBoxColumn.DataPropertyName = "PeriodeFra"
        DataGridViewCellStyle5.Format = "d"
        Me.BogførDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.BogførDatoDataGridViewTextBoxColumn.HeaderText = "BogførDato"
        Me.BogførDatoDataGridViewTextBoxColumn.Name = "BogførDatoDataGridViewTextBoxColumn"
        Me.BogførDatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.BogførDatoDataGridViewTextBoxColumn.Visible = False
        '
        'dgwTmpBilagNummer
        '
        Me.dgwTmpBilagNummer.DataPropertyName = "TmpBilagNummer"
        Me.dgwTmpBilagNummer.HeaderText = "TmpBilagNummer"
        Me.dgwTmpBilagNummer.Name = "dgwTmpBilagNummer"
        Me.dgwTmpBilagNummer.ReadOnly = True
        Me.dgwTmpBilagNummer.Visible = False
        '
        'MomsKontoDataGridViewTextBoxColumn
        '
        Me.MomsKontoDataGridViewTextBoxColumn.DataPropertyName = "MomsKonto"
        Me.MomsKontoDataGridViewTextBoxColumn.HeaderText = "MomsKonto"
        Me.MomsKontoDataGridViewTextBoxColumn.Name = "MomsKontoDataGridViewTextBoxColumn"
        Me.MomsKontoDataGridViewTextBoxColumn.ReadOnly = True
        Me.MomsKontoDataGridViewTextBoxColumn.Visible = False
        '
        'ArsRegnskabDataGridViewTextBoxColumn
        '
        Me.ArsRegnskabDataGridViewTextBoxColumn.DataPropertyName = "ArsRegnskab"
        Me.ArsRegnskabDataGridViewTextBoxColumn.HeaderText = "ArsRegnskab"
        Me.ArsRegnskabDataGridViewTextBoxColumn.Name = "ArsRegnskabDataGridViewTextBoxColumn"
        Me.ArsRegnskabDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArsRegnskabDataGridViewTextBoxColumn.Visible = False
        '
        'dgwPosteringIdent
        '
        Me.dgwPosteringIdent.DataPropertyName = "PosteringIdent"
        Me.dgwPosteringIdent.HeaderText = "PosteringIdent"
        Me.dgwPosteringIdent.Name = "dgwPosteringIdent"
        Me.dgwPosteringIdent.ReadOnly = True
        Me.dgwPosteringIdent.Visible = False
        '
        'colKonto
        '
        Me.colKonto.DataPropertyName = "Konto"
        Me.colKonto.HeaderText = "Konto"
        Me.colKonto.Name = "colKonto"
        Me.colKonto.ReadOnly = True
        Me.colKonto.Visible = False
        '
        'PosteringerBindingSource
        '
        Me.PosteringerBindingSource.DataMember = "Posteringer"
        Me.PosteringerBindingSource.DataSource = Me.DsKasseKladdePosteringEdit
        '
        'DsKasseKladdePosteringEdit
        '
        Me.DsKasseKladdePosteringEdit.DataSetName = "dsKasseKladdePosteringEdit"
        Me.DsKasseKladdePosteringEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ComboBoxKontoNavn)
        Me.GroupBox1.Controls.Add(Me.tbMoms)
        Me.GroupBox1.Controls.Add(Me.ComboBoxKontoNr)
        Me.GroupBox1.Controls.Add(Me.tbPosteringsTekst)
        Me.GroupBox1.Controls.Add(Me.tbBelob)
        Me.GroupBox1.Controls.Add(Me.cbKreditor)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cbMedlem)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.btnRegistrer)
        Me.GroupBox1.Controls.Add(Me.cbKreditDebet)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 396)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(886, 87)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Postering"
        '
        'ComboBoxKontoNavn
        '
        Me.ComboBoxKontoNavn.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBoxKontoNavn.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxKontoNavn.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.ComboBoxKontoNavn.Columns.Add(CType(resources.GetObject("ComboBoxKontoNavn.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.ComboBoxKontoNavn.Columns.Add(CType(resources.GetObject("ComboBoxKontoNavn.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.ComboBoxKontoNavn.DataSource = Me.KontoPlanNavnBindingSource
        Me.ComboBoxKontoNavn.DisplayMember = "KontoNavn"
        Me.ComboBoxKontoNavn.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxKontoNavn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKontoNavn.FormattingEnabled = True
        Me.ComboBoxKontoNavn.ImageIndexMember = ""
        Me.ComboBoxKontoNavn.ImageList = Nothing
        Me.ComboBoxKontoNavn.Location = New System.Drawing.Point(131, 20)
        Me.ComboBoxKontoNavn.MaxDropDownItems = 24
        Me.ComboBoxKontoNavn.Name = "ComboBoxKontoNavn"
        Me.ComboBoxKontoNavn.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.ComboBoxKontoNavn.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.ComboBoxKontoNavn.ShowColumnHeader = False
        Me.ComboBoxKontoNavn.ShowColumns = True
        Me.ComboBoxKontoNavn.ShowImageInText = False
        Me.ComboBoxKontoNavn.Size = New System.Drawing.Size(124, 21)
        Me.ComboBoxKontoNavn.TabIndex = 1
        Me.ComboBoxKontoNavn.ValueMember = "KontoIdent"
        '
        'KontoPlanNavnBindingSource
        '
        Me.KontoPlanNavnBindingSource.DataMember = "KontoPlanNavn"
        Me.KontoPlanNavnBindingSource.DataSource = Me.DslookupKonti
        '
        'tbMoms
        '
        Me.tbMoms.Location = New System.Drawing.Point(794, 19)
        Me.tbMoms.Name = "tbMoms"
        Me.tbMoms.Size = New System.Drawing.Size(80, 20)
        Me.tbMoms.TabIndex = 5
        '
        'ComboBoxKontoNr
        '
        Me.ComboBoxKontoNr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBoxKontoNr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxKontoNr.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.ComboBoxKontoNr.Columns.Add(CType(resources.GetObject("ComboBoxKontoNr.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.ComboBoxKontoNr.Columns.Add(CType(resources.GetObject("ComboBoxKontoNr.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.ComboBoxKontoNr.DataSource = Me.KontoPlanNummerBindingSource
        Me.ComboBoxKontoNr.DisplayMember = "KontoNummer"
        Me.ComboBoxKontoNr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxKontoNr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKontoNr.FormattingEnabled = True
        Me.ComboBoxKontoNr.ImageIndexMember = ""
        Me.ComboBoxKontoNr.ImageList = Nothing
        Me.ComboBoxKontoNr.Location = New System.Drawing.Point(53, 19)
        Me.ComboBoxKontoNr.MaxDropDownItems = 24
        Me.ComboBoxKontoNr.Name = "ComboBoxKontoNr"
        Me.ComboBoxKontoNr.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.ComboBoxKontoNr.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.ComboBoxKontoNr.ShowColumnHeader = False
        Me.ComboBoxKontoNr.ShowColumns = True
        Me.ComboBoxKontoNr.ShowImageInText = False
        Me.ComboBoxKontoNr.Size = New System.Drawing.Size(72, 21)
        Me.ComboBoxKontoNr.TabIndex = 0
        Me.ComboBoxKontoNr.ValueMember = "KontoIdent"
        '
        'KontoPlanNummerBindingSource
        '
        Me.KontoPlanNummerBindingSource.DataMember = "KontoPlanNummer"
        Me.KontoPlanNummerBindingSource.DataSource = Me.DslookupKonti
        '
        'tbPosteringsTekst
        '
        Me.tbPosteringsTekst.Location = New System.Drawing.Point(343, 19)
        Me.tbPosteringsTekst.MaxLength = 43
        Me.tbPosteringsTekst.Name = "tbPosteringsTekst"
        Me.tbPosteringsTekst.Size = New System.Drawing.Size(170, 20)
        Me.tbPosteringsTekst.TabIndex = 2
        '
        'tbBelob
        '
        Me.tbBelob.Location = New System.Drawing.Point(667, 20)
        Me.tbBelob.Name = "tbBelob"
        Me.tbBelob.Size = New System.Drawing.Size(80, 20)
        Me.tbBelob.TabIndex = 4
        '
        'cbKreditor
        '
        Me.cbKreditor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbKreditor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKreditor.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.cbKreditor.Columns.Add(CType(resources.GetObject("cbKreditor.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbKreditor.Columns.Add(CType(resources.GetObject("cbKreditor.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbKreditor.DataSource = Me.KreditorerBindingSource
        Me.cbKreditor.DisplayMember = "KreditorNavn"
        Me.cbKreditor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbKreditor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKreditor.FormattingEnabled = True
        Me.cbKreditor.ImageIndexMember = ""
        Me.cbKreditor.ImageList = Nothing
        Me.cbKreditor.Location = New System.Drawing.Point(311, 49)
        Me.cbKreditor.MaxDropDownItems = 24
        Me.cbKreditor.Name = "cbKreditor"
        Me.cbKreditor.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.cbKreditor.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.cbKreditor.ShowColumnHeader = False
        Me.cbKreditor.ShowColumns = True
        Me.cbKreditor.ShowImageInText = False
        Me.cbKreditor.Size = New System.Drawing.Size(202, 21)
        Me.cbKreditor.TabIndex = 7
        Me.cbKreditor.ValueMember = "KreditorIdent"
        '
        'KreditorerBindingSource
        '
        Me.KreditorerBindingSource.DataMember = "Kreditorer"
        Me.KreditorerBindingSource.DataSource = Me.DsKasseKladdePosteringEdit
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(262, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Kreditor"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Debitor"
        '
        'cbMedlem
        '
        Me.cbMedlem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbMedlem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbMedlem.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.cbMedlem.Columns.Add(CType(resources.GetObject("cbMedlem.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbMedlem.Columns.Add(CType(resources.GetObject("cbMedlem.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.cbMedlem.DataSource = Me.SkyldigeMedlemmerBindingSource
        Me.cbMedlem.DisplayMember = "MedlemNavn"
        Me.cbMedlem.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbMedlem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMedlem.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbMedlem.FormattingEnabled = True
        Me.cbMedlem.ImageIndexMember = ""
        Me.cbMedlem.ImageList = Nothing
        Me.cbMedlem.Location = New System.Drawing.Point(53, 49)
        Me.cbMedlem.MaxDropDownItems = 24
        Me.cbMedlem.Name = "cbMedlem"
        Me.cbMedlem.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.cbMedlem.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.cbMedlem.ShowColumnHeader = False
        Me.cbMedlem.ShowColumns = True
        Me.cbMedlem.ShowImageInText = False
        Me.cbMedlem.Size = New System.Drawing.Size(202, 21)
        Me.cbMedlem.TabIndex = 6
        Me.cbMedlem.ValueMember = "MedlemIdent"
        '
        'SkyldigeMedlemmerBindingSource
        '
        Me.SkyldigeMedlemmerBindingSource.DataMember = "SkyldigeMedlemmer"
        Me.SkyldigeMedlemmerBindingSource.DataSource = Me.DslookupMedlem
        '
        'DslookupMedlem
        '
        Me.DslookupMedlem.DataSetName = "dslookupMedlem"
        Me.DslookupMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(258, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Posteringstekst"
        '
        'btnRegistrer
        '
        Me.btnRegistrer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegistrer.Location = New System.Drawing.Point(775, 47)
        Me.btnRegistrer.Name = "btnRegistrer"
        Me.btnRegistrer.Size = New System.Drawing.Size(99, 23)
        Me.btnRegistrer.TabIndex = 8
        Me.btnRegistrer.Text = "&Gem postering"
        Me.btnRegistrer.UseVisualStyleBackColor = True
        '
        'cbKreditDebet
        '
        Me.cbKreditDebet.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbKreditDebet.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKreditDebet.DataSource = Me.LookupKreditDebetBindingSource
        Me.cbKreditDebet.DisplayMember = "KreditDebet"
        Me.cbKreditDebet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKreditDebet.FormattingEnabled = True
        Me.cbKreditDebet.Location = New System.Drawing.Point(552, 19)
        Me.cbKreditDebet.Name = "cbKreditDebet"
        Me.cbKreditDebet.Size = New System.Drawing.Size(69, 21)
        Me.cbKreditDebet.TabIndex = 3
        Me.cbKreditDebet.ValueMember = "KDident"
        '
        'LookupKreditDebetBindingSource
        '
        Me.LookupKreditDebetBindingSource.DataMember = "lookupKreditDebet"
        Me.LookupKreditDebetBindingSource.DataSource = Me.DsKasseKladdePosteringEdit
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Konto"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(753, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Moms"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(519, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "D/K"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(627, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Beløb"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(153, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Bogførdato"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Bilag nr."
        '
        'tbBilagNummer
        '
        Me.tbBilagNummer.Location = New System.Drawing.Point(57, 18)
        Me.tbBilagNummer.Name = "tbBilagNummer"
        Me.tbBilagNummer.Size = New System.Drawing.Size(73, 20)
        Me.tbBilagNummer.TabIndex = 0
        '
        'dtpBogforDato
        '
        Me.dtpBogforDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpBogforDato.Location = New System.Drawing.Point(218, 17)
        Me.dtpBogforDato.Name = "dtpBogforDato"
        Me.dtpBogforDato.Size = New System.Drawing.Size(86, 20)
        Me.dtpBogforDato.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Labelbalance)
        Me.GroupBox2.Controls.Add(Me.dtpBogforDato)
        Me.GroupBox2.Controls.Add(Me.tbBilagNummer)
        Me.GroupBox2.Controls.Add(Me.btnAfslutPostering)
        Me.GroupBox2.Controls.Add(Me.KasseKladdeDataGridView)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(886, 378)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Bilag"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(558, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Balance:"
        '
        'Labelbalance
        '
        Me.Labelbalance.AutoSize = True
        Me.Labelbalance.ForeColor = System.Drawing.Color.Blue
        Me.Labelbalance.Location = New System.Drawing.Point(613, 21)
        Me.Labelbalance.Name = "Labelbalance"
        Me.Labelbalance.Size = New System.Drawing.Size(66, 13)
        Me.Labelbalance.TabIndex = 14
        Me.Labelbalance.Text = "calcBalance"
        '
        'btnAfslutPostering
        '
        Me.btnAfslutPostering.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAfslutPostering.Location = New System.Drawing.Point(775, 349)
        Me.btnAfslutPostering.Name = "btnAfslutPostering"
        Me.btnAfslutPostering.Size = New System.Drawing.Size(99, 23)
        Me.btnAfslutPostering.TabIndex = 3
        Me.btnAfslutPostering.TabStop = False
        Me.btnAfslutPostering.Text = "&Afslut bilag"
        Me.btnAfslutPostering.UseVisualStyleBackColor = True
        '
        'KontoPlanNavnTableAdapter
        '
        Me.KontoPlanNavnTableAdapter.ClearBeforeFill = True
        '
        'KontoPlanNummerTableAdapter
        '
        Me.KontoPlanNummerTableAdapter.ClearBeforeFill = True
        '
        'KontoPlanTableAdapter
        '
        Me.KontoPlanTableAdapter.ClearBeforeFill = True
        '
        'PosteringerTableAdapter
        '
        Me.PosteringerTableAdapter.ClearBeforeFill = True
        '
        'LookupKreditDebetTableAdapter
        '
        Me.LookupKreditDebetTableAdapter.ClearBeforeFill = True
        '
        'KreditorerTableAdapter
        '
        Me.KreditorerTableAdapter.ClearBeforeFill = True
        '
        'SkyldigeMedlemmerTableAdapter
        '
        Me.SkyldigeMedlemmerTableAdapter.ClearBeforeFill = True
        '
        'Postering_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 524)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnLuk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Postering_edit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Redigér bilag"
        CType(Me.KasseKladdeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupKonti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosteringerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKasseKladdePosteringEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KontoPlanNavnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanNummerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KreditorerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkyldigeMedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupKreditDebetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnLuk As System.Windows.Forms.Button
    Friend WithEvents KasseKladdeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbKreditDebet As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbBilagNummer As System.Windows.Forms.TextBox
    Friend WithEvents dtpBogforDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnRegistrer As System.Windows.Forms.Button
    Friend WithEvents PosteringerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsKasseKladdePosteringEdit As IxdeRix.dsKasseKladdePosteringEdit
    Friend WithEvents PosteringerTableAdapter As IxdeRix.dsKasseKladdePosteringEditTableAdapters.PosteringerTableAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbPosteringsTekst As System.Windows.Forms.TextBox
    Friend WithEvents LookupKreditDebetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupKreditDebetTableAdapter As IxdeRix.dsKasseKladdePosteringEditTableAdapters.lookupKreditDebetTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAfslutPostering As System.Windows.Forms.Button
    Friend WithEvents cbKreditor As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbMedlem As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents KreditorerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KreditorerTableAdapter As IxdeRix.dsKasseKladdePosteringEditTableAdapters.KreditorerTableAdapter
    Friend WithEvents tbMoms As System.Windows.Forms.TextBox
    Friend WithEvents tbBelob As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxKontoNr As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents ComboBoxKontoNavn As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents KontoPlanNummerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DslookupKonti As IxdeRix.dslookupKonti
    Friend WithEvents KontoPlanNavnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontoPlanNavnTableAdapter As IxdeRix.dslookupKontiTableAdapters.KontoPlanNavnTableAdapter
    Friend WithEvents KontoPlanNummerTableAdapter As IxdeRix.dslookupKontiTableAdapters.KontoPlanNummerTableAdapter
    Friend WithEvents KontoPlanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontoPlanTableAdapter As IxdeRix.dslookupKontiTableAdapters.KontoPlanTableAdapter
    Friend WithEvents KontoNummer As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents KontoNavn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colKortPosteringText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDebet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKredit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDebetMoms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKreditMoms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BilagNummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BogførDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwTmpBilagNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MomsKontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArsRegnskabDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwPosteringIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKonto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Labelbalance As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SkyldigeMedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DslookupMedlem As IxdeRix.dslookupMedlem
    Friend WithEvents SkyldigeMedlemmerTableAdapter As IxdeRix.dslookupMedlemTableAdapters.SkyldigeMedlemmerTableAdapter
End Class
