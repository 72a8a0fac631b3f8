<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Regnskab_Opret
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
        Dim ArsRegnskabNavnLabel As System.Windows.Forms.Label
        Dim FraDatoLabel As System.Windows.Forms.Label
        Dim TildatoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Regnskab_Opret))
        Me.btnOpret = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.ArsRegnskabNavnTextBox = New System.Windows.Forms.TextBox()
        Me.FraDatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TildatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.cbKopierKontoplan = New System.Windows.Forms.CheckBox()
        Me.KopierKontoplanFra = New Edneeis.Controls.MultiColumnComboBox()
        Me.SourceRegnskabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArsRegnskabEdit = New IxdeRix.dsArsRegnskabEdit()
        Me.ArsRegnskabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArsRegnskabTableAdapter = New IxdeRix.dsArsRegnskabEditTableAdapters.ArsRegnskabTableAdapter()
        Me.KontoPlanFasteKonti = New IxdeRix.KontoPlanFasteKonti()
        Me.FasteKontiSetupTableAdapter = New IxdeRix.KontoPlanFasteKontiTableAdapters.FasteKontiSetupTableAdapter()
        Me.FasteKontiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SourceRegnskabTableAdapter = New IxdeRix.dsArsRegnskabEditTableAdapters.SourceRegnskabTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxMomsPct = New System.Windows.Forms.TextBox()
        ArsRegnskabNavnLabel = New System.Windows.Forms.Label()
        FraDatoLabel = New System.Windows.Forms.Label()
        TildatoLabel = New System.Windows.Forms.Label()
        CType(Me.SourceRegnskabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArsRegnskabEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArsRegnskabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoPlanFasteKonti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FasteKontiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ArsRegnskabNavnLabel
        '
        ArsRegnskabNavnLabel.AutoSize = True
        ArsRegnskabNavnLabel.Location = New System.Drawing.Point(13, 15)
        ArsRegnskabNavnLabel.Name = "ArsRegnskabNavnLabel"
        ArsRegnskabNavnLabel.Size = New System.Drawing.Size(33, 13)
        ArsRegnskabNavnLabel.TabIndex = 7
        ArsRegnskabNavnLabel.Text = "Navn"
        '
        'FraDatoLabel
        '
        FraDatoLabel.AutoSize = True
        FraDatoLabel.Location = New System.Drawing.Point(13, 42)
        FraDatoLabel.Name = "FraDatoLabel"
        FraDatoLabel.Size = New System.Drawing.Size(58, 13)
        FraDatoLabel.TabIndex = 9
        FraDatoLabel.Text = "Periode fra"
        '
        'TildatoLabel
        '
        TildatoLabel.AutoSize = True
        TildatoLabel.Location = New System.Drawing.Point(13, 68)
        TildatoLabel.Name = "TildatoLabel"
        TildatoLabel.Size = New System.Drawing.Size(53, 13)
        TildatoLabel.TabIndex = 11
        TildatoLabel.Text = "Periode til"
        '
        'btnOpret
        '
        Me.btnOpret.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpret.Location = New System.Drawing.Point(157, 188)
        Me.btnOpret.Name = "btnOpret"
        Me.btnOpret.Size = New System.Drawing.Size(95, 23)
        Me.btnOpret.TabIndex = 0
        Me.btnOpret.Text = "&Opret"
        Me.btnOpret.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFortryd.Location = New System.Drawing.Point(258, 188)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(95, 23)
        Me.btnFortryd.TabIndex = 1
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'ArsRegnskabNavnTextBox
        '
        Me.ArsRegnskabNavnTextBox.Location = New System.Drawing.Point(90, 12)
        Me.ArsRegnskabNavnTextBox.MaxLength = 50
        Me.ArsRegnskabNavnTextBox.Name = "ArsRegnskabNavnTextBox"
        Me.ArsRegnskabNavnTextBox.Size = New System.Drawing.Size(263, 20)
        Me.ArsRegnskabNavnTextBox.TabIndex = 8
        '
        'FraDatoDateTimePicker
        '
        Me.FraDatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FraDatoDateTimePicker.Location = New System.Drawing.Point(90, 38)
        Me.FraDatoDateTimePicker.Name = "FraDatoDateTimePicker"
        Me.FraDatoDateTimePicker.Size = New System.Drawing.Size(84, 20)
        Me.FraDatoDateTimePicker.TabIndex = 10
        '
        'TildatoDateTimePicker
        '
        Me.TildatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TildatoDateTimePicker.Location = New System.Drawing.Point(90, 64)
        Me.TildatoDateTimePicker.Name = "TildatoDateTimePicker"
        Me.TildatoDateTimePicker.Size = New System.Drawing.Size(84, 20)
        Me.TildatoDateTimePicker.TabIndex = 12
        '
        'cbKopierKontoplan
        '
        Me.cbKopierKontoplan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbKopierKontoplan.AutoSize = True
        Me.cbKopierKontoplan.Location = New System.Drawing.Point(90, 127)
        Me.cbKopierKontoplan.Name = "cbKopierKontoplan"
        Me.cbKopierKontoplan.Size = New System.Drawing.Size(113, 17)
        Me.cbKopierKontoplan.TabIndex = 13
        Me.cbKopierKontoplan.Text = "Hent primosaldi fra"
        Me.cbKopierKontoplan.UseVisualStyleBackColor = True
        '
        'KopierKontoplanFra
        '
        Me.KopierKontoplanFra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KopierKontoplanFra.ColumnHeaderBorderStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.KopierKontoplanFra.Columns.Add(CType(resources.GetObject("KopierKontoplanFra.Columns"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.KopierKontoplanFra.Columns.Add(CType(resources.GetObject("KopierKontoplanFra.Columns1"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.KopierKontoplanFra.Columns.Add(CType(resources.GetObject("KopierKontoplanFra.Columns2"), Edneeis.Controls.MultiColumnComboBox.Column))
        Me.KopierKontoplanFra.DataSource = Me.SourceRegnskabBindingSource
        Me.KopierKontoplanFra.DisplayMember = "ArsRegnskabNavn"
        Me.KopierKontoplanFra.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.KopierKontoplanFra.Enabled = False
        Me.KopierKontoplanFra.FormattingEnabled = True
        Me.KopierKontoplanFra.ImageIndexMember = ""
        Me.KopierKontoplanFra.ImageList = Nothing
        Me.KopierKontoplanFra.Location = New System.Drawing.Point(90, 150)
        Me.KopierKontoplanFra.Name = "KopierKontoplanFra"
        Me.KopierKontoplanFra.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.KopierKontoplanFra.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.KopierKontoplanFra.ShowColumnHeader = False
        Me.KopierKontoplanFra.ShowColumns = True
        Me.KopierKontoplanFra.ShowImageInText = False
        Me.KopierKontoplanFra.Size = New System.Drawing.Size(263, 21)
        Me.KopierKontoplanFra.TabIndex = 14
        Me.KopierKontoplanFra.ValueMember = "ArsRegnskabIdent"
        '
        'SourceRegnskabBindingSource
        '
        Me.SourceRegnskabBindingSource.DataMember = "SourceRegnskab"
        Me.SourceRegnskabBindingSource.DataSource = Me.DsArsRegnskabEdit
        '
        'DsArsRegnskabEdit
        '
        Me.DsArsRegnskabEdit.DataSetName = "dsArsRegnskabEdit"
        Me.DsArsRegnskabEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArsRegnskabBindingSource
        '
        Me.ArsRegnskabBindingSource.DataMember = "ArsRegnskab"
        Me.ArsRegnskabBindingSource.DataSource = Me.DsArsRegnskabEdit
        '
        'ArsRegnskabTableAdapter
        '
        Me.ArsRegnskabTableAdapter.ClearBeforeFill = True
        '
        'KontoPlanFasteKonti
        '
        Me.KontoPlanFasteKonti.DataSetName = "KontoPlanFasteKonti"
        Me.KontoPlanFasteKonti.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FasteKontiSetupTableAdapter
        '
        Me.FasteKontiSetupTableAdapter.ClearBeforeFill = True
        '
        'FasteKontiBindingSource
        '
        Me.FasteKontiBindingSource.DataMember = "FasteKonti"
        Me.FasteKontiBindingSource.DataSource = Me.KontoPlanFasteKonti
        '
        'SourceRegnskabTableAdapter
        '
        Me.SourceRegnskabTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Momsprocent"
        '
        'TextBoxMomsPct
        '
        Me.TextBoxMomsPct.Location = New System.Drawing.Point(90, 90)
        Me.TextBoxMomsPct.Name = "TextBoxMomsPct"
        Me.TextBoxMomsPct.Size = New System.Drawing.Size(47, 20)
        Me.TextBoxMomsPct.TabIndex = 16
        '
        'Regnskab_Opret
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFortryd
        Me.ClientSize = New System.Drawing.Size(365, 226)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBoxMomsPct)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.KopierKontoplanFra)
        Me.Controls.Add(Me.cbKopierKontoplan)
        Me.Controls.Add(ArsRegnskabNavnLabel)
        Me.Controls.Add(Me.ArsRegnskabNavnTextBox)
        Me.Controls.Add(FraDatoLabel)
        Me.Controls.Add(Me.FraDatoDateTimePicker)
        Me.Controls.Add(TildatoLabel)
        Me.Controls.Add(Me.TildatoDateTimePicker)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnOpret)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Regnskab_Opret"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opret nyt Regnskab"
        CType(Me.SourceRegnskabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArsRegnskabEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArsRegnskabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoPlanFasteKonti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FasteKontiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOpret As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents ArsRegnskabNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FraDatoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TildatoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbKopierKontoplan As System.Windows.Forms.CheckBox
    Friend WithEvents KopierKontoplanFra As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents DsArsRegnskabEdit As dsArsRegnskabEdit
    Friend WithEvents ArsRegnskabBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArsRegnskabTableAdapter As dsArsRegnskabEditTableAdapters.ArsRegnskabTableAdapter
    Friend WithEvents KontoPlanFasteKonti As KontoPlanFasteKonti
    Friend WithEvents FasteKontiSetupTableAdapter As KontoPlanFasteKontiTableAdapters.FasteKontiSetupTableAdapter
    Friend WithEvents FasteKontiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SourceRegnskabBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SourceRegnskabTableAdapter As IxdeRix.dsArsRegnskabEditTableAdapters.SourceRegnskabTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMomsPct As System.Windows.Forms.TextBox

End Class
