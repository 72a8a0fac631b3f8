' Stand-in for SQL Server (TDS on loopback, handing statements to PostgreSQL): T-SQL tokenizer and translator.
Imports System.Globalization
Imports System.Text

''' <summary>
''' Turns a T-SQL batch into PostgreSQL text. Tokenize cuts the source into Tok items,
''' SplitStatements groups them into statements, and a Translator instance turns each statement into
''' a Stmt. That Stmt is either PostgreSQL SQL with $n parameter placeholders or a control kind such
''' as a transaction step or a no-op. A Translator keeps Q, Used and Names across calls, so
''' ParamNames of a returned Stmt is the very list the instance keeps adding to. In schema mode,
''' CREATE TABLE, CREATE VIEW and column definitions also fill the shared SchemaInfo, whose Tables
''' later let INSERT add RETURNING and let IDENT_CURRENT find a sequence. HelperSql and DateArithSql
''' supply the mssql_ functions and timestamp operators that the translated text calls.
''' </summary>
Public Enum TK
    Word
    QIdent
    Str
    Num
    Param
    SysVar
    Op
    LPar
    RPar
    Comma
    Dot
    Semi
    Bin
End Enum

Public Class Tok
    Public Kind As TK
    Public Text As String
    Public Sub New(k As TK, t As String)
        Kind = k : Text = t
    End Sub
    Public ReadOnly Property Up As String
        Get
            Return If(Kind = TK.Word, Text.ToUpperInvariant(), "")
        End Get
    End Property
    Public Function IsWord(w As String) As Boolean
        Return Kind = TK.Word AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
    End Function
    Public ReadOnly Property IsIdent As Boolean
        Get
            Return Kind = TK.Word OrElse Kind = TK.QIdent
        End Get
    End Property
End Class

''' <summary>An error with a SQL Server error number, sent to the client as an ERROR token.</summary>
Public Class TsqlException
    Inherits Exception
    Public Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

''' <summary>A parameter value as it came from the client, ready to be bound to Npgsql.</summary>
Public Class PValue
    Public Value As Object
    Public Type As NpgsqlTypes.NpgsqlDbType
End Class

Public Class TableInfo
    Public Name As String
    Public Cols As New List(Of String)
    Public Identity As String
End Class

