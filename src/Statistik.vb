''' <summary>
''' Holds one public procedure that accepts a date and seven integer arguments, has an empty body
''' and returns nothing.
''' </summary>
Module Statistik

    Public Sub KommuneTilskud(ByVal Dato As Date, ByVal KrevetOpkrevninger As Integer, ByVal KrevetMaaneder As Integer, ByVal KrevetAktiviteter As Integer, ByVal KrevetPosteringer As Integer, ByVal PosteringerKonto As Integer, ByVal StatusGrense As Integer, ByVal AldersGrense As Integer)


    End Sub

#Region "Landed"


#End Region

#Region "Amt"


#End Region

End Module
