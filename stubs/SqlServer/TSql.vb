' Stand-in for SQL Server: turns the T-SQL that HR sends (and the AspEmplo.sql schema) into PostgreSQL SQL.

Public Class Tok
    Public Kind As Char   ' W word, Q quoted identifier, S string, N number, P @param, O operator/punctuation, R raw output
    Public Text As String
    Public Sub New(k As Char, t As String)
        Kind = k : Text = t
    End Sub
    Public Function IsWord(ParamArray words() As String) As Boolean
        If Kind <> "W"c Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function
    Public Function IsOp(t As String) As Boolean
        Return Kind = "O"c AndAlso Text = t
    End Function
End Class

Public Class TSqlTranslator

    ' Lower-case name -> spelling, from the schema; used for result column names.
    Public Names As Dictionary(Of String, String)
    ' Rows affected by the session's last statement, for @@ROWCOUNT.
    Public LastRowCount As Long

    Public Shared Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf(0) : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            i += 1 : Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                r.Add(New Tok("S"c, sb.ToString()))
            ElseIf c = "["c Then
                Dim e = sql.IndexOf("]"c, i + 1)
                If e < 0 Then e = n
                r.Add(New Tok("Q"c, sql.Substring(i + 1, e - i - 1)))
                i = e + 1
            ElseIf c = """"c Then
                Dim e = sql.IndexOf(""""c, i + 1)
                If e < 0 Then e = n
                r.Add(New Tok("Q"c, sql.Substring(i + 1, e - i - 1)))
                i = e + 1
            ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                Dim s = i + 2
                i = s
                While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                r.Add(New Tok("R"c, "'\x" & sql.Substring(s, i - s) & "'::bytea"))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                r.Add(New Tok("N"c, sql.Substring(s, i - s)))
            ElseIf c = "@"c OrElse c = "#"c OrElse Char.IsLetter(c) OrElse c = "_"c Then
                Dim s = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c) : i += 1 : End While
                r.Add(New Tok(If(c = "@"c, "P"c, "W"c), sql.Substring(s, i - s)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "+=" OrElse two = "-=" Then
                    r.Add(New Tok("O"c, two)) : i += 2
                Else
                    r.Add(New Tok("O"c, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    ' Splits a batch into statements: at ";" and where a new statement keyword starts at the top level.
    Public Shared Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim res As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0, caseDepth = 0
        For Each t In toks
            If t.IsOp(";") AndAlso depth = 0 Then
                If cur.Count > 0 Then res.Add(cur)
                cur = New List(Of Tok) : Continue For
            End If
            If depth = 0 AndAlso caseDepth = 0 AndAlso cur.Count > 0 AndAlso t.Kind = "W"c Then
                Dim prev = cur(cur.Count - 1)
                Dim first = cur(0)
                Dim starts = False
                If t.IsWord("SELECT") Then
                    starts = Not (prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT", "AS") OrElse prev.IsOp("("))
                    If starts AndAlso first.IsWord("INSERT", "WITH") AndAlso Not cur.Exists(Function(x) x.IsWord("VALUES", "SELECT")) Then starts = False
                    If starts AndAlso first.IsWord("CREATE", "ALTER") AndAlso Not cur.Exists(Function(x) x.IsWord("SELECT")) Then starts = False
                ElseIf t.IsWord("INSERT", "DELETE", "UPDATE") Then
                    starts = first.IsWord("SET") OrElse (Not prev.IsWord("ON", "FOR", "AFTER", "OF") AndAlso Not prev.IsOp(","))
                ElseIf t.IsWord("SET") Then
                    starts = Not first.IsWord("UPDATE") AndAlso Not prev.IsWord("DELETE", "UPDATE")
                ElseIf t.IsWord("CREATE", "DROP", "TRUNCATE", "DECLARE", "PRINT", "USE", "EXEC", "EXECUTE") Then
                    starts = True
                ElseIf t.IsWord("ALTER") Then
                    starts = True
                End If
                If starts Then res.Add(cur) : cur = New List(Of Tok)
            End If
            If t.IsOp("(") Then depth += 1
            If t.IsOp(")") Then depth -= 1
            If t.IsWord("CASE") Then caseDepth += 1
            If t.IsWord("END") AndAlso caseDepth > 0 Then caseDepth -= 1
            cur.Add(t)
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Private Shared ReadOnly DatePartNames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"yy", "year"}, {"yyyy", "year"}, {"year", "year"}, {"qq", "quarter"}, {"q", "quarter"}, {"quarter", "quarter"},
        {"mm", "month"}, {"m", "month"}, {"month", "month"}, {"dy", "doy"}, {"y", "doy"}, {"dayofyear", "doy"},
        {"dd", "day"}, {"d", "day"}, {"day", "day"}, {"wk", "week"}, {"ww", "week"}, {"week", "week"},
        {"dw", "dow"}, {"weekday", "dow"}, {"hh", "hour"}, {"hour", "hour"}, {"mi", "minute"}, {"n", "minute"},
        {"minute", "minute"}, {"ss", "second"}, {"s", "second"}, {"second", "second"}, {"ms", "millisecond"}, {"millisecond", "millisecond"}}

    Private Shared ReadOnly StyleFormats As New Dictionary(Of Integer, String) From {
        {1, "MM/DD/YY"}, {101, "MM/DD/YYYY"}, {3, "DD/MM/YY"}, {103, "DD/MM/YYYY"}, {4, "DD.MM.YY"}, {104, "DD.MM.YYYY"},
        {5, "DD-MM-YY"}, {105, "DD-MM-YYYY"}, {106, "DD Mon YYYY"}, {107, "Mon DD, YYYY"}, {108, "HH24:MI:SS"},
        {10, "MM-DD-YY"}, {110, "MM-DD-YYYY"}, {11, "YY/MM/DD"}, {111, "YYYY/MM/DD"}, {12, "YYMMDD"}, {112, "YYYYMMDD"},
        {20, "YYYY-MM-DD HH24:MI:SS"}, {120, "YYYY-MM-DD HH24:MI:SS"}, {21, "YYYY-MM-DD HH24:MI:SS.MS"},
        {121, "YYYY-MM-DD HH24:MI:SS.MS"}, {23, "YYYY-MM-DD"}, {126, "YYYY-MM-DD""T""HH24:MI:SS.MS"}}

    ' Maps a T-SQL type (name and its "(...)" text) to a PostgreSQL type.
    Public Shared Function MapType(name As String, args As String, forColumn As Boolean) As String
        Dim a = If(args, "")
        Select Case name.ToLowerInvariant()
            Case "nvarchar", "varchar", "nchar", "char", "character", "sysname"
                ' Every character column becomes unbounded text, so a declared length such as
                ' nvarchar(50) is not enforced. SQL Server rejects a longer value with a
                ' truncation error.
                If forColumn OrElse a = "" OrElse a.ToLowerInvariant().Contains("max") Then Return "text"
                Return "varchar" & a
            Case "ntext", "text", "xml" : Return "text"
            Case "int", "integer" : Return "integer"
            Case "bigint" : Return "bigint"
            ' tinyint maps to smallint, which accepts negative values and values above 255. SQL
            ' Server's tinyint only holds 0 to 255.
            Case "smallint", "tinyint" : Return "smallint"
            Case "bit" : Return "boolean"
            Case "decimal", "numeric", "dec" : Return "numeric" & a
            Case "money" : Return "numeric(19,4)"
            Case "smallmoney" : Return "numeric(10,4)"
            Case "float" : Return "double precision"
            Case "real" : Return "real"
            Case "datetime" : Return "timestamp(3)"
            Case "datetime2" : Return "timestamp"
            Case "smalldatetime" : Return "timestamp(0)"
            Case "datetimeoffset" : Return "timestamptz"
            Case "date" : Return "date"
            Case "time" : Return "time"
            Case "image", "varbinary", "binary", "timestamp", "rowversion" : Return "bytea"
            Case "uniqueidentifier" : Return "uuid"
        End Select
        Return name & a
    End Function

    Public Shared Function PgIdent(name As String) As String
        Return """" & name.ToLowerInvariant().Replace("""", """""") & """"
    End Function

    Public Shared Function PgString(s As String) As String
        Return "'" & s.Replace(ChrW(0), "").Replace("'", "''") & "'"
    End Function

    ' Returns the index of the ")" matching the "(" at index i.
    Private Shared Function MatchParen(t As List(Of Tok), i As Integer, e As Integer) As Integer
        Dim d = 0
        For j = i To e - 1
            If t(j).IsOp("(") Then d += 1
            If t(j).IsOp(")") Then
                d -= 1
                If d = 0 Then Return j
            End If
        Next
        Return e
    End Function

    ' Splits t(s..e) at top-level commas into (start, end) ranges.
    Private Shared Function SplitArgs(t As List(Of Tok), s As Integer, e As Integer) As List(Of Integer())
        Dim res As New List(Of Integer())
        Dim d = 0, st = s
        For j = s To e - 1
            If t(j).IsOp("(") Then d += 1
            If t(j).IsOp(")") Then d -= 1
            If d = 0 AndAlso t(j).IsOp(",") Then res.Add({st, j}) : st = j + 1
        Next
        res.Add({st, e})
        Return res
    End Function

    Private Shared Function Join(parts As IEnumerable(Of String)) As String
        Dim sb As New StringBuilder
        For Each p In parts
            If p = "" Then Continue For
            If sb.Length > 0 Then
                Dim last = sb(sb.Length - 1)
                If Not (last = "("c OrElse last = "."c OrElse p.StartsWith(")") OrElse p.StartsWith(",") OrElse p.StartsWith(".") OrElse (p.StartsWith("(") AndAlso Char.IsLetterOrDigit(last))) Then sb.Append(" "c)
            End If
            sb.Append(p)
        Next
        Return sb.ToString()
    End Function

    ' Translates one statement's tokens (range s..e) into PostgreSQL text.
    Public Function Emit(t As List(Of Tok), s As Integer, e As Integer) As String
        Dim out As New List(Of String)
        Dim limit As String = Nothing
        Dim i = s
        While i < e
            Dim k = t(i)
            Dim nxt As Tok = If(i + 1 < e, t(i + 1), Nothing)
            Select Case k.Kind
                Case "S"c
                    out.Add(PgString(k.Text))
                Case "Q"c
                    If nxt IsNot Nothing AndAlso nxt.IsOp(".") AndAlso k.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) Then
                        i += 2 : Continue While
                    End If
                    out.Add(PgIdent(k.Text))
                Case "R"c, "N"c
                    out.Add(k.Text)
                Case "P"c
                    If k.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                        out.Add("scope_identity()")
                    ElseIf k.Text.Equals("@@ROWCOUNT", StringComparison.OrdinalIgnoreCase) Then
                        ' The session's count is written into the SQL text when the statement is
                        ' translated. SQL Server instead reads @@ROWCOUNT when the statement runs,
                        ' after the statement just before it.
                        out.Add(LastRowCount.ToString())
                    Else
                        out.Add(k.Text)
                    End If
                Case "O"c
                    If k.Text = "(" Then
                        Dim m = MatchParen(t, i, e)
                        out.Add("(" & Emit(t, i + 1, m) & ")")
                        i = m + 1 : Continue While
                    ElseIf k.Text = "!=" Then
                        out.Add("<>")
                    Else
                        out.Add(k.Text)
                    End If
                Case Else ' word
                    Dim isCall = nxt IsNot Nothing AndAlso nxt.IsOp("(")
                    Dim w = k.Text.ToUpperInvariant()
                    If w = "SYS" AndAlso nxt IsNot Nothing AndAlso nxt.IsOp(".") AndAlso i + 2 < e AndAlso t(i + 2).IsWord("databases") Then
                        ' This subquery only has a name column, so any other sys.databases column
                        ' a query asks for is missing, unlike SQL Server.
                        out.Add("(SELECT datname::text AS name FROM pg_database WHERE NOT datistemplate AND datname NOT IN ('postgres', 'aspemplo_template')) AS databases")
                        i += 3 : Continue While
                    End If
                    If w = "DBO" AndAlso nxt IsNot Nothing AndAlso nxt.IsOp(".") Then
                        i += 2 : Continue While
                    End If
                    If w = "TOP" AndAlso nxt IsNot Nothing Then
                        Dim j = i + 1
                        If nxt.IsOp("(") Then
                            Dim m = MatchParen(t, j, e)
                            limit = Emit(t, j + 1, m)
                            j = m + 1
                        Else
                            limit = nxt.Text
                            j += 1
                        End If
                        ' TOP n PERCENT drops the limit and returns every row, whereas SQL Server
                        ' returns that percentage of the rows.
                        If j < e AndAlso t(j).IsWord("PERCENT") Then limit = Nothing : j += 1
                        i = j : Continue While
                    End If
                    If w = "WITH" AndAlso isCall AndAlso i + 2 < e AndAlso t(i + 2).IsWord("NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "PAD_INDEX", "STATISTICS_NORECOMPUTE", "IGNORE_DUP_KEY", "ALLOW_ROW_LOCKS", "ALLOW_PAGE_LOCKS", "FILLFACTOR", "OPTIMIZE_FOR_SEQUENTIAL_KEY", "DATA_COMPRESSION") Then
                        i = MatchParen(t, i + 1, e) + 1 : Continue While
                    End If
                    If (w = "CLUSTERED" OrElse w = "NONCLUSTERED") Then i += 1 : Continue While
                    If (w = "ON" OrElse w = "TEXTIMAGE_ON") AndAlso nxt IsNot Nothing AndAlso (nxt.Text.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase) AndAlso (i + 2 >= e OrElse Not t(i + 2).IsWord("KEY"))) Then
                        i += 2 : Continue While
                    End If
                    If isCall Then
                        Dim m = MatchParen(t, i + 1, e)
                        Dim args = SplitArgs(t, i + 2, m)
                        Dim r As String = Nothing
                        Select Case w
                            Case "ISNULL"
                                ' COALESCE takes its type from all of its arguments. SQL Server's
                                ' ISNULL gives the type of the first argument and truncates the
                                ' replacement to fit it.
                                r = "COALESCE(" & Emit(t, i + 2, m) & ")"
                            Case "CONVERT", "TRY_CONVERT"
                                If args.Count >= 2 Then r = EmitConvert(t, args)
                            Case "CAST", "TRY_CAST"
                                Dim asAt = -1, d = 0
                                For j = i + 2 To m - 1
                                    If t(j).IsOp("(") Then d += 1
                                    If t(j).IsOp(")") Then d -= 1
                                    If d = 0 AndAlso t(j).IsWord("AS") Then asAt = j
                                Next
                                If asAt > 0 Then r = "CAST(" & Emit(t, i + 2, asAt) & " AS " & TypeText(t, asAt + 1, m) & ")"
                            Case "DATEADD", "DATEDIFF", "DATEPART", "DATENAME"
                                Dim part = t(i + 2).Text
                                If DatePartNames.ContainsKey(part) Then part = DatePartNames(part)
                                Dim rest = ""
                                If args.Count > 1 Then rest = ", " & Emit(t, args(1)(0), m)
                                r = w.ToLowerInvariant() & "('" & part & "'" & rest & ")"
                            Case "IIF"
                                If args.Count = 3 Then r = "(CASE WHEN " & Emit(t, args(0)(0), args(0)(1)) & " THEN " & Emit(t, args(1)(0), args(1)(1)) & " ELSE " & Emit(t, args(2)(0), args(2)(1)) & " END)"
                            Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP"
                                ' PostgreSQL's LOCALTIMESTAMP is the start time of the current
                                ' transaction, so repeated calls in one transaction give the same
                                ' value. SQL Server's GETDATE gives the current time of each
                                ' statement.
                                r = "LOCALTIMESTAMP(3)"
                            Case "DB_NAME"
                                r = "current_database()"
                            Case "SCOPE_IDENTITY"
                                r = "scope_identity()"
                            Case "IDENTITY"
                                r = "GENERATED BY DEFAULT AS IDENTITY"
                        End Select
                        If r IsNot Nothing Then
                            out.Add(r)
                            i = m + 1 : Continue While
                        End If
                        out.Add(k.Text)
                    ElseIf w = "LIKE" Then
                        out.Add("ILIKE")
                    ElseIf w = "IDENTITY" Then
                        out.Add("GENERATED BY DEFAULT AS IDENTITY")
                    ElseIf w = "GETDATE" Then
                        out.Add("LOCALTIMESTAMP(3)")
                    ElseIf w = "INSERT" AndAlso nxt IsNot Nothing AndAlso Not nxt.IsWord("INTO") Then
                        out.Add("INSERT INTO")
                    ElseIf w = "DELETE" AndAlso nxt IsNot Nothing AndAlso Not nxt.IsWord("FROM") Then
                        out.Add("DELETE FROM")
                    Else
                        out.Add(k.Text)
                    End If
            End Select
            i += 1
        End While
        If limit IsNot Nothing Then out.Add("LIMIT " & limit)
        Return Join(out)
    End Function

    ' The type written at t(s..e) (e.g. nvarchar(50)) in PostgreSQL spelling.
    Private Function TypeText(t As List(Of Tok), s As Integer, e As Integer) As String
        If s >= e Then Return ""
        Dim args = ""
        If s + 1 < e AndAlso t(s + 1).IsOp("(") Then
            Dim parts As New List(Of String)
            For j = s + 2 To e - 1
                If t(j).IsOp(")") Then Exit For
                parts.Add(t(j).Text)
            Next
            args = "(" & String.Join("", parts) & ")"
        End If
        Return MapType(t(s).Text, args, False)
    End Function

    Private Function EmitConvert(t As List(Of Tok), args As List(Of Integer())) As String
        Dim typ = TypeText(t, args(0)(0), args(0)(1))
        Dim expr = Emit(t, args(1)(0), args(1)(1))
        Dim style = -1
        If args.Count > 2 Then Integer.TryParse(Emit(t, args(2)(0), args(2)(1)), style)
        ' Only the styles listed in StyleFormats change the output. Any other style code is
        ' ignored and a plain CAST is emitted, whereas SQL Server would apply or reject that
        ' style.
        If style >= 0 AndAlso StyleFormats.ContainsKey(style) Then
            Dim fmt = StyleFormats(style)
            If typ.StartsWith("varchar") OrElse typ = "text" Then
                Dim r = "to_char(" & expr & ", '" & fmt & "')"
                If typ.StartsWith("varchar(") Then r = "CAST(" & r & " AS " & typ & ")"
                Return r
            ElseIf typ = "date" Then
                Return "CAST(to_timestamp(CAST(" & expr & " AS text), '" & fmt & "') AS date)"
            ElseIf typ.StartsWith("timestamp") Then
                Return "CAST(to_timestamp(CAST(" & expr & " AS text), '" & fmt & "') AS " & typ & ")"
            End If
        End If
        Return "CAST(" & expr & " AS " & typ & ")"
    End Function

    ' Column definitions in CREATE TABLE / ALTER TABLE ADD: maps the type after each column name.
    Public Function EmitCreateTable(t As List(Of Tok)) As String
        Dim open = t.FindIndex(Function(x) x.IsOp("("))
        If open < 0 Then Return Emit(t, 0, t.Count)
        Dim close = MatchParen(t, open, t.Count)
        Dim items As New List(Of String)
        For Each a In SplitArgs(t, open + 1, close)
            Dim s = a(0), e = a(1)
            If s >= e Then Continue For
            If t(s).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") Then
                Dim txt = Emit(t, s, e)
                items.Add(System.Text.RegularExpressions.Regex.Replace(txt, "\s+(ASC|DESC)\b", "", System.Text.RegularExpressions.RegexOptions.IgnoreCase))
                Continue For
            End If
            Dim name = If(t(s).Kind = "Q"c, PgIdent(t(s).Text), t(s).Text)
            If s + 1 < e AndAlso t(s + 1).IsWord("AS") Then
                items.Add(name & " text") ' computed column: kept as a plain column
                Continue For
            End If
            Dim typeEnd = s + 2
            If typeEnd < e AndAlso t(typeEnd).IsOp("(") Then typeEnd = MatchParen(t, typeEnd, e) + 1
            Dim typ = MapType(t(s + 1).Text, If(typeEnd > s + 2, "(" & String.Join("", t.GetRange(s + 3, typeEnd - s - 4).Select(Function(x) x.Text)) & ")", ""), True)
            Dim rest = New List(Of Tok)(t.GetRange(typeEnd, e - typeEnd))
            rest.RemoveAll(Function(x) x.IsWord("ROWGUIDCOL", "SPARSE"))
            Dim ci = rest.FindIndex(Function(x) x.IsWord("COLLATE"))
            If ci >= 0 Then rest.RemoveRange(ci, 2)
            Dim restTxt = Emit(rest, 0, rest.Count)
            ' A smallint or tinyint identity column is widened to integer, so it keeps counting
            ' past 32767. In SQL Server the same column overflows at its type's limit.
            If typ = "smallint" AndAlso restTxt.Contains("IDENTITY") Then typ = "integer"
            items.Add(name & " " & typ & If(restTxt = "", "", " " & restTxt))
        Next
        Return Emit(t, 0, open) & " (" & String.Join(", ", items) & ")"
    End Function

    ' Translates one statement; returns Nothing when PostgreSQL has nothing to do for it.
    Public Function TranslateStatement(t As List(Of Tok)) As String
        If t.Count = 0 Then Return Nothing
        Dim f = t(0)
        ' These statements produce no PostgreSQL SQL, so a variable declaration, a procedure call,
        ' a PRINT message, a USE switch or a RAISERROR error has no effect here, unlike in SQL
        ' Server.
        If f.IsWord("USE", "PRINT", "GO", "DECLARE", "EXEC", "EXECUTE", "DBCC", "RAISERROR") Then Return Nothing
        If f.IsWord("SET") Then
            If t.Count >= 3 AndAlso t(1).IsWord("DATEFORMAT") Then
                Dim fmt = t(2).Text.ToUpperInvariant()
                Return "SET DateStyle = 'ISO, " & If(fmt.StartsWith("D"), "DMY", If(fmt.StartsWith("Y"), "YMD", "MDY")) & "'"
            End If
            ' Every SET option other than DATEFORMAT, such as NOCOUNT or IDENTITY_INSERT, is
            ' dropped without any effect.
            Return Nothing
        End If
        If f.IsWord("BEGIN") AndAlso t.Count >= 2 AndAlso t(1).IsWord("TRAN", "TRANSACTION") Then Return "BEGIN"
        If f.IsWord("COMMIT") Then Return "COMMIT"
        If f.IsWord("ROLLBACK") Then Return "ROLLBACK"
        ' CREATE DATABASE and ALTER DATABASE statements are skipped, so no database is created or
        ' changed.
        If f.IsWord("CREATE") AndAlso t.Count > 2 AndAlso t(1).IsWord("DATABASE") Then Return Nothing
        If f.IsWord("ALTER") AndAlso t.Count > 2 AndAlso t(1).IsWord("DATABASE") Then Return Nothing
        If f.IsWord("CREATE") AndAlso t.Count > 2 AndAlso t(1).IsWord("TABLE") Then Return EmitCreateTable(t)
        If f.IsWord("ALTER") AndAlso t.Count > 3 AndAlso t(1).IsWord("TABLE") Then
            ' ALTER TABLE x ADD CONSTRAINT n DEFAULT (v) FOR col
            Dim forAt = t.FindIndex(Function(x) x.IsWord("FOR"))
            Dim defAt = t.FindIndex(Function(x) x.IsWord("DEFAULT"))
            Dim tableEnd = 3
            While tableEnd < t.Count AndAlso t(tableEnd).IsOp(".") : tableEnd += 2 : End While
            If defAt > 0 AndAlso forAt > defAt Then
                Return "ALTER TABLE " & Emit(t, 2, tableEnd) & " ALTER COLUMN " & Emit(t, forAt + 1, t.Count) & " SET DEFAULT " & Emit(t, defAt + 1, forAt)
            End If
            ' ALTER TABLE ... CHECK or NOCHECK CONSTRAINT without ADD is dropped, so constraints
            ' are never disabled or re-enabled as SQL Server would do.
            If t.Exists(Function(x) x.IsWord("CHECK", "NOCHECK")) AndAlso Not t.Exists(Function(x) x.IsWord("ADD")) Then Return Nothing
            Dim rest = New List(Of Tok)(t)
            Dim wi = rest.FindIndex(Function(x) x.IsWord("WITH"))
            If wi > 0 AndAlso wi + 1 < rest.Count AndAlso rest(wi + 1).IsWord("CHECK", "NOCHECK") Then rest.RemoveRange(wi, 2)
            Dim addAt = rest.FindIndex(Function(x) x.IsWord("ADD"))
            If addAt > 0 AndAlso addAt + 1 < rest.Count AndAlso Not rest(addAt + 1).IsWord("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK") Then
                ' ALTER TABLE x ADD col type ...
                Dim fake As New List(Of Tok) From {New Tok("W"c, "X"), New Tok("O"c, "(")}
                fake.AddRange(rest.GetRange(addAt + 1, rest.Count - addAt - 1))
                fake.Add(New Tok("O"c, ")"))
                Dim ct = EmitCreateTable(fake)
                Return Emit(rest, 0, addAt) & " ADD " & ct.Substring(ct.IndexOf("("c) + 1).TrimEnd(")"c)
            End If
            Return Emit(rest, 0, rest.Count)
        End If
        Return Emit(t, 0, t.Count)
    End Function

    ' Result column name: the schema's spelling when known, else the query's, else PostgreSQL's.
    Public Function ColumnName(pgName As String, queryNames As Dictionary(Of String, String), Optional table As String = Nothing) As String
        Dim s As String = Nothing
        If table IsNot Nothing AndAlso Names IsNot Nothing AndAlso Names.TryGetValue(table & "." & pgName, s) Then Return s
        If queryNames IsNot Nothing AndAlso queryNames.TryGetValue(pgName, s) Then Return s
        If Names IsNot Nothing AndAlso Names.TryGetValue(pgName, s) Then Return s
        Return pgName
    End Function

    Public Shared Function QueryNames(t As List(Of Tok)) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For Each k In t
            If k.Kind = "W"c OrElse k.Kind = "Q"c Then
                Dim l = k.Text.ToLowerInvariant()
                If Not d.ContainsKey(l) Then d(l) = k.Text
            End If
        Next
        Return d
    End Function
End Class
