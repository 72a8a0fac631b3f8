<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMedlemskort
    Inherits System.Windows.Forms.Form

    'Form overrider dispose til at rense komponentlisten.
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

    'Krævet af Windows Form-designeren
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DsMedlemskort = New IxdeRix.dsMedlemskort()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.EnkeltMedlemTableAdapter = New IxdeRix.dsMedlemskortTableAdapters.EnkeltMedlemTableAdapter()
        Me.MedlemmerTableAdapter = New IxdeRix.dsMedlemskortTableAdapters.MedlemmerTableAdapter()
        CType(Me.DsMedlemskort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsMedlemskort
        '
        Me.DsMedlemskort.DataSetName = "dsMedlemskort"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.Medlemskort.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(718, 579)
        Me.ReportViewer1.TabIndex = 0
        '
        'EnkeltMedlemTableAdapter
        '
        Me.EnkeltMedlemTableAdapter.ClearBeforeFill = True
        '
        'MedlemmerTableAdapter
        '
        Me.MedlemmerTableAdapter.ClearBeforeFill = True
        '
        'frmMedlemskort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 579)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMedlemskort"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Medlemskort"
        CType(Me.DsMedlemskort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DsMedlemskort As IxdeRix.dsMedlemskort
    Friend WithEvents EnkeltMedlemTableAdapter As IxdeRix.dsMedlemskortTableAdapters.EnkeltMedlemTableAdapter
    Friend WithEvents MedlemmerTableAdapter As IxdeRix.dsMedlemskortTableAdapters.MedlemmerTableAdapter
End Class
