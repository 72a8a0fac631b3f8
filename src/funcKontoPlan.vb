' Database helpers for the chart of accounts (KontoPlan): they check whether an account has
' postings, find unmapped fixed accounts, compute the next free KontoIdent, look up an account's
' name and number, and copy one year's chart to another. Each query function opens its own
' SqlConnection from evtaNor.Settings.rdConnStr and runs a parameterized query. It reads the
' reader to the end and, on an exception, shows a MessageBox and returns a default value instead
' of throwing. KopierKontoPlan first copies the fixed-account mappings and then hands the account
' tree to KopierKonti, which saves each node before its children so the children can point to the
' parent's new key.
Imports System.Data.SqlClient

Module funcKontoPlan
    ''' <summary>
    ''' Tjek om kontoen indeholder posteringer
    ''' </summary>
    ''' <param name="KontoID">Kontoplan.KontoIdent</param>
    ''' <returns>Boolean, SANT hvis der findes posteringer</returns>
    Public Function KontoHasPosteringer(ByVal KontoID As Long) As Boolean
        ' The year comes from My.Settings.currRegnskab, so only postings in the active annual
        ' accounts are counted, unlike MissingFastKonto, which takes the year as an argument.
        Dim strConnString As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT COUNT(PosteringIdent) FROM Posteringer " & _
            "WHERE ArsRegnskab = @ArsRegnskab AND Konto = @Konto"
        Using oConn As New SqlConnection(strConnString)
            Try
                Dim oCmd As New SqlCommand(strSQL, oConn)
                oCmd.Parameters.AddWithValue("@ArsRegnskab", My.Settings.currRegnskab)
                oCmd.Parameters.AddWithValue("@Konto", KontoID)
                Dim oRead As SqlDataReader
                oConn.Open()
                oRead = oCmd.ExecuteReader
                ' COUNT always returns one row. The result stays False when there are no entries
                ' and is True when the query fails after the message is shown.
                Do While oRead.Read = True
                    If CInt(oRead(0)) > 0 Then
                        KontoHasPosteringer = True
                    Else
                        KontoHasPosteringer = False
                    End If
                Loop
                oRead.Close()
            Catch ex As Exception
                KontoHasPosteringer = True
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Finder faste konti der ikke er kortlagt
    ''' </summary>
    ''' <param name="Arsregnskab">Det aktuelle årsregnskab</param>
    ''' <returns>Boolean - TRUE hvis der mangler en kortlægning til faste konti</returns>
    ''' <remarks>Årsregnskab sendes som parameter, fordi denne kan være af et andet år end det aktive</remarks>
    Public Function MissingFastKonto(ByVal Arsregnskab As Integer) As Boolean
        Dim strConnString As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT COUNT(KontoIdent) FROM KontoPlanFastKontoOpsatning " & _
            "WHERE ArsRegnskab = @ArsRegnskab AND KontoIdent = 0"
        Using oConn As New SqlConnection(strConnString)
            Try
                Dim oCmd As New SqlCommand(strSQL, oConn)
                oCmd.Parameters.AddWithValue("@ArsRegnskab", Arsregnskab)
                Dim oRead As SqlDataReader
                oConn.Open()
                oRead = oCmd.ExecuteReader
                Do While oRead.Read = True
                    If CInt(oRead(0)) > 0 Then
                        MissingFastKonto = True
                    Else
                        MissingFastKonto = False
                    End If
                Loop
                oRead.Close()
            Catch ex As Exception
                ' On an exception only the message is shown, and the function returns its default
                ' value, False.
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Finder næste ledige kontonummer
    ''' </summary>
    ''' <returns>Den højeste kontoIdent + 1</returns>
    Public Function getKontoChain() As Integer
        Dim strConnString As String = evtaNor.Settings.rdConnStr
        ' MAX runs over every year because KontoIdent is shared between years, e.g. a highest
        ' KontoIdent of 57 gives 58. On an empty table MAX returns NULL, which counts as 0, so 1
        ' is returned.
        Dim strSQL As String = "SELECT MAX(KontoIdent) FROM KontoPlan"
        ' Stays 0 only when the query fails, since a successful read always yields at least 1.
        Dim nextIdent As Integer = 0
        Using oConn As New SqlConnection(strConnString)
            Try
                Dim oCmd As New SqlCommand(strSQL, oConn)
                Dim oRead As SqlDataReader
                oConn.Open()
                oRead = oCmd.ExecuteReader
                Do While oRead.Read = True
                    nextIdent = If(IsDBNull(oRead(0)), 0, CInt(oRead(0))) + 1
                Loop
                oRead.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
        Return nextIdent
    End Function
    ''' <summary>
    ''' Finder navnet på en angivet konto
    ''' </summary>
    ''' <param name="KontoIdent">Kontoen</param>
    ''' <param name="ArsRegnskab">Årsregnskabet</param>
    ''' <returns>Kontonavn</returns>
    Public Function getKontoNavn(ByVal KontoIdent As Long, ByVal ArsRegnskab As Long) As String
        Dim strConnString As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT KontoNavn FROM KontoPlan WHERE KontoIdent = @KontoIdent AND ArsRegnskab = @ArsRegnskab"
        ' Returned unchanged when no account matches both ident and year, or when the query fails.
        ' If several rows match, the last one read wins. A NULL name becomes an empty string
        ' through DBNull.ToString.
        Dim strKontoNavn As String = "Ikke angivet"
        Using oConn As New SqlConnection(strConnString)
            Try
                Dim oCmd As New SqlCommand(strSQL, oConn)
                oCmd.Parameters.AddWithValue("@KontoIdent", KontoIdent)
                oCmd.Parameters.AddWithValue("@ArsRegnskab", ArsRegnskab)
                Dim oRead As SqlDataReader
                oConn.Open()
                oRead = oCmd.ExecuteReader
                Do While oRead.Read = True
                    strKontoNavn = oRead(0).ToString
                Loop
                oRead.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
        Return strKontoNavn
    End Function
    ''' <summary>
    ''' Finder kontonummeret på en angivet konto
    ''' </summary>
    ''' <param name="KontoIdent">Kontoen</param>
    ''' <param name="ArsRegnskab">Årsregnskabet</param>
    ''' <returns>Kontonummer</returns>
    Public Function getKontoNummer(ByVal KontoIdent As Long, ByVal ArsRegnskab As Long) As Integer
        Dim strConnString As String = evtaNor.Settings.rdConnStr
        Dim strSQL As String = "SELECT KontoNummer FROM KontoPlan WHERE KontoIdent = @KontoIdent AND ArsRegnskab = @ArsRegnskab"
        ' Returned as 0 when no row matches or the query fails. The error message is prefixed with
        ' the module and function name so its source is visible.
        Dim KontoNummer As Integer = 0
        Using oConn As New SqlConnection(strConnString)
            Try
                Dim oCmd As New SqlCommand(strSQL, oConn)
                oCmd.Parameters.AddWithValue("@KontoIdent", KontoIdent)
                oCmd.Parameters.AddWithValue("@ArsRegnskab", ArsRegnskab)
                Dim oRead As SqlDataReader
                oConn.Open()
                oRead = oCmd.ExecuteReader
                Do While oRead.Read = True
                    ' CInt on a NULL KontoNummer throws, and the Catch then shows the message and
                    ' returns the value held so far.
                    KontoNummer = CInt(oRead("KontoNummer"))
                Loop
                oRead.Close()
            Catch ex As Exception
                MessageBox.Show("funcKontoPlan.getKontoNummer:" & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
        Return KontoNummer
    End Function
    ''' <summary>
    ''' Kopier kontoplan og fast kontooversigt fra et regnskab til et andet
    ''' </summary>
    ''' <remarks>Der benyttes KontoIdent, og det forudsættes, at denne ikke ændrer sig fra år til år</remarks>
    Public Sub KopierKontoPlan(ByVal FraRegnskab As Integer, ByVal TilRegnskab As Integer)
        Dim strConnString As String = evtaNor.Settings.rdConnStr
        'Først kopieres de faste konti
        Dim strSQL As String = "SELECT * FROM KontoPlanFastKontoOpsatning " & _
            "WHERE ArsRegnskab = @ArsRegnskab"
        ' Phase one recreates each mapping row of the source year with ArsRegnskab set to the
        ' target year, keeping FastKonto and KontoIdent, and inserts all of them with a single
        ' Update call.
        Using oConn As New SqlConnection(strConnString)
            Try
                Dim oCmd As New SqlCommand(strSQL, oConn)
                oCmd.Parameters.AddWithValue("@ArsRegnskab", FraRegnskab)
                Dim oRead As SqlDataReader
                Dim oFastKonten As KontoPlanEdit
                Dim TaFastKonten As KontoPlanEditTableAdapters.FastKontoTableAdapter
                Dim row As KontoPlanEdit.FastKontoRow
                oConn.Open()
                oRead = oCmd.ExecuteReader
                oFastKonten = New KontoPlanEdit
                TaFastKonten = New KontoPlanEditTableAdapters.FastKontoTableAdapter()
                ' The table adapter uses its own connection, so it is pointed at the same
                ' database; the reader's connection stays open while Update writes.
                TaFastKonten.Connection.ConnectionString = evtaNor.Settings.rdConnStr

                Do While oRead.Read = True
                    row = oFastKonten.FastKonto.NewFastKontoRow()
                    row.ArsRegnskab = TilRegnskab
                    row.FastKonto = CInt(oRead("FastKonto"))
                    row.KontoIdent = CInt(oRead("KontoIdent"))
                    oFastKonten.FastKonto.AddFastKontoRow(row)
                Loop
                TaFastKonten.Update(oFastKonten.FastKonto)
                oRead.Close()
                oConn.Close()

            Catch ex As Exception
                ' Errors in phase one are only shown, and the account tree copy below still runs.
                MessageBox.Show("funcKontoPlan:KopierKontoPlan.FasteKonti: " & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
        ' Phase two runs outside any Try, so errors while copying the tree reach the caller. Fill
        ' with parent 0 loads the top-level nodes of the source year.
        Dim adapKontoPlan As New KontoPlanKontoTableAdapters.KontoPlanNodesTableAdapter
        adapKontoPlan.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Dim taFrom = New KontoPlanKonto.KontoPlanNodesDataTable
        Dim taTo = New KontoPlanKonto.KontoPlanNodesDataTable
        adapKontoPlan.Fill(taFrom, 0, FraRegnskab)

        KopierKonti(adapKontoPlan, taFrom, taTo, 0, FraRegnskab, TilRegnskab)
        ' KopierKonti already saves after every added row, and a successful Update accepts the
        ' saved changes, so this call only sends rows that are still pending.
        adapKontoPlan.Update(taTo)
    End Sub
    ''' <summary>
    ''' Copies the nodes in Source, and recursively their descendants, depth first into Target under
    ''' Parent. For example, a top node A with source key 10 and children B and C is copied as A
    ''' with Parent 0. A is saved and gets a new key X, then B (with all its descendants) and then C
    ''' are copied with Parent X.
    ''' </summary>
    Private Sub KopierKonti(ByRef Adapter As KontoPlanKontoTableAdapters.KontoPlanNodesTableAdapter, _
                            ByRef Source As KontoPlanKonto.KontoPlanNodesDataTable, _
                            ByRef Target As KontoPlanKonto.KontoPlanNodesDataTable, _
                            ByVal Parent As Integer, _
                            ByVal SourceRegnskab As Integer, _
                            ByVal TargetRegnskab As Integer)
        For Each row As KontoPlanKonto.KontoPlanNodesRow In Source
            Dim nRow = Target.NewKontoPlanNodesRow
            nRow.Parent = Parent
            ' NodeLevel is copied as is, not recomputed from the new parent, so the tree keeps the
            ' same depth in the target year.
            nRow.NodeLevel = row.NodeLevel
            nRow.ArsRegnskab = TargetRegnskab
            nRow.KontoIdent = row.KontoIdent
            nRow.DriftFinans = row.DriftFinans
            nRow.KontoNummer = row.KontoNummer
            nRow.KontoNavn = row.KontoNavn
            nRow.AutoAfloftMoms = row.AutoAfloftMoms
            nRow.KreditDebet = row.KreditDebet
            nRow.Modpostering = row.Modpostering

            Target.AddKontoPlanNodesRow(nRow)
            ' Saving here, before nRow.KontoPlanIdent is read below, means the children are linked
            ' to the key the saved row carries in the target year, not to the source key.
            Adapter.Update(Target)
            Dim dataLower = New KontoPlanKonto.KontoPlanNodesDataTable
            ' Loads this source node's children by its source KontoPlanIdent and source year.
            ' Recursion ends at nodes with no children, so the call depth equals the depth of the
            ' tree.
            Adapter.Fill(dataLower, row.KontoPlanIdent, SourceRegnskab)
            KopierKonti(Adapter, dataLower, Target, nRow.KontoPlanIdent, SourceRegnskab, TargetRegnskab)
        Next
    End Sub
End Module
