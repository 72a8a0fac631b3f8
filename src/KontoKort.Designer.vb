<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KontoKort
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.KontoKortDataGridView = New System.Windows.Forms.DataGridView()
        Me.Dato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BilagNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TekstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeloebDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteringType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoKortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKontoKort = New IxdeRix.dsKontoKort()
        Me.btnLuk = New System.Windows.Forms.Button()
        Me.lbKonto = New System.Windows.Forms.Label()
        Me.lbPeriode = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BilagGridView = New System.Windows.Forms.DataGridView()
        Me.KontoNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangPosteringTextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BilagViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKontoKortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbBilag = New System.Windows.Forms.Label()
        Me.BilagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PosteringerTableAdapter = New IxdeRix.dsKontoKortTableAdapters.PosteringerTableAdapter()
        Me.PosteringerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StartSaldoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StartSaldoTableAdapter = New IxdeRix.dsKontoKortTableAdapters.StartSaldoTableAdapter()
        Me.SlutSaldoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlutSaldoTableAdapter = New IxdeRix.dsKontoKortTableAdapters.SlutSaldoTableAdapter()
        Me.PrimoSaldoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrimoSaldoTableAdapter = New IxdeRix.dsKontoKortTableAdapters.PrimoSaldoTableAdapter()
        Me.BilagTableAdapter = New IxdeRix.dsKontoKortTableAdapters.BilagTableAdapter()
        Me.FakturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FakturaTableAdapter = New IxdeRix.dsKontoKortTableAdapters.FakturaTableAdapter()
        Me.StartSaldoFinansBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StartSaldoFinansTableAdapter = New IxdeRix.dsKontoKortTableAdapters.StartSaldoFinansTableAdapter()
        Me.SlutSaldoFinansBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlutSaldoFinansTableAdapter = New IxdeRix.dsKontoKortTableAdapters.SlutSaldoFinansTableAdapter()
        Me.PosteringerFinansBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PosteringerFinansTableAdapter = New IxdeRix.dsKontoKortTableAdapters.PosteringerFinansTableAdapter()
        Me.ButtonUdskriv = New System.Windows.Forms.Button()
        Me.ButtonVisKort = New System.Windows.Forms.Button()
        Me.SaveKontoKort = New System.Windows.Forms.SaveFileDialog()
        CType(Me.KontoKortDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoKortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKontoKort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilagGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilagViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKontoKortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosteringerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartSaldoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlutSaldoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimoSaldoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FakturaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartSaldoFinansBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlutSaldoFinansBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosteringerFinansBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KontoKortDataGridView
        '
        Me.KontoKortDataGridView.AllowUserToAddRows = False
        Me.KontoKortDataGridView.AllowUserToDeleteRows = False
        Me.KontoKortDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KontoKortDataGridView.AutoGenerateColumns = False
        Me.KontoKortDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KontoKortDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Dato, Me.BilagNummer, Me.TekstDataGridViewTextBoxColumn, Me.BeloebDataGridViewTextBoxColumn, Me.SaldoDataGridViewTextBoxColumn, Me.PosteringType})
        Me.KontoKortDataGridView.DataSource = Me.KontoKortBindingSource
        Me.KontoKortDataGridView.Location = New System.Drawing.Point(16, 58)
        Me.KontoKortDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KontoKortDataGridView.Name = "KontoKortDataGridView"
        Me.KontoKortDataGridView.ReadOnly = True
        Me.KontoKortDataGridView.RowHeadersVisible = False
        Me.KontoKortDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KontoKortDataGridView.Size = New System.Drawing.Size(769, 259)
        Me.KontoKortDataGridView.TabIndex = 0
        '
        'Dato
        '
        Me.Dato.DataPropertyName = "Dato"
        DataGridViewCellStyle7.Format = "d"
        Me.Dato.DefaultCellStyle = DataGridViewCellStyle7
        Me.Dato.HeaderText = "Dato"
        Me.Dato.Name = "Dato"
        Me.Dato.ReadOnly = True
        '
        'BilagNummer
        '
        Me.BilagNummer.DataPropertyName = "BilagNummer"
        Me.BilagNummer.HeaderText = "BilagNummer"
        Me.BilagNummer.Name = "BilagNummer"
        Me.BilagNummer.ReadOnly = True
        '
        'TekstDataGridViewTextBoxColumn
        '
        Me.TekstDataGridViewTextBoxColumn.DataPropertyName = "Tekst"
        Me.TekstDataGridViewTextBoxColumn.HeaderText = "Tekst"
        Me.TekstDataGridViewTextBoxColumn.Name = "TekstDataGridViewTextBoxColumn"
        Me.TekstDataGridViewTextBoxColumn.ReadOnly = True
        Me.TekstDataGridViewTextBoxColumn.Width = 150
        '
        'BeloebDataGridViewTextBoxColumn
        '
        Me.BeloebDataGridViewTextBoxColumn.DataPropertyName = "Beloeb"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.BeloebDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.BeloebDataGridViewTextBoxColumn.HeaderText = "Beløb"
        Me.BeloebDataGridViewTextBoxColumn.Name = "BeloebDataGridViewTextBoxColumn"
        Me.BeloebDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SaldoDataGridViewTextBoxColumn
        '
        Me.SaldoDataGridViewTextBoxColumn.DataPropertyName = "Saldo"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.SaldoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.SaldoDataGridViewTextBoxColumn.HeaderText = "Saldo"
        Me.SaldoDataGridViewTextBoxColumn.Name = "SaldoDataGridViewTextBoxColumn"
        Me.SaldoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PosteringType
        '
        Me.PosteringType.DataPropertyName = "PosteringType"
        Me.PosteringType.HeaderText = "PosteringType"
        Me.PosteringType.Name = "PosteringType"
        Me.PosteringType.ReadOnly = True
        Me.PosteringType.Visible = False
        '
        'KontoKortBindingSource
        '
        Me.KontoKortBindingSource.DataMember = "KontoKort"
        Me.KontoKortBindingSource.DataSource = Me.DsKontoKort
        '
        'DsKontoKort
        '
        Me.DsKontoKort.DataSetName = "dsKontoKort"
        Me.DsKontoKort.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnLuk
        '
        Me.btnLuk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLuk.Location = New System.Drawing.Point(665, 546)
        Me.btnLuk.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnLuk.Name = "btnLuk"
        Me.btnLuk.Size = New System.Drawing.Size(120, 28)
        Me.btnLuk.TabIndex = 1
        Me.btnLuk.Text = "&Luk"
        Me.btnLuk.UseVisualStyleBackColor = True
        '
        'lbKonto
        '
        Me.lbKonto.AutoSize = True
        Me.lbKonto.ForeColor = System.Drawing.Color.Blue
        Me.lbKonto.Location = New System.Drawing.Point(91, 11)
        Me.lbKonto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbKonto.Name = "lbKonto"
        Me.lbKonto.Size = New System.Drawing.Size(51, 17)
        Me.lbKonto.TabIndex = 2
        Me.lbKonto.Text = "Label1"
        '
        'lbPeriode
        '
        Me.lbPeriode.AutoSize = True
        Me.lbPeriode.ForeColor = System.Drawing.Color.Blue
        Me.lbPeriode.Location = New System.Drawing.Point(91, 38)
        Me.lbPeriode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbPeriode.Name = "lbPeriode"
        Me.lbPeriode.Size = New System.Drawing.Size(51, 17)
        Me.lbPeriode.TabIndex = 3
        Me.lbPeriode.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Konto:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 38)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Periode:"
        '
        'BilagGridView
        '
        Me.BilagGridView.AllowUserToAddRows = False
        Me.BilagGridView.AllowUserToDeleteRows = False
        Me.BilagGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BilagGridView.AutoGenerateColumns = False
        Me.BilagGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilagGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KontoNummerDataGridViewTextBoxColumn, Me.KontoNavnDataGridViewTextBoxColumn, Me.LangPosteringTextDataGridViewTextBoxColumn, Me.DebetDataGridViewTextBoxColumn, Me.KreditDataGridViewTextBoxColumn})
        Me.BilagGridView.DataSource = Me.BilagViewBindingSource
        Me.BilagGridView.Location = New System.Drawing.Point(16, 386)
        Me.BilagGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BilagGridView.Name = "BilagGridView"
        Me.BilagGridView.ReadOnly = True
        Me.BilagGridView.RowHeadersVisible = False
        Me.BilagGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BilagGridView.Size = New System.Drawing.Size(769, 148)
        Me.BilagGridView.TabIndex = 6
        '
        'KontoNummerDataGridViewTextBoxColumn
        '
        Me.KontoNummerDataGridViewTextBoxColumn.DataPropertyName = "KontoNummer"
        Me.KontoNummerDataGridViewTextBoxColumn.HeaderText = "Kontonr."
        Me.KontoNummerDataGridViewTextBoxColumn.Name = "KontoNummerDataGridViewTextBoxColumn"
        Me.KontoNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KontoNummerDataGridViewTextBoxColumn.Width = 80
        '
        'KontoNavnDataGridViewTextBoxColumn
        '
        Me.KontoNavnDataGridViewTextBoxColumn.DataPropertyName = "KontoNavn"
        Me.KontoNavnDataGridViewTextBoxColumn.HeaderText = "Kontonavn"
        Me.KontoNavnDataGridViewTextBoxColumn.Name = "KontoNavnDataGridViewTextBoxColumn"
        Me.KontoNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.KontoNavnDataGridViewTextBoxColumn.Width = 150
        '
        'LangPosteringTextDataGridViewTextBoxColumn
        '
        Me.LangPosteringTextDataGridViewTextBoxColumn.DataPropertyName = "LangPosteringText"
        Me.LangPosteringTextDataGridViewTextBoxColumn.HeaderText = "Tekst"
        Me.LangPosteringTextDataGridViewTextBoxColumn.Name = "LangPosteringTextDataGridViewTextBoxColumn"
        Me.LangPosteringTextDataGridViewTextBoxColumn.ReadOnly = True
        Me.LangPosteringTextDataGridViewTextBoxColumn.Width = 150
        '
        'DebetDataGridViewTextBoxColumn
        '
        Me.DebetDataGridViewTextBoxColumn.DataPropertyName = "Debet"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.DebetDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.DebetDataGridViewTextBoxColumn.HeaderText = "Debet"
        Me.DebetDataGridViewTextBoxColumn.Name = "DebetDataGridViewTextBoxColumn"
        Me.DebetDataGridViewTextBoxColumn.ReadOnly = True
        Me.DebetDataGridViewTextBoxColumn.Width = 80
        '
        'KreditDataGridViewTextBoxColumn
        '
        Me.KreditDataGridViewTextBoxColumn.DataPropertyName = "Kredit"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.KreditDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.KreditDataGridViewTextBoxColumn.HeaderText = "Kredit"
        Me.KreditDataGridViewTextBoxColumn.Name = "KreditDataGridViewTextBoxColumn"
        Me.KreditDataGridViewTextBoxColumn.ReadOnly = True
        Me.KreditDataGridViewTextBoxColumn.Width = 80
        '
        'BilagViewBindingSource
        '
        Me.BilagViewBindingSource.DataMember = "BilagView"
        Me.BilagViewBindingSource.DataSource = Me.DsKontoKortBindingSource
        '
        'DsKontoKortBindingSource
        '
        Me.DsKontoKortBindingSource.DataSource = Me.DsKontoKort
        Me.DsKontoKortBindingSource.Position = 0
        '
        'lbBilag
        '
        Me.lbBilag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbBilag.AutoSize = True
        Me.lbBilag.ForeColor = System.Drawing.Color.Blue
        Me.lbBilag.Location = New System.Drawing.Point(16, 365)
        Me.lbBilag.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbBilag.Name = "lbBilag"
        Me.lbBilag.Size = New System.Drawing.Size(51, 17)
        Me.lbBilag.TabIndex = 7
        Me.lbBilag.Text = "Label3"
        '
        'BilagBindingSource
        '
        Me.BilagBindingSource.DataMember = "Bilag"
        Me.BilagBindingSource.DataSource = Me.DsKontoKort
        '
        'PosteringerTableAdapter
        '
        Me.PosteringerTableAdapter.ClearBeforeFill = True
        '
        'PosteringerBindingSource
        '
        Me.PosteringerBindingSource.DataMember = "Posteringer"
        Me.PosteringerBindingSource.DataSource = Me.DsKontoKort
        '
        'StartSaldoBindingSource
        '
        Me.StartSaldoBindingSource.DataMember = "StartSaldo"
        Me.StartSaldoBindingSource.DataSource = Me.DsKontoKort
        '
        'StartSaldoTableAdapter
        '
        Me.StartSaldoTableAdapter.ClearBeforeFill = True
        '
        'SlutSaldoBindingSource
        '
        Me.SlutSaldoBindingSource.DataMember = "SlutSaldo"
        Me.SlutSaldoBindingSource.DataSource = Me.DsKontoKort
        '
        'SlutSaldoTableAdapter
        '
        Me.SlutSaldoTableAdapter.ClearBeforeFill = True
        '
        'PrimoSaldoBindingSource
        '
        Me.PrimoSaldoBindingSource.DataMember = "PrimoSaldo"
        Me.PrimoSaldoBindingSource.DataSource = Me.DsKontoKort
        '
        'PrimoSaldoTableAdapter
        '
        Me.PrimoSaldoTableAdapter.ClearBeforeFill = True
        '
        'BilagTableAdapter
        '
        Me.BilagTableAdapter.ClearBeforeFill = True
        '
        'FakturaBindingSource
        '
        Me.FakturaBindingSource.DataMember = "Faktura"
        Me.FakturaBindingSource.DataSource = Me.DsKontoKort
        '
        'FakturaTableAdapter
        '
        Me.FakturaTableAdapter.ClearBeforeFill = True
        '
        'StartSaldoFinansBindingSource
        '
        Me.StartSaldoFinansBindingSource.DataMember = "StartSaldoFinans"
        Me.StartSaldoFinansBindingSource.DataSource = Me.DsKontoKort
        '
        'StartSaldoFinansTableAdapter
        '
        Me.StartSaldoFinansTableAdapter.ClearBeforeFill = True
        '
        'SlutSaldoFinansBindingSource
        '
        Me.SlutSaldoFinansBindingSource.DataMember = "SlutSaldoFinans"
        Me.SlutSaldoFinansBindingSource.DataSource = Me.DsKontoKort
        '
        'SlutSaldoFinansTableAdapter
        '
        Me.SlutSaldoFinansTableAdapter.ClearBeforeFill = True
        '
        'PosteringerFinansBindingSource
        '
        Me.PosteringerFinansBindingSource.DataMember = "PosteringerFinans"
        Me.PosteringerFinansBindingSource.DataSource = Me.DsKontoKort
        '
        'PosteringerFinansTableAdapter
        '
        Me.PosteringerFinansTableAdapter.ClearBeforeFill = True
        '
        'ButtonUdskriv
        '
        Me.ButtonUdskriv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUdskriv.Location = New System.Drawing.Point(665, 325)
        Me.ButtonUdskriv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonUdskriv.Name = "ButtonUdskriv"
        Me.ButtonUdskriv.Size = New System.Drawing.Size(120, 28)
        Me.ButtonUdskriv.TabIndex = 8
        Me.ButtonUdskriv.Text = "&Udskriv"
        Me.ButtonUdskriv.UseVisualStyleBackColor = True
        '
        'ButtonVisKort
        '
        Me.ButtonVisKort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonVisKort.Location = New System.Drawing.Point(537, 325)
        Me.ButtonVisKort.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonVisKort.Name = "ButtonVisKort"
        Me.ButtonVisKort.Size = New System.Drawing.Size(120, 28)
        Me.ButtonVisKort.TabIndex = 9
        Me.ButtonVisKort.Text = "Eksportér PDF"
        Me.ButtonVisKort.UseVisualStyleBackColor = True
        '
        'KontoKort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(801, 589)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonVisKort)
        Me.Controls.Add(Me.ButtonUdskriv)
        Me.Controls.Add(Me.lbBilag)
        Me.Controls.Add(Me.BilagGridView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbPeriode)
        Me.Controls.Add(Me.lbKonto)
        Me.Controls.Add(Me.btnLuk)
        Me.Controls.Add(Me.KontoKortDataGridView)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KontoKort"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KontoKort"
        CType(Me.KontoKortDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoKortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKontoKort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilagGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilagViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKontoKortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosteringerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartSaldoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlutSaldoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimoSaldoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FakturaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartSaldoFinansBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlutSaldoFinansBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosteringerFinansBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KontoKortDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents KontoKortBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsKontoKort As IxdeRix.dsKontoKort
    Friend WithEvents btnLuk As System.Windows.Forms.Button
    Friend WithEvents PosteringerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PosteringerDriftTableAdapter As IxdeRix.dsKontoKortTableAdapters.PosteringerTableAdapter
    Friend WithEvents StartSaldoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StartSaldoTableAdapter As IxdeRix.dsKontoKortTableAdapters.StartSaldoTableAdapter
    Friend WithEvents SlutSaldoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlutSaldoTableAdapter As IxdeRix.dsKontoKortTableAdapters.SlutSaldoTableAdapter
    Friend WithEvents lbKonto As System.Windows.Forms.Label
    Friend WithEvents lbPeriode As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PosteringerTableAdapter As IxdeRix.dsKontoKortTableAdapters.PosteringerTableAdapter
    Friend WithEvents PrimoSaldoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrimoSaldoTableAdapter As IxdeRix.dsKontoKortTableAdapters.PrimoSaldoTableAdapter
    Friend WithEvents BilagGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BilagBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lbBilag As System.Windows.Forms.Label
    Friend WithEvents BilagTableAdapter As IxdeRix.dsKontoKortTableAdapters.BilagTableAdapter
    Friend WithEvents Dato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BilagNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TekstDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeloebDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosteringType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BilagViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsKontoKortBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FakturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FakturaTableAdapter As IxdeRix.dsKontoKortTableAdapters.FakturaTableAdapter
    Friend WithEvents StartSaldoFinansBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StartSaldoFinansTableAdapter As IxdeRix.dsKontoKortTableAdapters.StartSaldoFinansTableAdapter
    Friend WithEvents SlutSaldoFinansBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlutSaldoFinansTableAdapter As IxdeRix.dsKontoKortTableAdapters.SlutSaldoFinansTableAdapter
    Friend WithEvents PosteringerFinansBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PosteringerFinansTableAdapter As IxdeRix.dsKontoKortTableAdapters.PosteringerFinansTableAdapter
    Friend WithEvents KontoNummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontoNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LangPosteringTextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonUdskriv As System.Windows.Forms.Button
    Friend WithEvents ButtonVisKort As System.Windows.Forms.Button
    Friend WithEvents SaveKontoKort As System.Windows.Forms.SaveFileDialog
End Class
