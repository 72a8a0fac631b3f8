<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repFakturaKladde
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repFakturaKladde))
        Me.FakturaKladdeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKasseKladde = New IxdeRix.dsKasseKladde()
        Me.rvFakturaKladder = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FakturaKladdeTableAdapter = New IxdeRix.dsKasseKladdeTableAdapters.FakturaKladdeTableAdapter()
        CType(Me.FakturaKladdeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKasseKladde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FakturaKladdeBindingSource
        '
        Me.FakturaKladdeBindingSource.DataMember = "FakturaKladde"
        Me.FakturaKladdeBindingSource.DataSource = Me.DsKasseKladde
        '
        'DsKasseKladde
        '
        Me.DsKasseKladde.DataSetName = "dsKasseKladde"
        Me.DsKasseKladde.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rvFakturaKladder
        '
        Me.rvFakturaKladder.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsForeningStamData_System"
        ReportDataSource2.Name = "dsKasseKladde_FakturaKladde"
        ReportDataSource2.Value = Me.FakturaKladdeBindingSource
        Me.rvFakturaKladder.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rvFakturaKladder.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rvFakturaKladder.LocalReport.ReportEmbeddedResource = "IxdeRix.repFakturaKladde.rdlc"
        Me.rvFakturaKladder.Location = New System.Drawing.Point(0, 0)
        Me.rvFakturaKladder.Name = "rvFakturaKladder"
        Me.rvFakturaKladder.Size = New System.Drawing.Size(774, 671)
        Me.rvFakturaKladder.TabIndex = 0
        '
        'FakturaKladdeTableAdapter
        '
        Me.FakturaKladdeTableAdapter.ClearBeforeFill = True
        '
        'repFakturaKladde
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 671)
        Me.Controls.Add(Me.rvFakturaKladder)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "repFakturaKladde"
        Me.ShowInTaskbar = False
        Me.Text = "Fakturakladder"
        CType(Me.FakturaKladdeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKasseKladde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rvFakturaKladder As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DsKasseKladde As IxdeRix.dsKasseKladde
    Friend WithEvents FakturaKladdeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FakturaKladdeTableAdapter As IxdeRix.dsKasseKladdeTableAdapters.FakturaKladdeTableAdapter
End Class
