' Date helpers for month boundaries and due dates, plus a database check of whether a date lies
' inside a given annual account. The pure date functions rely on VB DateAdd, which clamps a month
' step to the last day of a shorter month. DatoIRegnskab reads evtaNor.Settings.rdConnStr.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.DateAndTime
Module Dato
    Public Function getForsteINasteMaaned() As Date
        Dim FørsteDag As Date
        Dim NæsteMåned As Date

        ' Going back Day-1 days lands on the 1st of this month, e.g. 17 Mar minus 16 days gives 1
        ' Mar, then one month on gives 1 Apr.
        FørsteDag = DateAdd(DateInterval.Day, (Day(Today) - 1) * -1, Today)
        NæsteMåned = DateAdd(DateInterval.Month, 1, FørsteDag)

        Return NæsteMåned

    End Function


    ''' <summary>
    ''' Adds a month, then steps back by the resulting day number, e.g. 15 Jan to 15 Feb minus 15
    ''' days gives 31 Jan; from 31 Jan the clamped 28 Feb minus 28 also gives 31 Jan.
    ''' </summary>
    Public Function SidsteDagIMaaned(ByVal Dato As Date) As Date
        Dim Temp As Date
        Dim dtmSluttelig As Date

        ' find første dag i denne måned:
        Temp = DateAdd("m", 1, Dato)
        ' find sidste dag i denne måned:
        dtmSluttelig = DateAdd("d", Day(Temp) * -1, Temp)
        Return dtmSluttelig
    End Function

    ''' <summary>
    ''' Same technique with two months, giving the last day of the following month, e.g. 10 Jan to
    ''' 10 Mar minus 10 days gives the end of February.
    ''' </summary>
    Public Function CalcStopDato(ByVal Dato As Date) As Date
        Dim Temp As Date
        Dim dtmStopDate As Date

        ' find først dag i næste måned:
        Temp = DateAdd("m", 2, Dato)
        ' find sidste dag i næste måned:
        dtmStopDate = DateAdd("d", Day(Temp) * -1, Temp)
        Return dtmStopDate

    End Function

    Public Function CalcForfaldsDato(ByVal Dato As Date) As Date
        Dim dtmSluttelig As Date

        dtmSluttelig = DateAdd("d", (Day(Dato) * -1) + 1, Dato)
        ' Example: 15 Jan -> minus 14 days -> 1 Jan -> 1 Feb.
        dtmSluttelig = DateAdd("m", 1, dtmSluttelig)
        'Weekday returnerer den følgende DayOfWeek: Sunday = 1, Saturday = 7
        Do While Weekday(dtmSluttelig, FirstDayOfWeek.Sunday) = vbSunday Or Weekday(dtmSluttelig, FirstDayOfWeek.Sunday) = vbSaturday
            ' Saturdays and Sundays are skipped one day at a time, so a 1st falling on Saturday
            ' becomes Monday the 3rd.
            dtmSluttelig = DateAdd("d", 1, dtmSluttelig)
        Loop

        Return dtmSluttelig

    End Function

    Public Function DatoIRegnskab(ByVal Dato As Date, ByVal Regnskab As Integer) As Boolean
        ' Returnerer sand - DATO er indenfor det valgte regnskab
        Dim strConnString As String
        Dim objConn As SqlConnection
        Dim objCmd As SqlCommand
        Dim objDR As SqlDataReader

        strConnString = evtaNor.Settings.rdConnStr
        objConn = New SqlConnection(strConnString)
        ' BETWEEN includes both FraDato and TilDato, so boundary dates count as inside.
        objCmd = New SqlCommand("SELECT ArsRegnskabIdent FROM ArsRegnskab WHERE @Dato BETWEEN FraDato AND TilDato AND ArsregnskabIdent = @ArsRegnskab", objConn)
        ' Opret parameter
        Dim prmDato As New SqlParameter("@Dato", SqlDbType.SmallDateTime)
        prmDato.Direction = ParameterDirection.Input
        prmDato.IsNullable = False
        objCmd.Parameters.Add(prmDato)
        ' SmallDateTime keeps minute precision and a range of 1900 to 2079, so dates outside it
        ' fail when the command runs.
        objCmd.Parameters("@Dato").Value = Dato
        ' Opret parameter
        Dim prmRegnskab As New SqlParameter("@ArsRegnskab", SqlDbType.Int)
        prmRegnskab.Direction = ParameterDirection.Input
        prmRegnskab.IsNullable = True
        objCmd.Parameters.Add(prmRegnskab)
        objCmd.Parameters("@ArsRegnskab").Value = CType(Regnskab, Integer)

        Try
            objConn.Open()
            objDR = objCmd.ExecuteReader()
            If objDR.HasRows Then
                ' The result is set through the function name; if an exception occurs no value is
                ' returned and it propagates.
                DatoIRegnskab = True
            Else
                DatoIRegnskab = False
            End If
        Finally
            ' objDR is still Nothing when Open or ExecuteReader threw.
            If objDR IsNot Nothing Then objDR.Close()
            objConn.Close()
        End Try

    End Function


End Module
