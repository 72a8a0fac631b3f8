<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formKommuneTilskud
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.AktivitetsTilskudDatoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsStatistik = New IxdeRix.dsStatistik
        Me.MedlemsTilskudDatoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.MedlemsTilskudPeriodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedlemsTilskudPeriodeTableAdapter = New IxdeRix.dsStatistikTableAdapters.MedlemsTilskudPeriodeTableAdapter
        Me.MedlemsTilskudDatoTableAdapter = New IxdeRix.dsStatistikTableAdapters.MedlemsTilskudDatoTableAdapter
        Me.AktivitetsTilskudPeriodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AktivitetsTilskudPeriodeTableAdapter = New IxdeRix.dsStatistikTableAdapters.AktivitetsTilskudPeriodeTableAdapter
        Me.AktivitetsTilskudDatoTableAdapter = New IxdeRix.dsStatistikTableAdapters.AktivitetsTilskudDatoTableAdapter
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.AktivitetsTilskudDatoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsStatistik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedlemsTilskudDatoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.MedlemsTilskudPeriodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AktivitetsTilskudPeriodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AktivitetsTilskudDatoBindingSource
        '
        Me.AktivitetsTilskudDatoBindingSource.DataMember = "AktivitetsTilskudDato"
        Me.AktivitetsTilskudDatoBindingSource.DataSource = Me.DsStatistik
        '
        'DsStatistik
        '
        Me.DsStatistik.DataSetName = "dsStatistik"
        Me.DsStatistik.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MedlemsTilskudDatoBindingSource
        '
        Me.MedlemsTilskudDatoBindingSource.DataMember = "MedlemsTilskudDato"
        Me.MedlemsTilskudDatoBindingSource.DataSource = Me.DsStatistik
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1056, 737)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1048, 711)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ansøgning"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "AktivitetsTilskud"
        ReportDataSource2.Value = Me.AktivitetsTilskudDatoBindingSource
        ReportDataSource1.Name = "MedlemsTilskud"
        ReportDataSource1.Value = Me.MedlemsTilskudDatoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.KommunalAnsogning.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1042, 705)
        Me.ReportViewer1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1048, 711)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Aktivitetstilskud"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ReportViewer3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1048, 711)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Medlemstilskud"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'MedlemsTilskudPeriodeBindingSource
        '
        Me.MedlemsTilskudPeriodeBindingSource.DataMember = "MedlemsTilskudPeriode"
        Me.MedlemsTilskudPeriodeBindingSource.DataSource = Me.DsStatistik
        '
        'MedlemsTilskudPeriodeTableAdapter
        '
        Me.MedlemsTilskudPeriodeTableAdapter.ClearBeforeFill = True
        '
        'MedlemsTilskudDatoTableAdapter
        '
        Me.MedlemsTilskudDatoTableAdapter.ClearBeforeFill = True
        '
        'AktivitetsTilskudPeriodeBindingSource
        '
        Me.AktivitetsTilskudPeriodeBindingSource.DataMember = "AktivitetsTilskudPeriode"
        Me.AktivitetsTilskudPeriodeBindingSource.DataSource = Me.DsStatistik
        '
        'AktivitetsTilskudPeriodeTableAdapter
        '
        Me.AktivitetsTilskudPeriodeTableAdapter.ClearBeforeFill = True
        '
        'AktivitetsTilskudDatoTableAdapter
        '
        Me.AktivitetsTilskudDatoTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "AktivitetsTilskudPeriode"
        ReportDataSource3.Value = Me.AktivitetsTilskudPeriodeBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "IxdeRix.repAktivitetsTilskudPeriode.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(1042, 705)
        Me.ReportViewer2.TabIndex = 1
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "MedlemsTilskud"
        ReportDataSource4.Value = Me.MedlemsTilskudPeriodeBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "IxdeRix.repMedlemsTilskud.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1048, 711)
        Me.ReportViewer3.TabIndex = 1
        '
        'formKommuneTilskud
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 761)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "formKommuneTilskud"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kommune tilskud"
        CType(Me.AktivitetsTilskudDatoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsStatistik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedlemsTilskudDatoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.MedlemsTilskudPeriodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AktivitetsTilskudPeriodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DsStatistik As IxdeRix.dsStatistik
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents MedlemsTilskudPeriodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemsTilskudPeriodeTableAdapter As IxdeRix.dsStatistikTableAdapters.MedlemsTilskudPeriodeTableAdapter
    Friend WithEvents MedlemsTilskudDatoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemsTilskudDatoTableAdapter As IxdeRix.dsStatistikTableAdapters.MedlemsTilskudDatoTableAdapter
    Friend WithEvents AktivitetsTilskudDatoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AktivitetsTilskudPeriodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AktivitetsTilskudPeriodeTableAdapter As IxdeRix.dsStatistikTableAdapters.AktivitetsTilskudPeriodeTableAdapter
    Friend WithEvents AktivitetsTilskudDatoTableAdapter As IxdeRix.dsStatistikTableAdapters.AktivitetsTilskudDatoTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
End Class
