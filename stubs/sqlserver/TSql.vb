' Part of the stand-in for SQL Server (stubs/sqlserver): the T-SQL half. It rewrites the T-SQL that
' the program, db/colavirtual.sql and sample.sql use into PostgreSQL, keeps the bodies of the stored
' procedures, and gives back column names spelled as the client expects them.
'
' What it carries: [bracketed] and "quoted" names, dbo. prefixes, N'...' strings, comments, GO
' batches, TOP (n) / TOP n (-> LIMIT), GETDATE(), CURRENT_TIMESTAMP, SCOPE_IDENTITY(), @@IDENTITY,
' CONVERT(type, x[, style]), CAST(x AS type), DATEDIFF/DATEADD(unit, ...), ISNULL, LEN, COUNT (-> int),
' + between strings, bit compared with or set to 0/1, several statements in one command, @name
' parameters (left for Npgsql), CREATE TABLE (IDENTITY, nvarchar, datetime, bit, time, DEFAULT),
' CREATE VIEW, CREATE PROCEDURE (kept, not run), SET options (dropped), SET IDENTITY_INSERT,
' BEGIN/COMMIT/ROLLBACK TRAN. Statements must be separated by ';' (or GO).
' PostgreSQL types: bit -> boolean, datetime -> timestamp(3), time -> time, nvarchar(n) -> varchar(n).
' The helpers it creates need a superuser (they change pg_cast and add operators and casts).
Option Strict On
Option Explicit On

Imports System.Collections.Concurrent
Imports System.Collections.Generic
Imports System.Linq
Imports System.Text
Imports System.Text.RegularExpressions

