<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DriftRegnskabRapport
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
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.PeriodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsRegnskab = New IxdeRix.dsRegnskab()
        Me.SystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsForeningStamData = New IxdeRix.dsForeningStamData()
        Me.DriftBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SystemTableAdapter = New IxdeRix.dsForeningStamDataTableAdapters.ForeningTableAdapter()
        Me.AarsRegnskabDriftTableAdapter = New IxdeRix.dsRegnskabTableAdapters.AarsRegnskabDriftTableAdapter()
        Me.DriftRapportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRegnskabView = New IxdeRix.dsRegnskabView()
        Me.DriftRapportTableAdapter = New IxdeRix.dsRegnskabViewTableAdapters.DriftRapportTableAdapter()
        CType(Me.PeriodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsRegnskab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsForeningStamData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriftBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriftRapportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRegnskabView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PeriodeBindingSource
        '
        Me.PeriodeBindingSource.DataMember = "Periode"
        Me.PeriodeBindingSource.DataSource = Me.dsRegnskab
        '
        'dsRegnskab
        '
        Me.dsRegnskab.DataSetName = "dsRegnskab"
        Me.dsRegnskab.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SystemBindingSource
        '
        Me.SystemBindingSource.DataMember = "Forening"
        Me.SystemBindingSource.DataSource = Me.dsForeningStamData
        '
        'dsForeningStamData
        '
        Me.dsForeningStamData.DataSetName = "dsForeningStamData"
        Me.dsForeningStamData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DriftBindingSource
        '
        Me.DriftBindingSource.DataMember = "AarsRegnskabDrift"
        Me.DriftBindingSource.DataSource = Me.dsRegnskab
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "dsRegnskab_Periode"
        ReportDataSource4.Value = Me.PeriodeBindingSource
        ReportDataSource5.Name = "dsForeningStamData_System"
        ReportDataSource5.Value = Me.SystemBindingSource
        ReportDataSource6.Name = "dsRegnskab_DriftRegnskab"
        ReportDataSource6.Value = Me.DriftRapportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.DriftRegnskab.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1235, 715)
        Me.ReportViewer1.TabIndex = 0
        '
        'SystemTableAdapter
        '
        Me.SystemTableAdapter.ClearBeforeFill = True
        '
        'AarsRegnskabDriftTableAdapter
        '
        Me.AarsRegnskabDriftTableAdapter.ClearBeforeFill = True
        '
        'DriftRapportBindingSource
        '
        Me.DriftRapportBindingSource.DataMember = "DriftRapport"
        Me.DriftRapportBindingSource.DataSource = Me.DsRegnskabView
        '
        'DsRegnskabView
        '
        Me.DsRegnskabView.DataSetName = "dsRegnskabView"
        Me.DsRegnskabView.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DriftRapportTableAdapter
        '
        Me.DriftRapportTableAdapter.ClearBeforeFill = True
        '
        'DriftRegnskabRapport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1235, 715)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DriftRegnskabRapport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Driftsrapport"
        CType(Me.PeriodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsRegnskab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsForeningStamData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriftBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriftRapportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRegnskabView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DriftBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsRegnskab As IxdeRix.dsRegnskab
    Friend WithEvents PeriodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsForeningStamData As IxdeRix.dsForeningStamData
    Friend WithEvents SystemTableAdapter As IxdeRix.dsForeningStamDataTableAdapters.ForeningTableAdapter
    Friend WithEvents AarsRegnskabDriftTableAdapter As IxdeRix.dsRegnskabTableAdapters.AarsRegnskabDriftTableAdapter
    Friend WithEvents DsRegnskabView As IxdeRix.dsRegnskabView
    Friend WithEvents DriftRapportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DriftRapportTableAdapter As IxdeRix.dsRegnskabViewTableAdapters.DriftRapportTableAdapter
End Class
