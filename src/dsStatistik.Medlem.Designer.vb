'''<summary>
'''Stands in for the dsStatistik shell (dsStatistik.Designer.vb) until the statistics issue brings
'''that into the build: the data set with only the two tables the Medlem window declares. Leave this
'''file out of the build when the shell comes in.
'''</summary>
Partial Public Class dsStatistik
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsStatistik")
        Me.viewStatistikAldersGrupper = New viewStatistikAldersGrupperDataTable()
        Me.TilskudKrevetKonto = New TilskudKrevetKontoDataTable()
        MyBase.Tables.Add(Me.viewStatistikAldersGrupper)
        MyBase.Tables.Add(Me.TilskudKrevetKonto)
    End Sub

    Public ReadOnly Property viewStatistikAldersGrupper() As viewStatistikAldersGrupperDataTable

    Public ReadOnly Property TilskudKrevetKonto() As TilskudKrevetKontoDataTable
End Class
