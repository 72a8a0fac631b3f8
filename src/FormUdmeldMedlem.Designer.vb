<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUdmeldMedlem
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
        Dim MedlemNummerLabel As System.Windows.Forms.Label
        Dim MedlemIndmeldDatoLabel As System.Windows.Forms.Label
        Dim MedlemUdmeldDatoLabel As System.Windows.Forms.Label
        Dim MedlemNavnLabel As System.Windows.Forms.Label
        Me.DsUdmeldMedlem = New IxdeRix.dsUdmeldMedlem()
        Me.MedlemmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlemmerTableAdapter = New IxdeRix.dsUdmeldMedlemTableAdapters.MedlemmerTableAdapter()
        Me.MedlemUdmeldDatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        MedlemNummerLabel = New System.Windows.Forms.Label()
        MedlemIndmeldDatoLabel = New System.Windows.Forms.Label()
        MedlemUdmeldDatoLabel = New System.Windows.Forms.Label()
        MedlemNavnLabel = New System.Windows.Forms.Label()
        CType(Me.DsUdmeldMedlem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MedlemNummerLabel
        '
        MedlemNummerLabel.AutoSize = True
        MedlemNummerLabel.Location = New System.Drawing.Point(14, 22)
        MedlemNummerLabel.Name = "MedlemNummerLabel"
        MedlemNummerLabel.Size = New System.Drawing.Size(18, 13)
        MedlemNummerLabel.TabIndex = 1
        MedlemNummerLabel.Text = "Nr"
        '
        'MedlemIndmeldDatoLabel
        '
        MedlemIndmeldDatoLabel.AutoSize = True
        MedlemIndmeldDatoLabel.Location = New System.Drawing.Point(14, 75)
        MedlemIndmeldDatoLabel.Name = "MedlemIndmeldDatoLabel"
        MedlemIndmeldDatoLabel.Size = New System.Drawing.Size(47, 13)
        MedlemIndmeldDatoLabel.TabIndex = 3
        MedlemIndmeldDatoLabel.Text = "Indmeldt"
        '
        'MedlemUdmeldDatoLabel
        '
        MedlemUdmeldDatoLabel.AutoSize = True
        MedlemUdmeldDatoLabel.Location = New System.Drawing.Point(14, 145)
        MedlemUdmeldDatoLabel.Name = "MedlemUdmeldDatoLabel"
        MedlemUdmeldDatoLabel.Size = New System.Drawing.Size(43, 13)
        MedlemUdmeldDatoLabel.TabIndex = 5
        MedlemUdmeldDatoLabel.Text = "Udmeld"
        '
        'MedlemNavnLabel
        '
        MedlemNavnLabel.AutoSize = True
        MedlemNavnLabel.Location = New System.Drawing.Point(14, 48)
        MedlemNavnLabel.Name = "MedlemNavnLabel"
        MedlemNavnLabel.Size = New System.Drawing.Size(33, 13)
        MedlemNavnLabel.TabIndex = 7
        MedlemNavnLabel.Text = "Navn"
        '
        'DsUdmeldMedlem
        '
        Me.DsUdmeldMedlem.DataSetName = "dsUdmeldMedlem"
        Me.DsUdmeldMedlem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MedlemmerBindingSource
        '
        Me.MedlemmerBindingSource.DataMember = "Medlemmer"
        Me.MedlemmerBindingSource.DataSource = Me.DsUdmeldMedlem
        '
        'MedlemmerTableAdapter
        '
        Me.MedlemmerTableAdapter.ClearBeforeFill = True
        '
        'MedlemUdmeldDatoDateTimePicker
        '
        Me.MedlemUdmeldDatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MedlemUdmeldDatoDateTimePicker.Location = New System.Drawing.Point(70, 141)
        Me.MedlemUdmeldDatoDateTimePicker.Name = "MedlemUdmeldDatoDateTimePicker"
        Me.MedlemUdmeldDatoDateTimePicker.Size = New System.Drawing.Size(88, 20)
        Me.MedlemUdmeldDatoDateTimePicker.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(64, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Aktive aftaler stoppes pr. udmeldelsesdato"
        '
        'ButtonOk
        '
        Me.ButtonOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.Location = New System.Drawing.Point(155, 223)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOk.TabIndex = 1
        Me.ButtonOk.Text = "&OK"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(236, 223)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 2
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemNummer", True))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(67, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemNavn", True))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(67, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MedlemmerBindingSource, "MedlemIndmeldDato", True))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(67, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Label4"
        '
        'FormUdmeldMedlem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 258)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(MedlemNavnLabel)
        Me.Controls.Add(MedlemUdmeldDatoLabel)
        Me.Controls.Add(Me.MedlemUdmeldDatoDateTimePicker)
        Me.Controls.Add(MedlemIndmeldDatoLabel)
        Me.Controls.Add(MedlemNummerLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormUdmeldMedlem"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Udmeld medlem"
        CType(Me.DsUdmeldMedlem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsUdmeldMedlem As IxdeRix.dsUdmeldMedlem
    Friend WithEvents MedlemmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemmerTableAdapter As IxdeRix.dsUdmeldMedlemTableAdapters.MedlemmerTableAdapter
    Friend WithEvents MedlemUdmeldDatoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonOk As Button
    Friend WithEvents ButtonFortryd As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
