' SQL Server stand-in for CytaTra's tests and tries: splits a T-SQL batch into statements and
' rewrites the few T-SQL forms that the program's own SQL uses and MariaDB (sql_mode=MSSQL) lacks.
Imports System.Text
Imports System.Text.RegularExpressions

Namespace SqlServerStandIn

    Friend Module TSql
        Private Const Opts As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline

        ''' <summary>Splits a batch at the semicolons that are outside literals, brackets and comments.</summary>
        Public Function SplitBatch(sql As String) As List(Of String)
            Dim parts As New List(Of String)
            Dim sb As New StringBuilder()
            Dim i = 0
            While i < sql.Length
                Dim c = sql(i)
                If c = "'"c OrElse c = """"c OrElse c = "["c Then
                    Dim close = If(c = "["c, "]"c, c)
                    Dim j = i + 1
                    While j < sql.Length
                        If sql(j) = close Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = close Then j += 1 Else Exit While
                        End If
                        j += 1
                    End While
                    sb.Append(sql, i, Math.Min(j + 1, sql.Length) - i) : i = j + 1
                ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                    Dim j = sql.IndexOf(ChrW(10), i)
                    i = If(j < 0, sql.Length, j)
                ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                    Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                    i = If(j < 0, sql.Length, j + 2) : sb.Append(" "c)
                ElseIf c = ";"c Then
                    ' Only a semicolon ends a statement here. SQL Server needs none, so statements
                    ' separated only by line breaks stay in one piece and reach MariaDB together.
                    parts.Add(sb.ToString()) : sb.Clear() : i += 1
                Else
                    sb.Append(c) : i += 1
                End If
            End While
            parts.Add(sb.ToString())
            Return parts.Where(Function(p) p.Trim().Length > 0).Select(Function(p) p.Trim()).ToList()
        End Function

        ''' <summary>The T-SQL forms rewritten for MariaDB (applied outside string literals):
        ''' dbo. prefix dropped; TOP (100) PERCENT dropped, TOP n → LIMIT n; GETDATE() → NOW();
        ''' DELETE t WHERE → DELETE FROM t WHERE; ISNULL( → IFNULL(; SCOPE_IDENTITY()/@@IDENTITY →
        ''' LAST_INSERT_ID(); DATEDIFF(day, a, b) → DATEDIFF(b, a) (other units → TIMESTAMPDIFF);
        ''' CONVERT(datetime, x, 103) → STR_TO_DATE(x, '%d/%m/%Y %H:%i:%s'), CONVERT(type, x) → CAST;
        ''' backslashes in literals doubled.</summary>
        Public Function Rewrite(stmt As String) As String
            Dim lits As New List(Of String)
            Dim s = Regex.Replace(stmt, "N?'(?:[^']|'')*'", Function(m)
                                                              lits.Add(m.Value)
                                                              Return ChrW(1) & (lits.Count - 1).ToString() & ChrW(2)
                                                          End Function)
            s = Regex.Replace(s, "(\[dbo\]|\bdbo)\s*\.\s*", "", Opts)
            Dim limit As String = Nothing
            s = Regex.Replace(s, "^(\s*SELECT\s+(?:DISTINCT\s+)?)TOP\s*\(?\s*(\d+)\s*\)?(\s+PERCENT)?\s", Function(m)
                                                                                                       If Not m.Groups(3).Success Then limit = m.Groups(2).Value
                                                                                                       Return m.Groups(1).Value
                                                                                                   End Function, Opts)
            s = Regex.Replace(s, "\bTOP\s*\(\s*100\s*\)\s*PERCENT\b", "", Opts)
            ' NOW() without a precision gives whole seconds, where GETDATE() keeps fractions of a
            ' second.
            s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", "NOW()", Opts)
            s = Regex.Replace(s, "^(\s*DELETE)\s+(?!FROM\b)", "$1 FROM ", Opts)
            s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", Opts)
            ' With no insert before it, LAST_INSERT_ID() gives 0, where SCOPE_IDENTITY() gives
            ' NULL.
            s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "LAST_INSERT_ID()", Opts)
            s = RewriteCalls(s, "DATEDIFF", Function(a)
                                                If a.Count <> 3 Then Return Nothing
                                                If Regex.IsMatch(a(0), "^\s*(day|dd|d)\s*$", Opts) Then Return $"DATEDIFF({a(2)},{a(1)})"
                                                ' TIMESTAMPDIFF counts whole units elapsed, while
                                                ' SQL Server's DATEDIFF counts boundaries crossed.
                                                ' From the last day of one year to the first day of
                                                ' the next gives 0 years here and 1 in SQL Server.
                                                Return $"TIMESTAMPDIFF({DatePart(a(0))},{a(1)},{a(2)})"
                                            End Function)
            s = RewriteCalls(s, "CONVERT", Function(a)
                                               If a.Count < 2 OrElse Not Regex.IsMatch(a(0), "^\s*[a-z]+\s*(\(\s*(\d+|max)\s*(,\s*\d+\s*)?\))?\s*$", Opts) Then Return Nothing
                                               Dim t = a(0).Trim().ToLowerInvariant()
                                               If t.StartsWith("datetime") OrElse t = "smalldatetime" OrElse t = "date" Then
                                                   If a.Count = 3 AndAlso {"103", "3"}.Contains(a(2).Trim()) Then Return $"STR_TO_DATE({a(1)},'%d/%m/%Y %H:%i:%s')"
                                                   Return $"CAST({a(1)} AS {If(t = "date", "DATE", "DATETIME(3)")})"
                                               End If
                                               Return $"CAST({a(1)} AS {CastType(t)})"
                                           End Function)
            If limit IsNot Nothing Then s &= " LIMIT " & limit
            ' a backslash is a plain character in a T-SQL literal, an escape in MariaDB's
            Return Regex.Replace(s, ChrW(1) & "(\d+)" & ChrW(2), Function(m) lits(Integer.Parse(m.Groups(1).Value)).Replace("\", "\\"))
        End Function

        Private Function DatePart(p As String) As String
            Select Case p.Trim().ToLowerInvariant()
                Case "year", "yy", "yyyy" : Return "YEAR"
                Case "month", "mm", "m" : Return "MONTH"
                Case "week", "wk", "ww" : Return "WEEK"
                Case "hour", "hh" : Return "HOUR"
                Case "minute", "mi", "n" : Return "MINUTE"
                Case "second", "ss", "s" : Return "SECOND"
                Case Else : Return p.Trim().ToUpperInvariant()
            End Select
        End Function

        Private Function CastType(t As String) As String
            ' CHAR without a length keeps the whole value, so CONVERT(varchar(5), x) is not cut to
            ' five characters as it is in SQL Server.
            If Regex.IsMatch(t, "^(n?var)?n?char") Then Return "CHAR"
            ' SIGNED keeps the full integer, so converting 5 to bit gives 5 here and 1 in SQL
            ' Server.
            If Regex.IsMatch(t, "^(big|small|tiny)?int|^bit") Then Return "SIGNED"
            If t.StartsWith("decimal") OrElse t.StartsWith("numeric") Then Return t.ToUpperInvariant()
            If t = "money" Then Return "DECIMAL(19,4)"
            If t = "float" OrElse t = "real" Then Return "DOUBLE"
            Return t.ToUpperInvariant()
        End Function

        ''' <summary>Finds each call name( ... ) and hands its top-level arguments to the rewriter
        ''' (Nothing keeps the call as it is).</summary>
        Private Function RewriteCalls(s As String, name As String, rewriter As Func(Of List(Of String), String)) As String
            Dim start = 0
            Do
                Dim m = Regex.Match(s.Substring(start), "\b" & name & "\s*\(", Opts)
                If Not m.Success Then Return s
                Dim open = start + m.Index + m.Length
                Dim args As New List(Of String), depth = 0, j = open, argStart = open
                While j < s.Length
                    Dim c = s(j)
                    If c = "("c Then
                        depth += 1
                    ElseIf c = ")"c Then
                        If depth = 0 Then Exit While
                        depth -= 1
                    ElseIf c = ","c AndAlso depth = 0 Then
                        args.Add(s.Substring(argStart, j - argStart)) : argStart = j + 1
                    End If
                    j += 1
                End While
                If j >= s.Length Then Return s
                args.Add(s.Substring(argStart, j - argStart))
                Dim args2 = args.Select(Function(a) RewriteCalls(a, name, rewriter)).ToList()
                Dim repl = rewriter(args2)
                If repl Is Nothing Then
                    start = open
                Else
                    s = s.Substring(0, start + m.Index) & repl & s.Substring(j + 1)
                    start = start + m.Index + repl.Length
                End If
            Loop
        End Function

        ''' <summary>T-SQL session settings MariaDB does not know (SET NOCOUNT ON, SET FMTONLY OFF ...):
        ''' returns True when the statement is one of them; nocount gets the NOCOUNT setting.</summary>
        Public Function IsSessionSet(stmt As String, ByRef nocount As Boolean) As Boolean
            Dim m = Regex.Match(stmt, "^\s*SET\s+([a-z_]+(?:\s*,\s*[a-z_]+)*)\s+(ON|OFF)\s*$", Opts)
            If m.Success Then
                If Regex.IsMatch(m.Groups(1).Value, "\bNOCOUNT\b", Opts) Then nocount = m.Groups(2).Value.ToUpperInvariant() = "ON"
                Return True
            End If
            ' These settings are accepted but have no effect.
            Return Regex.IsMatch(stmt, "^\s*SET\s+(TEXTSIZE|DATEFORMAT|LANGUAGE|LOCK_TIMEOUT|DEADLOCK_PRIORITY|DATEFIRST|CONCAT_NULL_YIELDS_NULL)\b", Opts)
        End Function

        ''' <summary>The TDS current-command code of a statement (SqlClient counts rows of non-SELECTs).</summary>
        Public Function CurCmd(stmt As String) As Integer
            Select Case Regex.Match(stmt, "^\s*\(?\s*([a-z]+)", Opts).Groups(1).Value.ToUpperInvariant()
                Case "SELECT", "WITH", "SHOW" : Return &HC1
                Case "INSERT" : Return &HC3
                Case "DELETE" : Return &HC4
                Case "UPDATE" : Return &HC5
                Case Else : Return 0
            End Select
        End Function
    End Module
End Namespace
