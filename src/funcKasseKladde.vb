' Keeps a journal of posting lines in the Posteringer table, along with the department values it
' needs: counters and fee settings on the Afdeling row, next voucher numbers, inserts and deletes
' of lines, booking of a voucher, and import of a PBS delivery file. Each database routine takes
' its connection string from evtaNor.Settings.rdConnStr when it runs and scopes its queries by
' My.Settings.currAfdeling or currRegnskab, so those settings must be set before any call. An
' import takes one temporary voucher number in Indlaes_PBS and hands each section to laesSektion,
' which buffers rows in typed DataTables and writes them when the section ends. The SqlCommand
' readers and setFakturaNummer show a failure in a message box and carry on with a default.
' insertPostering, SletPostering, SletBilag, setBilagBogforDato and BogforBilag let exceptions
' reach the caller.
Imports System.Data.SqlClient
Imports System.IO

Module funcKasseKladde
    ''' <summary>
    ''' Reads the stored FakturaNummer of the current department without changing it.
    ''' setFakturaNummer writes a value back, and neither routine adds one. The result is 0 when no
    ''' Afdeling row matches or the read fails, with the failure shown in a message box first. If
    ''' several rows matched, the loop would leave the value of the last one.
    ''' </summary>
    Public Function getFakturaNummer() As Integer
        Dim CS As String = evtaNor.Settings.rdConnStr
        Dim SQL As String
        Dim RC As Integer

        SQL = "SELECT FakturaNummer FROM Afdeling WHERE AfdelingID  = @AfdelingID"
        RC = 0
        Using Conn As New SqlConnection(CS)
            Dim Cmd As SqlCommand
            Dim DR As SqlDataReader
            Try
                Cmd = New SqlCommand(SQL, Conn)
                Cmd.Parameters.AddWithValue("@AfdelingID", My.Settings.currAfdeling)
                Conn.Open()
                DR = Cmd.ExecuteReader
                Do While DR.Read
                    RC = DR("FakturaNummer")
                Loop
                DR.Close()
                Conn.Close()
            Catch Exp As Exception
                MessageBox.Show("funcKasseKladde.getFakturaNummer:" & Exp.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

        Return RC
    End Function

    ''' <summary>
    ''' Overwrites FakturaNummer on the current department's row with the given value. Matching no
    ''' row is not an error. A failure to open or execute is shown in a message box and not passed
    ''' on.
    ''' </summary>
    Public Sub setFakturaNummer(ByVal FakturaNummer As Integer)
        Dim CS As String = evtaNor.Settings.rdConnStr
        Dim SQL As String

        SQL = "UPDATE Afdeling SET FakturaNummer = @FakturaNummer WHERE AfdelingID  = @AfdelingID"
        Using Conn As New SqlConnection(CS)
            Dim Cmd As SqlCommand
            Cmd = New SqlCommand(SQL, Conn)
            Cmd.Parameters.AddWithValue("@FakturaNummer", FakturaNummer)
            Cmd.Parameters.AddWithValue("@AfdelingID", My.Settings.currAfdeling)
            Try
                Conn.Open()
                Cmd.ExecuteNonQuery()
                Conn.Close()
            Catch Exp As Exception
                MessageBox.Show("funcKasseKladde.setFakturaNummer:" & Exp.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    Public Function getBilagNummer() As Integer
        Dim CS As String = evtaNor.Settings.rdConnStr
        Dim SQL As String
        Dim RC As Integer

        ' The next voucher number is the highest BilagNummer among lines of types P, I, G and U in
        ' the current ArsRegnskab, plus one, so a year whose highest is 41 yields 42. Lines of
        ' other types do not count. MAX over no rows gives one NULL row, which the IsDBNull test
        ' skips, so an empty year and a failed read both leave the starting value 1.
        SQL = "SELECT MAX(BilagNummer) AS BilagNummer FROM Posteringer WHERE ArsRegnskab = @ArsRegnskab AND (PosteringType = 'P' OR PosteringType = 'I' OR PosteringType = 'G' or PosteringType = 'U')"
        RC = 1
        Using Conn As New SqlConnection(CS)
            Dim Cmd As SqlCommand
            Dim DR As SqlDataReader
            Try
                Cmd = New SqlCommand(SQL, Conn)
                Cmd.Parameters.AddWithValue("@ArsRegnskab", My.Settings.currRegnskab)
                Conn.Open()
                DR = Cmd.ExecuteReader
                Do While DR.Read
                    If Not IsDBNull(DR("BilagNummer")) Then
                        RC = CInt(DR("BilagNummer")) + 1
                    End If
                Loop
                DR.Close()
                Conn.Close()
            Catch Exp As Exception
                MessageBox.Show(Exp.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

        Return RC
    End Function

    ''' <summary>
    ''' Gives the next temporary voucher number across the whole table, with no year or type filter:
    ''' the highest TmpBilagNummer plus one, or 1 for an empty table or a failed read. Indlaes_PBS
    ''' takes one value per file and laesSektion stamps it on every posting row it imports, which
    ''' lets SletBilag and setBilagBogforDato address that import as one group.
    ''' </summary>
    Public Function getTmpBilagNummer() As Integer
        Dim CS As String = evtaNor.Settings.rdConnStr
        Dim SQL As String
        Dim RC As Integer

        SQL = "SELECT MAX(TmpBilagNummer) AS TmpBilagNummer FROM Posteringer"
        RC = 1
        Using Conn As New SqlConnection(CS)
            Dim Cmd As SqlCommand
            Dim DR As SqlDataReader
            Try
                Cmd = New SqlCommand(SQL, Conn)
                Conn.Open()
                DR = Cmd.ExecuteReader
                Do While DR.Read
                    If Not IsDBNull(DR("TmpBilagNummer")) Then
                        RC = CInt(DR("TmpBilagNummer")) + 1
                    End If
                Loop
                DR.Close()
                Conn.Close()
            Catch Exp As Exception
                MessageBox.Show(Exp.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
        getTmpBilagNummer = RC
    End Function

    ''' <summary>
    ''' Inserts one posting line from the given typePostering, binding each column through an
    ''' explicitly typed parameter: SmallDateTime for dates, Money for amounts, Int or SmallInt for
    ''' ids and codes. Fields set to DBNull.Value, as the PeriodeFra, PeriodeTil and
    ''' MomsAfregningsDato of generated lines are, go to the database as NULL.
    ''' </summary>
    Public Sub insertPostering(ByVal P As typePostering)
        Dim Conn As SqlConnection
        Dim Cmd As SqlCommand
        Dim CS As String = evtaNor.Settings.rdConnStr

        Conn = New SqlConnection(CS)
        ' The column list and the VALUES list are matched by position, so a new column needs a
        ' placeholder in the same place and a parameter added below. A placeholder without a
        ' parameter makes ExecuteNonQuery fail.
        Cmd = New SqlCommand("INSERT INTO Posteringer(ArsRegnskab, Konto, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, BilagNummer, tmpBilagNummer, BogførDato, PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, MomsAfregningsDato, Flag, OpkrevMedie, swSpecial) VALUES (@ArsRegnskab, @Konto, @MedlemIdent, @BetalerMedlemIdent, @KreditorIdent, @AftaleIdent, @HestIdent, @PosteringType, @BilagNummer, @tmpBilagNummer, @BogforDato, @PeriodeFra, @PeriodeTil, @KortPosteringText, @LangPosteringText, @Kredit, @Debet, @MomsKonto, @KreditMoms, @DebetMoms, @MomsAfregningsDato, @Flag, @OpkrevMedie, @swSpecial)", Conn)

        Dim myParamPosteringType As SqlParameter = New SqlParameter("@PosteringType", SqlDbType.NVarChar)
        With myParamPosteringType
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamPosteringType)
        Cmd.Parameters("@PosteringType").Value = P.PosteringType

        Dim myParamBilagNummer As SqlParameter = New SqlParameter("@BilagNummer", SqlDbType.Int)
        With myParamBilagNummer
            .Direction = ParameterDirection.Input
            .IsNullable = True
        End With
        Cmd.Parameters.Add(myParamBilagNummer)
        Cmd.Parameters("@BilagNummer").Value = P.BilagNummer

        Dim myParamtmpBilagNummer As SqlParameter = New SqlParameter("@tmpBilagNummer", SqlDbType.Int)
        With myParamtmpBilagNummer
            .Direction = ParameterDirection.Input
            .IsNullable = True
        End With
        Cmd.Parameters.Add(myParamtmpBilagNummer)
        Cmd.Parameters("@tmpBilagNummer").Value = P.tmpBilagNummer

        Dim myParamBogforDato As SqlParameter = New SqlParameter("@BogForDato", SqlDbType.SmallDateTime)
        With myParamBogforDato
            .Direction = ParameterDirection.Input
            .IsNullable = True
        End With
        Cmd.Parameters.Add(myParamBogforDato)
        Cmd.Parameters("@BogForDato").Value = P.Bogførdato

        Dim myParamHestIdent As SqlParameter = New SqlParameter("@HestIdent", SqlDbType.Int)
        With myParamHestIdent
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamHestIdent)
        Cmd.Parameters("@HestIdent").Value = P.HestIdent

        Dim myParamAftaleIdent As SqlParameter = New SqlParameter("@AftaleIdent", SqlDbType.Int)
        With myParamAftaleIdent
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamAftaleIdent)
        Cmd.Parameters("@AftaleIdent").Value = P.AftaleIdent

        Dim myParamPeriodeFra As SqlParameter = New SqlParameter("@PeriodeFra", SqlDbType.SmallDateTime)
        With myParamPeriodeFra
            .Direction = ParameterDirection.Input
            .IsNullable = True
        End With
        Cmd.Parameters.Add(myParamPeriodeFra)
        Cmd.Parameters("@PeriodeFra").Value = P.PeriodeFra

        Dim myParamPeriodeTil As SqlParameter = New SqlParameter("@PeriodeTil", SqlDbType.SmallDateTime)
        With myParamPeriodeTil
            .Direction = ParameterDirection.Input
            .IsNullable = True
        End With
        Cmd.Parameters.Add(myParamPeriodeTil)
        Cmd.Parameters("@PeriodeTil").Value = P.PeriodeTil

        Dim myParamKortPosteringText As SqlParameter = New SqlParameter("@KortPosteringText", SqlDbType.NVarChar)
        With myParamKortPosteringText
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamKortPosteringText)
        ' Texts are cut before binding, the short text to its first 25 characters and the long one
        ' to 43. A 30-character short text is stored as its first 25.
        Cmd.Parameters("@KortPosteringText").Value = Left(P.KortPosteringText, 25)

        Dim myParamLangPosteringText As SqlParameter = New SqlParameter("@LangPosteringText", SqlDbType.NVarChar)
        With myParamLangPosteringText
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamLangPosteringText)
        Cmd.Parameters("@LangPosteringText").Value = Left(P.LangPosteringText, 43)

        Dim myParamKonto As SqlParameter = New SqlParameter("@Konto", SqlDbType.Int)
        With myParamKonto
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamKonto)
        Cmd.Parameters("@Konto").Value = P.Konto

        Dim myParamMedlemIdent As SqlParameter = New SqlParameter("@MedlemIdent", SqlDbType.Int)
        With myParamMedlemIdent
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamMedlemIdent)
        Cmd.Parameters("@MedlemIdent").Value = P.MedlemIdent

        Dim myParamBetalerMedlemIdent As SqlParameter = New SqlParameter("@BetalerMedlemIdent", SqlDbType.Int)
        With myParamBetalerMedlemIdent
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamBetalerMedlemIdent)
        Cmd.Parameters("@BetalerMedlemIdent").Value = P.BetalerMedlemIdent

        Dim myParamKredit As SqlParameter = New SqlParameter("@Kredit", SqlDbType.Money)
        With myParamKredit
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamKredit)
        Cmd.Parameters("@Kredit").Value = P.Kredit

        Dim myParamDebet As SqlParameter = New SqlParameter("@Debet", SqlDbType.Money)
        With myParamDebet
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamDebet)
        Cmd.Parameters("@Debet").Value = P.Debet

        Dim myParamMomsKonto As SqlParameter = New SqlParameter("@MomsKonto", SqlDbType.Int)
        With myParamMomsKonto
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamMomsKonto)
        Cmd.Parameters("@MomsKonto").Value = P.MomsKonto

        Dim myParamKreditMoms As SqlParameter = New SqlParameter("@KreditMoms", SqlDbType.Money)
        With myParamKreditMoms
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamKreditMoms)
        Cmd.Parameters("@KreditMoms").Value = P.KreditMoms

        Dim myParamDebetMoms As SqlParameter = New SqlParameter("@DebetMoms", SqlDbType.Money)
        With myParamDebetMoms
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamDebetMoms)
        Cmd.Parameters("@DebetMoms").Value = P.DebetMoms

        Dim myParamFlag As SqlParameter = New SqlParameter("@Flag", SqlDbType.SmallInt)
        With myParamFlag
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamFlag)
        ' OpkrevRykkerGebyr assigns False to Flag. It is sent as a SmallInt, where False becomes
        ' 0.
        Cmd.Parameters("@Flag").Value = P.Flag

        Dim myParamMomsAfregningsDato As SqlParameter = New SqlParameter("@MomsAfregningsDato", SqlDbType.SmallDateTime)
        With myParamMomsAfregningsDato
            .Direction = ParameterDirection.Input
            .IsNullable = True
        End With
        Cmd.Parameters.Add(myParamMomsAfregningsDato)
        Cmd.Parameters("@MomsAfregningsDato").Value = P.MomsAfregningsDato

        Dim myParamKreditorIdent As SqlParameter = New SqlParameter("@KreditorIdent", SqlDbType.Int)
        With myParamKreditorIdent
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamKreditorIdent)
        Cmd.Parameters("@KreditorIdent").Value = P.KreditorIdent

        Dim myParamArsRegnskab As SqlParameter = New SqlParameter("@ArsRegnskab", SqlDbType.Int)
        With myParamArsRegnskab
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamArsRegnskab)
        Cmd.Parameters("@ArsRegnskab").Value = P.ArsRegnskab

        Dim myParamOpkrevMedie As SqlParameter = New SqlParameter("@OpkrevMedie", SqlDbType.SmallInt)
        With myParamOpkrevMedie
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamOpkrevMedie)
        Cmd.Parameters("@OpkrevMedie").Value = P.OpkrevMedie

        Dim myParamSwSpecial As SqlParameter = New SqlParameter("@swSpecial", SqlDbType.NVarChar)
        With myParamSwSpecial
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamSwSpecial)
        ' BogforBilag passes DBNull.Value.ToString, which is an empty string, so its lines store
        ' an empty swSpecial rather than NULL. OpkrevRykkerGebyr passes "G".
        Cmd.Parameters("@swSpecial").Value = P.swSpecial

        ' Open and execute sit inside Try so the connection is closed even when the insert fails.
        ' The exception still propagates, since there is no Catch here.
        Try
            Conn.Open()
            Cmd.ExecuteNonQuery()
        Finally
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the one line with this PosteringIdent. An unknown id deletes nothing and raises no
    ''' error, and database errors go to the caller.
    ''' </summary>
    Public Sub SletPostering(ByVal PosteringIdent As Integer)
        Dim Conn As SqlConnection
        Dim Cmd As SqlCommand
        Dim CS As String = evtaNor.Settings.rdConnStr

        Conn = New SqlConnection(CS)
        Cmd = New SqlCommand("DELETE FROM Posteringer WHERE PosteringIdent = @PosteringIdent", Conn)
        Cmd.Parameters.AddWithValue("@PosteringIdent", PosteringIdent)

        Conn.Open()
        Cmd.ExecuteNonQuery()
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Deletes every line whose tmpBilagNummer equals the argument, whatever its year or type, so
    ''' the number Indlaes_PBS used removes all posting lines of that import. Passing 0 would match
    ''' every line BogforBilag has booked, because booking resets tmpBilagNummer to 0.
    ''' </summary>
    Public Sub SletBilag(ByVal Bilag As Integer)
        Dim Conn As SqlConnection
        Dim Cmd As SqlCommand
        Dim CS As String = evtaNor.Settings.rdConnStr

        Conn = New SqlConnection(CS)
        Cmd = New SqlCommand("DELETE FROM Posteringer WHERE tmpBilagNummer = @Bilag", Conn)
        Cmd.Parameters.AddWithValue("@Bilag", Bilag)

        Conn.Open()
        Cmd.ExecuteNonQuery()
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Writes the date into PeriodeFra, not BogførDato, on every line of the temporary voucher.
    ''' BogforBilag later copies PeriodeFra into BogførDato, so the date set here becomes the
    ''' booking date once those lines are booked.
    ''' </summary>
    Public Sub setBilagBogforDato(ByVal tmpBilag As Integer, ByVal Dato As Date)
        Dim Conn As SqlConnection
        Dim Cmd As SqlCommand
        Dim CS As String = evtaNor.Settings.rdConnStr

        Conn = New SqlConnection(CS)
        Cmd = New SqlCommand("UPDATE Posteringer SET PeriodeFra = @Dato WHERE tmpBilagNummer = @tmpBilag", Conn)

        Dim myParamDato As SqlParameter = New SqlParameter("@Dato", SqlDbType.SmallDateTime)
        With myParamDato
            .Direction = ParameterDirection.Input
            .IsNullable = True
        End With
        Cmd.Parameters.Add(myParamDato)
        Cmd.Parameters("@Dato").Value = Dato
        Cmd.Parameters.AddWithValue("@tmpBilag", tmpBilag)


        Conn.Open()
        Cmd.ExecuteNonQuery()
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Books one voucher. For each line matching BilagNummer, ArsRegnskab and PosteringType, it
    ''' moves PeriodeFra into BogførDato, clears PeriodeFra and sets tmpBilagNummer to 0. It then
    ''' sums KreditMoms and DebetMoms over the same lines and adds up to two "Moms" lines of type P
    ''' under the same voucher number. getMedlemKontoSaldo reads only lines whose BogførDato is set,
    ''' and this step is what fills it.
    ''' </summary>
    Public Sub BogforBilag(ByVal BilagNummer As Integer, ByVal Regnskab As Integer, ByVal Type As String)
        Dim CS As String = evtaNor.Settings.rdConnStr
        Dim BogforDato As Date

        ' Three connections are needed because a SqlDataReader keeps its connection busy until
        ' closed. Conn carries the line reader while Conn3 runs the UPDATE for each row, and Conn2
        ' carries the sum reader while insertPostering opens connections of its own.
        Dim Conn As New SqlConnection(CS)
        Dim Conn3 As SqlConnection = New SqlConnection(CS)
        Dim Conn2 As New SqlConnection(CS)
        Dim Cmd As SqlCommand
        Dim Cmd3 As SqlCommand
        Dim Cmd2 As SqlCommand
        Dim DR2 As SqlDataReader
        Dim myParamBilagNummer As SqlParameter
        Dim myParamRegnskab As SqlParameter
        Dim myParamType As SqlParameter
        Dim myParamPosteringIdent As SqlParameter

        Cmd = New SqlCommand("SELECT PosteringIdent, PeriodeFra FROM Posteringer WHERE BilagNummer = @Bilag AND ArsRegnskab = @Regnskab AND PosteringType = @Type", Conn)

        myParamBilagNummer = New SqlParameter("@Bilag", SqlDbType.Int)
        With myParamBilagNummer
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamBilagNummer)

        myParamRegnskab = New SqlParameter("@Regnskab", SqlDbType.Int)
        With myParamRegnskab
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamRegnskab)

        myParamType = New SqlParameter("@Type", SqlDbType.NVarChar)
        With myParamType
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd.Parameters.Add(myParamType)

        Cmd.Parameters("@Bilag").Value = BilagNummer
        Cmd.Parameters("@Regnskab").Value = Regnskab
        Cmd.Parameters("@Type").Value = Type

        ' Built once and run again for each row, with only @PosteringIdent changed. The PeriodeFra
        ' on the right-hand side is read before the SET applies, so BogførDato gets the old
        ' PeriodeFra even though the same statement nulls it.
        Cmd3 = New SqlCommand("UPDATE Posteringer SET BogFørDato = PeriodeFra, PeriodeFra = Null, tmpBilagNummer = 0 WHERE PosteringIdent = @PosteringIdent", Conn3)

        myParamPosteringIdent = New SqlParameter("@PosteringIdent", SqlDbType.Int)
        With myParamPosteringIdent
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd3.Parameters.Add(myParamPosteringIdent)

        Cmd2 = New SqlCommand("SELECT SUM(KreditMoms) AS kMoms, SUM(DebetMoms) AS dMoms FROM Posteringer WHERE BilagNummer = @Bilag AND ArsRegnskab = @Regnskab AND PosteringType = @Type", Conn2)
        ' Cmd2 gets new parameter objects because a SqlParameter can belong to only one
        ' SqlParameterCollection. Adding the objects already held by Cmd would throw.
        myParamBilagNummer = New SqlParameter("@Bilag", SqlDbType.Int)
        With myParamBilagNummer
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd2.Parameters.Add(myParamBilagNummer)

        myParamRegnskab = New SqlParameter("@Regnskab", SqlDbType.Int)
        With myParamRegnskab
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd2.Parameters.Add(myParamRegnskab)

        myParamType = New SqlParameter("@Type", SqlDbType.NVarChar)
        With myParamType
            .Direction = ParameterDirection.Input
            .IsNullable = False
        End With
        Cmd2.Parameters.Add(myParamType)

        Cmd2.Parameters("@Bilag").Value = BilagNummer
        Cmd2.Parameters("@Regnskab").Value = Regnskab
        Cmd2.Parameters("@Type").Value = Type

        Try
            Conn.Open()
            Conn3.Open()
            ' BogforDato ends up holding the PeriodeFra of the last line read, and that single
            ' date goes to both Moms lines.
            Dim DR As SqlDataReader = Cmd.ExecuteReader
            Do While DR.Read
                BogforDato = DR("PeriodeFra")
                Cmd3.Parameters("@PosteringIdent").Value = DR("PosteringIdent")
                Cmd3.ExecuteNonQuery()
            Loop
            DR.Close()
            ' The sums are read after the updates, which change neither KreditMoms nor DebetMoms,
            ' so they cover the same lines as the first query. A positive kMoms makes a credit
            ' line on the getKreditMomsKonto account, a positive dMoms a debit line on
            ' getDebetMomsKonto, and zero or negative sums add nothing. For example, lines with
            ' KreditMoms 20 and 5 give kMoms 25 and one Moms line crediting 25.
            Conn2.Open()
            DR2 = Cmd2.ExecuteReader
            Do While DR2.Read
                If CDbl(DR2("kMoms")) > 0 Then
                    Dim P As New typePostering

                    P.PosteringType = "P"
                    P.BilagNummer = BilagNummer
                    P.Bogførdato = BogforDato
                    P.HestIdent = 0
                    P.AftaleIdent = 0
                    P.PeriodeFra = DBNull.Value
                    P.PeriodeTil = DBNull.Value
                    P.KortPosteringText = "Moms"
                    P.LangPosteringText = "Moms"
                    ' The account and ArsRegnskab of the generated lines come from
                    ' My.Settings.currRegnskab, not from the Regnskab argument that selected the
                    ' lines.
                    P.Konto = getKreditMomsKonto(My.Settings.currRegnskab)
                    P.MedlemIdent = 0
                    P.BetalerMedlemIdent = 0
                    P.Kredit = DR2("kMoms")
                    P.Debet = 0
                    P.MomsKonto = 0
                    P.KreditMoms = 0
                    P.DebetMoms = 0
                    P.Flag = 0
                    P.MomsAfregningsDato = DBNull.Value
                    P.KreditorIdent = 0
                    P.ArsRegnskab = My.Settings.currRegnskab
                    P.OpkrevMedie = 0
                    P.swSpecial = DBNull.Value.ToString

                    insertPostering(P)
                End If

                If CDbl(DR2("dMoms")) > 0 Then
                    Dim P As New typePostering

                    P.PosteringType = "P"
                    P.BilagNummer = BilagNummer
                    P.Bogførdato = BogforDato
                    P.HestIdent = 0
                    P.AftaleIdent = 0
                    P.PeriodeFra = DBNull.Value
                    P.PeriodeTil = DBNull.Value
                    P.KortPosteringText = "Moms"
                    P.LangPosteringText = "Moms"
                    P.Konto = getDebetMomsKonto(My.Settings.currRegnskab)
                    P.MedlemIdent = 0
                    P.BetalerMedlemIdent = 0
                    P.Kredit = 0
                    P.Debet = DR2("dMoms")
                    P.MomsKonto = 0
                    P.KreditMoms = 0
                    P.DebetMoms = 0
                    P.Flag = 0
                    P.MomsAfregningsDato = DBNull.Value
                    P.KreditorIdent = 0
                    P.ArsRegnskab = My.Settings.currRegnskab
                    P.OpkrevMedie = 0
                    P.swSpecial = DBNull.Value.ToString

                    insertPostering(P)
                End If
            Loop
            DR2.Close()
        Finally
            Conn3.Close()
            Conn.Close()
            Conn2.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the Gebyr for the current department and the given medium from the first row the
    ''' adapter returns, so at least one row must exist. The connection string is replaced before
    ''' Fill so the adapter uses the runtime database rather than its built-in default, and the
    ''' three lookups below do the same.
    ''' </summary>
    Public Function getGebyr(ByVal medie As Int16) As Double
        Dim D As New dsOpkrevning.GebyrDataTable
        Dim GebyrTa As New dsOpkrevningTableAdapters.GebyrTableAdapter

        GebyrTa.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        GebyrTa.Fill(D, My.Settings.currAfdeling, medie)
        getGebyr = D.Rows(0)("Gebyr")
        GebyrTa.Dispose()
        D.Dispose()
    End Function

    ''' <summary>
    ''' Returns OpkrevningsMetode for the member. With no row, Rows(0) throws
    ''' IndexOutOfRangeException, which is turned into 0. Of these adapter lookups, only this one
    ''' handles an empty result.
    ''' </summary>
    Public Function getMedie(ByVal Medlem As Integer) As Int16
        Dim D As New dsOpkrevning.MedieDataTable
        Dim MedieTa As New dsOpkrevningTableAdapters.MedieTableAdapter

        MedieTa.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        MedieTa.Fill(D, Medlem)
        Try
            getMedie = D.Rows(0)("OpkrevningsMetode")
        Catch ex As IndexOutOfRangeException
            getMedie = 0
        End Try
        MedieTa.Dispose()
        D.Dispose()
    End Function

    ''' <summary>
    ''' Reads PortoKonto for the department passed in, where getGebyr uses My.Settings.currAfdeling
    ''' instead.
    ''' </summary>
    Public Function getGebyrKonto(ByVal Afdeling As Integer) As Integer
        Dim D As New dsOpkrevning.GebyrKontoDataTable
        Dim GebyrTa As New dsOpkrevningTableAdapters.GebyrKontoTableAdapter

        GebyrTa.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        GebyrTa.Fill(D, Afdeling)
        getGebyrKonto = D.Rows(0)("PortoKonto")
        GebyrTa.Dispose()
        D.Dispose()
    End Function

    ''' <summary>
    ''' Reads PortoText for the given department. ToString turns a NULL into an empty string.
    ''' </summary>
    Public Function getGebyrTekst(ByVal Afdeling As Integer) As String
        Dim D As New dsOpkrevning.GebyrTekstDataTable
        Dim GebyrTa As New dsOpkrevningTableAdapters.GebyrTekstTableAdapter

        GebyrTa.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        GebyrTa.Fill(D, Afdeling)
        getGebyrTekst = D.Rows(0)("PortoText").ToString
        GebyrTa.Dispose()
        D.Dispose()
    End Function

    ''' <summary>
    ''' Fills the four ByRef arguments from the RykkerGebyr columns of the current department's row,
    ''' and the same text goes to both text arguments. When no row matches or the read fails, the
    ''' arguments keep whatever the caller passed. The reader's name lookup falls back to a
    ''' case-insensitive match, so the lower-case spellings still find the columns.
    ''' </summary>
    Public Sub getRykkerVaerdier(ByRef KortTxt As String, ByRef LangTxt As String, ByRef Konto As Integer, ByRef Beloeb As Double)
        Dim CS As String = evtaNor.Settings.rdConnStr
        Dim SQL As String

        SQL = "SELECT RykkerGebyrBeløb, RykkerGebyrKonto, RykkerGebyrText FROM Afdeling WHERE AfdelingID  = @AfdelingID"
        Using Conn As New SqlConnection(CS)
            Dim Cmd As SqlCommand
            Dim DR As SqlDataReader
            Try
                Cmd = New SqlCommand(SQL, Conn)
                Cmd.Parameters.AddWithValue("@AfdelingID", My.Settings.currAfdeling)
                Conn.Open()
                DR = Cmd.ExecuteReader
                Do While DR.Read
                    Beloeb = DR("rykkergebyrBeløb")
                    Konto = DR("rykkergebyrKonto")
                    KortTxt = DR("rykkergebyrtext").ToString
                    LangTxt = DR("rykkergebyrtext").ToString
                Loop
                DR.Close()
                Conn.Close()
            Catch Exp As Exception
                MessageBox.Show("funcKasseKladde:getRykkerVaerdier: " & Exp.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Posts the RykkerGebyr for one member as a balanced pair under a new voucher number. P1
    ''' credits the RykkerGebyrKonto, and P2 debits the debtor account with the member as payer;
    ''' both are dated today and marked "G". For example, a fee of 50 gives P1 Kredit 50 and P2
    ''' Debet 50, which lowers getMedlemKontoSaldo for the member by 50.
    ''' </summary>
    Public Sub OpkrevRykkerGebyr(ByVal Medlem As Integer)
        Dim BilagNummer As Integer
        Dim P1 As New typePostering
        Dim P2 As New typePostering


        ' Read once before either insert, so both lines share the number.
        BilagNummer = getBilagNummer()

        ' P1's own fields receive the outputs, so the text, account and amount land directly on
        ' the credit line. P2 copies them below.
        getRykkerVaerdier(P1.KortPosteringText, P1.LangPosteringText, P1.Konto, P1.Kredit)
        P1.ArsRegnskab = My.Settings.currRegnskab
        P1.MedlemIdent = 0
        P1.BetalerMedlemIdent = 0
        P1.KreditorIdent = 0
        P1.AftaleIdent = 0
        P1.HestIdent = 0
        P1.PosteringType = "P"
        P1.BilagNummer = BilagNummer
        P1.tmpBilagNummer = 0
        P1.Bogførdato = Today
        P1.PeriodeFra = Today
        P1.PeriodeTil = DBNull.Value
        P1.Debet = 0
        P1.MomsKonto = 0
        P1.KreditMoms = 0
        P1.DebetMoms = 0
        P1.MomsAfregningsDato = DBNull.Value
        P1.Flag = False
        P1.OpkrevMedie = 0
        P1.swSpecial = "G"

        P2.ArsRegnskab = My.Settings.currRegnskab
        P2.Konto = FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab)
        P2.MedlemIdent = Medlem
        P2.BetalerMedlemIdent = Medlem
        P2.KreditorIdent = 0
        P2.AftaleIdent = 0
        P2.HestIdent = 0
        P2.PosteringType = "P"
        P2.BilagNummer = BilagNummer
        P2.tmpBilagNummer = 0
        P2.Bogførdato = Today
        P2.PeriodeFra = Today
        P2.PeriodeTil = DBNull.Value
        P2.KortPosteringText = P1.KortPosteringText
        P2.LangPosteringText = P1.LangPosteringText
        P2.Kredit = 0
        P2.Debet = P1.Kredit
        P2.MomsKonto = 0
        P2.KreditMoms = 0
        P2.DebetMoms = 0
        P2.MomsAfregningsDato = DBNull.Value
        P2.Flag = False
        P2.OpkrevMedie = 0
        P2.swSpecial = "G"

        ' Each insert runs on its own connection with no shared transaction, and an exception from
        ' either reaches the caller.
        insertPostering(P1)
        insertPostering(P2)
    End Sub

    ''' <summary>
    ''' Returns MomsProcent of the current department, or 0 when no row matches or the read fails.
    ''' </summary>
    Public Function getMomsPct() As Double
        Dim CS As String = evtaNor.Settings.rdConnStr
        Dim SQL As String
        Dim RC As Double

        SQL = "SELECT MomsProcent FROM Afdeling WHERE AfdelingID  = @AfdelingID"
        RC = 0
        Using Conn As New SqlConnection(CS)
            Dim Cmd As SqlCommand
            Dim DR As SqlDataReader
            Try
                Cmd = New SqlCommand(SQL, Conn)
                Cmd.Parameters.AddWithValue("@AfdelingID", My.Settings.currAfdeling)
                Conn.Open()
                DR = Cmd.ExecuteReader
                Do While DR.Read
                    RC = DR("MomsProcent")
                Loop
                DR.Close()
                Conn.Close()
            Catch Exp As Exception
                MessageBox.Show("funcKasseKladde.getMomsPct:" & Exp.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

        getMomsPct = RC
    End Function

    ''' <summary>
    ''' Returns the member's balance on the debtor account of the current year, from posted lines
    ''' with the member as payer, as credit less debit: a member who owes 250.00 gets -250. It
    ''' returns 0 when there are no lines or the read fails, after the message.
    ''' </summary>
    Public Function getMedlemKontoSaldo(ByVal MedlemIdent As Integer) As Double
        Dim CS As String = evtaNor.Settings.rdConnStr
        Dim SQL As String
        Dim RC As Double

        SQL = "SELECT SUM(Kredit - Debet) AS Saldo FROM Posteringer WHERE BetalerMedlemIdent = @MedlemIdent AND Konto = @Konto AND BogførDato IS NOT NULL"
        RC = 0
        Using Conn As New SqlConnection(CS)
            Dim Cmd As SqlCommand
            Dim Saldo As Object
            Try
                Cmd = New SqlCommand(SQL, Conn)
                Cmd.Parameters.AddWithValue("@MedlemIdent", MedlemIdent)
                ' The debtor account number is looked up for the current year on every call. The
                ' WHERE clause has no ArsRegnskab filter, so lines of any year on that account
                ' number are summed.
                Cmd.Parameters.AddWithValue("@Konto", FastKontoOpslag.getDebitorKonto(My.Settings.currRegnskab))
                Conn.Open()
                Saldo = Cmd.ExecuteScalar
                ' SUM over no matching lines returns one NULL, which ExecuteScalar hands back as
                ' DBNull.
                If Not IsDBNull(Saldo) Then RC = CDbl(Saldo)
                Conn.Close()
            Catch Exp As Exception
                MessageBox.Show("funcKasseKladde.getMedlemKontoSaldo:" & Exp.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

        Return RC
    End Function

    Public Sub laesSektion(ByRef laesFil As StreamReader, ByRef Linie As String, ByVal tmpBilagnummer As Integer, ByRef AdvisWarning As Boolean)
        Dim laes0211 As Boolean = False
        Dim laes0215 As Boolean = False
        Dim SystemKontostr As String
        Dim Transkode As String
        Dim SideNummer As Integer

        ' Rows collect in memory in the two DataTables and reach the database only through the
        ' Update calls at the end. An exception while parsing therefore leaves the whole section
        ' unwritten.
        Dim PosteringTa As New dsKasseKladdePosteringEditTableAdapters.insPosteringerTableAdapter
        Dim MedlemTa As New dsMedlemTableAdapters.MedlemmerTableAdapter
        Dim PosteringDt As dsKasseKladdePosteringEdit.insPosteringerDataTable
        Dim PosteringDr As dsKasseKladdePosteringEdit.insPosteringerRow
        Dim DisketteAvisTa As dsKasseKladdePosteringEditTableAdapters.PBS_AdvisTableAdapter
        Dim DisketteAvisDt As dsKasseKladdePosteringEdit.PBS_AdvisDataTable
        Dim DisketteAvisDr As dsKasseKladdePosteringEdit.PBS_AdvisRow

        MedlemTa.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        PosteringDt = New dsKasseKladdePosteringEdit.insPosteringerDataTable
        PosteringTa.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        DisketteAvisDt = New dsKasseKladdePosteringEdit.PBS_AdvisDataTable
        DisketteAvisTa = New dsKasseKladdePosteringEditTableAdapters.PBS_AdvisTableAdapter
        DisketteAvisTa.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        ' Any other code is reported and nothing is written. Linie stays on the opening line, and
        ' Indlaes_PBS reads on from there.
        Select Case Mid(Linie, 14, 4)
            Case "0211"
                laes0211 = True
                laes0215 = False
                Linie = laesFil.ReadLine
                ' Reads until a record of type 092 or the end of the file. Each line in between is
                ' expected to be a 042 record, and any other type is reported and skipped.
                Do While Linie IsNot Nothing AndAlso Mid(Linie, 3, 3) <> "092"
                    Select Case Mid(Linie, 3, 3)
                        Case "042"
                            Select Case Mid(Linie, 14, 4)
                                Case "0236"
                                    '*******************************************************************************************************
                                    '*** Indbetaling på medlems konto hos PBS-central udlagt sum með ID Nr.  tilsluttet PBS
                                    PosteringDr = PosteringDt.NewinsPosteringerRow()
                                    PosteringDr.PosteringType = "I"
                                    PosteringDr.BilagNummer = 0
                                    PosteringDr.TmpBilagNummer = tmpBilagnummer
                                    PosteringDr.HestIdent = 0
                                    PosteringDr.AftaleIdent = 0
                                    ' Characters 104 to 109 hold a six-digit date, and 000000
                                    ' means none and leaves the field unset. Otherwise the three
                                    ' two-digit pairs are joined with slashes and the string is
                                    ' converted to the column's date type, so how the pairs are
                                    ' ordered is read by the current culture's date rules.
                                    If Mid(Linie, 104, 6) <> "000000" Then
                                        PosteringDr.PeriodeFra = Mid(Linie, 104, 2) & "/" & Mid(Linie, 106, 2) & "/" & Mid(Linie, 108, 2)
                                    End If
                                    ' In this layout PeriodeTil is the import day. A 0297 record
                                    ' puts its own date into both period fields.
                                    PosteringDr.PeriodeTil = Today()
                                    PosteringDr.KortPosteringText = "Indbetaling"
                                    PosteringDr.LangPosteringText = "Indbetaling"
                                    PosteringDr.Konto = getDebitorKonto(My.Settings.currRegnskab)
                                    PosteringDr.MedlemIdent = 0
                                    ' The member is found from characters 26 to 40 here, where the
                                    ' 0215 layout uses 30 to 44.
                                    PosteringDr.BetalerMedlemIdent = MedlemTa.getMedlemIdent(Mid(Linie, 26, 15))
                                    ' The amount is 13 digits at characters 57 to 69, counted in
                                    ' hundredths. Val reads "0000000012550" as 12550, and dividing
                                    ' by 100 gives 125.50.
                                    PosteringDr.Kredit = Val(Mid(Linie, 57, 13)) / 100
                                    PosteringDr.Debet = 0D
                                    PosteringDr.MomsKonto = 0
                                    PosteringDr.KreditMoms = 0D
                                    PosteringDr.DebetMoms = 0D
                                    PosteringDr.Flag = False
                                    PosteringDr.KreditorIdent = 0
                                    PosteringDr.ArsRegnskab = My.Settings.currRegnskab
                                    PosteringDr.OpkrevMedie = 0
                                    PosteringDt.AddinsPosteringerRow(PosteringDr)
                                
                                Case "0237"
                                    '*******************************************************************************************************
                                    '*** Afvist indbetaling på medlems konto hos PBS-central udlagt sum med MedId Nr.  tilsluttet PBS
                                    DisketteAvisDr = DisketteAvisDt.NewPBS_AdvisRow
                                    ' Advis rows are not postings. The amount goes to Debet on the
                                    ' getDebitorIndbetalingKonto account, the member goes into
                                    ' MedlemIdent, and AdvisType separates the cases: 2 here, 3
                                    ' for 0238 and 4 for 0239 and 0299.
                                    DisketteAvisDr.AdvisType = 2
                                    DisketteAvisDr.BilagNummer = 0
                                    DisketteAvisDr.HestIdent = 0
                                    If Mid(Linie, 104, 6) <> "000000" Then
                                        DisketteAvisDr.PeriodeTil = Mid(Linie, 104, 2) & "/" & Mid(Linie, 106, 2) & "/" & Mid(Linie, 108, 2)
                                    End If
                                    DisketteAvisDr.AdvisText = "Afvist betaling"
                                    DisketteAvisDr.Konto = getDebitorIndbetalingKonto(My.Settings.currRegnskab)
                                    DisketteAvisDr.MedlemIdent = MedlemTa.getMedlemIdent(Mid(Linie, 26, 15))
                                    DisketteAvisDr.Kredit = 0D
                                    DisketteAvisDr.Debet = Val(Mid(Linie, 57, 13)) / 100
                                    DisketteAvisDr.MomsKonto = 0
                                    DisketteAvisDr.KreditMoms = 0D
                                    DisketteAvisDr.DebetMoms = 0D
                                    DisketteAvisDr.Flag = False
                                    DisketteAvisDr.AfdelingID = My.Settings.currAfdeling
                                    DisketteAvisDt.AddPBS_AdvisRow(DisketteAvisDr)
                                    ' Tells Indlaes_PBS to show its message once the whole file is
                                    ' read.
                                    AdvisWarning = True
                                Case "0238"
                                    '*******************************************************************************************************
                                    '*** Afmelding (allerede afmeldt) med medlemsnr xxxxxxxxxxxxxxx sum med MedId Nr. tilsluttet PBS
                                    DisketteAvisDr = DisketteAvisDt.NewPBS_AdvisRow
                                    DisketteAvisDr.AdvisType = 3
                                    DisketteAvisDr.BilagNummer = 0
                                    DisketteAvisDr.HestIdent = 0
                                    If Mid(Linie, 104, 6) <> "000000" Then
                                        DisketteAvisDr.PeriodeTil = Mid(Linie, 104, 2) & "/" & Mid(Linie, 106, 2) & "/" & Mid(Linie, 108, 2)
                                    End If
                                    DisketteAvisDr.AdvisText = "Afmeldt betaling"
                                    DisketteAvisDr.Konto = getDebitorIndbetalingKonto(My.Settings.currRegnskab)
                                    DisketteAvisDr.MedlemIdent = MedlemTa.getMedlemIdent(Mid(Linie, 26, 15))
                                    DisketteAvisDr.Kredit = 0D
                                    DisketteAvisDr.Debet = Val(Mid(Linie, 57, 13)) / 100
                                    DisketteAvisDr.MomsKonto = 0
                                    DisketteAvisDr.KreditMoms = 0D
                                    DisketteAvisDr.DebetMoms = 0D
                                    DisketteAvisDr.Flag = False
                                    DisketteAvisDr.AfdelingID = My.Settings.currAfdeling
                                    DisketteAvisDt.AddPBS_AdvisRow(DisketteAvisDr)
                                    AdvisWarning = True
                                Case "0239"
                                    '*******************************************************************************************************
                                    '*** Tilbageføring af tidligere medlemsindb. på medlems konto hos PBS-cent.  tilsluttet PBS
                                    DisketteAvisDr = DisketteAvisDt.NewPBS_AdvisRow
                                    DisketteAvisDr.AdvisType = 4
                                    DisketteAvisDr.BilagNummer = 0
                                    DisketteAvisDr.HestIdent = 0
                                    If Mid(Linie, 104, 6) <> "000000" Then
                                        DisketteAvisDr.PeriodeTil = Mid(Linie, 104, 2) & "/" & Mid(Linie, 106, 2) & "/" & Mid(Linie, 108, 2)
                                    End If
                                    DisketteAvisDr.AdvisText = "Tilbageført betaling"
                                    DisketteAvisDr.Konto = getDebitorIndbetalingKonto(My.Settings.currRegnskab)
                                    DisketteAvisDr.MedlemIdent = MedlemTa.getMedlemIdent(Mid(Linie, 26, 15))
                                    DisketteAvisDr.Kredit = 0D
                                    DisketteAvisDr.Debet = Val(Mid(Linie, 57, 13)) / 100
                                    DisketteAvisDr.MomsKonto = 0
                                    DisketteAvisDr.KreditMoms = 0D
                                    DisketteAvisDr.DebetMoms = 0D
                                    DisketteAvisDr.Flag = False
                                    DisketteAvisDr.AfdelingID = My.Settings.currAfdeling
                                    DisketteAvisDt.AddPBS_AdvisRow(DisketteAvisDr)
                                    AdvisWarning = True
                                Case Else
                                    ' An unknown transaction code is reported and the record is
                                    ' skipped, and reading goes on with the next line.
                                    Transkode = Mid(Linie, 14, 4)
                                    SideNummer = 0

                                    MsgBox("Ukendt Transkode >" & Mid(Linie, 14, 4) & "<", vbCritical, My.Settings.ProgramNavn)

                            End Select
                        Case Else
                            MsgBox("Ukendt Sektion >" & Mid(Linie, 3, 3) & "<", vbCritical, My.Settings.ProgramNavn)
                    End Select
                    ' Advances for the next pass. When the loop test meets the 092 line or
                    ' Nothing, it stops with Linie left on that value.
                    Linie = laesFil.ReadLine
                Loop
            ' Each group is the run of consecutive records whose characters 30 to 44 equal those
            ' of its first record. The inner Do runs at least once, so every line read here is
            ' handled even when its key differs from the one before.
            Case "0215"
                laes0211 = True
                laes0215 = True
                Linie = laesFil.ReadLine
                Do Until Linie Is Nothing OrElse Mid(Linie, 3, 3) = "092"
                    SystemKontostr = Mid(Linie, 30, 15)   ' Medlemsnummer / Systemkontostreng
                    Do
                        Select Case Mid(Linie, 3, 3)
                            ' Records 022 and 052 are accepted and ignored, and only 042 records
                            ' produce rows.
                            Case "022" 'En batch af transaktioner hos medlem knyttet til det ID Nr. Betalingsydelsen ''Handelsreg.giro''
                            Case "042" 'Betaling foretaget på medlems konto hos PBS-central med Medlem Nr.
                                Transkode = Mid(Linie, 14, 4)
                                SideNummer = 0
                                Select Case Mid(Linie, 14, 4)
                                    Case "0297"
                                        '*******************************************************************************************************
                                        '*** Indbetaling hos medlem
                                        PosteringDr = PosteringDt.NewinsPosteringerRow()
                                        PosteringDr.PosteringType = "I"
                                        PosteringDr.BilagNummer = 0
                                        PosteringDr.TmpBilagNummer = tmpBilagnummer
                                        PosteringDr.HestIdent = 0
                                        PosteringDr.AftaleIdent = 0
                                        If Mid(Linie, 104, 6) <> "000000" Then
                                            ' Here both period fields get the record's date. The
                                            ' member comes from characters 30 to 44, which is also
                                            ' the group key, and the amount from characters 116 to
                                            ' 128 instead of 57 to 69.
                                            PosteringDr.PeriodeFra = Mid(Linie, 104, 2) & "/" & Mid(Linie, 106, 2) & "/" & Mid(Linie, 108, 2)
                                            PosteringDr.PeriodeTil = Mid(Linie, 104, 2) & "/" & Mid(Linie, 106, 2) & "/" & Mid(Linie, 108, 2)
                                        End If
                                        PosteringDr.KortPosteringText = "Indbetaling"
                                        PosteringDr.LangPosteringText = "Indbetaling"
                                        PosteringDr.Konto = getDebitorKonto(My.Settings.currRegnskab)
                                        PosteringDr.MedlemIdent = 0
                                        PosteringDr.BetalerMedlemIdent = MedlemTa.getMedlemIdent(Mid(Linie, 30, 15))
                                        PosteringDr.Kredit = Val(Mid(Linie, 116, 13)) / 100
                                        PosteringDr.Debet = 0
                                        PosteringDr.MomsKonto = 0
                                        PosteringDr.KreditMoms = 0
                                        PosteringDr.DebetMoms = 0
                                        PosteringDr.Flag = False
                                        PosteringDr.KreditorIdent = 0
                                        PosteringDr.ArsRegnskab = My.Settings.currRegnskab
                                        PosteringDr.OpkrevMedie = 0
                                        PosteringDt.AddinsPosteringerRow(PosteringDr)
                                    Case "0299"
                                        '*******************************************************************************************************
                                        '*** Tilbageføring af tidligere medlemsindb.
                                        DisketteAvisDr = DisketteAvisDt.NewPBS_AdvisRow
                                        DisketteAvisDr.AdvisType = 4
                                        DisketteAvisDr.BilagNummer = 0
                                        DisketteAvisDr.HestIdent = 0
                                        If Mid(Linie, 104, 6) <> "000000" Then
                                            DisketteAvisDr.PeriodeTil = Mid(Linie, 104, 2) & "/" & Mid(Linie, 106, 2) & "/" & Mid(Linie, 108, 2)
                                        End If
                                        DisketteAvisDr.AdvisText = "Tilbageført betaling"
                                        DisketteAvisDr.Konto = getDebitorIndbetalingKonto(My.Settings.currRegnskab)
                                        DisketteAvisDr.MedlemIdent = MedlemTa.getMedlemIdent(Mid(Linie, 30, 15))
                                        DisketteAvisDr.Kredit = 0D
                                        DisketteAvisDr.Debet = Val(Mid(Linie, 116, 13)) / 100
                                        DisketteAvisDr.MomsKonto = 0
                                        DisketteAvisDr.KreditMoms = 0D
                                        DisketteAvisDr.DebetMoms = 0D
                                        DisketteAvisDr.Flag = False
                                        DisketteAvisDr.AfdelingID = My.Settings.currAfdeling
                                        DisketteAvisDt.AddPBS_AdvisRow(DisketteAvisDr)
                                        AdvisWarning = True
                                    Case Else
                                        MsgBox("Ukendt Transkode >" & Mid(Linie, 14, 4) & "<", vbCritical, My.Settings.ProgramNavn)
                                        SideNummer = 0
                                End Select
                            Case "052" 'Systemkontostr. med leverancenummer xxxx
                            Case Else
                                MsgBox("Ukendt Sektion >" & Mid(Linie, 3, 3) & "<", vbCritical, My.Settings.ProgramNavn)
                                SideNummer = 0
                        End Select
                        ' Reading the next line before the Loop While test ends the group as soon
                        ' as the key changes. The outer loop then checks that line for 092 before
                        ' it starts a new group.
                        Linie = laesFil.ReadLine
                    Loop While Linie IsNot Nothing AndAlso SystemKontostr = Mid(Linie, 30, 15)
                Loop
            Case Else
                MsgBox("Ukendt SektionsType: " & Mid(Linie, 14, 4), vbCritical, My.Settings.ProgramNavn)
        End Select
        ' Update inserts the rows added above, postings first and then advis rows, as two separate
        ' writes. A table that stayed empty writes nothing.
        PosteringTa.Update(PosteringDt)
        DisketteAvisTa.Update(DisketteAvisDt)
        PosteringDt.Dispose()
        PosteringTa.Dispose()
        DisketteAvisDt.Dispose()
        DisketteAvisTa.Dispose()
        MedlemTa.Dispose()
    End Sub

    ''' <summary>
    ''' Lets the user pick a PBS delivery text file and imports it line by line. The record type in
    ''' characters 3 to 5 drives the loop: 002 checks the CVR, 012 hands the section to laesSektion,
    ''' and 992 and unknown types are passed over. One information message follows if any advis row
    ''' was created.
    ''' </summary>
    Public Sub Indlaes_PBS()
        Dim dlgOpen As New OpenFileDialog
        Dim laesFil As StreamReader
        Dim Linie As String
        Dim Type As String
        Dim tmpBilagnummer As Integer
        Dim AdvisWarning As Boolean
        Dim GL_ForeningCVR As String
        Dim ForeningTableAdapter As dsForeningStamDataTableAdapters.ForeningTableAdapter

        With dlgOpen
            .Title = "Hent PBS leverancefil ..."
            .InitialDirectory = My.Settings.PBS_Path
            .Filter = "Tekst-filer (*.txt)|*.txt"
            .DefaultExt = "txt"
        End With
        ' Cancelling the dialog imports nothing.
        If dlgOpen.ShowDialog = DialogResult.OK Then
            laesFil = New StreamReader(dlgOpen.FileName)
            Try
                ' Fetched once before reading, so every section of this file gets the same number.
                ' Once this file's posting lines are stored, the maximum includes them, and the
                ' next file gets a higher number.
                tmpBilagnummer = getTmpBilagNummer()
                Do
                    Linie = laesFil.ReadLine
                    If Not Linie Is Nothing Then
                        Type = Mid(Linie, 3, 3)
                        Select Case Type
                            Case "002"
                                ForeningTableAdapter = New dsForeningStamDataTableAdapters.ForeningTableAdapter
                                ForeningTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
                                ' The stored CVR of My.Settings.ForeningIdent is read again each
                                ' time a 002 record appears.
                                GL_ForeningCVR = ForeningTableAdapter.getCVR(My.Settings.ForeningIdent)
                                ForeningTableAdapter.Dispose()

                                ' Characters 6 to 13 of the 002 record must equal the stored CVR
                                ' exactly. On a mismatch the user sees both values and the loop
                                ' stops, so no later section is imported, while sections already
                                ' read stay written.
                                If Mid(Linie, 6, 8) <> GL_ForeningCVR Then
                                    MsgBox("Indlæsning af PBS-fil." & ControlChars.NewLine & "Der er konstateret fejl i leverancen." & ControlChars.NewLine & "Leverance CVR=" & Mid(Linie, 6, 8) & ControlChars.NewLine & "Dit CVR =" & GL_ForeningCVR, vbCritical, My.Settings.ProgramNavn)
                                    Exit Do
                                End If
                            Case "012"
                                ' laesSektion advances Linie to the 092 line, or to Nothing at the
                                ' end of the file, so the next ReadLine here continues after the section.
                                laesSektion(laesFil, Linie, tmpBilagnummer, AdvisWarning)
                            Case "992"
                            Case Else
                        End Select
                    End If
                Loop While Not Linie Is Nothing

            Finally
                ' Closing in Finally also runs when laesSektion throws, so the file is released.
                ' The exception itself still reaches the caller.
                laesFil.Close()
            End Try
            ' AdvisWarning starts False and only laesSektion sets it, so the message appears once
            ' per file however many advis rows were made.
            If AdvisWarning Then
                MsgBox("Indlæsning af PBS-fil medførte advis'er.", MsgBoxStyle.Information, My.Settings.ProgramNavn)
            End If

        End If
    End Sub
End Module
