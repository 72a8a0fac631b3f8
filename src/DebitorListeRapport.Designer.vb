<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DebitorListeRapport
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

    'NOTE: Den følgende procedure er nødvendig for Windows Form-designeren
    'Den kan ændres ved hjælp af Windows Form-designeren.  
    'Lav ikke ændringer i den ved hjælp af kodeditoren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DebitorerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsRegnskab = New IxdeRix.dsRegnskab()
        Me.ReportHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsForeningStamData = New IxdeRix.dsForeningStamData()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DebitorerTableAdapter = New IxdeRix.dsRegnskabTableAdapters.DebitorerTableAdapter()
        Me.ReportHeaderTableAdapter = New IxdeRix.dsForeningStamDataTableAdapters.ReportHeaderTableAdapter()
        CType(Me.DebitorerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsRegnskab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsForeningStamData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DebitorerBindingSource
        '
        Me.DebitorerBindingSource.DataMember = "Debitorer"
        Me.DebitorerBindingSource.DataSource = Me.dsRegnskab
        '
        'dsRegnskab
        '
        Me.dsRegnskab.DataSetName = "dsRegnskab"
        Me.dsRegnskab.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeaderBindingSource
        '
        Me.ReportHeaderBindingSource.DataMember = "ReportHeader"
        Me.ReportHeaderBindingSource.DataSource = Me.dsForeningStamData
        '
        'dsForeningStamData
        '
        Me.dsForeningStamData.DataSetName = "dsForeningStamData"
        Me.dsForeningStamData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsRegnskab_Debitorer"
        ReportDataSource1.Value = Me.DebitorerBindingSource
        ReportDataSource2.Name = "ReportHeader"
        ReportDataSource2.Value = Me.ReportHeaderBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdeRix.DebitorListe.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(718, 579)
        Me.ReportViewer1.TabIndex = 0
        '
        'DebitorerTableAdapter
        '
        Me.DebitorerTableAdapter.ClearBeforeFill = True
        '
        'ReportHeaderTableAdapter
        '
        Me.ReportHeaderTableAdapter.ClearBeforeFill = True
        '
        'DebitorListeRapport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 579)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DebitorListeRapport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Debitorliste"
        CType(Me.DebitorerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsRegnskab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsForeningStamData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DebitorerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsRegnskab As IxdeRix.dsRegnskab
    Friend WithEvents ReportHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsForeningStamData As IxdeRix.dsForeningStamData
    Friend WithEvents DebitorerTableAdapter As IxdeRix.dsRegnskabTableAdapters.DebitorerTableAdapter
    Friend WithEvents ReportHeaderTableAdapter As IxdeRix.dsForeningStamDataTableAdapters.ReportHeaderTableAdapter
End Class
