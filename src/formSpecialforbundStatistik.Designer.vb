<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSpecialforbundStatistik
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.SpecialForbundPeriodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsStatistik = New IxdeRix.dsStatistik()
        Me.SFMedlemmerDatoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonLuk = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SpecialForbundDatoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecialForbundDatoTableAdapter = New IxdeRix.dsStatistikTableAdapters.SpecialForbundDatoTableAdapter()
        Me.SpecialForbundPeriodeTableAdapter = New IxdeRix.dsStatistikTableAdapters.SpecialForbundPeriodeTableAdapter()
        Me.SF_MedlemmerDatoTableAdapter = New IxdeRix.dsStatistikTableAdapters.SF_MedlemmerDatoTableAdapter()
        Me.SFMedlemmerPeriodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SF_MedlemmerPeriodeTableAdapter = New IxdeRix.dsStatistikTableAdapters.SF_MedlemmerPeriodeTableAdapter()
        CType(Me.SpecialForbundPeriodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsStatistik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFMedlemmerDatoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialForbundDatoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFMedlemmerPeriodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SpecialForbundPeriodeBindingSource
        '
        Me.SpecialForbundPeriodeBindingSource.DataMember = "SpecialForbundPeriode"
        Me.SpecialForbundPeriodeBindingSource.DataSource = Me.dsStatistik
        '
        'dsStatistik
        '
        Me.dsStatistik.DataSetName = "dsStatistik"
        Me.dsStatistik.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SFMedlemmerDatoBindingSource
        '
        Me.SFMedlemmerDatoBindingSource.DataMember = "SF_MedlemmerDato"
        Me.SFMedlemmerDatoBindingSource.DataSource = Me.dsStatistik
        '
        'ButtonLuk
        '
        Me.ButtonLuk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonLuk.Location = New System.Drawing.Point(777, 678)
        Me.ButtonLuk.Name = "ButtonLuk"
        Me.ButtonLuk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLuk.TabIndex = 0
        Me.ButtonLuk.Text = "&Luk"
        Me.ButtonLuk.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "StatistikSpecialForbund"
        ReportDataSource1.Value = Me.SpecialForbundPeriodeBindingSource
        ReportDataSource2.Name = "SF_Medlemmer"
        ReportDataSource2.Value = Me.SFMedlemmerPeriodeBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.SpecialForbund.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 12)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(840, 660)
        Me.ReportViewer1.TabIndex = 1
        '
        'SpecialForbundDatoBindingSource
        '
        Me.SpecialForbundDatoBindingSource.DataMember = "SpecialForbundDato"
        Me.SpecialForbundDatoBindingSource.DataSource = Me.dsStatistik
        '
        'SpecialForbundDatoTableAdapter
        '
        Me.SpecialForbundDatoTableAdapter.ClearBeforeFill = True
        '
        'SpecialForbundPeriodeTableAdapter
        '
        Me.SpecialForbundPeriodeTableAdapter.ClearBeforeFill = True
        '
        'SF_MedlemmerDatoTableAdapter
        '
        Me.SF_MedlemmerDatoTableAdapter.ClearBeforeFill = True
        '
        'SFMedlemmerPeriodeBindingSource
        '
        Me.SFMedlemmerPeriodeBindingSource.DataMember = "SF_MedlemmerPeriode"
        Me.SFMedlemmerPeriodeBindingSource.DataSource = Me.dsStatistik
        '
        'SF_MedlemmerPeriodeTableAdapter
        '
        Me.SF_MedlemmerPeriodeTableAdapter.ClearBeforeFill = True
        '
        'formSpecialforbundStatistik
        '
        Me.AcceptButton = Me.ButtonLuk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonLuk
        Me.ClientSize = New System.Drawing.Size(864, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.ButtonLuk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formSpecialforbundStatistik"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medlemopsgørelse til Hovedforbund"
        CType(Me.SpecialForbundPeriodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsStatistik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFMedlemmerDatoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialForbundDatoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFMedlemmerPeriodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonLuk As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents SpecialForbundDatoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsStatistik As IxdeRix.dsStatistik
    Friend WithEvents SpecialForbundDatoTableAdapter As IxdeRix.dsStatistikTableAdapters.SpecialForbundDatoTableAdapter
    Friend WithEvents SpecialForbundPeriodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpecialForbundPeriodeTableAdapter As IxdeRix.dsStatistikTableAdapters.SpecialForbundPeriodeTableAdapter
    Friend WithEvents SFMedlemmerDatoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SF_MedlemmerDatoTableAdapter As IxdeRix.dsStatistikTableAdapters.SF_MedlemmerDatoTableAdapter
    Friend WithEvents SFMedlemmerPeriodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SF_MedlemmerPeriodeTableAdapter As IxdeRix.dsStatistikTableAdapters.SF_MedlemmerPeriodeTableAdapter
End Class
