''' <summary>
''' Creates and reverses accounting lines in the Posteringer table for member subscriptions,
''' invoices and payments. FakturerAbonnementer turns each due agreement in Aftaler into unbooked
''' revenue lines: type "L" with no BogførDato, priced from Katalog. BogForFakturaKladde later books
''' all unbooked lines of one payer under an invoice number. For a positive total it adds debtor,
''' fee and VAT lines; for a negative total it builds a credit note instead. Before booking,
''' TilbageForFakturaKladde can undo a payer's agreement lines by moving each agreement's billed-to
''' date back and passing the line to SletPostering. BogforIndbetaling books a single payment line
''' and adds its balancing debit line, with the connection string, fiscal year and department taken
''' from settings throughout.
''' </summary>
Module KasseKladdeBogforing

    Public Sub FakturerAbonnementer(ByVal OpgorDato As Date)
        Dim strConnString As String = evtaNor.Settings.rdConnStr
        Using TegnConn As New SqlClient.SqlConnection(strConnString)
            ' The SlutDato test keeps agreements that are open, end on or after the cut-off, or
            ' were cancelled but not yet billed up to their end date, so a final partial run is
            ' still picked up.
            Dim sqlAftaler As New SqlClient.SqlCommand("SELECT Aftaler.* FROM Katalog INNER JOIN Aftaler ON Katalog.YdelseIdent = Aftaler.YdelseIdent WHERE (StartDato < @StopDato AND (SlutDato is Null Or SlutDato >= @StopDato OR SlutDato > OpkrævetTilDato) AND OpkrævetTilDato < @StopDato AND AfdelingID = @Afdeling) ORDER BY MedlemIdent", TegnConn)
            Dim sqlAftaleParam1 As New SqlClient.SqlParameter
            Dim sqlAftaleParam2 As New SqlClient.SqlParameter
            sqlAftaleParam1.ParameterName = "@StopDato"
            sqlAftaleParam1.SqlDbType = SqlDbType.SmallDateTime
            sqlAftaleParam1.Direction = ParameterDirection.Input
            sqlAftaler.Parameters.Add(sqlAftaleParam1)
            sqlAftaleParam2.ParameterName = "@Afdeling"
            sqlAftaleParam2.SqlDbType = SqlDbType.Int
            sqlAftaleParam2.Direction = ParameterDirection.Input
            sqlAftaler.Parameters.Add(sqlAftaleParam2)
            sqlAftaler.Parameters("@StopDato").Value = OpgorDato
            sqlAftaler.Parameters("@Afdeling").Value = My.Settings.currAfdeling

            ' A second connection is used for the Katalog lookups because TegnConn holds the open
            ' agreements reader, and a SqlConnection without multiple active result sets cannot
            ' run another command while a reader is open on it.
            Dim AftaleConn As New SqlClient.SqlConnection(strConnString)
            Dim YdelseCMD As New SqlClient.SqlCommand("SELECT * FROM Katalog WHERE YdelseIdent = @Ydelse", AftaleConn)
            Dim YdelseParameter As New SqlClient.SqlParameter
            YdelseParameter.ParameterName = "@Ydelse"
            YdelseParameter.SqlDbType = SqlDbType.Int
            YdelseParameter.Direction = ParameterDirection.Input
            YdelseCMD.Parameters.Add(YdelseParameter)

            Try
                Dim AftaleRow As SqlClient.SqlDataReader
                Dim YdelseRow As SqlClient.SqlDataReader
                Dim AktFra As Date
                Dim AktTil As Date
                Dim Gange As Integer
                Dim PeriodeStr As String
                Dim PeriodeAdd As Integer

                TegnConn.Open()
                AftaleConn.Open()

                PeriodeStr = ""
                AftaleRow = sqlAftaler.ExecuteReader

                Do While AftaleRow.Read
                    'Læs aftale record
                    If IsDBNull(AftaleRow("OpkrævetTilDato")) Then
                        ' An agreement never billed starts from StartDato; otherwise billing
                        ' resumes from the first date not yet charged.
                        AktFra = AftaleRow("StartDato")
                    Else
                        AktFra = AftaleRow("OpkrævetTilDato")
                    End If

                    'Test for oppesagt dato
                    If IsDBNull(AftaleRow("SlutDato")) Then
                        'no oppesagt date - take opgørelsesdato
                        AktTil = OpgorDato
                    ElseIf DateDiff("d", OpgorDato, CDate(AftaleRow("SlutDato"))) > 0 Then
                        'oppesagt dato later that opgørelsesdato, take opgørelsesdato
                        AktTil = OpgorDato
                    Else
                        'Oppesagt dato before opgører, take oppesagt
                        AktTil = AftaleRow("SlutDato")
                    End If

                    ' AktTil is now the earlier of OpgorDato and SlutDato, where DateDiff > 0
                    ' means SlutDato is at least one day later. Gange counts billable periods and
                    ' restarts at zero for each agreement.
                    Gange = 0

                    'Læs Ydelses record
                    YdelseParameter.Value = CInt(AftaleRow("YdelseIdent"))
                    ' Runs on AftaleConn; this reader must be closed before the next agreement
                    ' executes the same command again.
                    YdelseRow = YdelseCMD.ExecuteReader
                    Do While YdelseRow.Read

                        'Beregn hvornår ydelsen tidligst kan faktureres igen
                        Select Case CInt(YdelseRow("PrisPeriode"))
                            ' Case 1 and any unlisted PrisPeriode assign nothing, so PeriodeStr
                            ' and PeriodeAdd keep whatever values the previous service row set.
                            Case 1
                            Case 2 'Ugentlig
                                PeriodeStr = "ww"
                                PeriodeAdd = 1
                            Case 3 'Månedlig
                                PeriodeStr = "m"
                                PeriodeAdd = 1
                            Case 4 'Kvartalvis
                                PeriodeStr = "q"
                                PeriodeAdd = 1
                            Case 5 'Halvårlig
                                ' DateAdd has no half-year interval, so half-yearly billing steps
                                ' six months.
                                PeriodeStr = "m"
                                PeriodeAdd = 6
                            Case 6 'Helårlig
                                PeriodeStr = "yyyy"
                                PeriodeAdd = 1
                        End Select
                        ' Without prepayment, billing is in arrears: pulling AktTil back one month
                        ' means a period counts only once its start lies more than a month before
                        ' the end. Example: OpgorDato 1 Apr gives AktTil 1 Mar, so monthly billing
                        ' from 1 Jan counts Jan and Feb only.
                        If Not CBool(YdelseRow("ForudBetaling")) Then
                            AktTil = DateAdd("m", -1, AktTil)
                        End If

                        'Beting antal gange der skal faktureres med 1/1

                        Do While DateDiff("d", AktFra, AktTil) > 0
                            ' Each pass counts the period starting at AftFra unless it starts in
                            ' the BetalingsFri month, then steps AktFra one period on; the loop
                            ' ends once AktFra reaches AktTil. Example, monthly from 1 Jan to 1
                            ' Apr with BetalingsFri 2: 1 Jan counts, 1 Feb is free, 1 Mar counts,
                            ' 1 Apr stops, so Gange = 2 and AktFra ends at 1 Apr.
                            If Month(AktFra) <> CInt(YdelseRow("BetalingsFri")) Then
                                Gange = Gange + 1
                            End If

                            'Flyt startdato 1 periode frem
                            AktFra = DateAdd(PeriodeStr, PeriodeAdd, AktFra)
                            'get new startdato
                        Loop

                        ' The amount is linear in Gange: 2 periods at YdelsePris 150 give 300. VAT
                        ' is computed the same way from the stored YdelseMoms, not as a
                        ' percentage.
                        Dim BeloebEnhed As Double = Gange * CDbl(YdelseRow("YdelsePris"))
                        Dim BeloebMoms As Double = Gange * CDbl(YdelseRow("YdelseMoms"))
                        Dim Postering As typePostering

                        ' When Gange is zero nothing is posted, but AbonnementOpgjort is still
                        ' called below for the agreement.
                        If CDbl(BeloebEnhed) > 0 Then          'Postér hvis der findes et beløb større end 0 !

                            ' Type "L" with BilagNummer 0 and no BogførDato marks the line as
                            ' unbooked; this is the set that BogForFakturaKladde sums and
                            ' TilbageForFakturaKladde reverses.
                            Postering.PosteringType = "L"
                            Postering.BilagNummer = 0
                            Postering.Bogførdato = DBNull.Value

                            Postering.HestIdent = 0
                            Postering.AftaleIdent = AftaleRow("AftaleIdent")
                            ' PeriodeFra to PeriodeTil is the inclusive span billed, from the old
                            ' billed-to date to the day before AktFra, e.g. 1 Jan to 31 Mar.
                            ' TilbageForFakturaKladdePostering uses this span, plus one day, to
                            ' move the billed-to date back.
                            Postering.PeriodeFra = CDate(AftaleRow("OpkrævetTilDato"))
                            Postering.PeriodeTil = DateAdd("d", -1, AktFra) 'Ændret den 02-11-2012 fra AktFra

                            Postering.KortPosteringText = YdelseRow("FakturaTextKort")
                            Postering.LangPosteringText = YdelseRow("FakturaTextLang")
                            Postering.Konto = YdelseRow("KontoIdent")

                            Postering.MedlemIdent = AftaleRow("MedlemIdent")
                            ' Booking and reversal select on BetalerMedlemIdent, so this looked-up
                            ' payer, not MedlemIdent, decides which invoice the line ends up on.
                            Postering.BetalerMedlemIdent = getFakturaMedlem(AftaleRow("MedlemIdent"))

                            ' Revenue is credited here; the balancing debtor debit is only created
                            ' when BogForFakturaKladde books the invoice.
                            Postering.Kredit = BeloebEnhed
                            Postering.Debet = 0

                            Postering.MomsKonto = 0
                            Postering.KreditMoms = BeloebMoms
                            Postering.DebetMoms = 0

                            Postering.Flag = 0
                            Postering.MomsAfregningsDato = DBNull.Value
                            Postering.KreditorIdent = 0
                            Postering.ArsRegnskab = My.Settings.currRegnskab
                            Postering.OpkrevMedie = 0

                            Postering.swSpecial = DBNull.Value.ToString
                            insertPostering(Postering)
                        End If

                        ' The one-time amount is posted each time the agreement passes through
                        ' this loop while EngangsBetaling is non-zero, regardless of Gange.
                        If CLng(AftaleRow("EngangsBetaling")) <> 0 Then
                            Dim PosteringEngang As typePostering

                            PosteringEngang.PosteringType = "L"
                            PosteringEngang.BilagNummer = 0
                            PosteringEngang.Bogførdato = DBNull.Value

                            PosteringEngang.HestIdent = 0
                            ' AftaleIdent 0 keeps this line out of TilbageForFakturaKladde, which
                            ' only selects lines with a non-zero AftaleIdent.
                            PosteringEngang.AftaleIdent = 0
                            PosteringEngang.PeriodeFra = CDate(AftaleRow("OpkrævetTilDato"))
                            PosteringEngang.PeriodeTil = DateAdd("d", -1, AktFra) 'Ændret den 02-11-2012 fra AktFra

                            PosteringEngang.KortPosteringText = "Reg. " + CStr(YdelseRow("FakturaTextKort"))
                            PosteringEngang.LangPosteringText = "Reg. " + CStr(YdelseRow("FakturaTextLang"))
                            PosteringEngang.Konto = YdelseRow("KontoIdent")

                            PosteringEngang.MedlemIdent = AftaleRow("MedlemIdent")
                            PosteringEngang.BetalerMedlemIdent = getFakturaMedlem(AftaleRow("MedlemIdent"))

                            ' CLng rounds the one-time amount and its VAT to whole numbers.
                            PosteringEngang.Kredit = CLng(AftaleRow("EngangsBetaling"))
                            PosteringEngang.Debet = 0

                            PosteringEngang.MomsKonto = 0
                            PosteringEngang.KreditMoms = CLng(AftaleRow("EngangsMoms"))
                            PosteringEngang.DebetMoms = 0

                            PosteringEngang.Flag = 0
                            PosteringEngang.MomsAfregningsDato = DBNull.Value
                            PosteringEngang.KreditorIdent = 0
                            PosteringEngang.ArsRegnskab = My.Settings.currRegnskab
                            PosteringEngang.OpkrevMedie = 0

                            PosteringEngang.swSpecial = DBNull.Value.ToString

                            insertPostering(PosteringEngang)

                        End If

                    Loop
                    ' Closing the reader frees AftaleConn for the next agreement's Katalog lookup.
                    YdelseRow.Close()

                    ' AktFra is now the first date not covered by the lines above, one day after
                    ' their PeriodeTil, and is passed with the agreement id.
                    AbonnementOpgjort(AftaleRow("AftaleIdent"), AktFra)

                Loop
                AftaleRow.Close()

            Catch ex As Exception
                ' Any exception stops the remaining agreements and is only shown to the user.
                ' Lines already inserted stay, since no transaction spans the loop here, and the
                ' Using block still closes TegnConn.
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Books every unbooked "L" line of one payer as invoice FakturaNummer. The FakturaTotal
    ''' figures for Medlem choose the path: a negative total becomes a credit note edited in a typed
    ''' DataTable. A zero or positive total gets a debtor line, optional fee and VAT lines, and then
    ''' an update stamping the existing lines.
    ''' </summary>
    Sub BogForFakturaKladde(ByVal Medlem As Integer, ByVal BogforDato As Date, ByVal ForFaldsDato As Date, ByVal FakturaNummer As Integer, ByVal DebitorKonto As Integer)
        Dim dtFakturaTotal As New dsKasseKladdeBogføring.FakturaTotalDataTable
        Dim taUpdate As New dsKasseKladdeBogføringTableAdapters.FakturaTotalTableAdapter
        taUpdate.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        taUpdate.Fill(dtFakturaTotal, Medlem)

        ' Rows(0) requires Fill to have returned at least one row for Medlem.
        If CDec(dtFakturaTotal.Rows(0).Item("Fakturabelob")) < 0 Then
            'Dette er en Kredit nota. Skal ikke bogføres på den måde

            'Sæt alle lines til negativ Værdier og Angiv bogføringsdato og bilagsdato
            Dim FakturaLinje As New dsKasseKladdeBogføring.FakturaLinierDataTable
            Dim taFakturaLinier As New dsKasseKladdeBogføringTableAdapters.FakturaLinierTableAdapter
            taFakturaLinier.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            taFakturaLinier.Fill(FakturaLinje, Medlem)

            ' Each line's credit moves to the debit side with its sign flipped, e.g. Kredit -150
            ' becomes Debet 150 and Kredit 0; VAT is handled the same way. Every line also gets
            ' the invoice number, booking date and fiscal year.
            For Each row As dsKasseKladdeBogføring.FakturaLinierRow In FakturaLinje
                With row
                    .BilagNummer = FakturaNummer
                    .BogførDato = BogforDato
                    .ArsRegnskab = My.Settings.currRegnskab
                    .Debet = -.Kredit
                    .Kredit = 0
                    .DebetMoms = -.KreditMoms
                    .KreditMoms = 0
                End With
            Next

            Dim fakturaDebitor As dsKasseKladdeBogføring.FakturaLinierRow
            Dim fakturaMoms As dsKasseKladdeBogføring.FakturaLinierRow

            'Leg Debet/Debitor
            fakturaDebitor = FakturaLinje.NewFakturaLinierRow
            With fakturaDebitor
                .ArsRegnskab = My.Settings.currRegnskab
                .Konto = DebitorKonto
                .MedlemIdent = Medlem
                .BetalerMedlemIdent = Medlem
                .KreditorIdent = 0
                .HestIdent = 0
                .AftaleIdent = 0

                ' Type "K" marks the credit note's debtor line.
                .PosteringType = "K"
                .BilagNummer = FakturaNummer
                .BogførDato = BogforDato
                .PeriodeFra = Today
                .PeriodeTil = ForFaldsDato

                .KortPosteringText = "Kreditnota " & FakturaNummer.ToString
                .LangPosteringText = "Kreditnota " & FakturaNummer.ToString

                ' The debtor is credited with net plus VAT, sign flipped: Fakturabelob -300 and
                ' Momsbelob -75 give Kredit 375. This balances the 300 debited on the lines plus
                ' 75 on the VAT line below.
                .Kredit = -CDec(dtFakturaTotal.Rows(0).Item("Fakturabelob")) - CDec(dtFakturaTotal.Rows(0).Item("Momsbelob"))
                .Debet = 0

                .MomsKonto = 0
                .KreditMoms = 0
                .DebetMoms = 0
                .SetMomsAfregningsDatoNull()

                .Flag = 0

                .OpkrevMedie = getMedlemOpkrevMedie(Medlem)

                .swSpecial = DBNull.Value.ToString
            End With
            FakturaLinje.AddFakturaLinierRow(fakturaDebitor)


            'Leg Kredit/Moms
            fakturaMoms = FakturaLinje.NewFakturaLinierRow
            With fakturaMoms
                .ArsRegnskab = My.Settings.currRegnskab
                .Konto = FastKontoOpslag.getDebetMomsKonto(My.Settings.currRegnskab)
                .MedlemIdent = Medlem
                .BetalerMedlemIdent = Medlem
                .KreditorIdent = 0
                .HestIdent = 0
                .AftaleIdent = 0

                .PosteringType = "L"
                .BilagNummer = FakturaNummer
                .BogførDato = BogforDato
                .SetPeriodeFraNull()
                .PeriodeTil = BogforDato

                .KortPosteringText = "Kredit " & FakturaNummer.ToString
                .LangPosteringText = "Kredit " & FakturaNummer.ToString

                .Kredit = 0
                ' The debit VAT account gets -Momsbelob, e.g. 75, as a debit.
                .Debet = -CDec(dtFakturaTotal.Rows(0).Item("Momsbelob"))

                .MomsKonto = 0
                .KreditMoms = 0
                .DebetMoms = 0
                .SetMomsAfregningsDatoNull()

                .Flag = 0

                .OpkrevMedie = 0

                .swSpecial = DBNull.Value.ToString
            End With
            FakturaLinje.AddFakturaLinierRow(fakturaMoms)

            ' A single Update writes the modified lines and inserts both new rows; until here all
            ' changes exist only in memory.
            taFakturaLinier.Update(FakturaLinje)
            FakturaLinje.Dispose()
            taFakturaLinier.Dispose()
        Else

            Dim strConnstring As String = evtaNor.Settings.rdConnStr
            Dim TegnConn As New SqlClient.SqlConnection(strConnstring)
            ' The sum covers only lines still lacking BogførDato, so it must run before the UPDATE
            ' further down stamps them.
            Dim sqlFaktura As New SqlClient.SqlCommand("SELECT Sum(Kredit) as Fakturabelob, Sum(KreditMoms) AS MomsBelob FROM Posteringer WHERE PosteringType = 'L' AND BogførDato is Null AND BetalerMedlemIdent = @Betaler", TegnConn)
            Dim sqlFakturaParameter As New SqlClient.SqlParameter
            sqlFakturaParameter.ParameterName = "@Betaler"
            sqlFakturaParameter.SqlDbType = SqlDbType.Int
            sqlFakturaParameter.Direction = ParameterDirection.Input
            sqlFaktura.Parameters.Add(sqlFakturaParameter)

            TegnConn.Open()
            Dim FakturaRow As SqlClient.SqlDataReader
            sqlFaktura.Parameters("@Betaler").Value = Medlem
            ' An aggregate without GROUP BY returns exactly one row, so the loop body runs once.
            ' SqlDataReader name lookup falls back to a case-insensitive match, so "FakturaBelob"
            ' finds the alias Fakturabelob.
            FakturaRow = sqlFaktura.ExecuteReader

            Do While FakturaRow.Read
                ' The fee depends on the member's collection medium.
                Dim Gebyr As Double = getGebyr(getMedlemOpkrevMedie(Medlem))

                If CDbl(FakturaRow("FakturaBelob")) > 0 Then
                    Dim Postering As typePostering
                    Postering.ArsRegnskab = My.Settings.currRegnskab
                    Postering.Konto = DebitorKonto
                    Postering.MedlemIdent = Medlem
                    Postering.BetalerMedlemIdent = Medlem
                    Postering.KreditorIdent = 0
                    Postering.HestIdent = 0
                    Postering.AftaleIdent = 0

                    Postering.PosteringType = "F"
                    Postering.BilagNummer = FakturaNummer
                    Postering.Bogførdato = BogforDato
                    Postering.PeriodeFra = DBNull.Value
                    Postering.PeriodeTil = ForFaldsDato

                    Postering.KortPosteringText = "Faktura " & FakturaNummer.ToString
                    Postering.LangPosteringText = "Faktura " & FakturaNummer.ToString

                    Postering.Kredit = 0
                    ' The debtor is debited with net plus VAT plus fee, e.g. 300 + 75 + 25 = 400.
                    ' This balances the 300 already credited on the unbooked lines and the 25 and
                    ' 75 credited below.
                    Postering.Debet = CDbl(FakturaRow("FakturaBelob")) + CDbl(FakturaRow("MomsBelob")) + Gebyr

                    Postering.MomsKonto = 0
                    Postering.KreditMoms = 0
                    Postering.DebetMoms = 0
                    Postering.MomsAfregningsDato = DBNull.Value
                    Postering.Flag = 0
                    Postering.OpkrevMedie = getMedlemOpkrevMedie(Medlem)

                    Postering.swSpecial = DBNull.Value.ToString
                    insertPostering(Postering)
                End If

                ' The fee and VAT lines are type "L" but carry a BogførDato, so the unbooked
                ' filter in the UPDATE below does not touch them.
                If Gebyr > 0 Then
                    Dim PosteringGeb As typePostering
                    PosteringGeb.ArsRegnskab = My.Settings.currRegnskab
                    PosteringGeb.Konto = getGebyrKonto(My.Settings.currAfdeling)
                    PosteringGeb.MedlemIdent = Medlem
                    PosteringGeb.BetalerMedlemIdent = Medlem
                    PosteringGeb.KreditorIdent = 0
                    PosteringGeb.HestIdent = 0
                    PosteringGeb.AftaleIdent = 0

                    PosteringGeb.PosteringType = "L"
                    PosteringGeb.BilagNummer = FakturaNummer
                    PosteringGeb.Bogførdato = BogforDato
                    PosteringGeb.PeriodeFra = DBNull.Value
                    PosteringGeb.PeriodeTil = BogforDato

                    PosteringGeb.KortPosteringText = getGebyrTekst(My.Settings.currAfdeling)
                    PosteringGeb.LangPosteringText = getGebyrTekst(My.Settings.currAfdeling)

                    PosteringGeb.Kredit = Gebyr
                    PosteringGeb.Debet = 0

                    PosteringGeb.MomsKonto = 0
                    PosteringGeb.KreditMoms = 0
                    PosteringGeb.DebetMoms = 0
                    PosteringGeb.MomsAfregningsDato = DBNull.Value
                    PosteringGeb.Flag = 0
                    PosteringGeb.OpkrevMedie = 0

                    PosteringGeb.swSpecial = DBNull.Value.ToString

                    insertPostering(PosteringGeb)
                End If

                ' VAT is credited to the credit VAT account for the current fiscal year.
                If CDbl(FakturaRow("MomsBelob")) > 0 Then
                    Dim PosteringMoms As typePostering
                    PosteringMoms.ArsRegnskab = My.Settings.currRegnskab
                    PosteringMoms.Konto = FastKontoOpslag.getKreditMomsKonto(My.Settings.currRegnskab)
                    PosteringMoms.MedlemIdent = Medlem
                    PosteringMoms.BetalerMedlemIdent = Medlem
                    PosteringMoms.KreditorIdent = 0
                    PosteringMoms.HestIdent = 0
                    PosteringMoms.AftaleIdent = 0

                    PosteringMoms.PosteringType = "L"
                    PosteringMoms.BilagNummer = FakturaNummer
                    PosteringMoms.Bogførdato = BogforDato
                    PosteringMoms.PeriodeFra = DBNull.Value
                    PosteringMoms.PeriodeTil = BogforDato

                    PosteringMoms.KortPosteringText = "Moms"
                    PosteringMoms.LangPosteringText = "Moms"

                    PosteringMoms.Kredit = FakturaRow("MomsBelob")
                    PosteringMoms.Debet = 0

                    PosteringMoms.MomsKonto = 0
                    PosteringMoms.KreditMoms = 0
                    PosteringMoms.DebetMoms = 0
                    PosteringMoms.MomsAfregningsDato = DBNull.Value
                    PosteringMoms.Flag = 0
                    PosteringMoms.OpkrevMedie = 0
                    PosteringMoms.swSpecial = DBNull.Value.ToString

                    insertPostering(PosteringMoms)
                End If
            Loop
            ' Closing the connection also ends the open reader, so the same connection can be
            ' reopened for the UPDATE.
            TegnConn.Close()
            ' Stamps the remaining unbooked lines of the payer with invoice number, booking date
            ' and fiscal year, which removes them from the unbooked set used by later runs.
            Dim FakturaUpdate As New SqlClient.SqlCommand("UPDATE Posteringer SET BilagNummer = @BilagNummer, BogførDato = @BogforDato, ArsRegnskab = @Arsregnskab WHERE PosteringType = 'L' AND BogførDato IS NULL AND BetalerMedlemIdent = @Betaler", TegnConn)
            Dim FakturaUpdateParam1 As New SqlClient.SqlParameter
            Dim FakturaUpdateParam2 As New SqlClient.SqlParameter
            Dim FakturaUpdateParam3 As New SqlClient.SqlParameter
            Dim FakturaUpdateParam4 As New SqlClient.SqlParameter
            FakturaUpdateParam1.ParameterName = "@BilagNummer"
            FakturaUpdateParam1.SqlDbType = SqlDbType.Int
            FakturaUpdateParam1.Direction = ParameterDirection.Input
            FakturaUpdate.Parameters.Add(FakturaUpdateParam1)
            FakturaUpdateParam2.ParameterName = "@BogforDato"
            FakturaUpdateParam2.SqlDbType = SqlDbType.SmallDateTime
            FakturaUpdateParam2.Direction = ParameterDirection.Input
            FakturaUpdate.Parameters.Add(FakturaUpdateParam2)
            FakturaUpdateParam3.ParameterName = "@Betaler"
            FakturaUpdateParam3.SqlDbType = SqlDbType.Int
            FakturaUpdateParam3.Direction = ParameterDirection.Input
            FakturaUpdate.Parameters.Add(FakturaUpdateParam3)
            FakturaUpdateParam4.ParameterName = "@ArsRegnskab"
            FakturaUpdateParam4.SqlDbType = SqlDbType.Int
            FakturaUpdateParam4.Direction = ParameterDirection.Input
            FakturaUpdate.Parameters.Add(FakturaUpdateParam4)

            FakturaUpdate.Parameters("@BilagNummer").Value = FakturaNummer
            FakturaUpdate.Parameters("@BogforDato").Value = BogforDato
            FakturaUpdate.Parameters("@Betaler").Value = Medlem
            FakturaUpdate.Parameters("@ArsRegnskab").Value = My.Settings.currRegnskab

            TegnConn.Open()
            FakturaUpdate.ExecuteNonQuery()
            TegnConn.Close()
        End If

    End Sub

    ''' <summary>
    ''' Reverses every unbooked agreement line of a payer in the current fiscal year, one line at a
    ''' time. Lines with AftaleIdent 0, such as the "Reg." one-time lines, are not selected and
    ''' remain.
    ''' </summary>
    Sub TilbageForFakturaKladde(ByVal Medlem As Integer)
        Dim TegnConn As New SqlClient.SqlConnection(evtaNor.Settings.rdConnStr)
        Dim sqlFaktura As New SqlClient.SqlCommand("SELECT PosteringIdent FROM Posteringer WHERE PosteringType = 'L' AND BogførDato is Null AND AftaleIdent <> 0 AND BetalerMedlemIdent = @MedlemIdent AND ArsRegnskab = @Regnskab", TegnConn)
        Dim sqlFakturaParam As New SqlClient.SqlParameter
        sqlFakturaParam.ParameterName = "@MedlemIdent"
        sqlFakturaParam.SqlDbType = SqlDbType.Int
        sqlFakturaParam.Direction = ParameterDirection.Input
        sqlFaktura.Parameters.Add(sqlFakturaParam)
        Dim sqlFakturaParam2 As New SqlClient.SqlParameter
        sqlFakturaParam2.ParameterName = "@Regnskab"
        sqlFakturaParam2.SqlDbType = SqlDbType.Int
        sqlFakturaParam2.Direction = ParameterDirection.Input
        sqlFaktura.Parameters.Add(sqlFakturaParam2)

        TegnConn.Open()

        Dim fakturaRow As SqlClient.SqlDataReader

        sqlFaktura.Parameters("@MedlemIdent").Value = Medlem
        sqlFaktura.Parameters("@Regnskab").Value = My.Settings.currRegnskab
        fakturaRow = sqlFaktura.ExecuteReader
        Do While fakturaRow.Read
            ' The called method opens its own connection, since TegnConn is occupied by this
            ' reader.
            TilbageForFakturaKladdePostering(fakturaRow("PosteringIdent"))
        Loop
        fakturaRow.Close()

        TegnConn.Close()

    End Sub

    ''' <summary>
    ''' Moves one line's agreement back by the span the line covered, then passes the line id to
    ''' SletPostering.
    ''' </summary>
    Sub TilbageForFakturaKladdePostering(ByVal PosteringIdent As Integer)
        Dim strConnString As String = evtaNor.Settings.rdConnStr
        Dim TegnConn As New SqlClient.SqlConnection(strConnString)
        Dim sqlReadFaktura As New SqlClient.SqlCommand("SELECT AftaleIdent, PeriodeFra, PeriodeTil FROM Posteringer WHERE PosteringIdent = @PosteringIdent", TegnConn)
        sqlReadFaktura.Parameters.Add("@PosteringIdent", SqlDbType.Int).Value = PosteringIdent
        Dim sqlOpdaterAftale As New SqlClient.SqlCommand("UPDATE Aftaler SET OpkrævetTilDato = OpkrævetTilDato - @Dage WHERE AftaleIdent = @AftaleIdent", TegnConn)
        Dim sqlOpdaterParameter As New SqlClient.SqlParameter
        sqlOpdaterParameter.ParameterName = "@Dage"
        sqlOpdaterParameter.SqlDbType = SqlDbType.Int
        sqlOpdaterParameter.Direction = ParameterDirection.Input
        sqlOpdaterAftale.Parameters.Add(sqlOpdaterParameter)
        Dim sqlOpdaterParameter2 As New SqlClient.SqlParameter
        sqlOpdaterParameter2.ParameterName = "@AftaleIdent"
        sqlOpdaterParameter2.SqlDbType = SqlDbType.Int
        sqlOpdaterParameter2.Direction = ParameterDirection.Input
        sqlOpdaterAftale.Parameters.Add(sqlOpdaterParameter2)

        Dim PosteringRow As SqlClient.SqlDataReader
        TegnConn.Open()
        PosteringRow = sqlReadFaktura.ExecuteReader
        Do While PosteringRow.Read
            ' Counting is inclusive: 1 Jan to 31 Mar gives DateDiff 89, plus 1 is 90 days
            ' subtracted from OpkrævetTilDato. If several rows came back, only the last one's
            ' values would be used.
            sqlOpdaterAftale.Parameters("@Dage").Value = DateDiff("d", PosteringRow("PeriodeFra"), PosteringRow("PeriodeTil")) + 1
            sqlOpdaterAftale.Parameters("@AftaleIdent").Value = PosteringRow("AftaleIdent")
        Loop
        PosteringRow.Close()
        ' Runs after the reader is closed because both commands share TegnConn.
        sqlOpdaterAftale.ExecuteNonQuery()

        ' SletPostering is called only after the read, since the read needs the line's AftaleIdent
        ' and period.
        SletPostering(PosteringIdent)

        TegnConn.Close()

    End Sub

    ''' <summary>
    ''' Books one payment line: the date held in its PeriodeFra becomes BogførDato, and a type "I"
    ''' debit line of the same amount is added on the debtor payment account.
    ''' </summary>
    Sub BogforIndbetaling(ByVal PosteringNr As Integer, ByVal BilagNr As Integer)
        Dim dsBetaling As New dsKasseKladde.BogfoerIndbetalingDataTable
        Dim taBetaling As New dsKasseKladdeTableAdapters.BogfoerIndbetalingTableAdapter
        taBetaling.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Dim betalingPostering As typePostering

        'Update The Line in the Postering File
        Dim TegnConn As New SqlClient.SqlConnection(evtaNor.Settings.rdConnStr)
        ' In an UPDATE the right-hand sides see the row's old values, so BogførDato takes the
        ' previous PeriodeFra even though PeriodeFra is set to Null in the same statement.
        Dim sqlUpdate As New SqlClient.SqlCommand("UPDATE Posteringer SET BogførDato = PeriodeFra, PeriodeFra = Null, PeriodeTil = @PosteringsDato, BilagNummer = @BilagNummer WHERE PosteringIdent = @PosteringIdent", TegnConn)
        Dim sqlUpdateParam1 As New SqlClient.SqlParameter
        Dim sqlUpdateParam2 As New SqlClient.SqlParameter
        Dim sqlUpdateParam3 As New SqlClient.SqlParameter
        sqlUpdateParam1.ParameterName = "@PosteringIdent"
        sqlUpdateParam1.SqlDbType = SqlDbType.Int
        sqlUpdateParam1.Direction = ParameterDirection.Input
        sqlUpdate.Parameters.Add(sqlUpdateParam1)
        sqlUpdateParam2.ParameterName = "@BilagNummer"
        sqlUpdateParam2.SqlDbType = SqlDbType.Int
        sqlUpdateParam2.Direction = ParameterDirection.Input
        sqlUpdate.Parameters.Add(sqlUpdateParam2)
        sqlUpdateParam3.ParameterName = "@PosteringsDato"
        sqlUpdateParam3.SqlDbType = SqlDbType.SmallDateTime
        sqlUpdateParam3.Direction = ParameterDirection.Input
        sqlUpdate.Parameters.Add(sqlUpdateParam3)

        sqlUpdate.Parameters("@PosteringIdent").Value = PosteringNr
        sqlUpdate.Parameters("@BilagNummer").Value = BilagNr
        sqlUpdate.Parameters("@PosteringsDato").Value = Today

        TegnConn.Open()
        sqlUpdate.ExecuteNonQuery()
        TegnConn.Close()

        'Insert a new Record in the Postering Table
        taBetaling.Fill(dsBetaling, PosteringNr)

        ' Fill ran after the update, so the row read back already holds the moved BogførDato.
        ' Rows(0) requires PosteringNr to exist.
        betalingPostering.ArsRegnskab = My.Settings.currRegnskab
        betalingPostering.Konto = FastKontoOpslag.getDebitorIndbetalingKonto(My.Settings.currRegnskab)
        betalingPostering.MedlemIdent = 0
        betalingPostering.BetalerMedlemIdent = 0
        betalingPostering.KreditorIdent = 0
        betalingPostering.HestIdent = 0
        betalingPostering.AftaleIdent = 0

        betalingPostering.PosteringType = "I"
        betalingPostering.BilagNummer = BilagNr
        betalingPostering.Bogførdato = dsBetaling.Rows(0).Item("BogførDato")
        betalingPostering.PeriodeFra = DBNull.Value
        betalingPostering.PeriodeTil = Today

        betalingPostering.KortPosteringText = dsBetaling.Rows(0).Item("KortPosteringText").ToString
        ' The text is the payer's name followed by the original long text, cut by Mid to its first
        ' 43 characters.
        betalingPostering.LangPosteringText = Mid(getMedlemNavn(dsBetaling.Rows(0).Item("BetalerMedlemIdent")) + " " + dsBetaling.Rows(0).Item("LangPosteringText").ToString, 1, 43)

        betalingPostering.Kredit = 0
        ' The debit equals the payment line's Kredit, so the two lines balance.
        betalingPostering.Debet = dsBetaling.Rows(0).Item("Kredit")

        betalingPostering.MomsKonto = 0
        betalingPostering.KreditMoms = 0
        betalingPostering.DebetMoms = 0
        betalingPostering.MomsAfregningsDato = DBNull.Value
        betalingPostering.Flag = 0
        betalingPostering.OpkrevMedie = 0

        betalingPostering.swSpecial = DBNull.Value.ToString

        insertPostering(betalingPostering)

        dsBetaling.Dispose()
        taBetaling.Dispose()

    End Sub

End Module
