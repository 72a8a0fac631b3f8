<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMasseUdsendelse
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
        Dim EMail_FromLabel As System.Windows.Forms.Label
        Dim EMail_ReplyToLabel As System.Windows.Forms.Label
        Me.MailAdresserDataGridView = New System.Windows.Forms.DataGridView()
        Me.EMail_FromTextBox = New System.Windows.Forms.TextBox()
        Me.EMail_FromNameTextBox = New System.Windows.Forms.TextBox()
        Me.EMail_ReplyToTextBox = New System.Windows.Forms.TextBox()
        Me.EMail_ReplyToNameTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxMailtekst = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxEmne = New System.Windows.Forms.TextBox()
        Me.AttatchmentsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonVedhaeft = New System.Windows.Forms.Button()
        Me.ButtonSendMail = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonLuk = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pbSender = New System.Windows.Forms.ProgressBar()
        Me.LabelSender = New System.Windows.Forms.Label()
        Me.StatusTekst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMasseudsendelse = New IxdeRix.dsMasseudsendelse()
        Me.colFilNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttatchmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailAdresserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailAdresserTableAdapter = New IxdeRix.dsMasseudsendelseTableAdapters.MailAdresserTableAdapter()
        Me.MailSetupTableAdapter = New IxdeRix.dsMasseudsendelseTableAdapters.MailSetupTableAdapter()
        EMail_FromLabel = New System.Windows.Forms.Label()
        EMail_ReplyToLabel = New System.Windows.Forms.Label()
        CType(Me.MailAdresserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttatchmentsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MailSetupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMasseudsendelse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttatchmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailAdresserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EMail_FromLabel
        '
        EMail_FromLabel.AutoSize = True
        EMail_FromLabel.Location = New System.Drawing.Point(6, 26)
        EMail_FromLabel.Name = "EMail_FromLabel"
        EMail_FromLabel.Size = New System.Drawing.Size(49, 13)
        EMail_FromLabel.TabIndex = 2
        EMail_FromLabel.Text = "Afsender"
        '
        'EMail_ReplyToLabel
        '
        EMail_ReplyToLabel.AutoSize = True
        EMail_ReplyToLabel.Location = New System.Drawing.Point(6, 52)
        EMail_ReplyToLabel.Name = "EMail_ReplyToLabel"
        EMail_ReplyToLabel.Size = New System.Drawing.Size(39, 13)
        EMail_ReplyToLabel.TabIndex = 10
        EMail_ReplyToLabel.Text = "Svar til"
        '
        'MailAdresserDataGridView
        '
        Me.MailAdresserDataGridView.AllowUserToAddRows = False
        Me.MailAdresserDataGridView.AllowUserToDeleteRows = False
        Me.MailAdresserDataGridView.AllowUserToResizeRows = False
        Me.MailAdresserDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MailAdresserDataGridView.AutoGenerateColumns = False
        Me.MailAdresserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MailAdresserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.StatusTekst, Me.EmailCol, Me.DataGridViewTextBoxColumn1})
        Me.MailAdresserDataGridView.DataSource = Me.MailAdresserBindingSource
        Me.MailAdresserDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.MailAdresserDataGridView.Name = "MailAdresserDataGridView"
        Me.MailAdresserDataGridView.ReadOnly = True
        Me.MailAdresserDataGridView.RowHeadersVisible = False
        Me.MailAdresserDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MailAdresserDataGridView.Size = New System.Drawing.Size(420, 687)
        Me.MailAdresserDataGridView.TabIndex = 0
        '
        'EMail_FromTextBox
        '
        Me.EMail_FromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailSetupBindingSource, "eMail_From", True))
        Me.EMail_FromTextBox.Location = New System.Drawing.Point(69, 23)
        Me.EMail_FromTextBox.Name = "EMail_FromTextBox"
        Me.EMail_FromTextBox.ReadOnly = True
        Me.EMail_FromTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EMail_FromTextBox.TabIndex = 0
        '
        'EMail_FromNameTextBox
        '
        Me.EMail_FromNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailSetupBindingSource, "eMail_FromName", True))
        Me.EMail_FromNameTextBox.Location = New System.Drawing.Point(275, 23)
        Me.EMail_FromNameTextBox.Name = "EMail_FromNameTextBox"
        Me.EMail_FromNameTextBox.ReadOnly = True
        Me.EMail_FromNameTextBox.Size = New System.Drawing.Size(214, 20)
        Me.EMail_FromNameTextBox.TabIndex = 1
        '
        'EMail_ReplyToTextBox
        '
        Me.EMail_ReplyToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailSetupBindingSource, "eMail_ReplyTo", True))
        Me.EMail_ReplyToTextBox.Location = New System.Drawing.Point(69, 49)
        Me.EMail_ReplyToTextBox.Name = "EMail_ReplyToTextBox"
        Me.EMail_ReplyToTextBox.ReadOnly = True
        Me.EMail_ReplyToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EMail_ReplyToTextBox.TabIndex = 2
        '
        'EMail_ReplyToNameTextBox
        '
        Me.EMail_ReplyToNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailSetupBindingSource, "eMail_ReplyToName", True))
        Me.EMail_ReplyToNameTextBox.Location = New System.Drawing.Point(275, 49)
        Me.EMail_ReplyToNameTextBox.Name = "EMail_ReplyToNameTextBox"
        Me.EMail_ReplyToNameTextBox.ReadOnly = True
        Me.EMail_ReplyToNameTextBox.Size = New System.Drawing.Size(214, 20)
        Me.EMail_ReplyToNameTextBox.TabIndex = 3
        '
        'TextBoxMailtekst
        '
        Me.TextBoxMailtekst.Location = New System.Drawing.Point(69, 110)
        Me.TextBoxMailtekst.Multiline = True
        Me.TextBoxMailtekst.Name = "TextBoxMailtekst"
        Me.TextBoxMailtekst.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMailtekst.Size = New System.Drawing.Size(420, 256)
        Me.TextBoxMailtekst.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Tekst"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Emne"
        '
        'TextBoxEmne
        '
        Me.TextBoxEmne.Location = New System.Drawing.Point(69, 84)
        Me.TextBoxEmne.Name = "TextBoxEmne"
        Me.TextBoxEmne.Size = New System.Drawing.Size(420, 20)
        Me.TextBoxEmne.TabIndex = 4
        '
        'AttatchmentsDataGridView
        '
        Me.AttatchmentsDataGridView.AllowUserToAddRows = False
        Me.AttatchmentsDataGridView.AllowUserToResizeRows = False
        Me.AttatchmentsDataGridView.AutoGenerateColumns = False
        Me.AttatchmentsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AttatchmentsDataGridView.ColumnHeadersVisible = False
        Me.AttatchmentsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colFilNavn})
        Me.AttatchmentsDataGridView.DataSource = Me.AttatchmentsBindingSource
        Me.AttatchmentsDataGridView.Location = New System.Drawing.Point(69, 372)
        Me.AttatchmentsDataGridView.Name = "AttatchmentsDataGridView"
        Me.AttatchmentsDataGridView.RowHeadersVisible = False
        Me.AttatchmentsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AttatchmentsDataGridView.Size = New System.Drawing.Size(420, 127)
        Me.AttatchmentsDataGridView.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 372)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Vedhæftet"
        '
        'ButtonVedhaeft
        '
        Me.ButtonVedhaeft.Location = New System.Drawing.Point(495, 476)
        Me.ButtonVedhaeft.Name = "ButtonVedhaeft"
        Me.ButtonVedhaeft.Size = New System.Drawing.Size(75, 23)
        Me.ButtonVedhaeft.TabIndex = 7
        Me.ButtonVedhaeft.Text = "&Vedhæft"
        Me.ButtonVedhaeft.UseVisualStyleBackColor = True
        '
        'ButtonSendMail
        '
        Me.ButtonSendMail.Location = New System.Drawing.Point(495, 550)
        Me.ButtonSendMail.Name = "ButtonSendMail"
        Me.ButtonSendMail.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSendMail.TabIndex = 8
        Me.ButtonSendMail.Text = "&Send"
        Me.ButtonSendMail.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 555)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Send mail til alle markérede medlemmer"
        '
        'ButtonLuk
        '
        Me.ButtonLuk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonLuk.Location = New System.Drawing.Point(965, 676)
        Me.ButtonLuk.Name = "ButtonLuk"
        Me.ButtonLuk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLuk.TabIndex = 2
        Me.ButtonLuk.Text = "&Luk"
        Me.ButtonLuk.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pbSender)
        Me.GroupBox1.Controls.Add(Me.LabelSender)
        Me.GroupBox1.Controls.Add(EMail_FromLabel)
        Me.GroupBox1.Controls.Add(Me.EMail_FromTextBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.EMail_FromNameTextBox)
        Me.GroupBox1.Controls.Add(Me.ButtonSendMail)
        Me.GroupBox1.Controls.Add(Me.EMail_ReplyToTextBox)
        Me.GroupBox1.Controls.Add(Me.ButtonVedhaeft)
        Me.GroupBox1.Controls.Add(EMail_ReplyToLabel)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.EMail_ReplyToNameTextBox)
        Me.GroupBox1.Controls.Add(Me.AttatchmentsDataGridView)
        Me.GroupBox1.Controls.Add(Me.TextBoxEmne)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBoxMailtekst)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(456, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(584, 593)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mail"
        '
        'pbSender
        '
        Me.pbSender.Location = New System.Drawing.Point(53, 526)
        Me.pbSender.Name = "pbSender"
        Me.pbSender.Size = New System.Drawing.Size(517, 13)
        Me.pbSender.TabIndex = 23
        Me.pbSender.Visible = False
        '
        'LabelSender
        '
        Me.LabelSender.AutoSize = True
        Me.LabelSender.Location = New System.Drawing.Point(6, 526)
        Me.LabelSender.Name = "LabelSender"
        Me.LabelSender.Size = New System.Drawing.Size(41, 13)
        Me.LabelSender.TabIndex = 22
        Me.LabelSender.Text = "Sender"
        Me.LabelSender.Visible = False
        '
        'StatusTekst
        '
        Me.StatusTekst.DataPropertyName = "StatusTekst"
        Me.StatusTekst.HeaderText = "Status"
        Me.StatusTekst.Name = "StatusTekst"
        Me.StatusTekst.ReadOnly = True
        Me.StatusTekst.Width = 60
        '
        'EmailCol
        '
        Me.EmailCol.DataPropertyName = "eMail"
        Me.EmailCol.HeaderText = "Mail"
        Me.EmailCol.Name = "EmailCol"
        Me.EmailCol.ReadOnly = True
        Me.EmailCol.Width = 150
        '
        'MailSetupBindingSource
        '
        Me.MailSetupBindingSource.DataMember = "MailSetup"
        Me.MailSetupBindingSource.DataSource = Me.DsMasseudsendelse
        '
        'DsMasseudsendelse
        '
        Me.DsMasseudsendelse.DataSetName = "dsMasseudsendelse"
        Me.DsMasseudsendelse.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colFilNavn
        '
        Me.colFilNavn.DataPropertyName = "FilNavn"
        Me.colFilNavn.HeaderText = "FilNavn"
        Me.colFilNavn.Name = "colFilNavn"
        Me.colFilNavn.Width = 400
        '
        'AttatchmentsBindingSource
        '
        Me.AttatchmentsBindingSource.DataMember = "Attatchments"
        Me.AttatchmentsBindingSource.DataSource = Me.DsMasseudsendelse
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MedlemNummer"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Medlem No."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MedlemNavn"
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MedlemIdent"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MedlemIdent"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'MailAdresserBindingSource
        '
        Me.MailAdresserBindingSource.DataMember = "MailAdresser"
        Me.MailAdresserBindingSource.DataSource = Me.DsMasseudsendelse
        '
        'MailAdresserTableAdapter
        '
        Me.MailAdresserTableAdapter.ClearBeforeFill = True
        '
        'MailSetupTableAdapter
        '
        Me.MailSetupTableAdapter.ClearBeforeFill = True
        '
        'formMasseUdsendelse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonLuk
        Me.ClientSize = New System.Drawing.Size(1055, 711)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonLuk)
        Me.Controls.Add(Me.MailAdresserDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formMasseUdsendelse"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Send mail"
        CType(Me.MailAdresserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttatchmentsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MailSetupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMasseudsendelse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttatchmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailAdresserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsMasseudsendelse As IxdeRix.dsMasseudsendelse
    Friend WithEvents MailAdresserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailAdresserTableAdapter As IxdeRix.dsMasseudsendelseTableAdapters.MailAdresserTableAdapter
    Friend WithEvents MailAdresserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MailSetupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailSetupTableAdapter As IxdeRix.dsMasseudsendelseTableAdapters.MailSetupTableAdapter
    Friend WithEvents EMail_FromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMail_FromNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMail_ReplyToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMail_ReplyToNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMailtekst As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEmne As System.Windows.Forms.TextBox
    Friend WithEvents AttatchmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AttatchmentsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonVedhaeft As System.Windows.Forms.Button
    Friend WithEvents ButtonSendMail As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonLuk As System.Windows.Forms.Button
    Friend WithEvents colEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents colFilNavn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pbSender As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelSender As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusTekst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
