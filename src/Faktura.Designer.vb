<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Faktura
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
        Me.FaktBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFaktura = New IxdeRix.dsFaktura()
        Me.FakturaTeksterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FaktTableAdapter = New IxdeRix.dsFakturaTableAdapters.FaktTableAdapter()
        Me.FakturaTeksterTableAdapter = New IxdeRix.dsFakturaTableAdapters.FakturaTeksterTableAdapter()
        Me.dsForeningStamData = New IxdeRix.dsForeningStamData()
        Me.LogoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogoTableAdapter = New IxdeRix.dsForeningStamDataTableAdapters.LogoTableAdapter()
        CType(Me.FaktBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FakturaTeksterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsForeningStamData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FaktBindingSource
        '
        Me.FaktBindingSource.DataMember = "Fakt"
        Me.FaktBindingSource.DataSource = Me.dsFaktura
        '
        'dsFaktura
        '
        Me.dsFaktura.DataSetName = "dsFaktura"
        Me.dsFaktura.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FakturaTeksterBindingSource
        '
        Me.FakturaTeksterBindingSource.DataMember = "FakturaTekster"
        Me.FakturaTeksterBindingSource.DataSource = Me.dsFaktura
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.StdFaktura.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 12)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1006, 742)
        Me.ReportViewer1.TabIndex = 0
        '
        'FaktTableAdapter
        '
        Me.FaktTableAdapter.ClearBeforeFill = True
        '
        'FakturaTeksterTableAdapter
        '
        Me.FakturaTeksterTableAdapter.ClearBeforeFill = True
        '
        'dsForeningStamData
        '
        Me.dsForeningStamData.DataSetName = "dsForeningStamData"
        Me.dsForeningStamData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LogoBindingSource
        '
        Me.LogoBindingSource.DataMember = "Logo"
        Me.LogoBindingSource.DataSource = Me.dsForeningStamData
        '
        'LogoTableAdapter
        '
        Me.LogoTableAdapter.ClearBeforeFill = True
        '
        'Faktura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 766)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MinimizeBox = False
        Me.Name = "Faktura"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Faktura"
        CType(Me.FaktBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FakturaTeksterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsForeningStamData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsFaktura As IxdeRix.dsFaktura
    Friend WithEvents FaktBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FaktTableAdapter As IxdeRix.dsFakturaTableAdapters.FaktTableAdapter
    Friend WithEvents FakturaTeksterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FakturaTeksterTableAdapter As IxdeRix.dsFakturaTableAdapters.FakturaTeksterTableAdapter
    Friend WithEvents LogoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsForeningStamData As IxdeRix.dsForeningStamData
    Friend WithEvents LogoTableAdapter As IxdeRix.dsForeningStamDataTableAdapters.LogoTableAdapter
End Class