''' <summary>What the schema files of one kind (Login / Kunde) declare, and their PostgreSQL translation.</summary>
Public Class SchemaInfo
    Public Tables As New Dictionary(Of String, TableInfo)
    Public Names As New Dictionary(Of String, String)      ' lower-case name -> spelling in the schema
    Public Cats As New Dictionary(Of String, String)       ' lower-case column -> bit / tinyint / money / bigint
    Public Scales As New Dictionary(Of String, Integer)    ' lower-case column -> numeric scale
    Public PgStatements As New List(Of String)
    Public Hash As String = ""
    Public ErrorText As String
End Class

Public Class TrContext
    Public Params As Dictionary(Of String, PValue)
    Public Identity As Object
    Public RowCount As Long
    Public InTran As Boolean
End Class

Public Enum SK
    Sql
    NoOp
    NoCountOn
    NoCountOff
    FmtOnlyOn
    FmtOnlyOff
    BeginTran
    CommitTran
    RollbackTran
    SaveTran
End Enum

Public Class Stmt
    Public Kind As SK = SK.Sql
    Public Sql As String
    Public CurCmd As Integer
    Public ParamNames As New List(Of String)
    Public ReturnsIdentity As Boolean
    Public AfterSql As String
    Public Names As Dictionary(Of String, String)
    Public Arg As String
End Class

Public Class Translator
    Private Shared ReadOnly Reserved As New HashSet(Of String)(Split(
        "SELECT FROM WHERE AND OR NOT NULL IS IN BETWEEN LIKE ESCAPE AS ON JOIN INNER LEFT RIGHT OUTER CROSS FULL " &
        "ORDER BY GROUP HAVING ASC DESC INSERT INTO VALUES UPDATE SET DELETE CASE WHEN THEN ELSE END DISTINCT UNION ALL " &
        "EXCEPT INTERSECT EXISTS ANY SOME CREATE TABLE VIEW INDEX UNIQUE PRIMARY KEY FOREIGN REFERENCES DEFAULT " &
        "CONSTRAINT CHECK DROP ALTER ADD COLUMN TRUNCATE WITH OVER CURRENT_TIMESTAMP IF CASCADE TOP PERCENT " &
        "COLLATE CLUSTERED NONCLUSTERED NOCHECK BEGIN COMMIT ROLLBACK TRAN TRANSACTION DATABASE FOR"))
    Private Shared ReadOnly Funcs As New HashSet(Of String)(Split(
        "ISNULL GETDATE SYSDATETIME GETUTCDATE SYSUTCDATETIME SCOPE_IDENTITY IDENT_CURRENT COUNT COUNT_BIG LEN DATALENGTH " &
        "SUBSTRING CHARINDEX REPLICATE SPACE IIF CAST TRY_CAST CONVERT TRY_CONVERT DATEADD DATEDIFF DATEPART DATENAME YEAR " &
        "MONTH DAY EOMONTH DATEFROMPARTS ROUND NEWID ISNUMERIC STR CHAR NCHAR UNICODE CEILING LOG LOG10 SQUARE ATN2 " &
        "COALESCE NULLIF ABS SUM AVG MIN MAX UPPER LOWER LTRIM RTRIM TRIM REPLACE REVERSE LEFT RIGHT FLOOR POWER SQRT " &
        "SIGN EXP PI SIN COS TAN ATAN ROW_NUMBER RANK DENSE_RANK NTILE LAG LEAD CONCAT ASCII STRING_AGG"))
    Private Shared ReadOnly Hints As New HashSet(Of String)(Split(
        "NOLOCK READUNCOMMITTED UPDLOCK ROWLOCK HOLDLOCK TABLOCK TABLOCKX PAGLOCK READPAST XLOCK NOWAIT READCOMMITTED " &
        "REPEATABLEREAD SERIALIZABLE INDEX FORCESEEK NOEXPAND"))
    Private Shared ReadOnly TableWords As New HashSet(Of String)(Split("INTO TABLE REFERENCES JOIN FROM UPDATE INSERT VIEW"))
    Private Const NowSql As String = "CAST(clock_timestamp() AS timestamp(2))" ' whole 1/100 s survive DATETIME's 1/300 s ticks unchanged

    Private Shared Function Split(s As String) As String()
        Return s.Split(" "c, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ' ---------------------------------------------------------------- tokenizer
    Public Shared Function Tokenize(s As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = s.Length
        While i < n
            Dim c = s(i)
            Dim nx As Char = If(i + 1 < n, s(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso nx = "-"c Then
                While i < n AndAlso s(i) <> ChrW(10) : i += 1 : End While
            ElseIf c = "/"c AndAlso nx = "*"c Then
                Dim depth = 0
                Do
                    If i + 1 < n AndAlso s(i) = "/"c AndAlso s(i + 1) = "*"c Then
                        depth += 1 : i += 2
                    ElseIf i + 1 < n AndAlso s(i) = "*"c AndAlso s(i + 1) = "/"c Then
                        depth -= 1 : i += 2
                    Else
                        i += 1
                    End If
                Loop While depth > 0 AndAlso i < n
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                i += If(c = "'"c, 1, 2)
                r.Add(New Tok(TK.Str, ReadQuoted(s, i, "'"c)))
            ElseIf c = "["c Then
                i += 1 : r.Add(New Tok(TK.QIdent, ReadQuoted(s, i, "]"c)))
            ElseIf c = """"c Then
                i += 1 : r.Add(New Tok(TK.QIdent, ReadQuoted(s, i, """"c)))
            ElseIf c = "@"c Then
                Dim k = TK.Param
                i += 1
                If i < n AndAlso s(i) = "@"c Then k = TK.SysVar : i += 1
                Dim st = i
                While i < n AndAlso IsWordChar(s(i)) : i += 1 : End While
                r.Add(New Tok(k, s.Substring(st, i - st)))
            ElseIf c = "0"c AndAlso (nx = "x"c OrElse nx = "X"c) Then
                i += 2
                Dim st = i
                While i < n AndAlso Uri.IsHexDigit(s(i)) : i += 1 : End While
                r.Add(New Tok(TK.Bin, s.Substring(st, i - st)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                Dim st = i
                While i < n AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c) : i += 1 : End While
                If i < n AndAlso (s(i) = "e"c OrElse s(i) = "E"c) Then
                    i += 1
                    If i < n AndAlso (s(i) = "+"c OrElse s(i) = "-"c) Then i += 1
                    While i < n AndAlso Char.IsDigit(s(i)) : i += 1 : End While
                End If
                r.Add(New Tok(TK.Num, s.Substring(st, i - st)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim st = i
                While i < n AndAlso IsWordChar(s(i)) : i += 1 : End While
                r.Add(New Tok(TK.Word, s.Substring(st, i - st)))
            Else
                Select Case c
                    Case "("c : r.Add(New Tok(TK.LPar, "("))
                    Case ")"c : r.Add(New Tok(TK.RPar, ")"))
                    Case ","c : r.Add(New Tok(TK.Comma, ","))
                    Case "."c : r.Add(New Tok(TK.Dot, "."))
                    Case ";"c : r.Add(New Tok(TK.Semi, ";"))
                    Case Else
                        Dim two = If(i + 1 < n, s.Substring(i, 2), "")
                        If Array.IndexOf({"<=", ">=", "<>", "!=", "!<", "!>", "+=", "-=", "/=", "||"}, two) >= 0 Then
                            r.Add(New Tok(TK.Op, two)) : i += 1
                        Else
                            r.Add(New Tok(TK.Op, c.ToString()))
                        End If
                End Select
                i += 1
            End If
        End While
        Return r
    End Function

    Private Shared Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c OrElse c = "@"c
    End Function

    Private Shared Function ReadQuoted(s As String, ByRef i As Integer, q As Char) As String
        Dim sb As New StringBuilder()
        While i < s.Length
            If s(i) = q Then
                If i + 1 < s.Length AndAlso s(i + 1) = q Then
                    sb.Append(q) : i += 2 : Continue While
                End If
                i += 1
                Return sb.ToString()
            End If
            sb.Append(s(i)) : i += 1
        End While
        Throw New TsqlException(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
    End Function

    ''' <summary>Splits a batch into statements: at ';' and where a new statement starts without one (T-SQL needs none).</summary>
    Public Shared Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim res As New List(Of List(Of Tok)), cur As New List(Of Tok)
        Dim depth = 0
        Dim routine = toks.Count > 2 AndAlso toks(0).IsWord("CREATE") AndAlso
            (toks(1).IsWord("FUNCTION") OrElse toks(1).IsWord("PROCEDURE") OrElse toks(1).IsWord("PROC") OrElse toks(1).IsWord("TRIGGER"))
        If routine Then Return New List(Of List(Of Tok)) From {toks.Where(Function(x) x.Kind <> TK.Semi).ToList()}
        For Each t In toks
            If t.Kind = TK.Semi AndAlso depth = 0 Then
                If cur.Count > 0 Then res.Add(cur) : cur = New List(Of Tok)
                Continue For
            End If
            If depth = 0 AndAlso cur.Count > 0 AndAlso t.Kind = TK.Word AndAlso StartsNew(cur, t) Then
                res.Add(cur) : cur = New List(Of Tok)
            End If
            If t.Kind = TK.LPar Then depth += 1
            If t.Kind = TK.RPar Then depth -= 1
            cur.Add(t)
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Private Shared Function StartsNew(cur As List(Of Tok), t As Tok) As Boolean
        Dim first = cur(0).Up, prev = cur(cur.Count - 1)
        If prev.Kind = TK.Word AndAlso Array.IndexOf({"UNION", "ALL", "EXCEPT", "INTERSECT", "AS", "OR", "INSTEAD"}, prev.Up) >= 0 Then Return False
        If prev.IsWord("ON") AndAlso (t.IsWord("DELETE") OrElse t.IsWord("UPDATE")) Then Return False
        Select Case t.Up
            Case "INSERT", "UPDATE", "DELETE", "DECLARE", "CREATE", "TRUNCATE", "EXEC", "EXECUTE", "PRINT", "USE",
                 "COMMIT", "ROLLBACK", "IF", "WHILE", "BEGIN", "SAVE", "MERGE", "RETURN"
                Return True
            Case "DROP", "ALTER"
                Return first <> "ALTER"
            Case "SELECT"
                If first = "WITH" OrElse ((first = "CREATE" OrElse first = "ALTER") AndAlso cur.Exists(Function(x) x.IsWord("VIEW"))) Then Return False
                If first = "INSERT" Then Return cur.Exists(Function(x) x.IsWord("VALUES"))
                Return True
            Case "SET"
                Return first <> "UPDATE"
        End Select
        Return False
    End Function

    ' ---------------------------------------------------------------- translation
    Private ReadOnly Sch As SchemaInfo
    Private ReadOnly Cx As TrContext
    Private ReadOnly SchemaMode As Boolean
    Private Q As List(Of Tok)
    Private IsUpdate As Boolean
    Public Used As New List(Of String)
    Public Names As New Dictionary(Of String, String)
    Private ReadOnly Pri As New Dictionary(Of String, Integer)

    Public Sub New(schema As SchemaInfo, ctx As TrContext, schemaMode As Boolean)
        Sch = schema : Cx = ctx : Me.SchemaMode = schemaMode
    End Sub

    Public Shared Function QI(name As String) As String
        Return """" & name.ToLowerInvariant().Replace("""", """""") & """"
    End Function

    Private Shared Function Lit(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Private Sub Note(spelling As String, p As Integer)
        Dim l = spelling.ToLowerInvariant()
        Dim old As Integer
        If Not Pri.TryGetValue(l, old) OrElse p > old Then Pri(l) = p : Names(l) = spelling
    End Sub

    Private Function Match(i As Integer) As Integer
        Dim d = 0
        For j = i To Q.Count - 1
            If Q(j).Kind = TK.LPar Then d += 1
            If Q(j).Kind = TK.RPar Then
                d -= 1
                If d = 0 Then Return j
            End If
        Next
        Throw New TsqlException(102, "Incorrect syntax: missing ')'.")
    End Function

    Private Function SplitArgs(a As Integer, b As Integer) As List(Of (s As Integer, e As Integer))
        Dim r As New List(Of (s As Integer, e As Integer))
        If a >= b Then Return r
        Dim d = 0, st = a
        For j = a To b - 1
            If Q(j).Kind = TK.LPar Then d += 1
            If Q(j).Kind = TK.RPar Then d -= 1
            If Q(j).Kind = TK.Comma AndAlso d = 0 Then r.Add((st, j)) : st = j + 1
        Next
        r.Add((st, b))
        Return r
    End Function

    Private Shared Function Unsupported(what As String) As TsqlException
        Return New TsqlException(40000, "The SQL Server stand-in does not support " & what & ".")
    End Function

    Public Function Translate(toks As List(Of Tok)) As Stmt
        Q = toks
        Dim st As New Stmt With {.Names = Names}
        Dim n = Q.Count
        Dim f = Q(0).Up
        Select Case f
            Case "SET"
                If n > 1 AndAlso Q(1).Kind = TK.Param Then Throw Unsupported("variables")
                ' Apart from NOCOUNT and FMTONLY, every SET option is a no-op in this stub,
                ' whereas SQL Server changes the session setting. For example, SET DATEFIRST
                ' leaves @@DATEFIRST at 7 here.
                st.Kind = SK.NoOp
                If n > 2 AndAlso Q(1).IsWord("NOCOUNT") Then st.Kind = If(Q(2).IsWord("ON"), SK.NoCountOn, SK.NoCountOff)
                If n > 2 AndAlso Q(1).IsWord("FMTONLY") Then st.Kind = If(Q(2).IsWord("ON"), SK.FmtOnlyOn, SK.FmtOnlyOff)
                Return st
            Case "BEGIN"
                If n = 1 OrElse Q(1).IsWord("TRAN") OrElse Q(1).IsWord("TRANSACTION") Then st.Kind = SK.BeginTran : Return st
                ' A BEGIN ... END block, which SQL Server runs as a group, raises error 40000 in
                ' this stub instead of being executed.
                Throw Unsupported("BEGIN ... END blocks")
            Case "COMMIT"
                st.Kind = SK.CommitTran : Return st
            Case "ROLLBACK"
                st.Kind = SK.RollbackTran
                If n > 2 Then st.Arg = Q(2).Text
                Return st
            Case "SAVE"
                st.Kind = SK.SaveTran : st.Arg = Q(n - 1).Text : Return st
            Case "PRINT", "USE", "GO"
                st.Kind = SK.NoOp : Return st
            Case "IF"
                If SchemaMode Then st.Kind = SK.NoOp : Return st ' "IF OBJECT_ID(...) IS NOT NULL" before a DROP: databases start empty
                Throw Unsupported(f)
            ' DECLARE, WHILE, EXEC, EXECUTE, RETURN and MERGE all raise error 40000 in this stub,
            ' while SQL Server runs them.
            Case "DECLARE", "WHILE", "EXEC", "EXECUTE", "RETURN", "MERGE"
                Throw Unsupported(f)
            Case "DROP"
                st.Sql = Tr(0, n, True)
                If n > 2 AndAlso Not Q(2).IsWord("IF") AndAlso (Q(1).IsWord("TABLE") OrElse Q(1).IsWord("VIEW") OrElse Q(1).IsWord("FUNCTION")) Then st.Sql = "DROP " & Q(1).Up & " IF EXISTS " & Tr(2, n)
            Case "CREATE", "ALTER"
                st.Sql = CreateOrAlter()
                If st.Sql = "" Then st.Kind = SK.NoOp
            Case "INSERT"
                st.CurCmd = &HC3
                st.Sql = Insert(st)
            Case "DELETE"
                st.CurCmd = &HC4
                st.Sql = If(n > 1 AndAlso Q(1).IsWord("FROM"), Tr(0, n, True), "DELETE FROM " & Tr(1, n, True))
            Case "UPDATE"
                st.CurCmd = &HC5 : IsUpdate = True
                st.Sql = Tr(0, n, True)
            Case "SELECT", "WITH"
                st.CurCmd = &HC1
                st.Sql = Tr(0, n, True)
            Case "TRUNCATE"
                st.Sql = Tr(0, n, True) & " RESTART IDENTITY"
            Case Else
                st.Sql = Tr(0, n, True)
        End Select
        st.ParamNames = Used
        Return st
    End Function

    ''' <summary>Reads a dotted name at i (dropping dbo. and database prefixes); returns the last part.</summary>
    Private Function NameAt(ByRef i As Integer) As String
        Dim last = Q(i).Text
        i += 1
        While i + 1 < Q.Count AndAlso Q(i).Kind = TK.Dot AndAlso Q(i + 1).IsIdent
            last = Q(i + 1).Text : i += 2
        End While
        Return last
    End Function

    Private Function CreateOrAlter() As String
        Dim n = Q.Count, i = 1
        Dim isAlter = Q(0).IsWord("ALTER")
        If Q(i).IsWord("OR") Then i += 2 : isAlter = True
        Dim what = Q(i).Up
        i += 1
        Select Case what
            Case "TABLE"
                If isAlter Then Return AlterTable(i)
                Return CreateTable(i)
            Case "VIEW"
                Dim name = NameAt(i)
                While i < n AndAlso Not Q(i).IsWord("AS") : i += 1 : End While
                Dim body = Tr(i + 1, n, True)
                If SchemaMode Then
                    Note(name, 0)
                    For Each kv In Names
                        If Not Sch.Names.ContainsKey(kv.Key) Then Sch.Names(kv.Key) = kv.Value
                    Next
                End If
                Return "CREATE OR REPLACE VIEW " & QI(name) & " AS " & body
            Case "UNIQUE", "CLUSTERED", "NONCLUSTERED", "INDEX"
                Dim uniq = what = "UNIQUE"
                While i < n AndAlso Not Q(i - 1).IsWord("INDEX") : i += 1 : End While
                Dim ix = NameAt(i)
                i += 1 ' ON
                Dim tbl = NameAt(i)
                Dim j = Match(i)
                Dim cols = Tr(i + 1, j)
                ' The PostgreSQL index name is the table name, an underscore and the SQL Server
                ' index name, lower-cased: CREATE INDEX IX_A ON T gives an index named t_ix_a. SQL
                ' Server keeps index names per table, while PostgreSQL index names share one
                ' namespace per schema.
                Return "CREATE " & If(uniq, "UNIQUE ", "") & "INDEX " & QI(tbl & "_" & ix) & " ON " & QI(tbl) & " (" & cols & ")"
            Case "FUNCTION"
                Return CreateFunction(i)
            Case Else
                Throw Unsupported("CREATE " & what)
        End Select
    End Function

    ''' <summary>A scalar function whose body is one RETURN expression, as a PostgreSQL SQL function.</summary>
    Private Function CreateFunction(i As Integer) As String
        Dim name = NameAt(i)
        Dim j = Match(i)
        Dim types As New List(Of String)
        Cx.Params = New Dictionary(Of String, PValue)
        For Each a In SplitArgs(i + 1, j)
            If a.e <= a.s Then Continue For
            Dim pn = Q(a.s).Text.ToLowerInvariant()
            Dim te = a.s + 2
            While te < a.e AndAlso Q(te).Kind <> TK.Op : te += 1 : End While
            Dim ty = TypeAt(a.s + 1, te)
            Cx.Params(pn) = New PValue With {.Type = NpgsqlTypes.NpgsqlDbType.Unknown}
            Used.Add(pn)
            types.Add(MapType(ty.name, ty.args, True))
        Next
        Dim k = j + 1
        If Not Q(k).IsWord("RETURNS") Then Throw Unsupported("this form of CREATE FUNCTION")
        Dim asIdx = k + 1
        While asIdx < Q.Count AndAlso Not Q(asIdx).IsWord("AS") AndAlso Not Q(asIdx).IsWord("WITH") : asIdx += 1 : End While
        Dim rt = TypeAt(k + 1, asIdx)
        Dim b = asIdx
        While b < Q.Count AndAlso Not Q(b).IsWord("RETURN") : b += 1 : End While
        Dim e = Q.Count
        If Q(e - 1).IsWord("END") Then e -= 1
        If b >= e OrElse Q.Skip(b + 1).Take(e - b - 1).Any(Function(x) x.IsWord("RETURN") OrElse x.IsWord("DECLARE")) Then
            Throw Unsupported("functions other than BEGIN RETURN expression END")
        End If
        Dim body = Tr(b + 1, e)
        Used.Clear()
        Return "CREATE OR REPLACE FUNCTION " & QI(name) & "(" & String.Join(", ", types) & ") RETURNS " & MapType(rt.name, rt.args, True) &
            " LANGUAGE sql STABLE AS $mssql$ SELECT " & body & " $mssql$"
    End Function

    Private Function AlterTable(i As Integer) As String
        Dim tbl = NameAt(i)
        Dim ti As TableInfo = Nothing
        Sch.Tables.TryGetValue(tbl.ToLowerInvariant(), ti)
        If Q(i).IsWord("WITH") Then i += 2 ' WITH CHECK / WITH NOCHECK
        ' ALTER TABLE ... CHECK / NOCHECK CONSTRAINT becomes a no-op, so unlike SQL Server nothing
        ' is disabled or re-validated.
        If Q(i).IsWord("CHECK") OrElse Q(i).IsWord("NOCHECK") Then Return "" ' (re-)enabling a constraint
        If Q(i).IsWord("ALTER") AndAlso Q(i + 1).IsWord("COLUMN") Then
            Dim c = QI(Q(i + 2).Text), k = i + 4
            If k < Q.Count AndAlso Q(k).Kind = TK.LPar Then k = Match(k) + 1
            Dim r = "ALTER TABLE " & QI(tbl) & " ALTER COLUMN " & c & " TYPE " & MapType(Q(i + 3).Text, TypeAt(i + 3, k).args, False)
            If k < Q.Count AndAlso Q(k).IsWord("NOT") Then r &= ", ALTER COLUMN " & c & " SET NOT NULL"
            If k < Q.Count AndAlso Q(k).IsWord("NULL") Then r &= ", ALTER COLUMN " & c & " DROP NOT NULL"
            Return r
        End If
        Dim forIdx = Q.FindLastIndex(Function(x) x.IsWord("FOR"))
        If Q(i).IsWord("ADD") AndAlso forIdx > i AndAlso Q.Exists(Function(x) x.IsWord("DEFAULT")) Then
            Dim d = Q.FindIndex(Function(x) x.IsWord("DEFAULT"))
            Return "ALTER TABLE " & QI(tbl) & " ALTER COLUMN " & QI(Q(forIdx + 1).Text) & " SET DEFAULT " & Tr(d + 1, forIdx)
        End If
        If Q(i).IsWord("ADD") AndAlso Q(i + 1).IsIdent AndAlso Not (Q(i + 1).Kind = TK.Word AndAlso
                Array.IndexOf({"CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK", "COLUMN"}, Q(i + 1).Up) >= 0) Then
            Dim defs = SplitArgs(i + 1, Q.Count).Select(Function(r) "ADD COLUMN " & ColumnDef(r.s, r.e, If(ti, New TableInfo)))
            Return "ALTER TABLE " & QI(tbl) & " " & String.Join(", ", defs)
        End If
        If Q(i).IsWord("ADD") AndAlso i + 2 < Q.Count AndAlso Q(i + 1).IsWord("CONSTRAINT") Then
            Return "ALTER TABLE " & QI(tbl) & " ADD CONSTRAINT " & QI(Q(i + 2).Text) & " " & TableConstraint(i + 3, Q.Count)
        End If
        If Q(i).IsWord("ADD") AndAlso Q(i + 1).Kind = TK.Word AndAlso Array.IndexOf({"PRIMARY", "FOREIGN", "UNIQUE", "CHECK"}, Q(i + 1).Up) >= 0 Then
            Return "ALTER TABLE " & QI(tbl) & " ADD " & TableConstraint(i + 1, Q.Count)
        End If
        Return "ALTER TABLE " & QI(tbl) & " " & Tr(i, Q.Count)
    End Function

    Private Function CreateTable(i As Integer) As String
        Dim name = NameAt(i)
        If i >= Q.Count OrElse Q(i).Kind <> TK.LPar Then Throw New TsqlException(102, "Incorrect syntax near CREATE TABLE " & name & ".")
        Dim ti As New TableInfo With {.Name = name.ToLowerInvariant()}
        Dim defs As New List(Of String)
        For Each el In SplitArgs(i + 1, Match(i))
            Dim s = el.s
            If s >= el.e Then Continue For
            Dim cname = ""
            If Q(s).IsWord("CONSTRAINT") Then cname = "CONSTRAINT " & QI(Q(s + 1).Text) & " " : s += 2
            If Q(s).Kind = TK.Word AndAlso Array.IndexOf({"PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"}, Q(s).Up) >= 0 Then
                If Not Q(s).IsWord("INDEX") Then defs.Add(cname & TableConstraint(s, el.e))
            Else
                defs.Add(ColumnDef(s, el.e, ti))
            End If
        Next
        If SchemaMode Then
            Sch.Tables(ti.Name) = ti
            If Not Sch.Names.ContainsKey(ti.Name) Then Sch.Names(ti.Name) = name
        End If
        Return "CREATE TABLE " & QI(name) & " (" & String.Join(", ", defs) & ")"
    End Function

    Private Function TableConstraint(s As Integer, e As Integer) As String
        Dim w = Q(s).Up
        If w = "PRIMARY" OrElse w = "UNIQUE" Then
            Dim k = s
            While k < e AndAlso Q(k).Kind <> TK.LPar : k += 1 : End While
            Dim j = Match(k)
            Dim cols As New List(Of String)
            For m = k + 1 To j - 1
                If Q(m).IsIdent AndAlso Not Q(m).IsWord("ASC") AndAlso Not Q(m).IsWord("DESC") Then cols.Add(QI(Q(m).Text))
            Next
            Return If(w = "PRIMARY", "PRIMARY KEY", "UNIQUE") & " (" & String.Join(", ", cols) & ")"
        End If
        ' FOREIGN KEY / CHECK: cut SQL Server storage options (WITH (...), ON [PRIMARY], NOT FOR REPLICATION)
        Dim cut = s
        While cut < e
            If Q(cut).IsWord("WITH") OrElse (Q(cut).IsWord("NOT") AndAlso cut + 1 < e AndAlso Q(cut + 1).IsWord("FOR")) Then Exit While
            If Q(cut).IsWord("ON") AndAlso cut + 1 < e AndAlso Not (Q(cut + 1).IsWord("DELETE") OrElse Q(cut + 1).IsWord("UPDATE")) Then Exit While
            If Q(cut).Kind = TK.LPar Then cut = Match(cut)
            cut += 1
        End While
        Return Tr(s, cut)
    End Function

    Private Function ColumnDef(s As Integer, e As Integer, ti As TableInfo) As String
        Dim nm = Q(s).Text, lname = nm.ToLowerInvariant()
        Dim k = s + 1
        If k >= e Then Throw New TsqlException(173, "The definition for column '" & nm & "' must include a data type.")
        If Q(k).IsWord("AS") Then Throw Unsupported("computed columns")
        Dim tn = Q(k).Text.ToLowerInvariant()
        k += 1
        Dim targs As New List(Of String)
        If k < e AndAlso Q(k).Kind = TK.LPar Then
            Dim j = Match(k)
            For m = k + 1 To j - 1
                If Q(m).Kind <> TK.Comma Then targs.Add(Q(m).Text)
            Next
            k = j + 1
        End If
        Dim pg = MapType(tn, targs, False)
        If SchemaMode Then
            Dim cat = If(tn = "smallmoney", "money", tn)
            If Array.IndexOf({"bit", "tinyint", "smallint", "money", "bigint"}, cat) >= 0 Then
                Dim old As String = Nothing
                If Not Sch.Cats.TryGetValue(lname, old) Then
                    Sch.Cats(lname) = cat
                ElseIf old <> cat Then
                    ' One name, different short types in different tables (Flag is bit in PBS_Advis and
                    ' smallint in Posteringer): a plain smallint reads right in both.
                    Sch.Cats(lname) = "smallint"
                End If
            End If
            If pg.StartsWith("numeric(") AndAlso Not Sch.Scales.ContainsKey(lname) Then
                Sch.Scales(lname) = Integer.Parse(pg.Substring(pg.IndexOf(","c) + 1).TrimEnd(")"c), CultureInfo.InvariantCulture)
            End If
            If Not Sch.Names.ContainsKey(lname) Then Sch.Names(lname) = nm
        End If
        Dim parts As New List(Of String) From {QI(nm), pg}
        While k < e
            Select Case Q(k).Up
                Case "IDENTITY"
                    Dim seed = "1", inc = "1"
                    If k + 1 < e AndAlso Q(k + 1).Kind = TK.LPar Then
                        Dim j = Match(k + 1)
                        Dim a = SplitArgs(k + 2, j)
                        If a.Count = 2 Then seed = Tr(a(0).s, a(0).e) : inc = Tr(a(1).s, a(1).e)
                        k = j
                    End If
                    If pg.StartsWith("numeric") Then parts(1) = "bigint"
                    ' The column is GENERATED BY DEFAULT, so an INSERT that names the identity
                    ' column is accepted here whether or not IDENTITY_INSERT is ON. SQL Server
                    ' rejects such an insert unless that option is ON, and in this stub SET
                    ' IDENTITY_INSERT is a no-op.
                    parts.Add("GENERATED BY DEFAULT AS IDENTITY (START WITH " & seed & " INCREMENT BY " & inc & ")")
                    ti.Identity = lname
                Case "NOT"
                    parts.Add("NOT NULL") : k += 1
                Case "NULL"
                    parts.Add("NULL")
                Case "PRIMARY"
                    parts.Add("PRIMARY KEY") : k += 1
                Case "UNIQUE"
                    parts.Add("UNIQUE")
                Case "CONSTRAINT", "COLLATE"
                    k += 1
                Case "DEFAULT"
                    Dim st = k + 1, en = k + 1
                    If Q(en).Kind = TK.LPar Then
                        en = Match(en) + 1
                    ElseIf Q(en).Kind = TK.Op AndAlso en + 1 < e Then
                        en += 2
                    ElseIf Q(en).Kind = TK.Word AndAlso en + 1 < e AndAlso Q(en + 1).Kind = TK.LPar Then
                        en = Match(en + 1) + 1
                    Else
                        en += 1
                    End If
                    parts.Add("DEFAULT " & Tr(st, en))
                    k = en - 1
                Case "REFERENCES"
                    parts.Add(TableConstraint(k, e)) : k = e
                Case "CHECK"
                    Dim j = Match(k + 1)
                    parts.Add("CHECK (" & Tr(k + 2, j) & ")") : k = j
            End Select
            k += 1
        End While
        ti.Cols.Add(lname)
        Return String.Join(" ", parts)
    End Function

    Public Shared Function MapType(tn As String, args As List(Of String), castCtx As Boolean) As String
        Dim a0 = If(args.Count > 0, args(0).ToLowerInvariant(), Nothing)
        Select Case tn.ToLowerInvariant()
            ' bit and tinyint both become smallint, so the column keeps values SQL Server would
            ' change or refuse. SQL Server stores any nonzero bit as 1 and holds only 0 to 255 in
            ' tinyint, whereas here 2 or -5 is stored as given.
            Case "bit", "tinyint", "smallint" : Return "smallint"
            Case "int", "integer" : Return "integer"
            Case "bigint" : Return "bigint"
            Case "money" : Return "numeric(19,4)"
            Case "smallmoney" : Return "numeric(10,4)"
            Case "decimal", "numeric", "dec"
                Return "numeric(" & If(a0, "18") & "," & If(args.Count > 1, args(1), "0") & ")"
            Case "float"
                Return If(a0 IsNot Nothing AndAlso Integer.Parse(a0, CultureInfo.InvariantCulture) <= 24, "real", "double precision")
            Case "real" : Return "real"
            Case "datetime", "smalldatetime" : Return "timestamp(3)"
            ' SQL Server's datetime2 allows up to 7 fractional digits and defaults to 7. Here the
            ' precision is capped at 6, so both datetime2(7) and a bare datetime2 become
            ' timestamp(6).
            Case "datetime2" : Return "timestamp(" & Math.Min(6, Integer.Parse(If(a0, "6"), CultureInfo.InvariantCulture)) & ")"
            Case "datetimeoffset" : Return "timestamptz"
            Case "date" : Return "date"
            Case "time" : Return "time"
            ' In CAST or CONVERT, a char or varchar without a length becomes unbounded text here,
            ' while SQL Server gives it a length of 30 characters.
            Case "char", "nchar" : Return If(a0 Is Nothing, If(castCtx, "text", "char(1)"), "char(" & a0 & ")")
            Case "varchar", "nvarchar"
                If a0 Is Nothing Then Return If(castCtx, "text", "varchar(1)")
                Return If(a0 = "max", "text", "varchar(" & a0 & ")")
            Case "text", "ntext", "xml", "sql_variant" : Return "text"
            Case "sysname" : Return "varchar(128)"
            ' timestamp and rowversion become plain bytea, so unlike SQL Server no value is
            ' generated or changed when a row is inserted or updated.
            Case "binary", "varbinary", "image", "timestamp", "rowversion" : Return "bytea"
            Case "uniqueidentifier" : Return "uuid"
        End Select
        Throw New TsqlException(243, "Type " & tn & " is not a defined system type.")
    End Function

    Private Function Insert(st As Stmt) As String
        Dim n = Q.Count, i = 1
        If Q(i).IsWord("INTO") Then i += 1
        Dim tbl = NameAt(i), ltbl = tbl.ToLowerInvariant()
        Dim ti As TableInfo = Nothing
        Sch.Tables.TryGetValue(ltbl, ti)
        Dim colSql = ""
        Dim explicitIdentity = False
        If i < n AndAlso Q(i).Kind = TK.LPar Then
            Dim j = Match(i)
            colSql = "(" & Tr(i + 1, j) & ")"
            If ti IsNot Nothing AndAlso ti.Identity IsNot Nothing Then
                For m = i + 1 To j - 1
                    If Q(m).IsIdent AndAlso Q(m).Text.ToLowerInvariant() = ti.Identity Then explicitIdentity = True
                Next
            End If
            i = j + 1
        ElseIf ti IsNot Nothing AndAlso ti.Identity IsNot Nothing Then
            colSql = "(" & String.Join(", ", ti.Cols.Where(Function(c) c <> ti.Identity).Select(Function(c) QI(c))) & ")"
        End If
        Note(tbl, 1)
        Dim sql = "INSERT INTO " & QI(tbl) & " " & colSql & " " & Tr(i, n, True)
        If ti IsNot Nothing AndAlso ti.Identity IsNot Nothing AndAlso Not SchemaMode Then
            sql &= " RETURNING " & QI(ti.Identity)
            st.ReturnsIdentity = True
            If explicitIdentity Then
                st.AfterSql = "SELECT setval(pg_get_serial_sequence('" & QI(tbl).Replace("'", "''") & "', '" & ti.Identity.Replace("'", "''") &
                    "'), (SELECT COALESCE(MAX(" & QI(ti.Identity) & "), 0) FROM " & QI(tbl) & ") + 1, false)"
            End If
        End If
        Return sql
    End Function

    Private Function ParamRef(name As String) As String
        Dim l = name.ToLowerInvariant()
        If Cx.Params Is Nothing OrElse Not Cx.Params.ContainsKey(l) Then
            Throw New TsqlException(137, "Must declare the scalar variable ""@" & name & """.")
        End If
        Dim idx = Used.IndexOf(l)
        If idx < 0 Then Used.Add(l) : idx = Used.Count - 1
        Return "$" & (idx + 1).ToString(CultureInfo.InvariantCulture)
    End Function

    Private Function IdentSql() As String
        Return "CAST(" & If(Cx.Identity Is Nothing, "NULL", Convert.ToString(Cx.Identity, CultureInfo.InvariantCulture)) & " AS numeric(38,0))"
    End Function

    Private Function SysVar(name As String) As String
        Select Case name.ToUpperInvariant()
            Case "IDENTITY" : Return IdentSql()
            Case "ROWCOUNT" : Return Cx.RowCount.ToString(CultureInfo.InvariantCulture)
            ' @@ERROR is always 0 here, whereas SQL Server gives the number of the error raised by
            ' the preceding statement. @@TRANCOUNT is only ever 0 or 1, so nested BEGIN TRAN
            ' levels are not counted.
            Case "ERROR" : Return "0"
            Case "TRANCOUNT" : Return If(Cx.InTran, "1", "0")
            Case "VERSION" : Return Lit("Microsoft SQL Server stand-in (PostgreSQL)")
            Case "SPID" : Return "pg_backend_pid()"
            Case "SERVERNAME", "SERVICENAME" : Return Lit("STANDIN")
            Case "DATEFIRST" : Return "7"
            Case "LANGUAGE" : Return Lit("us_english")
        End Select
        Throw New TsqlException(137, "Must declare the scalar variable ""@@" & name & """.")
    End Function

    Private Function IsHint(i As Integer, j As Integer) As Boolean
        Return j > i + 1 AndAlso Q(i + 1).Kind = TK.Word AndAlso Hints.Contains(Q(i + 1).Up) AndAlso i > 0 AndAlso
            (Q(i - 1).IsIdent OrElse Q(i - 1).IsWord("WITH"))
    End Function

    Private Function ContextKeyword(i As Integer, a As Integer, b As Integer) As Boolean
        Dim p = If(i > a, Q(i - 1), Nothing), nx = If(i + 1 < b, Q(i + 1), Nothing)
        Select Case Q(i).Up
            Case "OFFSET" : Return nx IsNot Nothing AndAlso (nx.Kind = TK.Num OrElse nx.Kind = TK.Param OrElse nx.Kind = TK.LPar)
            Case "ROWS", "ROW" : Return p IsNot Nothing AndAlso (p.Kind = TK.Num OrElse p.Kind = TK.Param OrElse p.Kind = TK.RPar)
            Case "FETCH" : Return nx IsNot Nothing AndAlso (nx.IsWord("NEXT") OrElse nx.IsWord("FIRST"))
            Case "NEXT", "FIRST" : Return p IsNot Nothing AndAlso p.IsWord("FETCH")
            Case "ONLY" : Return p IsNot Nothing AndAlso (p.IsWord("ROWS") OrElse p.IsWord("ROW"))
            Case "PARTITION" : Return nx IsNot Nothing AndAlso nx.IsWord("BY")
        End Select
        Return False
    End Function

    Private Shared Sub Add(sb As StringBuilder, s As String)
        If sb.Length > 0 AndAlso s.Length > 0 AndAlso s(0) <> ","c AndAlso s(0) <> ")"c AndAlso s(0) <> "."c Then
            Dim last = sb(sb.Length - 1)
            If last <> "("c AndAlso last <> "."c Then sb.Append(" "c)
        End If
        sb.Append(s)
    End Sub

    ''' <summary>Translates the tokens [a, b). top: a whole statement (for UPDATE ... SET a.b = ...).</summary>
    Private Function Tr(a As Integer, b As Integer, Optional top As Boolean = False) As String
        Dim sb As New StringBuilder()
        Dim limit As String = Nothing
        Dim inOrder = False, orderDir = "", inSet = False, aliasNext = False
        Dim i = a
        While i < b
            Dim k = Q(i)
            Dim isAlias = aliasNext
            aliasNext = False
            Dim nx = If(i + 1 < b, Q(i + 1), Nothing)
            Select Case k.Kind
                Case TK.Str
                    If isAlias Then Add(sb, QI(k.Text)) : Note(k.Text, 2) Else Add(sb, Lit(k.Text))
                Case TK.Num : Add(sb, k.Text)
                Case TK.Bin : Add(sb, "CAST('\x" & k.Text & "' AS bytea)")
                Case TK.Param : Add(sb, ParamRef(k.Text))
                Case TK.SysVar : Add(sb, SysVar(k.Text))
                Case TK.Comma
                    If inOrder Then Add(sb, If(orderDir = "DESC", "NULLS LAST", "NULLS FIRST")) : orderDir = ""
                    Add(sb, ",")
                Case TK.Dot : Add(sb, ".")
                Case TK.Semi
                Case TK.RPar : Throw New TsqlException(102, "Incorrect syntax near ')'.")
                Case TK.Op
                    Select Case k.Text
                        Case "!<" : Add(sb, ">=")
                        Case "!>" : Add(sb, "<=")
                        Case "^" : Add(sb, "#")
                        Case "+=", "-=", "/=" : Throw Unsupported("compound assignment " & k.Text)
                        Case Else : Add(sb, k.Text)
                    End Select
                Case TK.LPar
                    Dim j = Match(i)
                    If Not IsHint(i, j) Then Add(sb, "(" & Tr(i + 1, j) & ")")
                    i = j + 1
                    Continue While
                Case TK.Word, TK.QIdent
                    Dim prevDot = i > a AndAlso Q(i - 1).Kind = TK.Dot
                    If k.Kind = TK.Word AndAlso Not prevDot AndAlso Not isAlias Then
                        Dim up = k.Up
                        If nx IsNot Nothing AndAlso nx.Kind = TK.LPar AndAlso Funcs.Contains(up) AndAlso
                                Not (i > a AndAlso Q(i - 1).Kind = TK.Word AndAlso TableWords.Contains(Q(i - 1).Up)) Then
                            Dim j = Match(i + 1)
                            Add(sb, Func(up, i + 2, j))
                            i = j + 1
                            Continue While
                        End If
                        ' Table hints such as WITH (NOLOCK) or WITH (UPDLOCK) are dropped from the
                        ' output. None of the locking or isolation that SQL Server would apply
                        ' from them takes effect here.
                        If up = "WITH" AndAlso nx IsNot Nothing AndAlso nx.Kind = TK.LPar AndAlso IsHint(i + 1, Match(i + 1)) Then
                            i = Match(i + 1) + 1
                            Continue While
                        End If
                        If up = "NO" AndAlso nx IsNot Nothing AndAlso nx.IsWord("ACTION") Then
                            Add(sb, "NO ACTION") : i += 2
                            Continue While
                        End If
                        If Reserved.Contains(up) OrElse ContextKeyword(i, a, b) Then
                            Select Case up
                                Case "SELECT"
                                    Add(sb, "SELECT")
                                    i += 1
                                    If i < b AndAlso (Q(i).IsWord("DISTINCT") OrElse Q(i).IsWord("ALL")) Then Add(sb, Q(i).Up) : i += 1
                                    If i < b AndAlso Q(i).IsWord("TOP") Then
                                        i += 1
                                        Dim cnt As String
                                        If Q(i).Kind = TK.LPar Then
                                            Dim j = Match(i)
                                            cnt = Tr(i + 1, j) : i = j + 1
                                        Else
                                            cnt = Tr(i, i + 1) : i += 1
                                        End If
                                        ' TOP n PERCENT drops the limit, so every row comes back.
                                        ' WITH TIES is skipped, so rows tying with the last one
                                        ' are cut off by LIMIT instead of being returned as in SQL
                                        ' Server.
                                        If i < b AndAlso Q(i).IsWord("PERCENT") Then cnt = Nothing : i += 1
                                        If i + 1 < b AndAlso Q(i).IsWord("WITH") AndAlso Q(i + 1).IsWord("TIES") Then i += 2
                                        If cnt IsNot Nothing Then limit = cnt
                                    End If
                                    Continue While
                                ' ILIKE gives case-insensitive matching. SQL Server's bracket
                                ' wildcards such as [a-c] or [^0-9] pass through unchanged,
                                ' however, and PostgreSQL matches them as literal characters.
                                Case "LIKE" : Add(sb, "ILIKE")
                                Case "ORDER"
                                    If nx IsNot Nothing AndAlso nx.IsWord("BY") Then
                                        Add(sb, "ORDER BY") : inOrder = True : orderDir = ""
                                        i += 2
                                        Continue While
                                    End If
                                    Add(sb, up)
                                Case "ASC", "DESC" : Add(sb, up) : orderDir = up
                                Case "UNION", "EXCEPT", "INTERSECT", "OFFSET", "FOR"
                                    If inOrder Then Add(sb, If(orderDir = "DESC", "NULLS LAST", "NULLS FIRST")) : inOrder = False
                                    Add(sb, up)
                                Case "CURRENT_TIMESTAMP" : Add(sb, NowSql)
                                Case "AS" : Add(sb, "AS") : aliasNext = True
                                Case "SET"
                                    Add(sb, "SET")
                                    If top AndAlso IsUpdate Then inSet = True
                                Case "WHERE", "FROM" : Add(sb, up) : inSet = False
                                Case "CLUSTERED", "NONCLUSTERED"
                                Case "COLLATE" : i += 1
                                Case Else : Add(sb, up)
                            End Select
                            i += 1
                            Continue While
                        End If
                    End If
                    ' an identifier, possibly dotted: a.b, dbo.t, alias.*
                    Dim parts As New List(Of Tok) From {k}
                    Dim j2 = i + 1
                    While j2 + 1 < b AndAlso Q(j2).Kind = TK.Dot AndAlso (Q(j2 + 1).IsIdent OrElse (Q(j2 + 1).Kind = TK.Op AndAlso Q(j2 + 1).Text = "*"))
                        parts.Add(Q(j2 + 1)) : j2 += 2
                    End While
                    Dim di = parts.FindLastIndex(Function(p) p.Kind <> TK.Op AndAlso p.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase))
                    If di >= 0 AndAlso di < parts.Count - 1 Then parts.RemoveRange(0, di + 1)
                    If inSet AndAlso parts.Count > 1 AndAlso j2 < b AndAlso Q(j2).Kind = TK.Op AndAlso Q(j2).Text = "=" AndAlso
                            (Q(i - 1).IsWord("SET") OrElse Q(i - 1).Kind = TK.Comma) Then parts.RemoveRange(0, parts.Count - 1)
                    For Each p In parts
                        If p.Kind <> TK.Op Then Note(p.Text, If(isAlias, 2, 1))
                    Next
                    Add(sb, String.Join(".", parts.Select(Function(p) If(p.Kind = TK.Op, "*", QI(p.Text)))))
                    i = j2
                    Continue While
            End Select
            i += 1
        End While
        If inOrder Then Add(sb, If(orderDir = "DESC", "NULLS LAST", "NULLS FIRST"))
        If limit IsNot Nothing Then Add(sb, "LIMIT " & limit)
        Return sb.ToString()
    End Function

    Private Shared Function DatePart(t As Tok) As String
        Select Case t.Text.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
            Case "iso_week", "isowk", "isoww" : Return "iso_week"
        End Select
        Throw New TsqlException(155, "'" & t.Text & "' is not a recognized datepart option.")
    End Function

    Private Shared Function DateFmt(style As Integer) As String
        Select Case style
            Case 1 : Return "MM/DD/YY"
            Case 2 : Return "YY.MM.DD"
            Case 3 : Return "DD/MM/YY"
            Case 4 : Return "DD.MM.YY"
            Case 5 : Return "DD-MM-YY"
            Case 6 : Return "DD Mon YY"
            Case 7 : Return "Mon DD, YY"
            Case 8, 24, 108 : Return "HH24:MI:SS"
            Case 10 : Return "MM-DD-YY"
            Case 11 : Return "YY/MM/DD"
            Case 12 : Return "YYMMDD"
            Case 0, 100 : Return "Mon DD YYYY HH12:MIAM"
            Case 101 : Return "MM/DD/YYYY"
            Case 102 : Return "YYYY.MM.DD"
            Case 103 : Return "DD/MM/YYYY"
            Case 104 : Return "DD.MM.YYYY"
            Case 105 : Return "DD-MM-YYYY"
            Case 106 : Return "DD Mon YYYY"
            Case 107 : Return "Mon DD, YYYY"
            Case 110 : Return "MM-DD-YYYY"
            Case 111 : Return "YYYY/MM/DD"
            Case 112 : Return "YYYYMMDD"
            Case 114 : Return "HH24:MI:SS:MS"
            Case 20, 120 : Return "YYYY-MM-DD HH24:MI:SS"
            Case 21, 25, 121 : Return "YYYY-MM-DD HH24:MI:SS.MS"
            Case 23 : Return "YYYY-MM-DD"
            Case 126, 127 : Return "YYYY-MM-DD""T""HH24:MI:SS.MS"
        End Select
        Return Nothing
    End Function

    ''' <summary>Type name and arguments of a type written at [a, b), e.g. nvarchar(50), decimal(10,2), varchar(max).</summary>
    Private Function TypeAt(a As Integer, b As Integer) As (name As String, args As List(Of String))
        Dim args As New List(Of String)
        For m = a + 1 To b - 1
            If Q(m).Kind = TK.Num OrElse Q(m).IsWord("MAX") Then args.Add(Q(m).Text)
        Next
        Return (Q(a).Text.ToLowerInvariant(), args)
    End Function

    Private Shared Function CastSql(e As String, tn As String, args As List(Of String)) As String
        Dim pg = MapType(tn, args, True)
        Select Case tn
            Case "int", "integer", "smallint", "tinyint", "bigint" : Return "CAST(mssql_trunc(" & e & ") AS " & pg & ")"
            Case "bit" : Return "CAST(CAST(mssql_trunc(" & e & ") <> 0 AS int) AS smallint)"
        End Select
        Return "CAST(" & e & " AS " & pg & ")"
    End Function

    Private Function IsStringArg(r As (s As Integer, e As Integer)) As Boolean
        If r.e - r.s <> 1 Then Return False
        Dim t0 = Q(r.s)
        If t0.Kind = TK.Str Then Return True
        Dim pv As PValue = Nothing
        Return t0.Kind = TK.Param AndAlso Cx.Params IsNot Nothing AndAlso Cx.Params.TryGetValue(t0.Text.ToLowerInvariant(), pv) AndAlso
            pv.Type = NpgsqlTypes.NpgsqlDbType.Unknown
    End Function

    Private Function Func(up As String, a As Integer, b As Integer) As String
        Dim ar = SplitArgs(a, b)
        Dim A_ = Function(n As Integer) If(n < ar.Count, Tr(ar(n).s, ar(n).e), "NULL")
        Dim all = String.Join(", ", ar.Select(Function(r) Tr(r.s, r.e)))
        Select Case up
            Case "ISNULL" : Return "COALESCE(" & all & ")"
            Case "GETDATE", "SYSDATETIME" : Return NowSql
            Case "GETUTCDATE", "SYSUTCDATETIME" : Return "CAST(clock_timestamp() AT TIME ZONE 'UTC' AS timestamp(3))"
            Case "SCOPE_IDENTITY" : Return IdentSql()
            Case "IDENT_CURRENT"
                Dim tname = Q(ar(0).s).Text.ToLowerInvariant()
                Dim ti As TableInfo = Nothing
                If Not Sch.Tables.TryGetValue(tname, ti) OrElse ti.Identity Is Nothing Then Return "CAST(NULL AS numeric(38,0))"
                Return "CAST(pg_sequence_last_value(CAST(pg_get_serial_sequence(" & Lit(QI(tname)) & ", " & Lit(ti.Identity) & ") AS regclass)) AS numeric(38,0))"
            Case "COUNT" : Return "CAST(COUNT(" & all & ") AS int)"
            Case "COUNT_BIG" : Return "COUNT(" & all & ")"
            Case "LEN" : Return "length(rtrim(CAST(" & A_(0) & " AS text)))"
            Case "DATALENGTH" : Return "octet_length(" & A_(0) & ")"
            Case "SUBSTRING" : Return "substr(" & all & ")"
            Case "CHARINDEX" : Return "mssql_charindex(" & all & ")"
            Case "REPLICATE" : Return "repeat(" & all & ")"
            Case "SPACE" : Return "repeat(' ', " & A_(0) & ")"
            Case "IIF" : Return "CASE WHEN " & A_(0) & " THEN " & A_(1) & " ELSE " & A_(2) & " END"
            ' TRY_CAST and TRY_CONVERT translate exactly like CAST and CONVERT. A value that
            ' cannot be converted therefore raises an error here instead of giving NULL as in SQL
            ' Server.
            Case "CAST", "TRY_CAST"
                Dim d = 0, asIdx = -1
                For m = a To b - 1
                    If Q(m).Kind = TK.LPar Then d += 1
                    If Q(m).Kind = TK.RPar Then d -= 1
                    If d = 0 AndAlso Q(m).IsWord("AS") Then asIdx = m
                Next
                If asIdx < 0 Then Throw New TsqlException(102, "Incorrect syntax near 'CAST'.")
                Dim ty = TypeAt(asIdx + 1, b)
                Return CastSql(Tr(a, asIdx), ty.name, ty.args)
            Case "CONVERT", "TRY_CONVERT"
                Dim ty = TypeAt(ar(0).s, ar(0).e)
                Dim e = A_(1)
                Dim fmt As String = Nothing
                If ar.Count > 2 AndAlso Q(ar(2).s).Kind = TK.Num Then fmt = DateFmt(Integer.Parse(Q(ar(2).s).Text, CultureInfo.InvariantCulture))
                If fmt IsNot Nothing AndAlso Array.IndexOf({"varchar", "nvarchar", "char", "nchar"}, ty.name) >= 0 Then
                    Dim r = "to_char(CAST(" & e & " AS timestamp), '" & fmt.Replace("'", "''") & "')"
                    If ty.args.Count > 0 AndAlso Not ty.args(0).Equals("max", StringComparison.OrdinalIgnoreCase) Then r = "CAST(" & r & " AS varchar(" & ty.args(0) & "))"
                    Return r
                End If
                If fmt IsNot Nothing AndAlso Array.IndexOf({"datetime", "smalldatetime", "date", "datetime2"}, ty.name) >= 0 AndAlso IsStringArg(ar(1)) Then
                    Return "CAST(to_timestamp(CAST(" & e & " AS text), '" & fmt.Replace("'", "''") & "') AS " & MapType(ty.name, ty.args, True) & ")"
                End If
                Return CastSql(e, ty.name, ty.args)
            Case "DATEADD" : Return "mssql_dateadd('" & DatePart(Q(ar(0).s)) & "', " & A_(1) & ", " & A_(2) & ")"
            Case "DATEDIFF" : Return "mssql_datediff('" & DatePart(Q(ar(0).s)) & "', " & A_(1) & ", " & A_(2) & ")"
            Case "DATEPART" : Return "mssql_datepart('" & DatePart(Q(ar(0).s)) & "', " & A_(1) & ")"
            Case "DATENAME"
                Dim p = DatePart(Q(ar(0).s))
                If p = "month" Then Return "trim(to_char(CAST(" & A_(1) & " AS timestamp), 'TMMonth'))"
                If p = "weekday" Then Return "trim(to_char(CAST(" & A_(1) & " AS timestamp), 'TMDay'))"
                Return "CAST(mssql_datepart('" & p & "', " & A_(1) & ") AS text)"
            Case "YEAR", "MONTH", "DAY" : Return "mssql_datepart('" & up.ToLowerInvariant() & "', " & A_(0) & ")"
            ' Only the first argument is used, and SQL Server's optional second argument (a number
            ' of months to add) is ignored. EOMONTH(d, 1) therefore gives the end of d's own month
            ' here.
            Case "EOMONTH" : Return "CAST(date_trunc('month', CAST(" & A_(0) & " AS timestamp)) + interval '1 month - 1 day' AS date)"
            Case "DATEFROMPARTS" : Return "make_date(" & all & ")"
            Case "ROUND"
                If ar.Count > 2 AndAlso A_(2) <> "0" Then Return "trunc(CAST(" & A_(0) & " AS numeric), " & A_(1) & ")"
                Return "round(CAST(" & A_(0) & " AS numeric), " & A_(1) & ")"
            Case "NEWID" : Return "gen_random_uuid()"
            ' mssql_isnumeric accepts only plain decimal or exponent notation. Strings that SQL
            ' Server's ISNUMERIC counts as numeric, such as '$' or '$5', give 0 here.
            Case "ISNUMERIC" : Return "mssql_isnumeric(CAST(" & A_(0) & " AS text))"
            Case "STR" : Return "mssql_str(" & all & ")"
            Case "CHAR", "NCHAR" : Return "chr(" & all & ")"
            Case "UNICODE" : Return "ascii(" & all & ")"
            Case "LOG" : Return If(ar.Count > 1, "log(" & A_(1) & ", " & A_(0) & ")", "ln(" & A_(0) & ")")
            Case "LOG10" : Return "log(" & all & ")"
            Case "SQUARE" : Return "power(" & A_(0) & ", 2)"
            Case "ATN2" : Return "atan2(" & all & ")"
        End Select
        Return up.ToLowerInvariant() & "(" & all & ")"
    End Function

    ''' <summary>Functions and operators created in every catalog database before the schema.</summary>
    Public Const HelperSql As String = "
CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = textcat);
CREATE FUNCTION mssql_trunc(numeric) RETURNS numeric LANGUAGE sql IMMUTABLE AS 'SELECT trunc($1)';
CREATE FUNCTION mssql_trunc(double precision) RETURNS double precision LANGUAGE sql IMMUTABLE AS 'SELECT trunc($1)';
CREATE FUNCTION mssql_trunc(text) RETURNS numeric LANGUAGE sql IMMUTABLE AS 'SELECT trunc(trim($1)::numeric)';
CREATE FUNCTION mssql_dateadd(p text, n double precision, d timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE p WHEN 'year' THEN d + make_interval(years => trunc(n)::int)
    WHEN 'quarter' THEN d + make_interval(months => 3 * trunc(n)::int)
    WHEN 'month' THEN d + make_interval(months => trunc(n)::int)
    WHEN 'week' THEN d + trunc(n) * interval '7 days'
    WHEN 'hour' THEN d + trunc(n) * interval '1 hour'
    WHEN 'minute' THEN d + trunc(n) * interval '1 minute'
    WHEN 'second' THEN d + trunc(n) * interval '1 second'
    WHEN 'millisecond' THEN d + trunc(n) * interval '1 millisecond'
    ELSE d + trunc(n) * interval '1 day' END $$;
CREATE FUNCTION mssql_datediff(p text, a timestamp, b timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT (CASE p WHEN 'year' THEN extract(year from b) - extract(year from a)
    WHEN 'quarter' THEN extract(year from b) * 4 + extract(quarter from b) - extract(year from a) * 4 - extract(quarter from a)
    WHEN 'month' THEN extract(year from b) * 12 + extract(month from b) - extract(year from a) * 12 - extract(month from a)
    WHEN 'week' THEN ((b::date - extract(dow from b)::int) - (a::date - extract(dow from a)::int)) / 7
    WHEN 'hour' THEN extract(epoch from date_trunc('hour', b) - date_trunc('hour', a)) / 3600
    WHEN 'minute' THEN extract(epoch from date_trunc('minute', b) - date_trunc('minute', a)) / 60
    WHEN 'second' THEN extract(epoch from date_trunc('second', b) - date_trunc('second', a))
    WHEN 'millisecond' THEN floor(extract(epoch from b - a) * 1000)
    ELSE b::date - a::date END)::int $$;
CREATE FUNCTION mssql_datepart(p text, d timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT (CASE p WHEN 'year' THEN extract(year from d) WHEN 'quarter' THEN extract(quarter from d)
    WHEN 'month' THEN extract(month from d) WHEN 'dayofyear' THEN extract(doy from d) WHEN 'day' THEN extract(day from d)
    WHEN 'week' THEN floor((extract(doy from d) - 1 + extract(dow from date_trunc('year', d))) / 7) + 1
    WHEN 'iso_week' THEN extract(week from d) WHEN 'weekday' THEN extract(dow from d) + 1
    WHEN 'hour' THEN extract(hour from d) WHEN 'minute' THEN extract(minute from d)
    WHEN 'second' THEN floor(extract(second from d)) WHEN 'millisecond' THEN floor(extract(milliseconds from d))::int % 1000
    END)::int $$;
CREATE FUNCTION mssql_charindex(s text, t text, st int DEFAULT 1) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN coalesce(st, 1) <= 1 THEN strpos(lower(t), lower(s))
    ELSE (SELECT CASE WHEN x = 0 THEN 0 ELSE x + st - 1 END FROM (SELECT strpos(lower(substr(t, st)), lower(s)) AS x) q) END $$;
CREATE FUNCTION mssql_isnumeric(s text) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN s ~ '^\s*[-+]?([0-9]+\.?[0-9]*|\.[0-9]+)([eE][-+]?[0-9]+)?\s*$' THEN 1 ELSE 0 END $$;
CREATE FUNCTION mssql_str(x double precision, w int DEFAULT 10, d int DEFAULT 0) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN length(v) > w THEN repeat('*', w) ELSE lpad(v, w) END
  FROM (SELECT to_char(round(x::numeric, d), 'FM999999999999999990' || CASE WHEN d > 0 THEN '.' || repeat('0', d) ELSE '' END) AS v) q $$;
"

    ''' <summary>Operators timestamp +/- number of days, as SQL Server's datetime arithmetic.</summary>
    Public Shared Function DateArithSql() As String
        Dim sb As New StringBuilder()
        For Each ty In {"integer", "bigint", "numeric", "double precision"}
            For Each op In {"+", "-"}
                Dim fn = "mssql_ts" & If(op = "+", "add", "sub") & "_" & ty.Replace(" ", "_")
                sb.AppendLine("CREATE FUNCTION " & fn & "(timestamp, " & ty & ") RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 " & op & " $2 * interval ''1 day''';")
                sb.AppendLine("CREATE OPERATOR " & op & " (LEFTARG = timestamp, RIGHTARG = " & ty & ", FUNCTION = " & fn & ");")
            Next
        Next
        Return sb.ToString()
    End Function
End Class
