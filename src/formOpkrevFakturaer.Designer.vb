<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formOpkrevFakturaer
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
        Dim AntalLabel As System.Windows.Forms.Label
        Dim AntalLabel1 As System.Windows.Forms.Label
        Dim AntalLabel2 As System.Windows.Forms.Label
        Me.AntalMailTextBox = New System.Windows.Forms.TextBox()
        Me.AntalPapirTextBox = New System.Windows.Forms.TextBox()
        Me.AntalPBSTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonNej = New System.Windows.Forms.Button()
        Me.ButtonJa = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AntalFakturaTil_PbsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAcceptOpkrevning = New IxdeRix.dsAcceptOpkrevning()
        Me.AntalFakturaTil_PapirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AntalFakturaTil_MailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AntalFakturaTil_MailTableAdapter = New IxdeRix.dsAcceptOpkrevningTableAdapters.AntalFakturaTil_MailTableAdapter()
        Me.AntalFakturaTil_PapirTableAdapter = New IxdeRix.dsAcceptOpkrevningTableAdapters.AntalFakturaTil_PapirTableAdapter()
        Me.AntalFakturaTil_PbsTableAdapter = New IxdeRix.dsAcceptOpkrevningTableAdapters.AntalFakturaTil_PbsTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        AntalLabel = New System.Windows.Forms.Label()
        AntalLabel1 = New System.Windows.Forms.Label()
        AntalLabel2 = New System.Windows.Forms.Label()
        CType(Me.AntalFakturaTil_PbsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAcceptOpkrevning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AntalFakturaTil_PapirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AntalFakturaTil_MailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AntalLabel
        '
        AntalLabel.AutoSize = True
        AntalLabel.Location = New System.Drawing.Point(12, 81)
        AntalLabel.Name = "AntalLabel"
        AntalLabel.Size = New System.Drawing.Size(64, 13)
        AntalLabel.TabIndex = 1
        AntalLabel.Text = "Antal til print"
        '
        'AntalMailTextBox
        '
        Me.AntalMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AntalFakturaTil_MailBindingSource, "Antal", True))
        Me.AntalMailTextBox.Enabled = False
        Me.AntalMailTextBox.Location = New System.Drawing.Point(117, 52)
        Me.AntalMailTextBox.Name = "AntalMailTextBox"
        Me.AntalMailTextBox.Size = New System.Drawing.Size(41, 20)
        Me.AntalMailTextBox.TabIndex = 2
        '
        'AntalLabel1
        '
        AntalLabel1.AutoSize = True
        AntalLabel1.Location = New System.Drawing.Point(12, 55)
        AntalLabel1.Name = "AntalLabel1"
        AntalLabel1.Size = New System.Drawing.Size(62, 13)
        AntalLabel1.TabIndex = 2
        AntalLabel1.Text = "Antal til mail"
        '
        'AntalPapirTextBox
        '
        Me.AntalPapirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AntalFakturaTil_PapirBindingSource, "Antal", True))
        Me.AntalPapirTextBox.Enabled = False
        Me.AntalPapirTextBox.Location = New System.Drawing.Point(117, 78)
        Me.AntalPapirTextBox.Name = "AntalPapirTextBox"
        Me.AntalPapirTextBox.Size = New System.Drawing.Size(41, 20)
        Me.AntalPapirTextBox.TabIndex = 3
        '
        'AntalLabel2
        '
        AntalLabel2.AutoSize = True
        AntalLabel2.Location = New System.Drawing.Point(14, 107)
        AntalLabel2.Name = "AntalLabel2"
        AntalLabel2.Size = New System.Drawing.Size(65, 13)
        AntalLabel2.TabIndex = 4
        AntalLabel2.Text = "Antal til PBS"
        '
        'AntalPBSTextBox
        '
        Me.AntalPBSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AntalFakturaTil_PbsBindingSource, "Antal", True))
        Me.AntalPBSTextBox.Enabled = False
        Me.AntalPBSTextBox.Location = New System.Drawing.Point(117, 104)
        Me.AntalPBSTextBox.Name = "AntalPBSTextBox"
        Me.AntalPBSTextBox.Size = New System.Drawing.Size(41, 20)
        Me.AntalPBSTextBox.TabIndex = 5
        '
        'ButtonNej
        '
        Me.ButtonNej.Location = New System.Drawing.Point(140, 184)
        Me.ButtonNej.Name = "ButtonNej"
        Me.ButtonNej.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNej.TabIndex = 9
        Me.ButtonNej.Text = "&Nej"
        Me.ButtonNej.UseVisualStyleBackColor = True
        '
        'ButtonJa
        '
        Me.ButtonJa.Location = New System.Drawing.Point(59, 184)
        Me.ButtonJa.Name = "ButtonJa"
        Me.ButtonJa.Size = New System.Drawing.Size(75, 23)
        Me.ButtonJa.TabIndex = 10
        Me.ButtonJa.Text = "&Ja"
        Me.ButtonJa.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Vil du sende fakturaerne til opkrævning ?"
        '
        'AntalFakturaTil_PbsBindingSource
        '
        Me.AntalFakturaTil_PbsBindingSource.DataMember = "AntalFakturaTil Pbs"
        Me.AntalFakturaTil_PbsBindingSource.DataSource = Me.DsAcceptOpkrevning
        '
        'DsAcceptOpkrevning
        '
        Me.DsAcceptOpkrevning.DataSetName = "dsAcceptOpkrevning"
        Me.DsAcceptOpkrevning.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AntalFakturaTil_PapirBindingSource
        '
        Me.AntalFakturaTil_PapirBindingSource.DataMember = "AntalFakturaTil Papir"
        Me.AntalFakturaTil_PapirBindingSource.DataSource = Me.DsAcceptOpkrevning
        '
        'AntalFakturaTil_MailBindingSource
        '
        Me.AntalFakturaTil_MailBindingSource.DataMember = "AntalFakturaTil Mail"
        Me.AntalFakturaTil_MailBindingSource.DataSource = Me.DsAcceptOpkrevning
        '
        'AntalFakturaTil_MailTableAdapter
        '
        Me.AntalFakturaTil_MailTableAdapter.ClearBeforeFill = True
        '
        'AntalFakturaTil_PapirTableAdapter
        '
        Me.AntalFakturaTil_PapirTableAdapter.ClearBeforeFill = True
        '
        'AntalFakturaTil_PbsTableAdapter
        '
        Me.AntalFakturaTil_PbsTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Der ligger fakturaer til opkrævning"
        '
        'formOpkrevFakturaer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(245, 231)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonJa)
        Me.Controls.Add(Me.ButtonNej)
        Me.Controls.Add(AntalLabel2)
        Me.Controls.Add(Me.AntalPBSTextBox)
        Me.Controls.Add(AntalLabel1)
        Me.Controls.Add(Me.AntalPapirTextBox)
        Me.Controls.Add(AntalLabel)
        Me.Controls.Add(Me.AntalMailTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formOpkrevFakturaer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fakturaer til opkrævning ...."
        CType(Me.AntalFakturaTil_PbsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAcceptOpkrevning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AntalFakturaTil_PapirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AntalFakturaTil_MailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsAcceptOpkrevning As IxdeRix.dsAcceptOpkrevning
    Friend WithEvents AntalFakturaTil_MailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AntalFakturaTil_MailTableAdapter As IxdeRix.dsAcceptOpkrevningTableAdapters.AntalFakturaTil_MailTableAdapter
    Friend WithEvents AntalMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AntalFakturaTil_PapirBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AntalFakturaTil_PapirTableAdapter As IxdeRix.dsAcceptOpkrevningTableAdapters.AntalFakturaTil_PapirTableAdapter
    Friend WithEvents AntalPapirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AntalFakturaTil_PbsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AntalFakturaTil_PbsTableAdapter As IxdeRix.dsAcceptOpkrevningTableAdapters.AntalFakturaTil_PbsTableAdapter
    Friend WithEvents AntalPBSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNej As Button
    Friend WithEvents ButtonJa As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
