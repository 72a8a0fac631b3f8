<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AarsRegnskabViewer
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsRegnskab = New IxdeRix.dsRegnskab()
        Me.KontoplanHierakiskBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontoplanHierakiskTableAdapter = New IxdeRix.dsRegnskabTableAdapters.KontoplanHierakiskTableAdapter()
        CType(Me.dsRegnskab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontoplanHierakiskBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsRegnskab"
        ReportDataSource1.Value = Me.KontoplanHierakiskBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.AarsRegnskab.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1161, 736)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsRegnskab
        '
        Me.dsRegnskab.DataSetName = "dsRegnskab"
        Me.dsRegnskab.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KontoplanHierakiskBindingSource
        '
        Me.KontoplanHierakiskBindingSource.DataMember = "KontoplanHierakisk"
        Me.KontoplanHierakiskBindingSource.DataSource = Me.dsRegnskab
        '
        'KontoplanHierakiskTableAdapter
        '
        Me.KontoplanHierakiskTableAdapter.ClearBeforeFill = True
        '
        'AarsRegnskabViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1161, 736)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "AarsRegnskabViewer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Årsregnskab"
        CType(Me.dsRegnskab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontoplanHierakiskBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KontoplanHierakiskBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsRegnskab As IxdeRix.dsRegnskab
    Friend WithEvents KontoplanHierakiskTableAdapter As IxdeRix.dsRegnskabTableAdapters.KontoplanHierakiskTableAdapter
End Class
