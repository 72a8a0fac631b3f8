' Designer-side half of a Windows Form that declares its controls, data binding sources and typed
' table adapters, plus a constructor and disposal logic. The constructor calls InitializeComponent
' before anything else, so every field here is Nothing until that call returns. Declaring the
' fields WithEvents lets event handlers elsewhere in this partial class attach to them through
' Handles clauses. Two class-level numeric fields hold debtor state that any method of the same
' form instance can share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class KasseKladde
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any code that touches the controls or adapters must run after InitializeComponent, because
    ''' until then each WithEvents field is Nothing and using it would throw a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees that the base Form disposal still runs if disposing the
        ' component container throws, so the window handle and child controls are released in
        ' either case.
        Try
            ' disposing is False on the finalizer path, where managed objects must not be touched,
            ' so the container is released only on explicit disposal; the Nothing check covers a
            ' form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same flag on lets the base Form apply the same managed versus finalizer
            ' distinction to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each BindingSource and TableAdapter pair comes from the generated typed dataset namespace;
    ''' WithEvents makes their events, such as ListChanged or PositionChanged on the binding
    ''' sources, available to Handles clauses.
    ''' </summary>
    Friend WithEvents FakturaKladdeOversigtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FakturaKladdeOversigtTableAdapter As IxdeRix.dsKasseKladdeTableAdapters.FakturaKladdeOversigtTableAdapter
    Friend WithEvents gwPosteringOversigt As System.Windows.Forms.DataGridView
    Friend WithEvents PosteringOversigtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PosteringOversigtTableAdapter As IxdeRix.dsKasseKladdeTableAdapters.PosteringOversigtTableAdapter
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMarkerIngenPosteringer As System.Windows.Forms.Button
    Friend WithEvents btnMarkerAllePosteringer As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSletPostering As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBogforBilag As System.Windows.Forms.Button
    Friend WithEvents PeriodeFra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwMedlemNavn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LangPosteringText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndbetalingBelob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosteringIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosteringType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BilagNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemNavn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FakturaBelob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FakturaMoms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FakturaIalt As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This column-showing combo box comes from an external control library rather than
    ''' System.Windows.Forms, so its properties and events follow that library's API.
    ''' </summary>
    Friend WithEvents cbIndbetalingMedlemAdresse As Edneeis.Controls.MultiColumnComboBox
    Friend WithEvents dgwBilagNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwBogforDato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwKredit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwKoebsMoms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwSalgsMoms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwBalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwTmpBilagNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBoxMedlemNavn As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxMedlemNummer As System.Windows.Forms.ComboBox
    Friend WithEvents MedlemmerNavnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedlemmerAdresseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBilagNr As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These three adapters belong to a second typed dataset, separate from the one used by the
    ''' adapters above.
    ''' </summary>
    Friend WithEvents SkyldigeMedlemmerTableAdapter As IxdeRix.dslookupMedlemTableAdapters.SkyldigeMedlemmerTableAdapter
    Friend WithEvents SkyldigeMedlemmerNavnTableAdapter As IxdeRix.dslookupMedlemTableAdapters.SkyldigeMedlemmerNavnTableAdapter
    Friend WithEvents SkyldigeMedlemmerAdresseTableAdapter As IxdeRix.dslookupMedlemTableAdapters.SkyldigeMedlemmerAdresseTableAdapter
    Friend WithEvents TextBoxFakturaNummerSoeg As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMedlemNummerSoeg As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVisPosteringListe As System.Windows.Forms.Button

    REM Global Debitor Variables
    Dim DebitorSaldo As Double 'Debtors existing balance on account
    ''' <summary>
    ''' Declaring these with Dim at class level makes them Private instance fields. They are shared
    ''' by every method of this form instance and hold 0 until a method assigns them.
    ''' </summary>
    Dim DebitorKonto As Integer 'Number on Debtors account

End Class
