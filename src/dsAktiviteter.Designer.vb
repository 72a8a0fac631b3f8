Option Strict Off
Option Explicit On

'''<summary>
'''The activities members can take part in (the adapter is in dsAktiviteterTableAdapters).
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsAktiviteter
    Inherits Global.System.Data.DataSet

    Private tableAktiviteter As AktiviteterDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsAktiviteter"
        Me.tableAktiviteter = New AktiviteterDataTable()
        MyBase.Tables.Add(Me.tableAktiviteter)
    End Sub

    Public ReadOnly Property Aktiviteter() As AktiviteterDataTable
        Get
            Return Me.tableAktiviteter
        End Get
    End Property

    Public Class AktiviteterDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Aktiviteter")
            With Me.Columns.Add("AktivitetID", GetType(Integer))
                .AutoIncrement = true
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
                .AllowDBNull = false
                .ReadOnly = true
            End With
            Me.Columns.Add("AktivitetNavn", GetType(String)).MaxLength = 50
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("AktivitetID")}
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AktiviteterDataTable()
        End Function
    End Class
End Class
