<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Posteringliste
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
        Me.dsKasseKladde = New IxdeRix.dsKasseKladde()
        Me.PosteringOversigtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PosteringOversigtTableAdapter = New IxdeRix.dsKasseKladdeTableAdapters.PosteringOversigtTableAdapter()
        CType(Me.dsKasseKladde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosteringOversigtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsKasseKladde_PosteringOversigt"
        ReportDataSource1.Value = Me.PosteringOversigtBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.ReportPosteringListe.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 12)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(836, 740)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsKasseKladde
        '
        Me.dsKasseKladde.DataSetName = "dsKasseKladde"
        Me.dsKasseKladde.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PosteringOversigtBindingSource
        '
        Me.PosteringOversigtBindingSource.DataMember = "PosteringOversigt"
        Me.PosteringOversigtBindingSource.DataSource = Me.dsKasseKladde
        '
        'PosteringOversigtTableAdapter
        '
        Me.PosteringOversigtTableAdapter.ClearBeforeFill = True
        '
        'Posteringliste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 764)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Posteringliste"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Posteringsliste"
        CType(Me.dsKasseKladde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosteringOversigtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PosteringOversigtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsKasseKladde As IxdeRix.dsKasseKladde
    Friend WithEvents PosteringOversigtTableAdapter As IxdeRix.dsKasseKladdeTableAdapters.PosteringOversigtTableAdapter
End Class
