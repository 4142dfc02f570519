' Stands in for the SQL Server query language: turns the T-SQL statements the program sends into PostgreSQL
' statements that call the helpers of setup.sql (schema tsql), and tells which output column names SQL Server gives.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Linq
Imports System.Text

Public Enum TK
    Word    ' identifier or keyword; Quoted for [x] and "x"
    Str     ' string literal, Text holds the value
    Num
    Sym
    Raw     ' PostgreSQL text emitted as is
End Enum

Public Class Tok
    Public Kind As TK
    Public Text As String
    Public Quoted As Boolean
    Public Sub New(k As TK, t As String, Optional q As Boolean = False)
        Kind = k : Text = t : Quoted = q
    End Sub
    Public Function IsW(ParamArray words() As String) As Boolean
        If Kind <> TK.Word OrElse Quoted Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function
    Public Function IsS(s As String) As Boolean
        Return Kind = TK.Sym AndAlso Text = s
    End Function
    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Public Enum StmtKind
    Query       ' run on PostgreSQL
    Noop        ' accepted and ignored (SET, CREATE FUNCTION, PRINT)
    Use
    Restore
    Backup
    CreateDb
    DropDb
End Enum

Public Class Translated
    Public Kind As StmtKind = StmtKind.Query
    Public Pg As String
    Public Names As List(Of String)          ' output names of the top-level SELECT list ("*" for a star), Nothing if none
    Public Declared As New List(Of String)   ' table/view/column names as declared by CREATE/ALTER
    Public Db As String
    Public Path As String
End Class

