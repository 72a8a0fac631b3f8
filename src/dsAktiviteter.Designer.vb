'''<summary>The activities (adapter in dsAktiviteterTableAdapters); a new row has a negative AktivitetID until the insert returns its identity.</summary>
Partial Public Class dsAktiviteter
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsAktiviteter")
        Me.Aktiviteter = New AktiviteterDataTable()
        MyBase.Tables.Add(Me.Aktiviteter)
    End Sub

    Public ReadOnly Property Aktiviteter() As AktiviteterDataTable

    Public Class AktiviteterDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Aktiviteter", "AktivitetID", GetType(Integer), "AktivitetNavn", GetType(String))
            With Me.Columns("AktivitetID")
                .AutoIncrement = True
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
                .Unique = True
            End With
        End Sub
    End Class
End Class
