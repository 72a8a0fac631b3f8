''' <summary>
''' One line for the Posteringer table, as insertPostering writes it. The dates that may be empty
''' are Object, so a caller can give DBNull.Value; the other fields hold 0 or Nothing until set.
''' </summary>
Public Structure typePostering
    Public ArsRegnskab As Integer
    Public Konto As Integer
    Public MedlemIdent As Integer
    Public BetalerMedlemIdent As Integer
    Public KreditorIdent As Integer
    Public AftaleIdent As Integer
    Public HestIdent As Integer
    Public PosteringType As String
    Public BilagNummer As Integer
    Public tmpBilagNummer As Integer
    Public Bogførdato As Object
    Public PeriodeFra As Object
    Public PeriodeTil As Object
    Public KortPosteringText As String
    Public LangPosteringText As String
    Public Kredit As Double
    Public Debet As Double
    Public MomsKonto As Integer
    Public KreditMoms As Double
    Public DebetMoms As Double
    Public MomsAfregningsDato As Object
    Public Flag As Short
    Public OpkrevMedie As Short
    Public swSpecial As String
End Structure
