<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSkiftMedie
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
        Dim OpkrevMedieLabel As System.Windows.Forms.Label
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.LangPosteringTextLabel2 = New System.Windows.Forms.Label()
        Me.SkiftMedieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsOpkrevning = New IxdeRix.dsOpkrevning()
        Me.OpkrevMedieComboBox = New System.Windows.Forms.ComboBox()
        Me.SystemOpkrevningsMetodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DslookupOpkrevningsmetode = New IxdeRix.dsMedlem()
        Me.SystemOpkrevningsMetodeTableAdapter = New IxdeRix.dsMedlemTableAdapters.SystemOpkrevningsMetodeTableAdapter()
        Me.SkiftMedieTableAdapter = New IxdeRix.dsOpkrevningTableAdapters.SkiftMedieTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsOpkrevningTableAdapters.TableAdapterManager()
        OpkrevMedieLabel = New System.Windows.Forms.Label()
        CType(Me.SkiftMedieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOpkrevning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemOpkrevningsMetodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DslookupOpkrevningsmetode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpkrevMedieLabel
        '
        OpkrevMedieLabel.AutoSize = True
        OpkrevMedieLabel.Location = New System.Drawing.Point(12, 51)
        OpkrevMedieLabel.Name = "OpkrevMedieLabel"
        OpkrevMedieLabel.Size = New System.Drawing.Size(66, 13)
        OpkrevMedieLabel.TabIndex = 7
        OpkrevMedieLabel.Text = "Opkræv via "
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(136, 85)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 0
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(217, 85)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 1
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'LangPosteringTextLabel2
        '
        Me.LangPosteringTextLabel2.AutoSize = True
        Me.LangPosteringTextLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SkiftMedieBindingSource, "LangPosteringText", True))
        Me.LangPosteringTextLabel2.Location = New System.Drawing.Point(12, 9)
        Me.LangPosteringTextLabel2.Name = "LangPosteringTextLabel2"
        Me.LangPosteringTextLabel2.Size = New System.Drawing.Size(39, 13)
        Me.LangPosteringTextLabel2.TabIndex = 7
        Me.LangPosteringTextLabel2.Text = "Label1"
        '
        'SkiftMedieBindingSource
        '
        Me.SkiftMedieBindingSource.DataMember = "SkiftMedie"
        Me.SkiftMedieBindingSource.DataSource = Me.DsOpkrevning
        '
        'DsOpkrevning
        '
        Me.DsOpkrevning.DataSetName = "dsOpkrevning"
        Me.DsOpkrevning.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpkrevMedieComboBox
        '
        Me.OpkrevMedieComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SkiftMedieBindingSource, "OpkrevMedie", True))
        Me.OpkrevMedieComboBox.DataSource = Me.SystemOpkrevningsMetodeBindingSource
        Me.OpkrevMedieComboBox.DisplayMember = "OpkrevningsMetodeText"
        Me.OpkrevMedieComboBox.FormattingEnabled = True
        Me.OpkrevMedieComboBox.Location = New System.Drawing.Point(95, 48)
        Me.OpkrevMedieComboBox.Name = "OpkrevMedieComboBox"
        Me.OpkrevMedieComboBox.Size = New System.Drawing.Size(197, 21)
        Me.OpkrevMedieComboBox.TabIndex = 8
        Me.OpkrevMedieComboBox.ValueMember = "Opkrevningsmetode"
        '
        'SystemOpkrevningsMetodeBindingSource
        '
        Me.SystemOpkrevningsMetodeBindingSource.DataMember = "SystemOpkrevningsMetode"
        Me.SystemOpkrevningsMetodeBindingSource.DataSource = Me.DslookupOpkrevningsmetode
        '
        'DslookupOpkrevningsmetode
        '
        Me.DslookupOpkrevningsmetode.DataSetName = "dslookupOpkrevningsmetode"
        Me.DslookupOpkrevningsmetode.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SystemOpkrevningsMetodeTableAdapter
        '
        Me.SystemOpkrevningsMetodeTableAdapter.ClearBeforeFill = True
        '
        'SkiftMedieTableAdapter
        '
        Me.SkiftMedieTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.SkiftMedieTableAdapter = Me.SkiftMedieTableAdapter
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsOpkrevningTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'formSkiftMedie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFortryd
        Me.ClientSize = New System.Drawing.Size(304, 120)
        Me.ControlBox = False
        Me.Controls.Add(OpkrevMedieLabel)
        Me.Controls.Add(Me.OpkrevMedieComboBox)
        Me.Controls.Add(Me.LangPosteringTextLabel2)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formSkiftMedie"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Skift opkrævningsmedie"
        CType(Me.SkiftMedieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOpkrevning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemOpkrevningsMetodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DslookupOpkrevningsmetode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents DsOpkrevning As IxdeRix.dsOpkrevning
    Friend WithEvents SkiftMedieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SkiftMedieTableAdapter As IxdeRix.dsOpkrevningTableAdapters.SkiftMedieTableAdapter
    Friend WithEvents LangPosteringTextLabel2 As System.Windows.Forms.Label
    Friend WithEvents TableAdapterManager As IxdeRix.dsOpkrevningTableAdapters.TableAdapterManager
    Friend WithEvents OpkrevMedieComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DslookupOpkrevningsmetode As IxdeRix.dsMedlem
    Friend WithEvents SystemOpkrevningsMetodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SystemOpkrevningsMetodeTableAdapter As IxdeRix.dsMedlemTableAdapters.SystemOpkrevningsMetodeTableAdapter
End Class
