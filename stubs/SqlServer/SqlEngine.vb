' Stand-in for SQL Server: the SQL side (T-SQL rewritten for SQLite, run through Mono.Data.Sqlite).
' Development and test aid only; this is not the real product.
' Rewritten: GO batches, [dbo]./dbo. prefixes, N'..' literals, IDENTITY columns, SCOPE_IDENTITY()/@@IDENTITY,
' (max), scalar CREATE FUNCTION (inlined at each dbo.F(..) call);
' GETDATE() is a SQLite function. SET, USE, EXEC (schema only) and the like are ignored.
Option Strict On

' How a result column is sent on the wire.
Public Enum ColKind
    Int
    Bit
    DateTime
    Float
    NVarChar
    VarBinary
End Enum

Public Class ColumnInfo
    Public Name As String
    Public Kind As ColKind
    Public Size As Integer          ' Int/Float: bytes; NVarChar: max bytes or -1 for (max)
End Class

Public Class StatementResult
    Public Columns As List(Of ColumnInfo)      ' Nothing when the statement returns no rows
    Public Rows As New List(Of Object())
    Public RowCount As Long
    Public HasCount As Boolean
    Public CurCmd As UShort
End Class

Public Class SqlStandInException
    Inherits Exception
    Public Sub New(msg As String)
        MyBase.New(msg)
    End Sub
End Class

