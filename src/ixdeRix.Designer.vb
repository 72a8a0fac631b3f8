<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formIxdeRix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formIxdeRix))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MedlemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KatalogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegnskabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KassekladdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpsætningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontoplanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfslutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsForeningStamData = New IxdeRix.dsForeningStamData()
        Me.SystemTableAdapter = New IxdeRix.dsForeningStamDataTableAdapters.ForeningTableAdapter()
        Me.TableAdapterManager = New IxdeRix.dsForeningStamDataTableAdapters.TableAdapterManager()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsForeningStamData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MedlemToolStripMenuItem, Me.KatalogToolStripMenuItem, Me.RegnskabToolStripMenuItem, Me.KassekladdeToolStripMenuItem, Me.OpsætningToolStripMenuItem, Me.KontoplanToolStripMenuItem, Me.AfslutToolStripMenuItem, Me.AboutToolStripMenuItem, Me.SendMailToolStripMenuItem, Me.TestToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(822, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MedlemToolStripMenuItem
        '
        Me.MedlemToolStripMenuItem.Name = "MedlemToolStripMenuItem"
        Me.MedlemToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.MedlemToolStripMenuItem.Text = "Medlem"
        '
        'KatalogToolStripMenuItem
        '
        Me.KatalogToolStripMenuItem.Name = "KatalogToolStripMenuItem"
        Me.KatalogToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.KatalogToolStripMenuItem.Text = "Katalog"
        '
        'RegnskabToolStripMenuItem
        '
        Me.RegnskabToolStripMenuItem.Name = "RegnskabToolStripMenuItem"
        Me.RegnskabToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.RegnskabToolStripMenuItem.Text = "Regnskab"
        '
        'KassekladdeToolStripMenuItem
        '
        Me.KassekladdeToolStripMenuItem.Name = "KassekladdeToolStripMenuItem"
        Me.KassekladdeToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.KassekladdeToolStripMenuItem.Text = "Kassekladde"
        '
        'OpsætningToolStripMenuItem
        '
        Me.OpsætningToolStripMenuItem.Name = "OpsætningToolStripMenuItem"
        Me.OpsætningToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.OpsætningToolStripMenuItem.Text = "Opsætning"
        '
        'KontoplanToolStripMenuItem
        '
        Me.KontoplanToolStripMenuItem.Name = "KontoplanToolStripMenuItem"
        Me.KontoplanToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.KontoplanToolStripMenuItem.Text = "Kontoplan"
        Me.KontoplanToolStripMenuItem.Visible = False
        '
        'AfslutToolStripMenuItem
        '
        Me.AfslutToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.AfslutToolStripMenuItem.Name = "AfslutToolStripMenuItem"
        Me.AfslutToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.AfslutToolStripMenuItem.Text = "Afslut"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.AboutToolStripMenuItem.Text = "Om ixdeRix"
        '
        'SendMailToolStripMenuItem
        '
        Me.SendMailToolStripMenuItem.Name = "SendMailToolStripMenuItem"
        Me.SendMailToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SendMailToolStripMenuItem.Text = "SendMail"
        Me.SendMailToolStripMenuItem.Visible = False
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.TestToolStripMenuItem.Text = "Test"
        Me.TestToolStripMenuItem.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 548)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(822, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'SystemBindingSource
        '
        Me.SystemBindingSource.DataMember = "Forening"
        Me.SystemBindingSource.DataSource = Me.DsForeningStamData
        '
        'DsForeningStamData
        '
        Me.DsForeningStamData.DataSetName = "dsForeningStamData"
        Me.DsForeningStamData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SystemTableAdapter
        '
        Me.SystemTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = IxdeRix.dsForeningStamDataTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ixdeRix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(822, 570)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "ixdeRix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ixdeRix"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.SystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsForeningStamData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsForeningStamData As IxdeRix.dsForeningStamData
    Friend WithEvents SystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SystemTableAdapter As IxdeRix.dsForeningStamDataTableAdapters.ForeningTableAdapter
    Friend WithEvents TableAdapterManager As IxdeRix.dsForeningStamDataTableAdapters.TableAdapterManager
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MedlemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents KatalogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegnskabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KassekladdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontoplanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpsætningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfslutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
