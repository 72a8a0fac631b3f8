' Looks up single facts about yearly accounting records in the ArsRegnskab table and closes an
' operating year. The facts are the record covering a date for a department, its parent, child,
' name, start and end date, and whether it exists. Each lookup opens its own connection from
' evtaNor.Settings.rdConnStr, runs one parameterized query and keeps the value from the last row
' read. On any exception it shows a message box and returns its preset default, so callers see the
' same value for a failure as for no match. afslutDrift combines these lookups with typed table
' adapters: after user confirmation it replaces the year's result posting on the result account,
' and when a child record exists it writes opening balances into the child's accounts.
Imports System.Data.SqlClient

Module funcArsRegnskab
    ''' <summary>
    ''' Finds the record whose FraDato to TilDato range contains Dato for the given department;
    ''' BETWEEN includes both ends, so a date equal to TilDato still matches. It returns 0 when
    ''' nothing matches, and when ranges overlap the last row read wins.
    ''' </summary>
    Public Function getRegnskabTilhoerendeDato(Dato As DateTime, Afdeling As Integer) As Integer
        Dim ConnString As String = evtaNor.Settings.rdConnStr
        Dim SQLString As String = "SELECT ArsRegnskabIdent FROM ArsRegnskab WHERE (@Dato BETWEEN FraDato AND TilDato) AND AfdelingID = @Afdeling"
        Dim retValue = 0
        Using myConnection As New SqlConnection(ConnString)
            Dim myCommand As New SqlCommand(SQLString, myConnection)
            Dim myParm As SqlParameter

            'nødvendig for at kunne anvende null i posterings kladde...
            Dim DatoParm = New SqlParameter("@Dato", SqlDbType.SmallDateTime)
            DatoParm.Direction = ParameterDirection.Input
            DatoParm.IsNullable = True
            myCommand.Parameters.Add(DatoParm)

            ' Dato is a non-nullable DateTime here, so the parameter always carries a real date
            ' even though IsNullable is set.
            myCommand.Parameters("@Dato").Value = Dato

            myParm = New SqlParameter("@Afdeling", SqlDbType.Int)
            myParm.Direction = ParameterDirection.Input
            myParm.IsNullable = False
            myCommand.Parameters.Add(myParm)

            myCommand.Parameters("@Afdeling").Value = Afdeling


            Try
                myConnection.Open()
                Dim reader As SqlDataReader = myCommand.ExecuteReader()
                While reader.Read()
                    ' Each row overwrites retValue, so only the final row's ident is returned.
                    retValue = CInt(reader(0))
                End While
                reader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using
        Return retValue

    End Function

    ''' <summary>
    ''' Returns the Parent column of the given record, or 0 when the record is missing or the query
    ''' fails.
    ''' </summary>
    Public Function getRegnskabParent(ArsRegnskabIdent As Long) As Integer
        Dim ConnString As String = evtaNor.Settings.rdConnStr
        Dim SQLString As String = "SELECT Parent FROM ArsRegnskab WHERE ArsRegnskabIdent = @ArsRegnskabIdent"
        Dim retValue = 0
        Using myConnection As New SqlConnection(ConnString)
            Dim myCommand As New SqlCommand(SQLString, myConnection)
            ' AddWithValue infers the SQL type from the Long argument, so the ident is sent as
            ' bigint.
            myCommand.Parameters.AddWithValue("@ArsRegnskabIdent", ArsRegnskabIdent)

            Try
                myConnection.Open()
                Dim reader As SqlDataReader = myCommand.ExecuteReader()
                While reader.Read()
                    ' A NULL Parent makes CInt throw on DBNull; the Catch shows the message and 0
                    ' is returned.
                    retValue = CInt(reader(0))
                End While
                reader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using
        Return retValue
    End Function

    ''' <summary>
    ''' Reverse of getRegnskabParent: finds a record whose Parent is the given ident; with several
    ''' children only the last row read is returned, and with none the result is 0.
    ''' </summary>
    Public Function getRegnskabChild(ArsRegnskabIdent As Long) As Integer
        Dim ConnString As String = evtaNor.Settings.rdConnStr
        Dim SQLString As String = "SELECT ArsRegnskabIdent FROM ArsRegnskab WHERE Parent = @ArsRegnskabIdent"
        Dim retValue = 0
        Using myConnection As New SqlConnection(ConnString)
            Dim myCommand As New SqlCommand(SQLString, myConnection)
            myCommand.Parameters.AddWithValue("@ArsRegnskabIdent", ArsRegnskabIdent)

            Try
                myConnection.Open()
                Dim reader As SqlDataReader = myCommand.ExecuteReader()
                While reader.Read()
                    retValue = CInt(reader(0))
                End While
                reader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using
        Return retValue
    End Function


    ''' <summary>
    ''' Returns the record's name, or the preset text "Ikke angivet" when no row is found or the
    ''' query fails.
    ''' </summary>
    Public Function getRegnskabNavn(ArsRegnskabIdent As Long) As String
        Dim ConnString As String = evtaNor.Settings.rdConnStr
        Dim SQLString As String = "SELECT ArsRegnskabNavn FROM ArsRegnskab WHERE ArsRegnskabIdent = @ArsRegnskabIdent"
        Dim retValue As String = "Ikke angivet"
        Using myConnection As New SqlConnection(ConnString)
            Dim myCommand As New SqlCommand(SQLString, myConnection)
            myCommand.Parameters.AddWithValue("@ArsRegnskabIdent", ArsRegnskabIdent)

            Try
                myConnection.Open()
                Dim reader As SqlDataReader = myCommand.ExecuteReader()
                While reader.Read()
                    retValue = reader(0).ToString
                End While
                reader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using
        Return retValue
    End Function


    ''' <summary>
    ''' Reads FraDato by column name and defaults to Today, so a missing record or an error cannot
    ''' be told apart from a year that starts today.
    ''' </summary>
    Public Function getRegnskabStartDato(ByVal ArsRegnskabIdent As Integer) As Date
        Dim ConnString As String = evtaNor.Settings.rdConnStr
        Dim SQLString As String = "SELECT FraDato FROM ArsRegnskab WHERE ArsRegnskabIdent = @ArsRegnskabIdent"
        Dim retValue As Date = Today
        Using myConnection As New SqlConnection(ConnString)
            Dim myCommand As New SqlCommand(SQLString, myConnection)
            myCommand.Parameters.AddWithValue("@ArsRegnskabIdent", ArsRegnskabIdent)

            Try
                myConnection.Open()
                Dim reader As SqlDataReader = myCommand.ExecuteReader()
                While reader.Read()
                    retValue = CDate(reader("FraDato"))
                End While
                reader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using
        Return retValue
    End Function

    ''' <summary>
    ''' Same pattern as getRegnskabStartDato for TilDato; every call opens a fresh connection,
    ''' including the repeated calls made by afslutDrift.
    ''' </summary>
    Public Function getRegnskabSlutDato(ByVal ArsRegnskabIdent As Integer) As Date
        Dim ConnString As String = evtaNor.Settings.rdConnStr
        Dim SQLString As String = "SELECT TilDato FROM ArsRegnskab WHERE ArsRegnskabIdent = @ArsRegnskabIdent"
        Dim retValue As Date = Today
        Using myConnection As New SqlConnection(ConnString)
            Dim myCommand As New SqlCommand(SQLString, myConnection)
            myCommand.Parameters.AddWithValue("@ArsRegnskabIdent", ArsRegnskabIdent)

            Try
                myConnection.Open()
                Dim reader As SqlDataReader = myCommand.ExecuteReader()
                While reader.Read()
                    retValue = CDate(reader("TilDato"))
                End While
                reader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using
        Return retValue
    End Function


    ''' <summary>
    ''' HasRows reports a match without reading any row; the error message is prefixed with the
    ''' method name so it can be traced.
    ''' </summary>
    Public Function existsRegnskab(ByVal ArsRegnskabIdent As Integer) As Boolean
        Dim ConnString As String = evtaNor.Settings.rdConnStr
        Dim SQLString As String = "SELECT * FROM ArsRegnskab WHERE ArsRegnskabIdent = @ArsRegnskabIdent"
        Dim retValue As Boolean = False
        Using myConnection As New SqlConnection(ConnString)
            Dim myCommand As New SqlCommand(SQLString, myConnection)
            myCommand.Parameters.AddWithValue("@ArsRegnskabIdent", ArsRegnskabIdent)

            Try
                myConnection.Open()
                Dim reader As SqlDataReader = myCommand.ExecuteReader()
                If reader.HasRows Then
                    retValue = True
                End If
                reader.Close()

            Catch ex As Exception
                MessageBox.Show("funcArsRegnskab.existsRegnskab:" & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using
        Return retValue

    End Function

    ''' <summary>
    ''' Closes the operating year for RegnskabID: it asks the user to confirm, then posts the year's
    ''' result to the result account and, if a child record exists, carries opening balances into
    ''' it.
    ''' </summary>
    Public Function afslutDrift(RegnskabID As Integer) As Boolean
        'Fastlæg om der er børn
        Dim qTable As New dsFunctionRegnskabTableAdapters.ArsRegnskabTableAdapter
        qTable.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' HasDatter holds the child record's ident (0 when there is none), not a count; it serves
        ' both as the flag and as the ident passed to getRegnskabNavn and the PrimoKonti fill.
        Dim HasDatter = CInt(qTable.qGetChild(RegnskabID))
        Dim msg = If(HasDatter > 0, "Der dannes primosaldi i " & getRegnskabNavn(HasDatter) & ".", "Der er ikke noget regnskab at danne primosaldi i.")

        Dim DriftsNavn As String = getRegnskabNavn(RegnskabID)
        'Bestem resultat konto
        Dim ResultatKonto As Integer = FastKontoOpslag.getResultatKonto(RegnskabID)
        'Beregn resultat
        Dim Resultat As New dsRegnskab.DriftResultatDataTable
        Dim ResultatAdapt As New dsRegnskabTableAdapters.DriftResultatTableAdapter
        ResultatAdapt.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Only row 0 of the filled result table is read below, so Fill must return at least one
        ' row or Resultat(0) throws.
        ResultatAdapt.Fill(Resultat, RegnskabID)
        'Slet evt. eksisterende postering
        Dim DriftPosteringTable As New dsRegnskab.PosteringEditDataTable
        Dim DriftPosteringAdapt As New dsRegnskabTableAdapters.PosteringEditTableAdapter
        DriftPosteringAdapt.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' The result is formatted "#,#00.00", so 1234.5 shows as 1,234.50 with the current
        ' culture's separators. Nothing is deleted or posted unless the user answers Yes.
        If MessageBox.Show("Afslut drift for " & DriftsNavn & ":" & vbNewLine & vbNewLine & "Resultat på " & Format(Resultat(0).Item("Resultat"), "#,#00.00") & " overføres til konto " & funcKontoPlan.getKontoNavn(ResultatKonto, RegnskabID) & "." & vbNewLine & msg & vbNewLine & vbNewLine & "Vil du afslutte driftregnskabet ?",
               evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            'OK start 
            'Slet primo i driftregnskab
            DriftPosteringAdapt.qDeleteResultat(RegnskabID, ResultatKonto, "R")
            ' The earlier "R" posting on the result account was deleted just above, so running the
            ' close again replaces the result posting instead of adding a second one.
            Dim DriftPosteringRow = DriftPosteringTable.NewPosteringEditRow
            With DriftPosteringRow
                .PosteringType = "P"
                .BilagNummer = funcKasseKladde.getBilagNummer
                ' The posting is dated on the year's end date, and its period spans the whole year
                ' from FraDato to TilDato.
                .BogførDato = funcArsRegnskab.getRegnskabSlutDato(RegnskabID)
                .HestIdent = 0
                .AftaleIdent = 0
                .PeriodeFra = funcArsRegnskab.getRegnskabStartDato(RegnskabID)
                .PeriodeTil = funcArsRegnskab.getRegnskabSlutDato(RegnskabID)
                ' The text is "Resultat " followed by the four-digit year of the end date.
                .KortPosteringText = "Resultat " & funcArsRegnskab.getRegnskabSlutDato(RegnskabID).ToString("yyyy")
                .LangPosteringText = "Resultat " & funcArsRegnskab.getRegnskabSlutDato(RegnskabID).ToString("yyyy")
                .Konto = ResultatKonto
                .MedlemIdent = 0
                .BetalerMedlemIdent = 0
                ' A result of zero or more is posted as credit, and a negative result as a debit
                ' of its absolute value; for example -500 gives Debet 500 and Kredit 0.
                If Resultat(0).Item("Resultat") >= 0 Then
                    .Kredit = Resultat(0).Item("Resultat")
                    .Debet = 0
                Else
                    .Kredit = 0
                    .Debet = -Resultat(0).Item("Resultat")
                End If
                .MomsKonto = 0
                .KreditMoms = 0
                .DebetMoms = 0
                .Flag = 0
                .KreditorIdent = 0
                .ArsRegnskab = RegnskabID
                ' The "R" marker is what qDeleteResultat matches on, which ties this row to the
                ' deletion made on a later rerun.
                .swSpecial = "R"
            End With
            DriftPosteringTable.AddPosteringEditRow(DriftPosteringRow)
            ' Update inserts the single new row through the adapter's insert command.
            DriftPosteringAdapt.Update(DriftPosteringTable)

            ' Opening balances are only written when a child record was found before the dialog.
            If HasDatter > 0 Then
                'Opret primosaldi i datterselskab og flyt evt. driftsmedlemskab.
                Dim DatoTil As Date = getRegnskabSlutDato(RegnskabID)
                Dim DatoFra As Date = getRegnskabStartDato(RegnskabID)
                Dim qPrimoTable As New dsFunctionRegnskabTableAdapters.ArsRegnskabTableAdapter
                qPrimoTable.Connection.ConnectionString = evtaNor.Settings.rdConnStr
                'Hent konti med transaktioner i driftsåret
                Dim qPrimoKoti As New dsFunctionRegnskab.PrimoKontiDataTable
                Dim qPKontiAdapt As New dsFunctionRegnskabTableAdapters.PrimoKontiTableAdapter
                qPKontiAdapt.Connection.ConnectionString = evtaNor.Settings.rdConnStr
                ' The accounts are loaded for the child record, so balances are written into the
                ' child and read from the parent.
                qPKontiAdapt.Fill(qPrimoKoti, HasDatter)
                'Gennemløb alle aktivkonti og lav primopostering i dontrol regnskab
                For Each rows As dsFunctionRegnskab.PrimoKontiRow In qPrimoKoti
                    rows.PrimoSaldo = qPrimoTable.qGetPrimo(RegnskabID, rows.KontoIdent) + qPrimoTable.qGetSaldo(RegnskabID, rows.KontoIdent, DatoFra, DatoTil)
                Next
                ' Update writes the recalculated PrimoSaldo values back for every modified row.
                qPKontiAdapt.Update(qPrimoKoti)
                qPrimoKoti.Dispose()
                qPKontiAdapt.Dispose()
                qPrimoTable.Dispose()
            End If

        End If
        ' Cleanup runs whether or not the user confirmed the close.
        Resultat.Dispose()
        ResultatAdapt.Dispose()
        DriftPosteringTable.Dispose()
        DriftPosteringAdapt.Dispose()
        Regnskab.Dispose()
        qTable.Dispose()

    End Function

    ''' <summary>
    ''' Delegates to the adapter's RegnskabAfsluttet query; its result is converted to Boolean when
    ''' assigned.
    ''' </summary>
    Public Function RegnskabAfsluttet(ByVal ArsRegnskab As Integer) As Boolean
        Dim retValue As Boolean
        Dim dt As New dsFunctionRegnskabTableAdapters.ArsRegnskabTableAdapter
        dt.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        retValue = dt.RegnskabAfsluttet(ArsRegnskab)
        dt.Dispose()
        Return retValue
    End Function

    ''' <summary>
    ''' Shows formGetPrimo modally with Regnskab set before ShowDialog, and returns True only when
    ''' the dialog ends with OK.
    ''' </summary>
    Public Function getPrimoSaldo(ByVal ArsRegnskab As Integer) As Boolean
        Dim Primo As New formGetPrimo
        Primo.Regnskab = ArsRegnskab
        If Primo.ShowDialog() = DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function


End Module
