<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Afdeling_Edit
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
        Dim AfdelingIDLabel As System.Windows.Forms.Label
        Dim AfdelingNavnLabel As System.Windows.Forms.Label
        Dim AktivtRegnskabIDLabel As System.Windows.Forms.Label
        Me.btnGem = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.AfdelingIDTextBox = New System.Windows.Forms.TextBox()
        Me.AfdelingNavnTextBox = New System.Windows.Forms.TextBox()
        Me.AktivtRegnskabIDTextBox = New System.Windows.Forms.TextBox()
        Me.AfdelingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAfdeling_Edit = New IxdeRix.dsAfdeling_Edit()
        Me.AfdelingTableAdapter = New IxdeRix.dsAfdeling_EditTableAdapters.AfdelingTableAdapter()
        AfdelingIDLabel = New System.Windows.Forms.Label()
        AfdelingNavnLabel = New System.Windows.Forms.Label()
        AktivtRegnskabIDLabel = New System.Windows.Forms.Label()
        CType(Me.AfdelingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAfdeling_Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AfdelingIDLabel
        '
        AfdelingIDLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        AfdelingIDLabel.AutoSize = True
        AfdelingIDLabel.Location = New System.Drawing.Point(2, 41)
        AfdelingIDLabel.Name = "AfdelingIDLabel"
        AfdelingIDLabel.Size = New System.Drawing.Size(62, 13)
        AfdelingIDLabel.TabIndex = 3
        AfdelingIDLabel.Text = "Afdeling ID:"
        AfdelingIDLabel.Visible = False
        '
        'AfdelingNavnLabel
        '
        AfdelingNavnLabel.AutoSize = True
        AfdelingNavnLabel.Location = New System.Drawing.Point(12, 15)
        AfdelingNavnLabel.Name = "AfdelingNavnLabel"
        AfdelingNavnLabel.Size = New System.Drawing.Size(77, 13)
        AfdelingNavnLabel.TabIndex = 5
        AfdelingNavnLabel.Text = "Afdeling Navn:"
        '
        'AktivtRegnskabIDLabel
        '
        AktivtRegnskabIDLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        AktivtRegnskabIDLabel.AutoSize = True
        AktivtRegnskabIDLabel.Location = New System.Drawing.Point(156, 41)
        AktivtRegnskabIDLabel.Name = "AktivtRegnskabIDLabel"
        AktivtRegnskabIDLabel.Size = New System.Drawing.Size(103, 13)
        AktivtRegnskabIDLabel.TabIndex = 7
        AktivtRegnskabIDLabel.Text = "Aktivt Regnskab ID:"
        AktivtRegnskabIDLabel.Visible = False
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnGem.Location = New System.Drawing.Point(123, 67)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(95, 23)
        Me.btnGem.TabIndex = 0
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFortryd.Location = New System.Drawing.Point(224, 67)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(95, 23)
        Me.btnFortryd.TabIndex = 1
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'AfdelingIDTextBox
        '
        Me.AfdelingIDTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AfdelingIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "AfdelingID", True))
        Me.AfdelingIDTextBox.Location = New System.Drawing.Point(70, 38)
        Me.AfdelingIDTextBox.Name = "AfdelingIDTextBox"
        Me.AfdelingIDTextBox.Size = New System.Drawing.Size(48, 20)
        Me.AfdelingIDTextBox.TabIndex = 4
        Me.AfdelingIDTextBox.Visible = False
        '
        'AfdelingNavnTextBox
        '
        Me.AfdelingNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "AfdelingNavn", True))
        Me.AfdelingNavnTextBox.Location = New System.Drawing.Point(121, 12)
        Me.AfdelingNavnTextBox.Name = "AfdelingNavnTextBox"
        Me.AfdelingNavnTextBox.Size = New System.Drawing.Size(198, 20)
        Me.AfdelingNavnTextBox.TabIndex = 6
        '
        'AktivtRegnskabIDTextBox
        '
        Me.AktivtRegnskabIDTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AktivtRegnskabIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfdelingBindingSource, "AktivtRegnskabID", True))
        Me.AktivtRegnskabIDTextBox.Location = New System.Drawing.Point(265, 38)
        Me.AktivtRegnskabIDTextBox.Name = "AktivtRegnskabIDTextBox"
        Me.AktivtRegnskabIDTextBox.Size = New System.Drawing.Size(48, 20)
        Me.AktivtRegnskabIDTextBox.TabIndex = 8
        Me.AktivtRegnskabIDTextBox.Visible = False
        '
        'AfdelingBindingSource
        '
        Me.AfdelingBindingSource.DataMember = "Afdeling"
        Me.AfdelingBindingSource.DataSource = Me.DsAfdeling_Edit
        '
        'DsAfdeling_Edit
        '
        Me.DsAfdeling_Edit.DataSetName = "dsAfdeling_Edit"
        Me.DsAfdeling_Edit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AfdelingTableAdapter
        '
        Me.AfdelingTableAdapter.ClearBeforeFill = True
        '
        'Afdeling_Edit
        '
        Me.AcceptButton = Me.btnGem
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFortryd
        Me.ClientSize = New System.Drawing.Size(331, 102)
        Me.ControlBox = False
        Me.Controls.Add(AfdelingIDLabel)
        Me.Controls.Add(Me.AfdelingIDTextBox)
        Me.Controls.Add(AfdelingNavnLabel)
        Me.Controls.Add(Me.AfdelingNavnTextBox)
        Me.Controls.Add(AktivtRegnskabIDLabel)
        Me.Controls.Add(Me.AktivtRegnskabIDTextBox)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Afdeling_Edit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Afdeling_Edit"
        CType(Me.AfdelingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAfdeling_Edit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents DsAfdeling_Edit As IxdeRix.dsAfdeling_Edit
    Friend WithEvents AfdelingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AfdelingTableAdapter As IxdeRix.dsAfdeling_EditTableAdapters.AfdelingTableAdapter
    Friend WithEvents AfdelingIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AfdelingNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AktivtRegnskabIDTextBox As System.Windows.Forms.TextBox
End Class
