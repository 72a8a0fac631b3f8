<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Regnskab_Edit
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
        Dim MomsPctLabel As System.Windows.Forms.Label
        Me.FraDatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ArsRegnskabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArsRegnskabEdit = New IxdeRix.dsArsRegnskabEdit()
        Me.TildatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.btnGem = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.ParentComboBox = New System.Windows.Forms.ComboBox()
        Me.ArsRegnskabAfdelingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComboBox = New IxdeRix.dsComboBox()
        Me.ArsRegnskab_AfdelingTableAdapter = New IxdeRix.dsComboBoxTableAdapters.ArsRegnskab_AfdelingTableAdapter()
        Me.ArsRegnskabTableAdapter = New IxdeRix.dsArsRegnskabEditTableAdapters.ArsRegnskabTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsArsRegnskabEditTableAdapters.TableAdapterManager()
        Me.ArsRegnskabNavnTextBox = New System.Windows.Forms.TextBox()
        Me.MomsPctTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbKopierKontoplan = New System.Windows.Forms.CheckBox()
        ArsRegnskabNavnLabel = New System.Windows.Forms.Label()
        FraDatoLabel = New System.Windows.Forms.Label()
        MomsPctLabel = New System.Windows.Forms.Label()
        CType(Me.ArsRegnskabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArsRegnskabEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArsRegnskabAfdelingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ArsRegnskabNavnLabel
        '
        ArsRegnskabNavnLabel.AutoSize = True
        ArsRegnskabNavnLabel.Location = New System.Drawing.Point(12, 34)
        ArsRegnskabNavnLabel.Name = "ArsRegnskabNavnLabel"
        ArsRegnskabNavnLabel.Size = New System.Drawing.Size(33, 13)
        ArsRegnskabNavnLabel.TabIndex = 6
        ArsRegnskabNavnLabel.Text = "Navn"
        '
        'FraDatoLabel
        '
        FraDatoLabel.AutoSize = True
        FraDatoLabel.Location = New System.Drawing.Point(12, 80)
        FraDatoLabel.Name = "FraDatoLabel"
        FraDatoLabel.Size = New System.Drawing.Size(96, 13)
        FraDatoLabel.TabIndex = 8
        FraDatoLabel.Text = "Regnskabsperiode"
        '
        'MomsPctLabel
        '
        MomsPctLabel.AutoSize = True
        MomsPctLabel.Location = New System.Drawing.Point(12, 128)
        MomsPctLabel.Name = "MomsPctLabel"
        MomsPctLabel.Size = New System.Drawing.Size(71, 13)
        MomsPctLabel.TabIndex = 14
        MomsPctLabel.Text = "Momsprocent"
        '
        'FraDatoDateTimePicker
        '
        Me.FraDatoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArsRegnskabBindingSource, "FraDato", True))
        Me.FraDatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FraDatoDateTimePicker.Location = New System.Drawing.Point(114, 76)
        Me.FraDatoDateTimePicker.Name = "FraDatoDateTimePicker"
        Me.FraDatoDateTimePicker.Size = New System.Drawing.Size(88, 20)
        Me.FraDatoDateTimePicker.TabIndex = 1
        '
        'ArsRegnskabBindingSource
        '
        Me.ArsRegnskabBindingSource.DataMember = "ArsRegnskab"
        Me.ArsRegnskabBindingSource.DataSource = Me.DsArsRegnskabEdit
        '
        'DsArsRegnskabEdit
        '
        Me.DsArsRegnskabEdit.DataSetName = "dsArsRegnskabEdit"
        Me.DsArsRegnskabEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TildatoDateTimePicker
        '
        Me.TildatoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArsRegnskabBindingSource, "Tildato", True))
        Me.TildatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TildatoDateTimePicker.Location = New System.Drawing.Point(208, 76)
        Me.TildatoDateTimePicker.Name = "TildatoDateTimePicker"
        Me.TildatoDateTimePicker.Size = New System.Drawing.Size(88, 20)
        Me.TildatoDateTimePicker.TabIndex = 2
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.Location = New System.Drawing.Point(218, 225)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(75, 23)
        Me.btnGem.TabIndex = 5
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFortryd.Location = New System.Drawing.Point(299, 225)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(75, 23)
        Me.btnFortryd.TabIndex = 6
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'ParentComboBox
        '
        Me.ParentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ArsRegnskabBindingSource, "Parent", True))
        Me.ParentComboBox.DataSource = Me.ArsRegnskabAfdelingBindingSource
        Me.ParentComboBox.DisplayMember = "ArsRegnskabNavn"
        Me.ParentComboBox.FormattingEnabled = True
        Me.ParentComboBox.Location = New System.Drawing.Point(138, 179)
        Me.ParentComboBox.Name = "ParentComboBox"
        Me.ParentComboBox.Size = New System.Drawing.Size(236, 21)
        Me.ParentComboBox.TabIndex = 4
        Me.ParentComboBox.ValueMember = "ArsRegnskabIdent"
        '
        'ArsRegnskabAfdelingBindingSource
        '
        Me.ArsRegnskabAfdelingBindingSource.DataMember = "ArsRegnskab_Afdeling"
        Me.ArsRegnskabAfdelingBindingSource.DataSource = Me.DsComboBox
        '
        'DsComboBox
        '
        Me.DsComboBox.DataSetName = "dsComboBox"
        Me.DsComboBox.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArsRegnskab_AfdelingTableAdapter
        '
        Me.ArsRegnskab_AfdelingTableAdapter.ClearBeforeFill = True
        '
        'ArsRegnskabTableAdapter
        '
        Me.ArsRegnskabTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ArsRegnskabTableAdapter = Me.ArsRegnskabTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BudgetTableAdapter = Nothing
        Me.TableAdapterManager.PrimoSaldiTableAdapter = Nothing
        Me.TableAdapterManager.TargetFasteKontiTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsArsRegnskabEditTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ArsRegnskabNavnTextBox
        '
        Me.ArsRegnskabNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArsRegnskabBindingSource, "ArsRegnskabNavn", True))
        Me.ArsRegnskabNavnTextBox.Location = New System.Drawing.Point(114, 31)
        Me.ArsRegnskabNavnTextBox.Name = "ArsRegnskabNavnTextBox"
        Me.ArsRegnskabNavnTextBox.Size = New System.Drawing.Size(260, 20)
        Me.ArsRegnskabNavnTextBox.TabIndex = 0
        '
        'MomsPctTextBox
        '
        Me.MomsPctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArsRegnskabBindingSource, "MomsPct", True))
        Me.MomsPctTextBox.Location = New System.Drawing.Point(114, 125)
        Me.MomsPctTextBox.Name = "MomsPctTextBox"
        Me.MomsPctTextBox.Size = New System.Drawing.Size(54, 20)
        Me.MomsPctTextBox.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(308, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Drift afsluttet"
        Me.Label1.Visible = False
        '
        'cbKopierKontoplan
        '
        Me.cbKopierKontoplan.AutoSize = True
        Me.cbKopierKontoplan.Location = New System.Drawing.Point(15, 181)
        Me.cbKopierKontoplan.Name = "cbKopierKontoplan"
        Me.cbKopierKontoplan.Size = New System.Drawing.Size(117, 17)
        Me.cbKopierKontoplan.TabIndex = 17
        Me.cbKopierKontoplan.Text = "Hent primosaldo fra"
        Me.cbKopierKontoplan.UseVisualStyleBackColor = True
        '
        'Regnskab_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFortryd
        Me.ClientSize = New System.Drawing.Size(385, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbKopierKontoplan)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(MomsPctLabel)
        Me.Controls.Add(Me.MomsPctTextBox)
        Me.Controls.Add(Me.ArsRegnskabNavnTextBox)
        Me.Controls.Add(Me.ParentComboBox)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.TildatoDateTimePicker)
        Me.Controls.Add(Me.btnGem)
        Me.Controls.Add(ArsRegnskabNavnLabel)
        Me.Controls.Add(FraDatoLabel)
        Me.Controls.Add(Me.FraDatoDateTimePicker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Regnskab_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Redigér regnskab"
        CType(Me.ArsRegnskabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArsRegnskabEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArsRegnskabAfdelingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsArsRegnskabEdit As IxdeRix.dsArsRegnskabEdit
    Friend WithEvents ArsRegnskabBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArsRegnskabTableAdapter As IxdeRix.dsArsRegnskabEditTableAdapters.ArsRegnskabTableAdapter
    Friend WithEvents FraDatoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TildatoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents TableAdapterManager As IxdeRix.dsArsRegnskabEditTableAdapters.TableAdapterManager
    Friend WithEvents ParentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ArsRegnskabAfdelingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsComboBox As IxdeRix.dsComboBox
    Friend WithEvents ArsRegnskab_AfdelingTableAdapter As IxdeRix.dsComboBoxTableAdapters.ArsRegnskab_AfdelingTableAdapter
    Friend WithEvents ArsRegnskabNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MomsPctTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbKopierKontoplan As System.Windows.Forms.CheckBox

End Class