Public Module TSql

    Private Const IC As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline

    ''' <summary>
    ''' Procedures are keyed by the last part of the name only, so dbo.x and another schema's x
    ''' share one entry, which SQL Server would keep apart.
    ''' </summary>
    Private ReadOnly Procedures As New ConcurrentDictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Spellings As New ConcurrentDictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Identities As New ConcurrentDictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ' Names PostgreSQL gives to unnamed expressions; SQL Server gives them no name.
    Private ReadOnly Unnamed As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "?column?", "coalesce", "to_char", "to_timestamp", "case", "count", "length", "len", "nullif",
        "datediff", "dateadd", "getdate", "scope_identity", "gen_random_uuid", "max", "min", "sum", "avg"}

    ' PostgreSQL's reserved words: a [bracketed] name that is one of them stays quoted.
    Private ReadOnly Reserved As New HashSet(Of String)((
        "all analyse analyze and any array as asc asymmetric authorization binary both case cast check " &
        "collate collation column concurrently constraint create cross current_catalog current_date " &
        "current_role current_schema current_time current_timestamp current_user default deferrable desc " &
        "distinct do else end except false fetch for foreign freeze from full grant group having ilike in " &
        "initially inner intersect into is isnull join lateral leading left like limit localtime " &
        "localtimestamp natural not notnull null offset on only or order outer overlaps placing primary " &
        "references returning right select session_user similar some symmetric table tablesample then to " &
        "trailing true union unique user using variadic verbose when where window with").Split(" "c),
        StringComparer.OrdinalIgnoreCase)

    ' Created in the database before the schema; each can run again without harm.
    Private ReadOnly Helpers As String() = {
        "UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype",
        "CREATE OR REPLACE FUNCTION tsql_booleq(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)'",
        "CREATE OR REPLACE FUNCTION tsql_boolne(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 <> ($2 <> 0)'",
        "CREATE OR REPLACE FUNCTION tsql_inteq(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) = $2'",
        "CREATE OR REPLACE FUNCTION tsql_intne(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) <> $2'",
        "DO 'BEGIN " &
            "CREATE OPERATOR = (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = tsql_booleq, COMMUTATOR = =, NEGATOR = <>); " &
            "CREATE OPERATOR <> (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = tsql_boolne, COMMUTATOR = <>, NEGATOR = =); " &
            "CREATE OPERATOR = (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = tsql_inteq, COMMUTATOR = =, NEGATOR = <>); " &
            "CREATE OPERATOR <> (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = tsql_intne, COMMUTATOR = <>, NEGATOR = =); " &
            "CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = textcat); " &
            "CREATE CAST (text AS time without time zone) WITH INOUT AS ASSIGNMENT; " &
            "EXCEPTION WHEN duplicate_function OR duplicate_object THEN NULL; END'",
        "CREATE OR REPLACE FUNCTION getdate() RETURNS timestamp LANGUAGE sql STABLE AS " &
            "'SELECT (date_trunc(''second'', localtimestamp) + round((extract(microseconds FROM localtimestamp)::numeric % 1000000) * 0.0003) / 300 * interval ''1 second'')::timestamp(3)'",
        "CREATE OR REPLACE FUNCTION scope_identity() RETURNS numeric LANGUAGE plpgsql STABLE AS " &
            "'BEGIN RETURN lastval(); EXCEPTION WHEN object_not_in_prerequisite_state THEN RETURN NULL; END'",
        "CREATE OR REPLACE FUNCTION len(text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT length(rtrim($1))'",
        "CREATE OR REPLACE FUNCTION dateadd(text, double precision, timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS " &
            "'SELECT $3 + trunc($2) * CASE $1 WHEN ''quarter'' THEN interval ''3 month'' ELSE (''1 '' || $1)::interval END'",
        "CREATE OR REPLACE FUNCTION datediff(text, timestamp, timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT (CASE $1 " &
            "WHEN ''year'' THEN date_part(''year'', $3) - date_part(''year'', $2) " &
            "WHEN ''quarter'' THEN (date_part(''year'', $3) - date_part(''year'', $2)) * 4 + date_part(''quarter'', $3) - date_part(''quarter'', $2) " &
            "WHEN ''month'' THEN (date_part(''year'', $3) - date_part(''year'', $2)) * 12 + date_part(''month'', $3) - date_part(''month'', $2) " &
            "WHEN ''week'' THEN (($3::date - date_part(''dow'', $3)::int) - ($2::date - date_part(''dow'', $2)::int)) / 7 " &
            "WHEN ''day'' THEN $3::date - $2::date " &
            "ELSE floor(date_part(''epoch'', date_trunc($1, $3) - date_trunc($1, $2)) / CASE $1 WHEN ''hour'' THEN 3600 WHEN ''minute'' THEN 60 WHEN ''second'' THEN 1 ELSE 0.001 END) " &
            "END)::integer'"}

    ''' <summary>Translates a T-SQL script (db/colavirtual.sql or sample.sql) into the PostgreSQL statements
    ''' to run in order; remembers each CREATE PROCEDURE body (not turned into a statement).</summary>
    Public Function TranslateScript(tsql As String) As List(Of String)
        Dim result As New List(Of String)(Helpers)
        For Each batch In Regex.Split(tsql, "^[ \t]*GO[ \t]*\d*[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim lits As New List(Of String)
            Dim p = Protect(batch, lits)
            Dim proc = Regex.Match(p, "^\s*CREATE\s+(?:OR\s+ALTER\s+)?PROC(?:EDURE)?\s+([\w.""]+)(.*?)\bAS\b(.*)$", IC)
            If proc.Success Then
                Dim body = proc.Groups(3).Value.Trim()
                Dim block = Regex.Match(body, "^BEGIN\b(?!\s+TRAN)(.*)\bEND\s*;?$", IC)
                If block.Success Then body = block.Groups(1).Value
                Procedures(ShortName(proc.Groups(1).Value)) = Restore(RewriteProtected(body), lits)
                Continue For
            End If
            For Each s In SplitTop(p, ";"c)
                CollectSchema(s)
                Dim r = RewriteStatement(s)
                If r.Trim() <> "" Then result.Add(Restore(r.Trim(), lits))
            Next
        Next
        Return result
    End Function

    ''' <summary>Rewrites one T-SQL batch or statement text as the client sent it (@name parameters stay
    ''' @name) for PostgreSQL; several statements come back separated by ';'. Empty when nothing is left
    ''' to run (SET options only).</summary>
    Public Function Rewrite(tsql As String) As String
        Dim lits As New List(Of String)
        Return Restore(RewriteProtected(Protect(tsql, lits)), lits)
    End Function

    ''' <summary>The rewritten body of a stored procedure by name ("dbo.aceptarTicket", "[dbo].[x]", "x"),
    ''' Nothing when unknown.</summary>
    Public Function ProcedureBody(name As String) As String
        Dim body As String = Nothing
        Return If(Procedures.TryGetValue(ShortName(name), body), body, Nothing)
    End Function

    ''' <summary>The column name as the client must see it: spelled as in the original query text, else
    ''' as in the schema; empty for an unnamed expression (COUNT(*), GETDATE(), ...).</summary>
    Public Function SpellColumn(pgName As String, tsql As String) As String
        If String.IsNullOrEmpty(pgName) Then Return pgName
        Dim calledAsFunction = False
        If tsql IsNot Nothing Then
            Dim text = Protect(tsql, New List(Of String))
            For Each m As Match In Regex.Matches(text, "(?<![\w@#$])" & Regex.Escape(pgName) & "(?![\w$#])", RegexOptions.IgnoreCase)
                If Regex.IsMatch(text.Substring(m.Index + m.Length), "^\s*\(") Then
                    calledAsFunction = True
                Else
                    Return m.Value
                End If
            Next
        End If
        Dim spelled As String = Nothing
        If Spellings.TryGetValue(pgName, spelled) Then Return spelled
        Return If(calledAsFunction OrElse Unnamed.Contains(pgName), "", pgName)
    End Function

    ' ---- scanning -------------------------------------------------------------------------------

    ' Takes string literals out (each becomes ChrW(1) & index & ChrW(2)), drops comments and the N of
    ' N'...', and turns [name] / "name" into a plain name (quoted in lower case when it has to be).
    Private Function Protect(sql As String, lits As List(Of String)) As String
        Dim sb As New StringBuilder()
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c AndAlso
                                 (i = 0 OrElse Not (Char.IsLetterOrDigit(sql(i - 1)) OrElse sql(i - 1) = "_"c))) Then
                Dim start = If(c = "'"c, i, i + 1)
                Dim j = start + 1
                While j < n AndAlso Not (sql(j) = "'"c AndAlso (j + 1 >= n OrElse sql(j + 1) <> "'"c))
                    j += If(sql(j) = "'"c, 2, 1)
                End While
                lits.Add(sql.Substring(start, Math.Min(j, n - 1) - start + 1))
                sb.Append(ChrW(1)).Append(lits.Count - 1).Append(ChrW(2))
                i = j + 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ControlChars.Lf
                    i += 1
                End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, n, j + 2)
                sb.Append(" "c)
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim name As New StringBuilder()
                Dim j = i + 1
                While j < n
                    If sql(j) = close Then
                        If j + 1 < n AndAlso sql(j + 1) = close Then
                            name.Append(close)
                            j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    name.Append(sql(j))
                    j += 1
                End While
                Dim id = name.ToString()
                If Regex.IsMatch(id, "^[A-Za-z_][A-Za-z0-9_]*$") AndAlso Not Reserved.Contains(id) Then
                    sb.Append(id)
                Else
                    sb.Append(""""c).Append(id.ToLowerInvariant().Replace("""", """""")).Append(""""c)
                End If
                i = j + 1
            Else
                sb.Append(c)
                i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    Private Function Restore(s As String, lits As List(Of String)) As String
        Return Regex.Replace(s, ChrW(1) & "(\d+)" & ChrW(2), Function(m) lits(Integer.Parse(m.Groups(1).Value)))
    End Function

    ' Index of the ')' that closes the '(' at open, or -1.
    Private Function FindClose(s As String, open As Integer) As Integer
        Dim depth = 0
        For k = open To s.Length - 1
            If s(k) = "("c Then
                depth += 1
            ElseIf s(k) = ")"c Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Return -1
    End Function

    ' Splits at sep outside parentheses.
    Private Function SplitTop(s As String, sep As Char) As List(Of String)
        Dim parts As New List(Of String)
        Dim depth = 0, start = 0
        For k = 0 To s.Length - 1
            If s(k) = "("c Then
                depth += 1
            ElseIf s(k) = ")"c Then
                depth -= 1
            ElseIf s(k) = sep AndAlso depth = 0 Then
                parts.Add(s.Substring(start, k - start))
                start = k + 1
            End If
        Next
        parts.Add(s.Substring(start))
        Return parts
    End Function

    ' Rewrites every call name(args), innermost first; fn gives the new text, or Nothing to keep it.
    Private Function RewriteCalls(s As String, name As String, fn As Func(Of List(Of String), String)) As String
        For Each m In Regex.Matches(s, "(?<![\w.])" & name & "\s*\(", RegexOptions.IgnoreCase).Cast(Of Match)().Reverse()
            Dim open = m.Index + m.Length - 1
            Dim close = FindClose(s, open)
            If close < 0 Then Continue For
            Dim replacement = fn(SplitTop(s.Substring(open + 1, close - open - 1), ","c))
            If replacement IsNot Nothing Then s = s.Substring(0, m.Index) & replacement & s.Substring(close + 1)
        Next
        Return s
    End Function

    Private Function ShortName(name As String) As String
        Dim parts = name.Replace("[", "").Replace("]", "").Replace("""", "").Trim().Split("."c)
        Return parts(parts.Length - 1)
    End Function

    ' ---- rewriting --------------------------------------------------------------------------------

    Private Function RewriteProtected(p As String) As String
        Dim statements = SplitTop(p, ";"c).Select(Function(s) RewriteStatement(s).Trim()).Where(Function(s) s <> "")
        Return String.Join(";" & ControlChars.Lf, statements)
    End Function

    Private Function RewriteStatement(statement As String) As String
        Dim s = Regex.Replace(statement, "(?<![\w.])(?:\w+\s*\.\s*)?dbo\s*\.\s*(?=\w|"")", "", RegexOptions.IgnoreCase)
        ' In the check below, SET ROWCOUNT, DATEFORMAT, DATEFIRST, LANGUAGE and XACT_ABORT are
        ' dropped with no effect, unlike SQL Server, where they limit rows, change how dates parse
        ' and weeks count, or abort the transaction on error.
        Dim t = s.Trim()

        ' statements with nothing to do here, or their PostgreSQL form
        If t = "" OrElse Regex.IsMatch(t, "^(USE|PRINT)\b", IC) OrElse
           Regex.IsMatch(t, "^SET\s+(NOCOUNT|ANSI_\w+|QUOTED_IDENTIFIER|TEXTSIZE|ARITHABORT|CONCAT_NULL_YIELDS_NULL|" &
                            "NUMERIC_ROUNDABORT|DATEFORMAT|DATEFIRST|LANGUAGE|XACT_ABORT|IMPLICIT_TRANSACTIONS|" &
                            "LOCK_TIMEOUT|DEADLOCK_PRIORITY|CURSOR_CLOSE_ON_COMMIT|FMTONLY|NO_BROWSETABLE|ROWCOUNT)\b", IC) Then Return ""
        Dim identityInsert = Regex.Match(t, "^SET\s+IDENTITY_INSERT\s+(\w+)\s+(ON|OFF)$", IC)
        If identityInsert.Success Then
            ' ON is dropped and explicit ids are accepted at any time, since identity columns
            ' become GENERATED BY DEFAULT; SQL Server rejects an explicit identity value while
            ' IDENTITY_INSERT is OFF.
            If identityInsert.Groups(2).Value.ToUpperInvariant() = "ON" Then Return ""
            Dim table = identityInsert.Groups(1).Value.ToLowerInvariant()
            Dim column As String = Nothing
            If Not Identities.TryGetValue(table, column) Then column = "id"
            column = column.ToLowerInvariant()
            Return $"DO 'BEGIN PERFORM setval(pg_get_serial_sequence(''{table}'', ''{column}''), " &
                   $"(SELECT COALESCE(MAX({column}), 0) + 1 FROM {table}), false); END'"
        End If
        Dim tran = Regex.Match(t, "^(BEGIN|COMMIT|ROLLBACK)\s+TRAN(SACTION)?\b(\s+\w+)?$", IC)
        ' Any name after TRAN is dropped, so ROLLBACK TRAN with a savepoint name undoes the whole
        ' transaction here, where SQL Server rolls back only to that savepoint.
        If tran.Success Then Return tran.Groups(1).Value.ToUpperInvariant()

        ' functions
        s = Regex.Replace(s, "@@IDENTITY\b", "scope_identity()", RegexOptions.IgnoreCase)
        ' SYSDATETIME() also becomes getdate(), whose result is rounded to datetime steps; in SQL
        ' Server it returns datetime2(7), with 100-nanosecond precision.
        s = Regex.Replace(s, "(?<![\w.])(CURRENT_TIMESTAMP\b(?!\s*\()|SYSDATETIME\s*\(\s*\))", "getdate()", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "(?<![\w.])NEWID\s*\(\s*\)", "gen_random_uuid()", RegexOptions.IgnoreCase)
        ' COALESCE takes its result type from all its arguments, while SQL Server's ISNULL returns
        ' the first argument's type, truncating a longer second value to fit.
        s = Regex.Replace(s, "(?<![\w.])ISNULL\s*\(", "COALESCE(", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "(?<![\w.])(DATEDIFF|DATEADD)\s*\(\s*([A-Za-z]+)\s*,",
                          Function(m) m.Groups(1).Value.ToLowerInvariant() & "('" & DatePart(m.Groups(2).Value) & "',", RegexOptions.IgnoreCase)
        ' -@p: PostgreSQL cannot tell which unary minus an untyped parameter takes
        s = Regex.Replace(s, "(?<=(?:[(,=<>+*/%]|\b(?:SELECT|WHEN|THEN|ELSE|AND|OR|NOT|IN|BY|VALUES|RETURN))\s*)-\s*(@\w+)", "(0.0 - $1)", RegexOptions.IgnoreCase)
        s = RewriteCalls(s, "CONVERT", AddressOf Convert)
        s = RewriteCalls(s, "COUNT", Function(a) "CAST(COUNT(" & String.Join(",", a) & ") AS integer)")
        s = Regex.Replace(s, "(?<![\w.])COUNT_BIG\s*\(", "COUNT(", RegexOptions.IgnoreCase)
        s = RewriteCalls(s, "CAST", AddressOf CastType)
        ' Dropping NOLOCK means uncommitted rows are not read; in SQL Server the hint allows
        ' reading them.
        s = Regex.Replace(s, "\bWITH\s*\(\s*NOLOCK\s*\)", "", RegexOptions.IgnoreCase)
        s = OrderUnion(s)
        s = Top(s)

        ' definitions
        If Regex.IsMatch(t, "^(CREATE|ALTER)\s+TABLE\b", IC) Then
            s = Regex.Replace(s, "\b(int|integer|bigint|smallint)\s+IDENTITY\b(?:\s*\(\s*(-?\d+)\s*,\s*(-?\d+)\s*\))?",
                              Function(m) m.Groups(1).Value & " GENERATED BY DEFAULT AS IDENTITY" &
                                  If(m.Groups(2).Success, $" (START WITH {m.Groups(2).Value} INCREMENT BY {m.Groups(3).Value})", ""),
                              RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(?<=[\s(,])(n?varchar|nchar|ntext|datetime2?|smalldatetime|datetimeoffset|bit|tinyint|(?:small)?money|" &
                                 "uniqueidentifier|varbinary|image|float)\b(\s*\([^()]*\))?",
                              Function(m) MapType(m.Value), RegexOptions.IgnoreCase)
        End If
        If Regex.IsMatch(t, "^(CREATE|ALTER)\b", IC) Then
            s = Regex.Replace(s, "\b(NON)?CLUSTERED\b", "", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\b(TEXTIMAGE_)?ON\s+""primary""", "", RegexOptions.IgnoreCase)
        End If
        Return s
    End Function

    Private Function DatePart(unit As String) As String
        Select Case unit.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "week", "wk", "ww" : Return "week"
            Case "day", "dd", "d", "dayofyear", "dy", "y", "weekday", "dw", "w" : Return "day"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
            Case Else : Return unit.ToLowerInvariant()
        End Select
    End Function

    ' T-SQL type -> PostgreSQL type.
    Private Function MapType(type As String) As String
        Dim m = Regex.Match(type.Trim(), "^(\w+)\s*(\(.*\))?$", RegexOptions.Singleline)
        If Not m.Success Then Return type
        Dim size = m.Groups(2).Value
        Dim isMax = size.IndexOf("max", StringComparison.OrdinalIgnoreCase) >= 0
        Select Case m.Groups(1).Value.ToLowerInvariant()
            Case "nvarchar", "varchar" : Return If(isMax, "text", "varchar" & size)
            Case "nchar" : Return "char" & size
            Case "ntext" : Return "text"
            ' datetime2 keeps millisecond precision here, coarser than SQL Server's default of 100
            ' nanoseconds, and smalldatetime keeps milliseconds that SQL Server rounds to the
            ' minute.
            Case "datetime", "datetime2", "smalldatetime" : Return "timestamp(3)"
            ' timestamptz stores the instant without the offset it was written with, which SQL
            ' Server's datetimeoffset keeps.
            Case "datetimeoffset" : Return "timestamptz"
            Case "bit" : Return "boolean"
            ' smallint admits negative values, which SQL Server's tinyint (0 to 255) refuses.
            Case "tinyint" : Return "smallint"
            Case "money", "smallmoney" : Return "numeric(19,4)"
            ' Any size is dropped, so float(24) becomes double precision, where SQL Server stores
            ' it as a 4-byte real.
            Case "float" : Return "double precision"
            Case "uniqueidentifier" : Return "uuid"
            Case "varbinary", "image" : Return "bytea"
            Case Else : Return type.Trim()
        End Select
    End Function

    ' CONVERT(type, x[, style]).
    Private Function Convert(args As List(Of String)) As String
        If args.Count < 2 Then Return Nothing
        Dim type = args(0).Trim(), x = args(1).Trim()
        Dim format As String, style As Integer
        If args.Count < 3 OrElse Not Integer.TryParse(args(2).Trim(), style) Then Return $"CAST({x} AS {MapType(type)})"
        Select Case style
            Case 1 : format = "MM/DD/YY"
            Case 3 : format = "DD/MM/YY"
            Case 23 : format = "YYYY-MM-DD"
            Case 101 : format = "MM/DD/YYYY"
            Case 102 : format = "YYYY.MM.DD"
            Case 103 : format = "DD/MM/YYYY"
            Case 104 : format = "DD.MM.YYYY"
            Case 105 : format = "DD-MM-YYYY"
            Case 8, 108 : format = "HH24:MI:SS"
            Case 112 : format = "YYYYMMDD"
            Case 114 : format = "HH24:MI:SS:MS"
            Case 20, 120 : format = "YYYY-MM-DD HH24:MI:SS"
            ' Style 126 gets a space between date and time here, where SQL Server writes the ISO
            ' 8601 T.
            Case 21, 121, 126 : format = "YYYY-MM-DD HH24:MI:SS.MS"
            ' An unlisted style is ignored and the value cast plainly; SQL Server formats by it,
            ' as style 100 gives a month name and AM/PM.
            Case Else : Return $"CAST({x} AS {MapType(type)})"
        End Select
        ' The target length is not applied: CONVERT(varchar(10), d, 120) gives the full date and
        ' time here, while SQL Server cuts it to its first 10 characters.
        If Regex.IsMatch(type, "^n?(var)?char\b", RegexOptions.IgnoreCase) Then Return $"to_char({x}, '{format}')"
        Return $"CAST(to_timestamp({x}, '{format}') AS {MapType(type)})"
    End Function

    ' CAST(x AS type) with the type mapped.
    Private Function CastType(args As List(Of String)) As String
        Dim m = Regex.Match(String.Join(",", args), "^(.*)\bAS\s+(\w+\s*(?:\([^()]*\))?)\s*$", IC)
        Return If(m.Success, $"CAST({m.Groups(1).Value.Trim()} AS {MapType(m.Groups(2).Value)})", Nothing)
    End Function

    ' SELECT [DISTINCT] TOP (n) ... -> SELECT [DISTINCT] ... LIMIT n, at the end of the statement or of
    ' the parenthesised subquery.
    Private Function Top(s As String) As String
        Dim pattern = "\bSELECT(\s+DISTINCT)?\s+TOP\s*(?:\(\s*([^()]+?)\s*\)|(\d+))(\s+PERCENT)?(\s+WITH\s+TIES)?\s"
        For Each m In Regex.Matches(s, pattern, RegexOptions.IgnoreCase).Cast(Of Match)().Reverse()
            Dim count = If(m.Groups(2).Success, m.Groups(2).Value, m.Groups(3).Value)
            ' PERCENT drops the limit, so every row comes back, and WITH TIES keeps a plain limit;
            ' SQL Server returns that share of rows, or adds the rows tied with the last one.
            Dim limit = If(m.Groups(4).Success, "", " LIMIT " & count)
            Dim before = m.Index - 1
            While before >= 0 AndAlso Char.IsWhiteSpace(s(before))
                before -= 1
            End While
            Dim close = If(before >= 0 AndAlso s(before) = "("c, FindClose(s, before), -1)
            s = If(close >= 0, s.Substring(0, close) & limit & s.Substring(close), s.TrimEnd() & limit)
            s = s.Substring(0, m.Index) & "SELECT" & m.Groups(1).Value & " " & s.Substring(m.Index + m.Length)
        Next
        Return s
    End Function

    ' A SELECT ... UNION SELECT ... without ORDER BY comes back sorted on all its columns, as SQL
    ' Server's distinct sort gives it (the literal row 0 first).
    Private Function OrderUnion(s As String) As String
        Dim depth = 0
        Dim flat = New String(s.Select(Function(ch)
                                           If ch = ")"c Then depth -= 1
                                           Dim shown = If(depth > 0, " "c, ch)
                                           If ch = "("c Then depth += 1
                                           Return shown
                                       End Function).ToArray())
        If Not Regex.IsMatch(flat, "^\s*SELECT\b.*\bUNION\b(?!\s+ALL\b)", IC) OrElse
           Regex.IsMatch(flat, "\bORDER\s+BY\b(?!.*\bUNION\b)", IC) Then Return s
        Dim columns = Regex.Match(flat, "^\s*SELECT\b(.*?)\b(FROM|UNION)\b", IC).Groups(1)
        Dim count = SplitTop(s.Substring(columns.Index, columns.Length), ","c).Count
        Return s.TrimEnd() & " ORDER BY " & String.Join(", ", Enumerable.Range(1, count))
    End Function

    ' Remembers the spelling of each column of a CREATE TABLE / CREATE VIEW, and identity columns.
    Private Sub CollectSchema(p As String)
        Dim table = Regex.Match(p, "^\s*CREATE\s+TABLE\s+(?:\w+\s*\.\s*)?(\w+)\s*\(", IC)
        If table.Success Then
            Dim open = table.Index + table.Length - 1
            Dim close = FindClose(p, open)
            If close < 0 Then Return
            For Each part In SplitTop(p.Substring(open + 1, close - open - 1), ","c)
                Dim column = Regex.Match(part, "^\s*(\w+)")
                If Not column.Success OrElse Regex.IsMatch(column.Value, "^\s*(CONSTRAINT|PRIMARY|UNIQUE|FOREIGN|CHECK|INDEX)$", IC) Then Continue For
                Dim name = column.Groups(1).Value
                Spellings.TryAdd(name, name)
                If Regex.IsMatch(part, "\bIDENTITY\b", IC) Then Identities(table.Groups(1).Value) = name
            Next
        End If
        Dim view = Regex.Match(p, "^\s*CREATE\s+VIEW\s+\S+\s+AS\b(.*)$", IC)
        If view.Success Then
            For Each m As Match In Regex.Matches(view.Groups(1).Value, "\bAS\s+(\w+)", RegexOptions.IgnoreCase)
                Spellings.TryAdd(m.Groups(1).Value, m.Groups(1).Value)
            Next
        End If
    End Sub

End Module
