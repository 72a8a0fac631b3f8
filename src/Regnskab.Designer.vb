<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Regnskab
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		InitializeComponent()
	End Sub

	'Form-overdrev dispose for at rydde komponentlisten.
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

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents dtpStartDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpSlutDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents DebitorerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrintKontoKortDrift As System.Windows.Forms.Button
    Friend WithEvents btnVisKontoKortDrift As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUdskrivDriftRegnskab As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUdskrivKontoKortFinans As System.Windows.Forms.Button
    Friend WithEvents btnVisKontoKortFinans As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUdskrivRegnskabFinans As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ckOpkrevRykkerGebyr As System.Windows.Forms.CheckBox
    Friend WithEvents btnUdskrivRykker As System.Windows.Forms.Button
    Friend WithEvents btnUdskrivKontoUdtog As System.Windows.Forms.Button
    Friend WithEvents btnUdskrivDebitorListe As System.Windows.Forms.Button
    Friend WithEvents KreditorerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnKreditorUdbetaling As System.Windows.Forms.Button
    Friend WithEvents btnKreditorFaktura As System.Windows.Forms.Button
    Friend WithEvents FakturaerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnVisFaktura As System.Windows.Forms.Button
    Friend WithEvents TextBoxDagsDato As System.Windows.Forms.TextBox
    Friend WithEvents KreditorNummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KreditorNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonOpkrev As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CheckBoxGenopkrev As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonAlle As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonOpkrevne As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonIkkeOpkrevet As System.Windows.Forms.RadioButton
    Friend WithEvents MedlemNavnFilter As System.Windows.Forms.TextBox
    Friend WithEvents MedlemNummerFilter As System.Windows.Forms.TextBox
    Friend WithEvents FakturaNummerFilter As System.Windows.Forms.TextBox
    Friend WithEvents BilagNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemNummerDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemNavnDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BogførDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LangPosteringTextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FakturaBelobDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpkrevetDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpkrevningsMetodeText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForfaldsDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosteringIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPosteringType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSkiftMedie As System.Windows.Forms.Button
    Friend WithEvents ButtonAfslutRegnskab As System.Windows.Forms.Button
    Friend WithEvents ButtonArsRegnskab As System.Windows.Forms.Button
    Friend WithEvents DsRegnskabView As IxdeRix.dsRegnskabView
    Friend WithEvents DriftRegnskabBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DriftRegnskabDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNextBudget As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxThisBudget As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxThisResultat As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxThisUdgifter As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxThisIndtaegt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLastResultat As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLastBudget As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLastBudget As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLastResultat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colThisIndtaegt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colThisUdgift As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colThisResultat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colThisBudget As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNextBudget As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colParent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsRegnskabView1 As IxdeRix.dsRegnskabView
    Friend WithEvents FinansRegnskabDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents finansKontoIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitorerBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsRegnskabView2 As IxdeRix.dsRegnskabView
    Friend WithEvents DebitorerTableAdapter1 As IxdeRix.dsRegnskabViewTableAdapters.DebitorerTableAdapter
    Friend WithEvents KreditorerBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KreditorerTableAdapter1 As IxdeRix.dsRegnskabViewTableAdapters.KreditorerTableAdapter
    Friend WithEvents FakturaerBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FakturaerTableAdapter1 As IxdeRix.dsRegnskabViewTableAdapters.FakturaerTableAdapter
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxVisUltimo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVisAktiver As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVisPassiver As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVisPrimo As System.Windows.Forms.CheckBox
    Friend WithEvents FinansRapportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FinansRapportTableAdapter As IxdeRix.dsRegnskabViewTableAdapters.FinansRapportTableAdapter
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents KontoNummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontoNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastBudgetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastResultatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetteBudgetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndtægtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UdgiftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetteResultatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NextBudgetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArsRegnskabIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontoIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxNaesteAarBudget As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDetteAarResultat As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDettAarBudget As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSidsteAarResultat As System.Windows.Forms.CheckBox
    Friend WithEvents DriftRapportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DriftRapportTableAdapter As IxdeRix.dsRegnskabViewTableAdapters.DriftRapportTableAdapter
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents MedlemNummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemUdmeldDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwMedlemIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpkrevningsMetode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVisKontoudtog As System.Windows.Forms.Button
End Class
