Option Strict Off
Option Explicit On

'''<summary>
'''The activities members can take part in (the adapter is in dsAktiviteterTableAdapters).
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsAktiviteter
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsAktiviteter"
        MyBase.Tables.Add(New AktiviteterDataTable())
    End Sub

    Public ReadOnly Property Aktiviteter() As AktiviteterDataTable
        Get
            Return CType(MyBase.Tables("Aktiviteter"), AktiviteterDataTable)
        End Get
    End Property

    Public Class AktiviteterDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Aktiviteter", "AktivitetID", GetType(Integer), "AktivitetNavn", GetType(String))
            ' A new activity gets a temporary id until the insert refreshes it with the real one.
            With Me.Columns("AktivitetID")
                .AutoIncrement = true
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
            End With
        End Sub
    End Class
End Class