Public Class SqlEngine
    Private ReadOnly _conn As SqliteConnection
    Private ReadOnly _functions As New Dictionary(Of String, UserFunction)(StringComparer.OrdinalIgnoreCase)
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    Private Class UserFunction
        Public Params As New List(Of String)
        Public Body As String
    End Class

    Public Sub New(dbPath As String, schemaPath As String)
        Dim isNew = Not IO.File.Exists(dbPath)
        If isNew AndAlso String.IsNullOrEmpty(schemaPath) Then
            Throw New ArgumentException("database file " & dbPath & " does not exist: give --schema PATH to create it")
        End If
        SqliteFunction.RegisterFunction(GetType(FnGetDate))
        _conn = New SqliteConnection("Data Source=" & dbPath)
        _conn.Open()
        Exec("CREATE TABLE IF NOT EXISTS __standin_functions (name TEXT PRIMARY KEY, params TEXT, body TEXT)")
        LoadFunctions()
        If isNew Then
            Console.WriteLine("creating " & dbPath & " from " & schemaPath)
            RunSchema(IO.File.ReadAllText(schemaPath))
        End If
    End Sub

    Private Sub Exec(sql As String)
        Using cmd As New SqliteCommand(sql, _conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub LoadFunctions()
        _functions.Clear()
        Using cmd As New SqliteCommand("SELECT name, params, body FROM __standin_functions", _conn)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim f As New UserFunction With {.Body = r.GetString(2)}
                    For Each p In r.GetString(1).Split(","c)
                        If p <> "" Then f.Params.Add(p)
                    Next
                    _functions(r.GetString(0)) = f
                End While
            End Using
        End Using
    End Sub

    ' ---------------------------------------------------------------- schema script
    Private Sub RunSchema(script As String)
        Dim stmts As New List(Of String)
        For Each batch In SplitGo(StripComments(script))
            stmts.AddRange(SplitStatements(batch))
        Next
        Exec("BEGIN")
        For Each s In stmts
            Try
                Dim r = ExecuteStatement(s, Nothing, True)
            Catch ex As Exception
                Console.WriteLine("schema: skipped statement (" & ex.Message.Replace(vbLf, " ") & "): " & Left1(s))
            End Try
        Next
        Exec("COMMIT")
    End Sub

    Private Shared Function Left1(s As String) As String
        s = Regex.Replace(s, "\s+", " ").Trim()
        Return If(s.Length > 100, s.Substring(0, 100) & "...", s)
    End Function

    Private Shared Function Unq(s As String) As String
        s = s.Trim()
        If s.StartsWith("[") AndAlso s.EndsWith("]") Then s = s.Substring(1, s.Length - 2)
        Return s
    End Function

    ' Dates written as text by an INSERT or UPDATE are stored in the one form that parameters use,
    ' as SQL Server stores a datetime whatever text gave it.
    Private Sub NormalizeDates(t As String)
        Dim cols As New List(Of String)
        Using cmd As New SqliteCommand("PRAGMA table_info([" & t & "])", _conn)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    If Convert.ToString(r.GetValue(2)).ToLowerInvariant().Contains("date") Then cols.Add(Convert.ToString(r.GetValue(1)))
                End While
            End Using
        End Using
        For Each c In cols
            Dim upd As New List(Of KeyValuePair(Of Long, String))
            Using cmd As New SqliteCommand("SELECT rowid, CAST([" & c & "] AS TEXT) FROM [" & t & "] WHERE [" & c & "] IS NOT NULL", _conn)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim s = r.GetString(1)
                        Dim d As Date
                        If Date.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) AndAlso FormatDate(RoundDateTime(d)) <> s Then
                            upd.Add(New KeyValuePair(Of Long, String)(r.GetInt64(0), FormatDate(RoundDateTime(d))))
                        End If
                    End While
                End Using
            End Using
            For Each kv In upd
                Using cmd As New SqliteCommand("UPDATE [" & t & "] SET [" & c & "] = @v WHERE rowid = @r", _conn)
                    cmd.Parameters.AddWithValue("@v", kv.Value)
                    cmd.Parameters.AddWithValue("@r", kv.Key)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        Next
    End Sub

    ' ---------------------------------------------------------------- batches
    ' Runs a batch; results of the statements that ran are returned, the first failure stops it.
    Public Function ExecuteBatch(sql As String, params As Dictionary(Of String, Object), ByRef errorMessage As String) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        errorMessage = Nothing
        ' The whole engine runs under one lock on one SQLite connection, so all client connections
        ' share one session and one transaction state. SQL Server gives each connection its own
        ' session, so there a BEGIN TRAN from one client does not enclose another client's
        ' statements.
        SyncLock Me
            Try
                For Each batch In SplitGo(StripComments(sql))
                    For Each s In SplitStatements(batch)
                        ' Any exception ends the batch here. SQL Server carries on with the batch
                        ' after many statement-level errors, such as a constraint violation,
                        ' unless XACT_ABORT is on.
                        Dim r = ExecuteStatement(s, params, False)
                        If r IsNot Nothing Then results.Add(r)
                    Next
                Next
            Catch ex As Exception
                ' SQLite's messages start with a generic line such as "SQLite error"; keep the specific part.
                Dim lines = ex.Message.Replace(vbCr, "").Split(CChar(vbLf))
                errorMessage = lines(lines.Length - 1).Trim()
                If errorMessage = "" Then errorMessage = ex.Message
                If Not (TypeOf ex Is SqliteException OrElse TypeOf ex Is SqlStandInException) Then
                    Console.WriteLine("error: " & ex.ToString())
                End If
            End Try
        End SyncLock
        Return results
    End Function

    Private Shared ReadOnly RxSkip As New Regex("^(SET|USE|PRINT|GO|CREATE\s+DATABASE|ALTER\s+DATABASE|DBCC|GRANT|DENY|REVOKE|CHECKPOINT)\b", RegexOptions.IgnoreCase)
    Private Shared ReadOnly RxSchemaSkip As New Regex("^(IF|EXEC|EXECUTE|DECLARE|CREATE\s+(PROC|PROCEDURE|TRIGGER|USER|LOGIN|ROLE|SCHEMA|TYPE)|ALTER\s+(AUTHORIZATION|ROLE|USER|LOGIN|SCHEMA)|ALTER\s+TABLE\s+\S+\s+(WITH\s+(NO)?CHECK|(NO)?CHECK\s|ADD\s+(CONSTRAINT\s+\S+\s+)?(DEFAULT|FOREIGN|CHECK|PRIMARY|UNIQUE)))", RegexOptions.IgnoreCase)

    Private Function ExecuteStatement(raw As String, params As Dictionary(Of String, Object), schemaMode As Boolean) As StatementResult
        Dim sql = Rewrite(raw).Trim()
        ' SET, USE, PRINT, GRANT and the other commands this pattern matches return no result and
        ' change nothing here. SQL Server runs them: USE switches the current database and PRINT
        ' sends an informational message.
        If sql = "" OrElse RxSkip.IsMatch(sql) Then Return Nothing
        If schemaMode AndAlso RxSchemaSkip.IsMatch(sql) Then
            ' In a schema script, procedures, triggers, users, roles, IF blocks and the matched
            ' ALTER TABLE constraint changes are dropped instead of created as SQL Server would;
            ' only the ones that are not ALTER statements are reported on the console.
            If Not Regex.IsMatch(sql, "^ALTER\s+TABLE", RegexOptions.IgnoreCase) Then Console.WriteLine("schema: not supported, skipped: " & Left1(sql))
            Return Nothing
        End If
        Dim first = Regex.Match(sql, "^\w+").Value.ToUpperInvariant()
        Select Case first
            Case "BEGIN"
                ' Only BEGIN TRAN is accepted. A BEGIN ... END block, which SQL Server runs as a
                ' group of statements, raises an error here.
                If Regex.IsMatch(sql, "^BEGIN\s+TRAN", RegexOptions.IgnoreCase) Then sql = "BEGIN" Else Throw New SqlStandInException("BEGIN ... END blocks are not supported by the stand-in")
            Case "COMMIT" : sql = "COMMIT"
            Case "ROLLBACK" : sql = "ROLLBACK"
            Case "CREATE"
                If Regex.IsMatch(sql, "^CREATE\s+FUNCTION", RegexOptions.IgnoreCase) Then
                    CreateFunction(sql) : Return Nothing
                ElseIf Regex.IsMatch(sql, "^CREATE\s+TABLE", RegexOptions.IgnoreCase) Then
                    sql = RewriteCreateTable(sql)
                End If
            Case "ALTER"
                ' T-SQL "ALTER TABLE t ADD col type" -> SQLite "ADD COLUMN"
                sql = Regex.Replace(sql, "^(ALTER\s+TABLE\s+\S+\s+ADD\s+)(?!COLUMN\b|CONSTRAINT\b)", "$1COLUMN ", RegexOptions.IgnoreCase)
            ' Procedure calls, variable declarations and control-of-flow statements raise an error
            ' in this stub, while SQL Server executes them.
            Case "EXEC", "EXECUTE", "DECLARE", "IF", "WHILE"
                Throw New SqlStandInException(first & " is not supported by the SQL Server stand-in")
        End Select

        Dim res As New StatementResult
        Select Case first
            Case "SELECT", "WITH" : res.CurCmd = &HC1
            Case "INSERT", "REPLACE" : res.CurCmd = &HC3 : res.HasCount = True
            Case "DELETE" : res.CurCmd = &HC4 : res.HasCount = True
            Case "UPDATE" : res.CurCmd = &HC5 : res.HasCount = True
        End Select

        Using cmd As New SqliteCommand(sql, _conn)
            BindParams(cmd, sql, params)
            Using r = cmd.ExecuteReader()
                If r.FieldCount > 0 Then
                    res.Columns = New List(Of ColumnInfo)
                    Dim decl(r.FieldCount - 1) As String
                    For i = 0 To r.FieldCount - 1
                        decl(i) = r.GetDataTypeName(i)
                        res.Columns.Add(New ColumnInfo With {.Name = r.GetName(i)})
                    Next
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        For i = 0 To r.FieldCount - 1
                            Try
                                row(i) = r.GetValue(i)
                            Catch ex As Exception
                                row(i) = r.GetString(i)     ' e.g. text that does not parse as the declared type
                            End Try
                        Next
                        res.Rows.Add(row)
                    End While
                    For i = 0 To res.Columns.Count - 1
                        TypeColumn(res.Columns(i), decl(i), res.Rows, i)
                    Next
                    res.HasCount = True
                    res.RowCount = res.Rows.Count
                End If
            End Using
        End Using
        If res.Columns Is Nothing AndAlso res.HasCount Then res.RowCount = Changes()
        If Not schemaMode AndAlso (first = "INSERT" OrElse first = "UPDATE") Then NormalizeDates(Unq(Regex.Match(sql, "^(INSERT\s+INTO|UPDATE)\s+(?<t>\[[^\]]+\]|\w+)", RO).Groups("t").Value))
        Return res
    End Function

    ' Rows changed by the last INSERT, UPDATE or DELETE itself (not by triggers).
    Private Function Changes() As Long
        Using cmd As New SqliteCommand("SELECT changes()", _conn)
            Return Convert.ToInt64(cmd.ExecuteScalar())
        End Using
    End Function

    Private Shared Sub BindParams(cmd As SqliteCommand, sql As String, params As Dictionary(Of String, Object))
        Dim seen As New HashSet(Of String)
        For Each m As Match In Regex.Matches(MaskStrings(sql), "(?<!@)@\w+")
            Dim name = m.Value
            If Not seen.Add(name) Then Continue For
            Dim v As Object = Nothing
            If params Is Nothing OrElse Not params.TryGetValue(name, v) Then
                Throw New SqlStandInException("Must declare the scalar variable """ & name & """.")
            End If
            cmd.Parameters.AddWithValue(name, If(v, DBNull.Value))
        Next
    End Sub

    ' The wire type of a result column: from the declared column type, else from the values.
    Private Shared Sub TypeColumn(c As ColumnInfo, decl As String, rows As List(Of Object()), idx As Integer)
        Dim d = If(decl, "").ToLowerInvariant().Replace("[", "").Replace("]", "").Trim()
        Dim m = Regex.Match(d, "^([a-z_0-9 ]+?)\s*(\(\s*(\d+)\s*(,\s*(\d+)\s*)?\))?$")
        Dim baseT = If(m.Success, m.Groups(1).Value.Trim(), d)
        Dim a1 = If(m.Success AndAlso m.Groups(3).Success, CInt(Math.Min(Long.Parse(m.Groups(3).Value), Integer.MaxValue)), -1)
        ' Only int, integer, bit, datetime, nvarchar and varbinary declarations fix the wire type.
        ' Any other declared type, such as bigint, varchar, decimal or date, is typed from the
        ' values. SQL Server sends each column's declared type, so there a bigint column whose
        ' values all fit in 32 bits still goes out as 8 bytes, while here it becomes a 4-byte int.
        Select Case baseT
            Case "int", "integer" : c.Kind = ColKind.Int : c.Size = 4
            Case "bit" : c.Kind = ColKind.Bit
            Case "datetime" : c.Kind = ColKind.DateTime
            Case "nvarchar"
                c.Kind = ColKind.NVarChar : c.Size = If(a1 > 0 AndAlso a1 <= 4000, a1 * 2, -1)
            Case "varbinary"
                c.Kind = ColKind.VarBinary
            Case Else
                TypeFromValues(c, rows, idx)
        End Select
    End Sub

    Private Shared ReadOnly RxCanonDate As New Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$")

    Private Shared Function IsNothingOrNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Shared Sub TypeFromValues(c As ColumnInfo, rows As List(Of Object()), idx As Integer)
        Dim first As Object = Nothing
        Dim allInt32 = True
        For Each r In rows
            Dim v = r(idx)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
            If first Is Nothing Then first = v
            If TypeOf v Is Long Then
                Dim l = CLng(v)
                If l < Integer.MinValue OrElse l > Integer.MaxValue Then allInt32 = False
            End If
        Next
        ' A column with no non-null value goes out as a 4-byte int whatever the expression is. SQL
        ' Server would report the expression's own type.
        If first Is Nothing Then
            c.Kind = ColKind.Int : c.Size = 4
        ElseIf TypeOf first Is Long OrElse TypeOf first Is Integer OrElse TypeOf first Is Short OrElse TypeOf first Is Byte Then
            c.Kind = ColKind.Int : c.Size = If(allInt32, 4, 8)
        ElseIf TypeOf first Is Double OrElse TypeOf first Is Single Then
            c.Kind = ColKind.Float : c.Size = 8
        ElseIf TypeOf first Is Boolean Then
            c.Kind = ColKind.Bit
        ElseIf TypeOf first Is Date Then
            c.Kind = ColKind.DateTime
        ElseIf TypeOf first Is String AndAlso rows.TrueForAll(Function(r) IsNothingOrNull(r(idx)) OrElse (TypeOf r(idx) Is String AndAlso RxCanonDate.IsMatch(CStr(r(idx))))) Then
            c.Kind = ColKind.DateTime      ' e.g. GETDATE() or a date parameter selected back
        ElseIf TypeOf first Is Byte() Then
            c.Kind = ColKind.VarBinary
        Else
            c.Kind = ColKind.NVarChar : c.Size = -1
        End If
    End Sub

    ' ---------------------------------------------------------------- T-SQL -> SQLite
    Public Shared Function StripComments(sql As String) As String
        Dim sb As New StringBuilder(sql.Length)
        Dim i = 0
        While i < sql.Length
            Dim ch = sql(i)
            If ch = "'"c OrElse ch = "["c OrElse ch = """"c Then
                Dim close = If(ch = "["c, "]"c, ch)
                Dim j = i + 1
                While j < sql.Length
                    If sql(j) = close Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = close Then j += 2 : Continue While
                        Exit While
                    End If
                    j += 1
                End While
                j = Math.Min(j, sql.Length - 1)
                sb.Append(sql, i, j - i + 1)
                i = j + 1
            ElseIf ch = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf(0) : i += 1 : End While
            ElseIf ch = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, sql.Length, e + 2)
                sb.Append(" "c)
            Else
                sb.Append(ch) : i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    Private Shared Function SplitGo(sql As String) As List(Of String)
        Dim res As New List(Of String)
        Dim sb As New StringBuilder()
        For Each line In sql.Replace(vbCr, "").Split(CChar(vbLf))
            If Regex.IsMatch(line, "^\s*GO\s*(\d+\s*)?$", RegexOptions.IgnoreCase) Then
                res.Add(sb.ToString()) : sb.Clear()
            Else
                sb.Append(line).Append(vbLf)
            End If
        Next
        res.Add(sb.ToString())
        Return res
    End Function

    ' Splits a batch at ';'.
    Private Shared Function SplitStatements(batch As String) As List(Of String)
        Dim res As New List(Of String)
        If Regex.IsMatch(batch, "^\s*(CREATE|ALTER)\s+(FUNCTION|PROC|PROCEDURE|TRIGGER)\b", RegexOptions.IgnoreCase) Then
            res.Add(batch) : Return res
        End If
        Dim sb As New StringBuilder()
        Dim depth = 0
        Dim i = 0
        While i < batch.Length
            Dim ch = batch(i)
            If ch = "'"c OrElse ch = "["c OrElse ch = """"c Then
                Dim close = If(ch = "["c, "]"c, ch)
                Dim j = i + 1
                While j < batch.Length
                    If batch(j) = close Then
                        If j + 1 < batch.Length AndAlso batch(j + 1) = close Then j += 2 : Continue While
                        Exit While
                    End If
                    j += 1
                End While
                j = Math.Min(j, batch.Length - 1)
                sb.Append(batch, i, j - i + 1)
                i = j + 1
                Continue While
            End If
            If ch = "("c Then depth += 1
            If ch = ")"c Then depth -= 1
            If ch = ";"c AndAlso depth <= 0 Then
                If sb.ToString().Trim() <> "" Then res.Add(sb.ToString().Trim())
                sb.Clear() : i += 1 : depth = 0
                Continue While
            End If
            sb.Append(ch)
            i += 1
        End While
        If sb.ToString().Trim() <> "" Then res.Add(sb.ToString().Trim())
        Return res
    End Function

    ' Replaces string literals by markers so that the rewrites below never touch them.
    Private Shared Function MaskStrings(sql As String, Optional strings As List(Of String) = Nothing) As String
        Dim sb As New StringBuilder()
        Dim i = 0
        While i < sql.Length
            Dim ch = sql(i)
            If ch = "'"c Then
                Dim j = i + 1
                While j < sql.Length
                    If sql(j) = "'"c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 2 : Continue While
                        Exit While
                    End If
                    j += 1
                End While
                j = Math.Min(j, sql.Length - 1)
                Dim lit = sql.Substring(i, j - i + 1)
                ' N'...' is T-SQL's Unicode literal; SQLite strings are Unicode already.
                If sb.Length > 0 AndAlso (sb(sb.Length - 1) = "N"c OrElse sb(sb.Length - 1) = "n"c) AndAlso
                   (sb.Length = 1 OrElse Not (Char.IsLetterOrDigit(sb(sb.Length - 2)) OrElse sb(sb.Length - 2) = "_"c)) Then
                    sb.Length -= 1
                End If
                If strings Is Nothing Then
                    sb.Append("''")
                Else
                    sb.Append(ChrW(1)).Append(strings.Count).Append(ChrW(2))
                    strings.Add(lit)
                End If
                i = j + 1
            ElseIf ch = "["c Then
                Dim j = sql.IndexOf("]"c, i)
                If j < 0 Then j = sql.Length - 1
                sb.Append(sql, i, j - i + 1) : i = j + 1
            Else
                sb.Append(ch) : i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    Private Const RO As RegexOptions = RegexOptions.IgnoreCase

    Public Function Rewrite(sql As String) As String
        Dim strings As New List(Of String)
        Dim s = MaskStrings(sql, strings)
        s = SubstituteFunctions(s)
        s = Regex.Replace(s, "(\[dbo\]|\bdbo)\s*\.\s*(?=[\[\w])", "", RO)
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", RO)
        s = Regex.Replace(s, "\(\s*max\s*\)", "(2147483647)", RO)
        s = Regex.Replace(s, "^\s*INSERT\s+(?!INTO\b)", "INSERT INTO ", RO)
        s = Regex.Replace(s, "(?<!@)@\w+", Function(m) m.Value.ToLowerInvariant())
        Return Regex.Replace(s, ChrW(1) & "(\d+)" & ChrW(2), Function(m) strings(Integer.Parse(m.Groups(1).Value)))
    End Function

    ' dbo.F(args) -> (body of F with its parameters replaced by the arguments)
    Private Function SubstituteFunctions(s As String) As String
        If _functions.Count = 0 Then Return s
        For pass = 1 To 5
            Dim changed = False
            Dim rx As New Regex("(\[dbo\]|\bdbo)\s*\.\s*(\[(?<n>[^\]]+)\]|(?<n>\w+))\s*\(", RO)
            Dim pos = 0
            While True
                Dim m = rx.Match(s, pos)
                If Not m.Success Then Exit While
                Dim f As UserFunction = Nothing
                If Not _functions.TryGetValue(m.Groups("n").Value, f) Then pos = m.Index + m.Length : Continue While
                ' find the arguments up to the matching parenthesis
                Dim depth = 1, j = m.Index + m.Length, argStart = j
                Dim args As New List(Of String)
                While j < s.Length AndAlso depth > 0
                    Dim ch = s(j)
                    If ch = "("c Then depth += 1
                    If ch = ")"c Then depth -= 1
                    If (ch = ","c AndAlso depth = 1) OrElse depth = 0 Then
                        args.Add(s.Substring(argStart, j - argStart).Trim()) : argStart = j + 1
                    End If
                    j += 1
                End While
                If args.Count = 1 AndAlso args(0) = "" Then args.Clear()
                Dim body = f.Body
                For k = 0 To f.Params.Count - 1
                    Dim a = If(k < args.Count, args(k), "NULL")
                    body = Regex.Replace(body, Regex.Escape(f.Params(k)) & "\b", "(" & a.Replace("$", "$$") & ")", RO)
                Next
                Dim repl = "(" & body & ")"
                s = s.Substring(0, m.Index) & repl & s.Substring(j)
                pos = m.Index + repl.Length
                changed = True
            End While
            If Not changed Then Exit For
        Next
        Return s
    End Function

    ' CREATE FUNCTION dbo.F(@a int, ...) RETURNS type AS BEGIN RETURN (SELECT ...) END
    ' or ... BEGIN DECLARE @r type; SELECT @r = expr FROM ...; RETURN @r END
    Private Sub CreateFunction(sql As String)
        Dim m = Regex.Match(sql, "^CREATE\s+FUNCTION\s+(\[(?<n>[^\]]+)\]|(?<n>\w+))\s*\((?<p>[^)]*(\([^)]*\)[^)]*)*)\)\s*RETURNS\s+.*?\bAS\s+(?<b>.*)$", RO Or RegexOptions.Singleline)
        If Not m.Success Then Throw New SqlStandInException("CREATE FUNCTION form not supported")
        Dim ps As New List(Of String)
        For Each pm As Match In Regex.Matches(m.Groups("p").Value, "@\w+")
            ps.Add(pm.Value.ToLowerInvariant())
        Next
        Dim b = m.Groups("b").Value.Trim()
        b = Regex.Replace(b, "^BEGIN\b", "", RO)
        b = Regex.Replace(b, "\bEND\s*;?\s*$", "", RO).Trim()
        Dim body As String
        Dim ret = Regex.Match(b, "\bRETURN\s+(?<e>.*?)\s*;?\s*$", RO Or RegexOptions.Singleline)
        If Not ret.Success Then Throw New SqlStandInException("CREATE FUNCTION without RETURN")
        Dim e = ret.Groups("e").Value.Trim()
        Dim sel = Regex.Match(b, "\bSELECT\s+" & Regex.Escape(e) & "\s*=\s*(?<rest>.*?)(;|\s*\bRETURN\b)", RO Or RegexOptions.Singleline)
        If e.StartsWith("@") AndAlso sel.Success Then
            body = "SELECT " & sel.Groups("rest").Value.Trim()
        Else
            body = e
            If body.StartsWith("(") AndAlso body.EndsWith(")") Then body = body.Substring(1, body.Length - 2).Trim()
        End If
        Using cmd As New SqliteCommand("INSERT OR REPLACE INTO __standin_functions (name, params, body) VALUES (@n, @p, @b)", _conn)
            cmd.Parameters.AddWithValue("@n", m.Groups("n").Value)
            cmd.Parameters.AddWithValue("@p", String.Join(",", ps))
            cmd.Parameters.AddWithValue("@b", body)
            cmd.ExecuteNonQuery()
        End Using
        LoadFunctions()
    End Sub

    ' IDENTITY(1,1) -> INTEGER PRIMARY KEY AUTOINCREMENT (dropping a separate primary key on it), [type] -> type.
    Private Function RewriteCreateTable(sql As String) As String
        Dim open = sql.IndexOf("("c)
        Dim close = sql.LastIndexOf(")"c)
        If open < 0 OrElse close < open Then Return sql
        Dim parts As New List(Of String)
        Dim depth = 0, start = open + 1
        For i = open + 1 To close - 1
            Dim ch = sql(i)
            If ch = "("c Then depth += 1
            If ch = ")"c Then depth -= 1
            If ch = ","c AndAlso depth = 0 Then parts.Add(sql.Substring(start, i - start).Trim()) : start = i + 1
        Next
        parts.Add(sql.Substring(start, close - start).Trim())
        Dim identityCol As String = Nothing
        Dim outParts As New List(Of String)
        For Each p In parts
            If Regex.IsMatch(p, "^(CONSTRAINT|PRIMARY|UNIQUE|FOREIGN|CHECK|INDEX)\b", RO) Then
                outParts.Add(p) : Continue For
            End If
            Dim cm = Regex.Match(p, "^(?<n>\[[^\]]+\]|""[^""]+""|\w+)\s+(?<t>\[[^\]]+\]|\w+)(?<a>\s*\([^)]*\))?(?<r>.*)$", RO Or RegexOptions.Singleline)
            If Not cm.Success Then outParts.Add(p) : Continue For
            Dim name = cm.Groups("n").Value, ty = Unq(cm.Groups("t").Value) & cm.Groups("a").Value, rest = cm.Groups("r").Value
            If Regex.IsMatch(rest, "\bIDENTITY\b", RO) Then
                identityCol = Unq(name)
                rest = Regex.Replace(rest, "\bIDENTITY\s*(\(\s*-?\d+\s*,\s*-?\d+\s*\))?", "", RO)
                rest = Regex.Replace(rest, "\bPRIMARY\s+KEY\b", "", RO)
                outParts.Add(name & " INTEGER PRIMARY KEY AUTOINCREMENT " & rest.Trim())
            Else
                outParts.Add(name & " " & ty & " " & rest.Trim())
            End If
        Next
        If identityCol IsNot Nothing Then
            outParts.RemoveAll(Function(p) Regex.IsMatch(p, "^(CONSTRAINT\s+\S+\s+)?PRIMARY\s+KEY\s*\(\s*\[?" & Regex.Escape(identityCol) & "\]?\s*(ASC|DESC)?\s*\)\s*$", RO))
        End If
        Return sql.Substring(0, open + 1) & vbLf & "  " & String.Join("," & vbLf & "  ", outParts) & vbLf & ")"
    End Function

    ' ---------------------------------------------------------------- values
    Public Shared Function FormatDate(d As Date) As String
        Return d.ToString(DateFormat, CultureInfo.InvariantCulture)
    End Function

    ' SQL Server's datetime keeps 1/300 s: store what it would store.
    Public Shared Function RoundDateTime(d As Date) As Date
        Dim t300 = Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond)
        Dim ms = Math.Round(t300 * 1000.0 / 300.0)
        Return d.Date.AddMilliseconds(ms)
    End Function

    Public Shared Function ToDate(v As Object) As Date
        If TypeOf v Is Date Then Return CDate(v)
        If TypeOf v Is String Then Return Date.Parse(CStr(v), CultureInfo.InvariantCulture)
        If TypeOf v Is Double OrElse TypeOf v Is Long Then Return Date.FromOADate(Convert.ToDouble(v) - 2415018.5)   ' julian day
        Return Convert.ToDateTime(v, CultureInfo.InvariantCulture)
    End Function
End Class

' ---------------------------------------------------------------- T-SQL built-in functions
<SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class FnGetDate
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        ' GETDATE here yields text from the local clock, rounded to datetime precision. Its column
        ' is typed datetime only when every value matches the canonical pattern. SQL Server's
        ' GETDATE returns a datetime value.
        Return SqlEngine.FormatDate(SqlEngine.RoundDateTime(Date.Now))
    End Function
End Class