Public Module TSql
    ReadOnly PgReserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "all", "analyse", "analyze", "and", "any", "array", "as", "asc", "asymmetric", "both", "case", "cast", "check", "collate", "column",
        "constraint", "create", "current_date", "current_role", "current_time", "current_timestamp", "current_user", "default", "deferrable",
        "desc", "distinct", "do", "else", "end", "except", "false", "fetch", "for", "foreign", "from", "grant", "group", "having", "in",
        "initially", "intersect", "into", "lateral", "leading", "limit", "localtime", "localtimestamp", "not", "null", "offset", "on", "only",
        "or", "order", "placing", "primary", "references", "returning", "select", "session_user", "some", "symmetric", "table", "then", "to",
        "trailing", "true", "union", "unique", "user", "using", "variadic", "when", "where", "window", "with", "authorization", "binary",
        "collation", "concurrently", "cross", "current_schema", "freeze", "full", "ilike", "inner", "is", "isnull", "join", "left", "like",
        "natural", "notnull", "outer", "overlaps", "right", "similar", "tablesample", "verbose"}

    ''' <summary>
    ''' SYSDATETIME goes to the same helper as GETDATE, whereas SQL Server returns a more precise
    ''' datetime2 for SYSDATETIME and a datetime for GETDATE.
    ''' </summary>
    ReadOnly Funcs As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"ISNULL", "tsql_isnull"}, {"LEN", "tsql_len"}, {"ISNUMERIC", "tsql_isnumeric"}, {"CHARINDEX", "tsql_charindex"},
        {"GETDATE", "tsql_getdate"}, {"SYSDATETIME", "tsql_getdate"}, {"YEAR", "tsql_year"}, {"MONTH", "tsql_month"}, {"DAY", "tsql_day"},
        {"SCOPE_IDENTITY", "tsql_identity"}, {"DB_NAME", "current_database"}, {"NEWID", "gen_random_uuid"}}

    ReadOnly DateParts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"year", "year"}, {"yy", "year"}, {"yyyy", "year"}, {"quarter", "quarter"}, {"qq", "quarter"}, {"q", "quarter"},
        {"month", "month"}, {"mm", "month"}, {"m", "month"}, {"dayofyear", "dayofyear"}, {"dy", "dayofyear"}, {"y", "dayofyear"},
        {"day", "day"}, {"dd", "day"}, {"d", "day"}, {"week", "week"}, {"wk", "week"}, {"ww", "week"}, {"weekday", "weekday"},
        {"dw", "weekday"}, {"w", "weekday"}, {"hour", "hour"}, {"hh", "hour"}, {"minute", "minute"}, {"mi", "minute"}, {"n", "minute"},
        {"second", "second"}, {"ss", "second"}, {"s", "second"}, {"millisecond", "millisecond"}, {"ms", "millisecond"}}

    ' ---------------------------------------------------------------- tokenizer
    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ChrW(10) : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim depth = 0
                Do
                    If i + 1 < n AndAlso sql(i) = "/"c AndAlso sql(i + 1) = "*"c Then
                        depth += 1 : i += 2
                    ElseIf i + 1 < n AndAlso sql(i) = "*"c AndAlso sql(i + 1) = "/"c Then
                        depth -= 1 : i += 2
                        If depth = 0 Then Exit Do
                    Else
                        i += 1
                    End If
                Loop While i < n
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                r.Add(New Tok(TK.Str, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then sb.Append(close) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                r.Add(New Tok(TK.Word, sb.ToString(), True))
            ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                Dim j = i + 2
                While j < n AndAlso Uri.IsHexDigit(sql(j)) : j += 1 : End While
                r.Add(New Tok(TK.Raw, "'\x" & sql.Substring(i + 2, j - i - 2) & "'::bytea"))
                i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim j = i
                While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
                If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse ((sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) AndAlso j + 2 < n AndAlso Char.IsDigit(sql(j + 2)))) Then
                    j += 2
                    While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                End If
                r.Add(New Tok(TK.Num, sql.Substring(i, j - i)))
                i = j
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c) : j += 1 : End While
                r.Add(New Tok(TK.Word, sql.Substring(i, j - i)))
                i = j
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = ">=" OrElse two = "<=" OrElse two = "::" OrElse two = "||" Then
                    r.Add(New Tok(TK.Sym, two)) : i += 2
                ElseIf two = "!<" Then
                    r.Add(New Tok(TK.Sym, ">=")) : i += 2
                ElseIf two = "!>" Then
                    r.Add(New Tok(TK.Sym, "<=")) : i += 2
                Else
                    r.Add(New Tok(TK.Sym, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    ' Splits a batch at top-level semicolons.
    Public Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        ' SQL Server also runs several statements in one batch without semicolons between them;
        ' here such statements stay in one token list and are translated as a single statement.
        Dim r As New List(Of List(Of Tok)), cur As New List(Of Tok)
        For Each t In toks
            If t.IsS(";") Then
                If cur.Count > 0 Then r.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 Then r.Add(cur)
        Return r
    End Function

    ' CREATE FUNCTION/PROCEDURE/TRIGGER batches are accepted and ignored as a whole (setup.sql has the functions).
    Public Function IsRoutine(t As List(Of Tok)) As Boolean
        Return t.Count > 1 AndAlso t(0).IsW("CREATE", "ALTER") AndAlso t(1).IsW("FUNCTION", "PROCEDURE", "PROC", "TRIGGER")
    End Function

    ' Script batches separated by GO lines.
    Public Function SplitGo(script As String) As List(Of String)
        Dim r As New List(Of String), sb As New StringBuilder
        For Each line In script.Replace(vbCr, "").Split(ChrW(10))
            If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                r.Add(sb.ToString()) : sb.Clear()
            Else
                sb.Append(line).Append(ChrW(10))
            End If
        Next
        r.Add(sb.ToString())
        Return r.Where(Function(s) s.Trim() <> "").ToList()
    End Function

    ' ---------------------------------------------------------------- helpers
    Function Match(t As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For k = open To t.Count - 1
            If t(k).IsS("(") Then d += 1
            If t(k).IsS(")") Then d -= 1 : If d = 0 Then Return k
        Next
        Return t.Count - 1
    End Function

    Function Args(t As List(Of Tok), open As Integer, close As Integer) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)), cur As New List(Of Tok), d = 0
        For k = open + 1 To close - 1
            If t(k).IsS("(") Then d += 1
            If t(k).IsS(")") Then d -= 1
            If d = 0 AndAlso t(k).IsS(",") Then r.Add(cur) : cur = New List(Of Tok) Else cur.Add(t(k))
        Next
        If cur.Count > 0 OrElse r.Count > 0 Then r.Add(cur)
        Return r
    End Function

    Function Quote(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Function Ident(name As String) As String
        Dim l = name.ToLowerInvariant()
        If System.Text.RegularExpressions.Regex.IsMatch(l, "^[a-z_][a-z0-9_$]*$") AndAlso Not PgReserved.Contains(l) Then Return l
        Return """" & l.Replace("""", """""") & """"
    End Function

    Function Raw(s As String) As Tok
        Return New Tok(TK.Raw, s)
    End Function

    Public Function Emit(t As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder, prev As Tok = Nothing
        For Each x In t
            Dim s As String
            Select Case x.Kind
                Case TK.Str : s = If(x.Text = "", "''::tsql.citext", Quote(x.Text))
                Case TK.Word : s = If(x.Quoted, Ident(x.Text), x.Text)
                Case Else : s = x.Text
            End Select
            If prev IsNot Nothing AndAlso Not (x.IsS(".") OrElse prev.IsS(".") OrElse x.IsS("::") OrElse prev.IsS("::")) Then sb.Append(" "c)
            sb.Append(s)
            prev = x
        Next
        Return sb.ToString()
    End Function

    ' Maps a T-SQL type (tokens such as nvarchar ( 20 )) to PostgreSQL.
    Function MapType(t As List(Of Tok)) As String
        If t.Count = 0 Then Return "text"
        Dim w = t(0).Text.ToLowerInvariant()
        Dim a = If(t.Count > 2 AndAlso t(1).IsS("("), String.Join("", t.Skip(2).Take(t.Count - 3).Select(Function(x) x.Text)), "")
        Select Case w
            ' Length arguments such as nvarchar(20) are dropped. Longer values are therefore
            ' stored whole instead of failing with a truncation error as in SQL Server.
            Case "nvarchar", "varchar", "nchar", "char", "ntext", "text", "sysname", "xml", "character" : Return "tsql.citext"
            Case "int", "integer" : Return "int"
            Case "bigint" : Return "bigint"
            ' SQL Server's tinyint holds only 0 to 255. The smallint used here also accepts
            ' negative numbers and values up to 32767.
            Case "smallint", "tinyint" : Return "smallint"
            Case "bit" : Return "boolean"
            Case "decimal", "numeric", "dec" : Return If(a = "", "numeric(18,0)", "numeric(" & a & ")")
            Case "money", "smallmoney" : Return "numeric(19,4)"
            ' In SQL Server, float(n) with n up to 24 is a 4-byte real. Here any length argument
            ' is ignored and float always becomes float8.
            Case "float" : Return "float8"
            Case "real" : Return "float4"
            ' SQL Server's datetime2 keeps up to seven fractional digits, and datetime rounds to
            ' steps of .000, .003 and .007 seconds. Here all three types become plain millisecond
            ' timestamps.
            Case "datetime", "datetime2", "smalldatetime" : Return "timestamp(3)"
            Case "date" : Return "date"
            Case "time" : Return "time"
            Case "datetimeoffset" : Return "timestamptz"
            ' SQL Server fills timestamp and rowversion columns itself on every insert and update.
            ' Here they are ordinary bytea columns that keep whatever is written.
            Case "image", "varbinary", "binary", "timestamp", "rowversion" : Return "bytea"
            Case "uniqueidentifier" : Return "uuid"
            Case Else : Return Emit(t)
        End Select
    End Function

    Function IsTextType(t As List(Of Tok)) As Boolean
        Return MapType(t) = "tsql.citext"
    End Function

    ' ---------------------------------------------------------------- output names
    ' Names SQL Server gives the columns of the top-level SELECT (alias, or the column as written, "" for expressions).
    Public Function SelectNames(t As List(Of Tok)) As List(Of String)
        Dim i = 0
        If t.Count > 0 AndAlso t(0).IsW("WITH") Then
            i = 1
            Do
                i += 1
                If i < t.Count AndAlso t(i).IsS("(") Then i = Match(t, i) + 1
                If i < t.Count AndAlso t(i).IsW("AS") Then i += 1
                If i < t.Count AndAlso t(i).IsS("(") Then i = Match(t, i) + 1
                If i < t.Count AndAlso t(i).IsS(",") Then Continue Do
                Exit Do
            Loop
        End If
        While i < t.Count AndAlso t(i).IsS("(") : i += 1 : End While
        If i >= t.Count OrElse Not t(i).IsW("SELECT") Then Return Nothing
        i += 1
        If i < t.Count AndAlso t(i).IsW("DISTINCT", "ALL") Then i += 1
        If i < t.Count AndAlso t(i).IsW("TOP") Then
            i += 1
            If i < t.Count AndAlso t(i).IsS("(") Then i = Match(t, i) + 1 Else i += 1
            If i < t.Count AndAlso t(i).IsW("PERCENT") Then i += 1
        End If
        Dim items As New List(Of List(Of Tok)), cur As New List(Of Tok), d = 0
        While i < t.Count
            Dim x = t(i)
            If x.IsS("(") Then d += 1
            If x.IsS(")") Then d -= 1
            If d < 0 Then Exit While
            If d = 0 AndAlso x.IsW("FROM", "INTO", "WHERE", "GROUP", "ORDER", "UNION", "HAVING", "EXCEPT", "INTERSECT") Then Exit While
            If d = 0 AndAlso x.IsS(",") Then items.Add(cur) : cur = New List(Of Tok) Else cur.Add(x)
            i += 1
        End While
        items.Add(cur)
        Dim r As New List(Of String)
        For Each it In items
            Dim n = it.Count
            Dim name = ""
            If n = 0 Then
            ElseIf n >= 2 AndAlso it(n - 2).IsW("AS") Then
                name = it(n - 1).Text
            ElseIf n >= 3 AndAlso it(1).IsS("=") AndAlso it(0).Kind = TK.Word AndAlso Not it(0).Text.StartsWith("@") Then
                name = it(0).Text
            ElseIf it(n - 1).IsS("*") Then
                name = "*"
            ElseIf Enumerable.Range(0, n).All(Function(k) If(k Mod 2 = 0, it(k).Kind = TK.Word, it(k).IsS("."))) AndAlso n Mod 2 = 1 Then
                name = it(n - 1).Text
            ElseIf n >= 2 AndAlso it(n - 1).Kind = TK.Word AndAlso Not it(n - 1).IsW("END", "NULL") AndAlso Not it(n - 2).IsS(".") AndAlso
                    (it(n - 2).IsS(")") OrElse it(n - 2).Kind = TK.Word OrElse it(n - 2).Kind = TK.Str OrElse it(n - 2).Kind = TK.Num) Then
                name = it(n - 1).Text
            End If
            r.Add(name)
        Next
        Return r
    End Function

    ' ---------------------------------------------------------------- statement translation
    Public Function Translate(t0 As List(Of Tok)) As Translated
        Dim r As New Translated
        Dim t = t0.Where(Function(x) True).ToList()
        If t.Count = 0 Then r.Kind = StmtKind.Noop : Return r
        Dim first = t(0)
        ' In SQL Server, SET and DECLARE assign variables or session options such as
        ' IDENTITY_INSERT, and CREATE FUNCTION, PROCEDURE or TRIGGER creates the routine. Here all
        ' of these are dropped without effect.
        If first.IsW("SET", "PRINT", "DECLARE") OrElse (first.IsW("CREATE", "ALTER") AndAlso t.Count > 1 AndAlso t(1).IsW("FUNCTION", "PROCEDURE", "PROC", "TRIGGER")) Then
            r.Kind = StmtKind.Noop : Return r
        End If
        If first.IsW("USE") AndAlso t.Count > 1 Then r.Kind = StmtKind.Use : r.Db = t(1).Text : Return r
        If first.IsW("CREATE", "DROP") AndAlso t.Count > 2 AndAlso t(1).IsW("DATABASE") Then
            r.Kind = If(first.IsW("CREATE"), StmtKind.CreateDb, StmtKind.DropDb) : r.Db = t(2).Text : Return r
        End If
        If first.IsW("RESTORE", "BACKUP") AndAlso t.Count > 2 AndAlso t(1).IsW("DATABASE") Then
            r.Kind = If(first.IsW("RESTORE"), StmtKind.Restore, StmtKind.Backup)
            r.Db = t(2).Text
            Dim k = t.FindIndex(Function(x) x.IsW("DISK"))
            If k > 0 AndAlso k + 2 < t.Count Then r.Path = t(k + 2).Text
            Return r
        End If
        If first.IsW("BEGIN") AndAlso t.Count > 1 AndAlso t(1).IsW("TRAN", "TRANSACTION") Then r.Pg = "BEGIN" : Return r
        If first.IsW("COMMIT", "ROLLBACK") Then r.Pg = first.Text.ToUpperInvariant() : Return r
        ' strip dbo. / [dbo]. schema prefixes and NOLOCK hints
        Dim k2 = 0
        While k2 < t.Count
            If t(k2).Kind = TK.Word AndAlso String.Equals(t(k2).Text, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso k2 + 1 < t.Count AndAlso t(k2 + 1).IsS(".") Then
                t.RemoveRange(k2, 2)
                If k2 > 0 AndAlso t(k2 - 1).IsS(".") AndAlso k2 > 1 AndAlso t(k2 - 2).Kind = TK.Word Then t.RemoveRange(k2 - 2, 2) : k2 -= 2
                Continue While
            End If
            ' Table hints are removed, so a NOLOCK read sees only what PostgreSQL's isolation
            ' level allows. It does not see the uncommitted rows SQL Server may return under that
            ' hint.
            If t(k2).IsW("WITH") AndAlso k2 + 2 < t.Count AndAlso t(k2 + 1).IsS("(") AndAlso t(k2 + 2).IsW("NOLOCK", "READUNCOMMITTED", "ROWLOCK", "UPDLOCK", "HOLDLOCK") Then
                t.RemoveRange(k2, Match(t, k2 + 1) - k2 + 1) : Continue While
            End If
            k2 += 1
        End While
        If first.IsW("CREATE") AndAlso t.Count > 2 AndAlso t(1).IsW("TABLE") Then Return CreateTable(t, r)
        If first.IsW("CREATE") AndAlso t.Count > 2 AndAlso t(1).IsW("UNIQUE", "INDEX", "CLUSTERED", "NONCLUSTERED") Then
            r.Pg = Emit(Rw(t.Where(Function(x) Not x.IsW("CLUSTERED", "NONCLUSTERED")).ToList())) : Return r
        End If
        If first.IsW("ALTER") AndAlso t.Count > 3 AndAlso t(1).IsW("TABLE") AndAlso t(3).IsW("ADD") AndAlso Not (t.Count > 4 AndAlso t(4).IsW("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK")) Then
            Dim defs = Args(t, 3, t.Count)
            r.Pg = "ALTER TABLE " & Emit(t.GetRange(2, 1)) & " " & String.Join(", ", defs.Select(Function(c) "ADD COLUMN " & ColumnDef(c, r)))
            Return r
        End If
        If (first.IsW("CREATE", "ALTER") AndAlso t.Count > 3 AndAlso t(1).IsW("VIEW")) OrElse (first.IsW("CREATE") AndAlso t.Count > 5 AndAlso t(1).IsW("OR") AndAlso t(3).IsW("VIEW")) Then
            Dim v = t.FindIndex(Function(x) x.IsW("VIEW"))
            Dim a = t.FindIndex(v, Function(x) x.IsW("AS"))
            Dim body = t.GetRange(a + 1, t.Count - a - 1)
            r.Declared.Add(t(v + 1).Text)
            Dim names = SelectNames(body)
            If names IsNot Nothing Then r.Declared.AddRange(names.Where(Function(x) x <> "" AndAlso x <> "*"))
            r.Pg = If(first.IsW("CREATE") AndAlso Not t(1).IsW("OR"), "CREATE VIEW ", "CREATE OR REPLACE VIEW ") & Emit(t.GetRange(v + 1, 1)) & " AS " & Emit(Rw(body))
            Return r
        End If
        r.Names = SelectNames(t)
        r.Pg = Emit(Rw(t))
        Return r
    End Function

    Function CreateTable(t As List(Of Tok), r As Translated) As Translated
        Dim open = t.FindIndex(Function(x) x.IsS("("))
        Dim close = Match(t, open)
        r.Declared.Add(t(open - 1).Text)
        Dim parts As New List(Of String)
        For Each c In Args(t, open, close)
            If c.Count = 0 Then Continue For
            If c(0).IsW("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                parts.Add(Emit(Rw(Clean(c))))
            ElseIf c(0).IsW("INDEX") Then
                ' An inline INDEX clause is skipped, so no index exists afterwards, whereas SQL
                ' Server builds it together with the table.
                Continue For
            Else
                parts.Add(ColumnDef(c, r))
            End If
        Next
        r.Pg = "CREATE TABLE " & Emit(t.GetRange(2, open - 2)) & " (" & String.Join(", ", parts) & ")"
        Return r
    End Function

    ' Drops SQL Server storage words (CLUSTERED, ASC inside key lists, WITH (...), ON [PRIMARY]).
    Function Clean(c As List(Of Tok)) As List(Of Tok)
        Dim o As New List(Of Tok), k = 0
        While k < c.Count
            If c(k).IsW("CLUSTERED", "NONCLUSTERED", "ASC", "DESC") Then k += 1 : Continue While
            If c(k).IsW("WITH") AndAlso k + 1 < c.Count AndAlso c(k + 1).IsS("(") Then k = Match(c, k + 1) + 1 : Continue While
            If c(k).IsW("ON", "TEXTIMAGE_ON") AndAlso k + 1 < c.Count AndAlso c(k + 1).Quoted Then k += 2 : Continue While
            o.Add(c(k)) : k += 1
        End While
        Return o
    End Function

    Function ColumnDef(c As List(Of Tok), r As Translated) As String
        r.Declared.Add(c(0).Text)
        Dim k = 1
        Dim typ As New List(Of Tok)
        ' SQL Server computes such a column from its expression. Here the expression is discarded
        ' and the column becomes an ordinary text column.
        If k < c.Count AndAlso c(k).IsW("AS") Then Return Emit(c.GetRange(0, 1)) & " text"   ' computed column: not supported
        If k < c.Count Then typ.Add(c(k)) : k += 1
        If k < c.Count AndAlso c(k).IsS("(") Then
            Dim e = Match(c, k)
            typ.AddRange(c.GetRange(k, e - k + 1)) : k = e + 1
        End If
        Dim rest As New List(Of Tok)
        While k < c.Count
            If c(k).IsW("IDENTITY") Then
                rest.Add(Raw("GENERATED BY DEFAULT AS IDENTITY"))
                ' The seed and increment of IDENTITY(seed, increment) are skipped, so numbering
                ' starts at 1 and steps by 1. BY DEFAULT also accepts explicit values, which SQL
                ' Server refuses unless IDENTITY_INSERT is on.
                If k + 1 < c.Count AndAlso c(k + 1).IsS("(") Then k = Match(c, k + 1) + 1 Else k += 1
                Continue While
            End If
            rest.Add(c(k)) : k += 1
        End While
        Return Emit(c.GetRange(0, 1)) & " " & MapType(typ) & " " & Emit(Rw(Clean(rest)))
    End Function

    ' ---------------------------------------------------------------- expression rewriting
    Public Function Rw(t0 As List(Of Tok)) As List(Of Tok)
        Dim t = Pivots(Tops(t0))
        Dim o As New List(Of Tok)
        Dim i = 0
        While i < t.Count
            Dim x = t(i)
            Dim isCall = x.Kind = TK.Word AndAlso Not x.Quoted AndAlso i + 1 < t.Count AndAlso t(i + 1).IsS("(")
            If isCall Then
                Dim close = Match(t, i + 1)
                Dim a = Args(t, i + 1, close)
                Dim u = x.Text.ToUpperInvariant()
                Select Case u
                    Case "DATENAME", "DATEPART", "DATEDIFF", "DATEADD"
                        If a.Count >= 2 Then
                            Dim p = If(a(0).Count = 1 AndAlso DateParts.ContainsKey(a(0)(0).Text), DateParts(a(0)(0).Text), a(0)(0).Text.ToLowerInvariant())
                            o.Add(Raw("tsql_" & u.ToLowerInvariant() & "(" & Quote(p)))
                            For Each g In a.Skip(1)
                                o.Add(New Tok(TK.Sym, ",")) : o.AddRange(Rw(g))
                            Next
                            o.Add(New Tok(TK.Sym, ")"))
                            i = close + 1 : Continue While
                        End If
                    ' TRY_CONVERT shares this path with CONVERT and becomes a plain CAST or
                    ' tsql_convert call. Input that cannot be converted therefore raises an error
                    ' instead of giving NULL as in SQL Server.
                    Case "CONVERT", "TRY_CONVERT"
                        If a.Count >= 2 Then
                            If a.Count >= 3 AndAlso IsTextType(a(0)) Then
                                o.Add(Raw("tsql_convert(")) : o.AddRange(Rw(a(1))) : o.Add(New Tok(TK.Sym, ",")) : o.AddRange(Rw(a(2))) : o.Add(New Tok(TK.Sym, ")"))
                            Else
                                ' The style argument is only passed on for text targets. For
                                ' CONVERT(datetime, s, 103) it is ignored, while SQL Server uses
                                ' it to read the input format.
                                o.AddRange(CastTo(Rw(a(1)), a(0)))
                            End If
                            i = close + 1 : Continue While
                        End If
                    ' TRY_CAST is emitted as an ordinary CAST, so a failed conversion errors
                    ' rather than yielding NULL as SQL Server does.
                    Case "CAST", "TRY_CAST"
                        Dim inner = t.GetRange(i + 2, close - i - 2)
                        Dim asK = -1, d = 0
                        For k = 0 To inner.Count - 1
                            If inner(k).IsS("(") Then d += 1
                            If inner(k).IsS(")") Then d -= 1
                            If d = 0 AndAlso inner(k).IsW("AS") Then asK = k
                        Next
                        If asK > 0 Then
                            o.AddRange(CastTo(Rw(inner.GetRange(0, asK)), inner.GetRange(asK + 1, inner.Count - asK - 1)))
                            i = close + 1 : Continue While
                        End If
                    Case "COUNT"
                        If Not (close + 1 < t.Count AndAlso t(close + 1).IsW("OVER")) Then
                            o.Add(Raw("CAST(count(")) : o.AddRange(Rw(t.GetRange(i + 2, close - i - 2))) : o.Add(Raw(") AS int)"))
                            i = close + 1 : Continue While
                        End If
                    Case "COUNT_BIG"
                        o.Add(Raw("count")) : i += 1 : Continue While
                    Case "IIF"
                        If a.Count = 3 Then
                            o.Add(Raw("CASE WHEN")) : o.AddRange(Rw(a(0))) : o.Add(Raw("THEN")) : o.AddRange(Rw(a(1))) : o.Add(Raw("ELSE")) : o.AddRange(Rw(a(2))) : o.Add(Raw("END"))
                            i = close + 1 : Continue While
                        End If
                    Case Else
                        If Funcs.ContainsKey(u) Then o.Add(Raw(Funcs(u))) : i += 1 : Continue While
                End Select
            End If
            ' ILIKE always compares case-insensitively, while SQL Server's LIKE follows the
            ' collation of the values being compared.
            If x.IsW("LIKE") Then o.Add(Raw("ILIKE")) : i += 1 : Continue While
            If x.IsW("@@IDENTITY") Then o.Add(Raw("tsql_identity()")) : i += 1 : Continue While
            If x.IsW("AS") AndAlso i + 1 < t.Count AndAlso t(i + 1).Kind = TK.Str Then
                o.Add(x) : o.Add(New Tok(TK.Word, t(i + 1).Text, True)) : i += 2 : Continue While
            End If
            If x.Kind = TK.Word AndAlso i + 2 < t.Count AndAlso t(i + 1).IsS(".") Then
                Dim l = x.Text.ToLowerInvariant(), m = t(i + 2).Text.ToLowerInvariant()
                If l = "sys" AndAlso m = "databases" Then
                    ' This derived table has only the name and database_id columns. A query that
                    ' reads any other sys.databases column fails here, though SQL Server has it.
                    o.Add(Raw("(SELECT datname::tsql.citext AS name, oid::int AS database_id FROM pg_database WHERE NOT datistemplate AND datname <> 'postgres') AS databases"))
                    i += 3 : Continue While
                End If
                If l = "information_schema" AndAlso (m = "columns" OrElse m = "tables") Then
                    ' Only five INFORMATION_SCHEMA.COLUMNS columns and three TABLES columns are
                    ' produced. Columns SQL Server offers, such as IS_NULLABLE or
                    ' CHARACTER_MAXIMUM_LENGTH, are absent.
                    If m = "columns" Then
                        o.Add(Raw("(SELECT coalesce(t.name, c.table_name)::tsql.citext AS table_name, coalesce(n.name, c.column_name)::tsql.citext AS column_name, c.ordinal_position::int AS ordinal_position, c.data_type::tsql.citext AS data_type, 'dbo'::tsql.citext AS table_schema FROM information_schema.columns c LEFT JOIN public.tsql_names n ON n.lname = c.column_name LEFT JOIN public.tsql_names t ON t.lname = c.table_name WHERE c.table_schema = 'public') AS columns"))
                    Else
                        o.Add(Raw("(SELECT coalesce(t.name, c.table_name)::tsql.citext AS table_name, CASE c.table_type WHEN 'VIEW' THEN 'VIEW' ELSE 'BASE TABLE' END::tsql.citext AS table_type, 'dbo'::tsql.citext AS table_schema FROM information_schema.tables c LEFT JOIN public.tsql_names t ON t.lname = c.table_name WHERE c.table_schema = 'public') AS tables"))
                    End If
                    i += 3 : Continue While
                End If
            End If
            o.Add(x) : i += 1
        End While
        Return o
    End Function

    Function CastTo(expr As List(Of Tok), typ As List(Of Tok)) As List(Of Tok)
        Dim o As New List(Of Tok)
        Dim pg = MapType(typ)
        o.Add(Raw("CAST(")) : o.AddRange(expr)
        o.Add(Raw(If(pg = "tsql.citext", "AS text) ::tsql.citext", "AS " & pg & ")")))
        Return o
    End Function

    ' SELECT TOP (n) / TOP n  ->  LIMIT n at the end of that SELECT.
    Function Tops(t0 As List(Of Tok)) As List(Of Tok)
        Dim t = New List(Of Tok)(t0)
        Dim i = -1
        While i < t.Count - 2
            i += 1
            If Not t(i).IsW("SELECT") Then Continue While
            Dim k = i + 1
            If t(k).IsW("DISTINCT", "ALL") Then k += 1
            If k + 1 >= t.Count OrElse Not t(k).IsW("TOP") Then Continue While
            Dim lim As List(Of Tok), e As Integer
            If t(k + 1).IsS("(") Then
                e = Match(t, k + 1) : lim = t.GetRange(k + 2, e - k - 2)
            Else
                e = k + 1 : lim = t.GetRange(k + 1, 1)
            End If
            ' PERCENT is dropped and the number is kept as a row count. For example, TOP (10)
            ' PERCENT returns at most 10 rows, not a tenth of the rows as in SQL Server.
            If e + 1 < t.Count AndAlso t(e + 1).IsW("PERCENT") Then e += 1
            t.RemoveRange(k, e - k + 1)
            Dim d = 0, j = k
            While j < t.Count
                If t(j).IsS("(") Then d += 1
                If t(j).IsS(")") Then d -= 1 : If d < 0 Then Exit While
                j += 1
            End While
            t.Insert(j, Raw("LIMIT " & Emit(lim)))
        End While
        Return t
    End Function

    ' (subquery) T PIVOT (agg(value) FOR col IN ([a],[b])) AS P  ->  (SELECT others, agg(CASE WHEN col='a' THEN value END) AS a ... GROUP BY others) P
    Function Pivots(t0 As List(Of Tok)) As List(Of Tok)
        Dim t = New List(Of Tok)(t0)
        Dim p = t.FindIndex(Function(x) x.IsW("PIVOT"))
        While p > 2 AndAlso t(p + 1).IsS("(")
            Dim aliasK = p - 1
            Dim closeK = If(t(aliasK - 1).IsW("AS"), aliasK - 2, aliasK - 1)
            Dim openK = -1, d = 0
            For k = closeK To 0 Step -1
                If t(k).IsS(")") Then d += 1
                If t(k).IsS("(") Then d -= 1 : If d = 0 Then openK = k : Exit For
            Next
            Dim pe = Match(t, p + 1)
            Dim agg = t(p + 2).Text
            Dim ve = Match(t, p + 3)
            Dim valTok = t.GetRange(p + 4, ve - p - 4)
            Dim forK = ve + 1
            Dim colTok = t(forK + 1)
            Dim lo = forK + 3, le = Match(t, lo)
            Dim values = Args(t, lo, le).Select(Function(v) v(0).Text).ToList()
            Dim sub1 = t.GetRange(openK + 1, closeK - openK - 1)
            Dim src = SelectNames(sub1)
            Dim groups = src.Where(Function(g) g <> "" AndAlso g <> "*" AndAlso Not g.Equals(colTok.Text, StringComparison.OrdinalIgnoreCase) AndAlso Not g.Equals(valTok.Last().Text, StringComparison.OrdinalIgnoreCase)).ToList()
            Dim outAlias As Tok = Nothing, after = pe + 1
            If after < t.Count AndAlso t(after).IsW("AS") Then after += 1
            If after < t.Count AndAlso t(after).Kind = TK.Word AndAlso Not t(after).IsW("WHERE", "ORDER", "GROUP", "UNION") Then outAlias = t(after) : after += 1
            Dim n As New List(Of Tok) From {New Tok(TK.Sym, "("), New Tok(TK.Word, "SELECT")}
            For Each g In groups
                n.Add(New Tok(TK.Word, g, True)) : n.Add(New Tok(TK.Sym, ","))
            Next
            For vi = 0 To values.Count - 1
                n.Add(Raw(agg & "(CASE WHEN")) : n.Add(colTok) : n.Add(New Tok(TK.Sym, "=")) : n.Add(New Tok(TK.Str, values(vi)))
                n.Add(Raw("THEN")) : n.AddRange(valTok) : n.Add(Raw("END) AS")) : n.Add(New Tok(TK.Word, values(vi), True))
                If vi < values.Count - 1 Then n.Add(New Tok(TK.Sym, ","))
            Next
            n.Add(New Tok(TK.Word, "FROM"))
            n.AddRange(t.GetRange(openK, aliasK - openK + 1))
            If groups.Count > 0 Then
                n.Add(Raw("GROUP BY"))
                For gi = 0 To groups.Count - 1
                    If gi > 0 Then n.Add(New Tok(TK.Sym, ","))
                    n.Add(New Tok(TK.Word, groups(gi), True))
                Next
            End If
            n.Add(New Tok(TK.Sym, ")"))
            n.Add(If(outAlias, New Tok(TK.Word, "pvt")))
            t.RemoveRange(openK, after - openK)
            t.InsertRange(openK, n)
            p = t.FindIndex(Function(x) x.IsW("PIVOT"))
        End While
        Return t
    End Function
End Module
