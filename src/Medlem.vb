' Declares the controls and data components of a designer-generated Windows Forms form: labels,
' buttons, radio buttons, date pickers, group boxes, text boxes, grid columns, a
' TableAdapterManager, a BindingSource and a MedlCheckTableAdapter. Every control field is
' declared WithEvents, so methods with Handles clauses can respond to its events. The
' DesignerGenerated attribute marks the class as maintained by the Windows Forms designer, which
' rewrites these fields when the form is edited there, so hand edits to them can be lost. The one
' hand-declared member is the public soegMedlem integer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Medlem
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access makes each control reachable from any code in the same assembly, not just from
    ''' inside this form.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonTilskudsBerettigede As System.Windows.Forms.Button
    ''' <summary>
    ''' The Checked property of each RadioButton reports whether it is the selected option.
    ''' </summary>
    Friend WithEvents RadioButtonOpgorAar As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonOpgorPrDag As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOpgorPrAar As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonStatistikDato As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonStatistikPeriode As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Each DateTimePicker's Value property returns a DateTime, which includes a time of day as
    ''' well as the date.
    ''' </summary>
    Friend WithEvents DateTimePickerSpecForbOpgorDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonSpecialForbundOpgorelse As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataGridViewTextBoxColumn shows one cell per row as text. The order of these field
    ''' declarations does not set the column order, which comes from how the columns are added to a
    ''' grid's Columns collection.
    ''' </summary>
    Friend WithEvents TekstDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonMailKontoudtog As System.Windows.Forms.Button
    Friend WithEvents DateTimePickerOpgoerAbonnDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOpgoerAbonnement As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ButtonVisMedlemListe As System.Windows.Forms.Button
    Friend WithEvents DateTimePickerMedlemListe As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButtonPeriode As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDato As System.Windows.Forms.RadioButton
    Friend WithEvents Email2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents MedlemNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemNavn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpkrevningsMetode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemIndmeldDato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemUdmeldDato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ButtonTilbageGebyr As System.Windows.Forms.Button
    Friend WithEvents BogførDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BilagNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LangPosteringTextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Beloeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosteringType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents swSpecial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButtonMailList As System.Windows.Forms.Button
    Friend WithEvents AktivitetNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedlemIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A TableAdapterManager coordinates the table adapters of one typed dataset, so its UpdateAll
    ''' method can save related tables in an order that respects their relations.
    ''' </summary>
    Friend WithEvents TableAdapterManager As IxdeRix.dsviewMedlemTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Controls bound through a BindingSource share its current position, so moving to a record
    ''' updates every control bound to it.
    ''' </summary>
    Friend WithEvents MedlCheckBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The table adapter runs the queries that fill and update the MedlCheck table of the typed
    ''' dataset.
    ''' </summary>
    Friend WithEvents MedlCheckTableAdapter As IxdeRix.dsviewMedlemTableAdapters.MedlCheckTableAdapter
    Friend WithEvents MedlCheck2TekstLabel1 As System.Windows.Forms.Label
    Friend WithEvents MedlCheck1TekstLabel1 As System.Windows.Forms.Label
    Friend WithEvents MedlemCheck2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedlemCheck1TextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' An Integer field starts at 0 until assigned, and because it is Public, any code holding the
    ''' form instance can read or set it.
    ''' </summary>
    Public soegMedlem As Integer

End Class
