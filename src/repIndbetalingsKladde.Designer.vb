<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repIndbetalingsKladde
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repIndbetalingsKladde))
        Me.IndbetalingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsKasseKladde = New IxdeRix.dsKasseKladde()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.IndbetalingTableAdapter = New IxdeRix.dsKasseKladdeTableAdapters.IndbetalingTableAdapter()
        CType(Me.IndbetalingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsKasseKladde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IndbetalingBindingSource
        '
        Me.IndbetalingBindingSource.DataMember = "Indbetaling"
        Me.IndbetalingBindingSource.DataSource = Me.dsKasseKladde
        '
        'dsKasseKladde
        '
        Me.dsKasseKladde.DataSetName = "dsKasseKladde"
        Me.dsKasseKladde.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "dsKasseKladde_Indbetaling"
        ReportDataSource2.Value = Me.IndbetalingBindingSource
        ReportDataSource1.Name = "dsForeningStamData_System"
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.repIndbetalingsKladde.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(943, 626)
        Me.ReportViewer1.TabIndex = 0
        '
        'IndbetalingTableAdapter
        '
        Me.IndbetalingTableAdapter.ClearBeforeFill = True
        '
        'repIndbetalingsKladde
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 626)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "repIndbetalingsKladde"
        Me.ShowInTaskbar = False
        Me.Text = "Indbetalingskladder"
        CType(Me.IndbetalingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsKasseKladde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents IndbetalingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsKasseKladde As IxdeRix.dsKasseKladde
    Friend WithEvents IndbetalingTableAdapter As IxdeRix.dsKasseKladdeTableAdapters.IndbetalingTableAdapter
End Class
