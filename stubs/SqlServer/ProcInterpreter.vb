' Stands in for SQL Server: one client session over a SQLite file; runs T-SQL batches and stored procedures.

''' <summary>One result of a batch: a row set, a row count, or an error.</summary>
Friend Class ResultItem
    Public Cols As List(Of ColInfo)
    Public Rows As List(Of Object())
    Public Cmd As Integer
    Public Count As Long = -1
    Public ErrorText As String
    Public ErrorNumber As Integer
End Class

Friend Class ColInfo
    Public Name As String
    Public Type As SqlType
End Class

''' <summary>A parsed T-SQL statement.</summary>
Friend Class Stmt
    Public Kind As String
    Public Toks As New List(Of Tok)
    Public Body As New List(Of Stmt)
    Public ElseS As Stmt
End Class

Friend Class SqlError
    Inherits Exception
    Public Number As Integer
    Public Sub New(msg As String, Optional num As Integer = 50000)
        MyBase.New(msg)
        Number = num
    End Sub
End Class

Friend Class ReturnSignal
    Inherits Exception
End Class

''' <summary>A client session: its SQLite connection, transaction depth and the batch interpreter.</summary>
Friend Class SqlSession
    Public Const VersionText As String = "Microsoft SQL Server 2008 (SP1) - 10.0.1600.0 (X64) stand-in over SQLite"
    Public Shared DataFolder As String
    Private Shared ReadOnly TypeCache As New Dictionary(Of String, Dictionary(Of String, SqlType))(StringComparer.OrdinalIgnoreCase)

    Public DbName As String
    Public Db As SqliteConnection
    Public TranCount As Integer
    Public NoCount As Boolean
    Private mIdentity As Object = DBNull.Value
    Private mRowCount As Long
    Private mResults As List(Of ResultItem)

    Public Sub New(dbName As String)
        Me.DbName = If(String.IsNullOrEmpty(dbName), "master", dbName)
        Dim file = Path.Combine(DataFolder, Me.DbName & ".sqlite")
        Db = New SqliteConnection("Data Source=" & file & ";Version=3;Journal Mode=Default")
        Db.Open()
        NonQuery("PRAGMA busy_timeout=30000")
        ' a new file gets write-ahead logging (readers never wait) and the stand-in's own tables
        If Query("SELECT 1 FROM sqlite_master WHERE name = '__viewcols'").Count = 0 Then
            NonQuery("PRAGMA journal_mode=WAL")
            NonQuery("CREATE TABLE IF NOT EXISTS __procs (name TEXT PRIMARY KEY COLLATE NOCASE, def TEXT)")
            NonQuery("CREATE TABLE IF NOT EXISTS __constraints (name TEXT COLLATE NOCASE, tbl TEXT COLLATE NOCASE, col TEXT COLLATE NOCASE, kind TEXT)")
            NonQuery("CREATE TABLE IF NOT EXISTS __viewcols (view TEXT COLLATE NOCASE, col TEXT COLLATE NOCASE, type TEXT)")
        End If
    End Sub

    Public Sub Close()
        Try
            If TranCount > 0 Then NonQuery("ROLLBACK")
        Catch
        End Try
        Db.Close()
    End Sub

    '---------------------------------------------------------------- small helpers
    Public Function NonQuery(sql As String, ParamArray args As Object()) As Integer
        Using cmd As New SqliteCommand(sql, Db)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Query(sql As String, ParamArray args As Object()) As List(Of Object())
        Dim r As New List(Of Object())
        Using cmd As New SqliteCommand(sql, Db)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    Dim row(rd.FieldCount - 1) As Object
                    For i = 0 To rd.FieldCount - 1
                        row(i) = SafeValue(rd, i)
                    Next
                    r.Add(row)
                End While
            End Using
        End Using
        Return r
    End Function

    Private Shared Function SafeValue(rd As SqliteDataReader, i As Integer) As Object
        Try
            Return rd.GetValue(i)
        Catch
            Try
                Return rd.GetString(i)
            Catch
                Return DBNull.Value
            End Try
        End Try
    End Function

    ''' <summary>Declared SQL Server type of a column name, looked up over all tables and views.</summary>
    Public Function ColumnType(name As String) As SqlType
        Dim map As Dictionary(Of String, SqlType) = Nothing
        SyncLock TypeCache
            If Not TypeCache.TryGetValue(DbName, map) Then
                map = New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
                For Each c In Query("SELECT col, name FROM __constraints WHERE kind = 'I'")
                    If Not map.ContainsKey(CStr(c(0))) Then map(CStr(c(0))) = SqlType.Parse(CStr(c(1)))
                Next
                For Each c In Query("SELECT p.name, p.type FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type IN ('table','view') AND m.name NOT LIKE 'sqlite%' AND m.name NOT LIKE '\_\_%' ESCAPE '\' ORDER BY m.type, m.rowid")
                    Dim ty = SqlType.Parse(CStr(c(1)))
                    If ty IsNot Nothing AndAlso Not map.ContainsKey(CStr(c(0))) Then map(CStr(c(0))) = ty
                Next
                For Each v In Query("SELECT col, type FROM __viewcols")
                    If Not map.ContainsKey(CStr(v(0))) Then map(CStr(v(0))) = SqlType.Parse(CStr(v(1)))
                Next
                TypeCache(DbName) = map
            End If
        End SyncLock
        Dim r As SqlType = Nothing
        map.TryGetValue(name, r)
        Return r
    End Function

    Public Sub SchemaChanged()
        SyncLock TypeCache
            TypeCache.Remove(DbName)
        End SyncLock
    End Sub

    '---------------------------------------------------------------- values
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    ''' <summary>A .NET value in the form SQLite stores.</summary>
    Public Shared Function ToDb(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return CDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v)
        Return v
    End Function

    ''' <summary>Converts a value to a declared type, in SQLite form (as an assignment in T-SQL does).</summary>
    Public Shared Function Coerce(v As Object, t As SqlType) As Object
        v = ToDb(v)
        If TypeOf v Is DBNull OrElse t Is Nothing Then Return v
        Select Case t.Name
            Case "int", "smallint", "tinyint", "bigint", "bit"
                Dim d As Double
                If TypeOf v Is Long Then d = CLng(v) Else If TypeOf v Is Double Then d = CDbl(v) Else d = ParseNumber(v)
                If t.Name = "bit" Then Return If(d <> 0, 1L, 0L)
                ' Values are not range-checked against the declared type, so a smallint variable
                ' assigned 40000 keeps 40000 here, where SQL Server raises an arithmetic overflow
                ' error.
                Return CLng(Math.Truncate(d))
            Case "money", "decimal", "float", "real"
                Dim d As Double = If(TypeOf v Is Long OrElse TypeOf v Is Double, Convert.ToDouble(v), ParseNumber(v))
                If t.Name = "money" Then d = Math.Round(d, 4)
                If t.Name = "decimal" Then d = Math.Round(d, t.Scale)
                Return d
            Case "datetime"
                Return ParseDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
            Case "uniqueidentifier"
                Return New Guid(CStr(v)).ToString().ToUpperInvariant()
            Case "varbinary"
                If TypeOf v Is Byte() Then Return v
                Return Encoding.UTF8.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
            Case Else
                If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
                Dim s = If(TypeOf v Is Double, CDbl(v).ToString("0.############", CultureInfo.InvariantCulture), Convert.ToString(v, CultureInfo.InvariantCulture))
                If t.Size > 0 AndAlso t.Size < Integer.MaxValue AndAlso s.Length > t.Size Then s = s.Substring(0, t.Size)
                Return s
        End Select
    End Function

    Public Shared Function ParseNumber(v As Object) As Double
        Dim s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
        Dim d As Double
        If s = "" Then Return 0
        If Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
        If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1
        If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0
        Throw New SqlError("Conversion failed when converting the value '" & s & "' to a number.", 245)
    End Function

    Public Shared Function ParseDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return New DateTime(1900, 1, 1).AddDays(Convert.ToDouble(v))
        Dim s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
        Dim d As DateTime
        Dim fmts = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyyMMdd", "yyyy-MM-dd HH:mm", "MM/dd/yyyy", "M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "yyyy.MM.dd", "yyyy/MM/dd"}
        If DateTime.TryParseExact(s, fmts, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Throw New SqlError("Conversion failed when converting date and/or time from character string.", 241)
    End Function

    '---------------------------------------------------------------- batch entry points
    ''' <summary>Runs a T-SQL batch with the given parameters (sp_executesql) and returns its results.</summary>
    Public Function Execute(sql As String, params As Dictionary(Of String, Variable)) As List(Of ResultItem)
        mResults = New List(Of ResultItem)
        Dim scope = If(params, New Dictionary(Of String, Variable)())
        Try
            Dim toks = Translator.Lex(sql)
            Dim pos = 0
            Dim stmts As New List(Of Stmt)
            While pos < toks.Count
                Dim s = ParseStatement(toks, pos)
                If s IsNot Nothing Then stmts.Add(s)
            End While
            For Each s In stmts
                ExecStmt(s, scope)
            Next
        Catch ex As ReturnSignal
        Catch ex As Exception
            AddError(ex)
        End Try
        Return mResults
    End Function

    ''' <summary>Runs a stored procedure called by name (RPC or EXEC).</summary>
    Public Function ExecuteProc(name As String, args As List(Of KeyValuePair(Of String, Variable))) As List(Of ResultItem)
        mResults = New List(Of ResultItem)
        Try
            CallProc(name, args)
        Catch ex As Exception
            AddError(ex)
        End Try
        Return mResults
    End Function

    Private Sub AddError(ex As Exception)
        Dim num = If(TypeOf ex Is SqlError, CType(ex, SqlError).Number, 50000)
        Dim msg = ex.Message
        If TypeOf ex Is SqliteException Then
            msg = msg.Replace("SQLite error" & vbCrLf, "").Replace("SQLite error" & vbLf, "").Trim()
            If msg.Contains("no such table") Then num = 208
            If msg.Contains("no such column") Then num = 207
            If msg.Contains("UNIQUE constraint") OrElse msg.Contains("not unique") Then num = 2627
        End If
        Console.Error.WriteLine("error: " & msg)
        mResults.Add(New ResultItem With {.ErrorText = msg, .ErrorNumber = num})
    End Sub

    Public Sub BeginTran()
        If TranCount = 0 Then NonQuery("BEGIN IMMEDIATE")
        TranCount += 1
    End Sub

    Public Sub CommitTran()
        If TranCount = 0 Then Throw New SqlError("The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3902)
        TranCount -= 1
        If TranCount = 0 Then NonQuery("COMMIT")
    End Sub

    Public Sub RollbackTran()
        If TranCount = 0 Then Throw New SqlError("The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3903)
        TranCount = 0
        NonQuery("ROLLBACK")
        SchemaChanged()
    End Sub

    '---------------------------------------------------------------- parser
    Private Shared Function IsStarter(k As Tok) As Boolean
        Return k.Kind = TK.Word AndAlso Array.IndexOf(Translator.Starters, k.Text.ToLowerInvariant()) >= 0
    End Function

    ''' <summary>Reads one statement (with its nested statements) from toks at pos.</summary>
    Public Shared Function ParseStatement(toks As List(Of Tok), ByRef pos As Integer) As Stmt
        While pos < toks.Count AndAlso toks(pos).IsOp(";")
            pos += 1
        End While
        If pos >= toks.Count Then Return Nothing
        Dim k = toks(pos)
        Dim s As New Stmt
        If k.IsWord("if", "while") Then
            s.Kind = k.Text.ToLowerInvariant()
            pos += 1
            s.Toks = ReadUntilStarter(toks, pos, True)
            Dim body = ParseStatement(toks, pos)
            If body IsNot Nothing Then s.Body.Add(body)
            Dim p2 = pos
            While p2 < toks.Count AndAlso toks(p2).IsOp(";") : p2 += 1 : End While
            If s.Kind = "if" AndAlso p2 < toks.Count AndAlso toks(p2).IsWord("else") Then
                pos = p2 + 1
                s.ElseS = ParseStatement(toks, pos)
            End If
            Return s
        End If
        If k.IsWord("begin") Then
            If pos + 1 < toks.Count AndAlso toks(pos + 1).IsWord("tran", "transaction") Then
                s.Kind = "begintran" : pos += 2
                If pos < toks.Count AndAlso (toks(pos).Kind = TK.Word AndAlso Not IsStarter(toks(pos)) OrElse toks(pos).Kind = TK.Ident) Then pos += 1
                Return s
            End If
            If pos + 1 < toks.Count AndAlso toks(pos + 1).IsWord("try", "catch") Then
                pos += 2 : s.Kind = "block"
            Else
                pos += 1 : s.Kind = "block"
            End If
            While pos < toks.Count AndAlso Not toks(pos).IsWord("end")
                Dim c = ParseStatement(toks, pos)
                If c IsNot Nothing Then s.Body.Add(c)
                While pos < toks.Count AndAlso toks(pos).IsOp(";") : pos += 1 : End While
            End While
            pos += 1
            If pos < toks.Count AndAlso toks(pos).IsWord("try", "catch") Then pos += 1
            Return s
        End If
        If k.IsWord("commit", "rollback") Then
            s.Kind = k.Text.ToLowerInvariant() : pos += 1
            While pos < toks.Count AndAlso (toks(pos).IsWord("tran", "transaction", "work") OrElse toks(pos).Kind = TK.Ident OrElse (toks(pos).Kind = TK.Word AndAlso Not IsStarter(toks(pos))))
                pos += 1
            End While
            Return s
        End If
        If k.IsWord("create", "alter") Then
            Dim j = pos + 1
            If j + 1 < toks.Count AndAlso toks(j).IsWord("or") Then j += 2
            If j < toks.Count AndAlso toks(j).IsWord("procedure", "proc", "view", "function", "trigger") Then
                ' the rest of the batch belongs to it
                s.Kind = "sql"
                s.Toks = toks.GetRange(pos, toks.Count - pos)
                pos = toks.Count
                Return s
            End If
        End If
        If k.IsWord("declare") Then
            s.Kind = "declare" : pos += 1
            s.Toks = ReadUntilStarter(toks, pos, False)
            Return s
        End If
        If k.IsWord("set") AndAlso pos + 1 < toks.Count AndAlso toks(pos + 1).Kind = TK.Var Then
            s.Kind = "setvar" : pos += 1
            s.Toks = ReadUntilStarter(toks, pos, False)
            Return s
        End If
        If k.IsWord("set") Then
            s.Kind = "setoption" : pos += 1
            s.Toks = ReadUntilStarter(toks, pos, False)
            Return s
        End If
        If k.IsWord("return") Then
            s.Kind = "return" : pos += 1
            s.Toks = ReadUntilStarter(toks, pos, False)
            Return s
        End If
        If k.IsWord("exec", "execute", "print", "raiserror", "use", "dbcc", "checkpoint", "grant", "break", "continue") Then
            s.Kind = k.Text.ToLowerInvariant()
            If s.Kind = "execute" Then s.Kind = "exec"
            pos += 1
            s.Toks = ReadUntilStarter(toks, pos, False)
            Return s
        End If
        If k.IsWord("else", "end") Then
            ' stray keyword: skip it
            pos += 1
            Return Nothing
        End If
        s.Kind = "sql"
        s.Toks = ReadGeneric(toks, pos)
        If s.Toks.Count > 0 AndAlso s.Toks(0).IsWord("select") AndAlso s.Toks.Count > 2 Then
            Dim f = ListStart(s.Toks)
            If f + 1 < s.Toks.Count AndAlso s.Toks(f).Kind = TK.Var AndAlso f + 1 < s.Toks.Count AndAlso s.Toks(f + 1).IsOp("=") Then s.Kind = "selassign"
        End If
        Return s
    End Function

    ''' <summary>Index of the first select item, after DISTINCT and TOP n.</summary>
    Private Shared Function ListStart(toks As List(Of Tok)) As Integer
        Dim f = 1
        If f < toks.Count AndAlso toks(f).IsWord("distinct", "all") Then f += 1
        If f + 1 < toks.Count AndAlso toks(f).IsWord("top") Then f = If(toks(f + 1).IsOp("("), Translator.CloseParen(toks, f + 1) + 1, f + 2)
        Return f
    End Function

    Private Shared Function ReadUntilStarter(toks As List(Of Tok), ByRef pos As Integer, isCondition As Boolean) As List(Of Tok)
        Dim r As New List(Of Tok), d = 0, cased = 0
        While pos < toks.Count
            Dim k = toks(pos)
            If k.IsOp("(") Then d += 1
            If k.IsOp(")") Then d -= 1
            If k.IsWord("case") Then cased += 1
            If d = 0 AndAlso cased = 0 AndAlso (IsStarter(k) OrElse k.IsOp(";")) AndAlso r.Count > 0 Then Exit While
            If k.IsWord("end") AndAlso cased > 0 Then cased -= 1
            r.Add(k) : pos += 1
        End While
        Return r
    End Function

    ''' <summary>A DML/DDL/SELECT statement: up to the next statement keyword at depth 0.</summary>
    Private Shared Function ReadGeneric(toks As List(Of Tok), ByRef pos As Integer) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim first = toks(pos).Text.ToLowerInvariant()
        Dim d = 0, cased = 0, sawSet = False, sawValues = False, sawSelect = False
        r.Add(toks(pos)) : pos += 1
        While pos < toks.Count
            Dim k = toks(pos)
            If k.IsOp("(") Then d += 1
            If k.IsOp(")") Then d -= 1
            If k.IsWord("case") Then cased += 1
            If k.IsWord("end") AndAlso cased > 0 Then
                cased -= 1 : r.Add(k) : pos += 1 : Continue While
            End If
            If d = 0 AndAlso k.IsOp(";") Then pos += 1 : Exit While
            If d = 0 AndAlso cased = 0 AndAlso IsStarter(k) Then
                Dim prev = r(r.Count - 1)
                Dim kw = k.Text.ToLowerInvariant()
                Dim keep = False
                Select Case kw
                    Case "select"
                        keep = prev.IsWord("union", "all", "except", "intersect") OrElse (first = "insert" AndAlso Not sawValues AndAlso Not sawSelect)
                        If keep AndAlso first = "insert" Then sawSelect = True
                    Case "set"
                        keep = first = "update" AndAlso Not sawSet
                        sawSet = True
                    Case "delete", "update"
                        keep = prev.IsWord("on")
                    Case "drop", "alter"
                        keep = first = "alter"
                    Case "if"
                        keep = prev.IsWord("table", "index", "view", "procedure", "proc", "column", "constraint")
                End Select
                If Not keep Then Exit While
            End If
            If k.IsWord("values") Then sawValues = True
            r.Add(k) : pos += 1
        End While
        Return r
    End Function

    '---------------------------------------------------------------- interpreter
    Private Sub ExecStmt(s As Stmt, scope As Dictionary(Of String, Variable))
        Select Case s.Kind
            Case "block"
                For Each c In s.Body
                    ExecStmt(c, scope)
                Next
            Case "if"
                If Truth(s.Toks, scope) Then
                    For Each c In s.Body : ExecStmt(c, scope) : Next
                ElseIf s.ElseS IsNot Nothing Then
                    ExecStmt(s.ElseS, scope)
                End If
            Case "while"
                Dim guard = 0
                While Truth(s.Toks, scope)
                    For Each c In s.Body : ExecStmt(c, scope) : Next
                    guard += 1
                    ' SQL Server puts no cap on WHILE iterations, but this stub raises error 50000
                    ' once the body has run more than 1,000,000 times.
                    If guard > 1000000 Then Throw New SqlError("WHILE loop did not end.")
                End While
            Case "declare"
                For Each part In Translator.SplitCommas(s.Toks, 0, s.Toks.Count)
                    If part.Count < 2 OrElse part(0).Kind <> TK.Var Then Continue For
                    Dim eq = part.FindIndex(Function(x) x.IsOp("="))
                    Dim typeToks = part.GetRange(1, If(eq > 0, eq, part.Count) - 1).Where(Function(x) Not x.IsWord("as")).ToList()
                    Dim ty = SqlType.Parse(Translator.Render(typeToks).Replace(" ", "").Replace("""", ""))
                    Dim v As New Variable(ty)
                    If eq > 0 Then v.Value = Coerce(Scalar(part.GetRange(eq + 1, part.Count - eq - 1), scope), ty)
                    scope(part(0).Text) = v
                Next
            Case "setvar"
                Dim name = s.Toks(0).Text
                Dim v As Variable = Nothing
                If Not scope.TryGetValue(name, v) Then Throw New SqlError("Must declare the scalar variable """ & name & """.", 137)
                Dim op = s.Toks(1).Text
                Dim expr = s.Toks.GetRange(2, s.Toks.Count - 2)
                If op.Length = 2 Then
                    ' SET @v += x
                    expr.InsertRange(0, {New Tok(TK.Var, name), New Tok(TK.Op, op.Substring(0, 1))})
                End If
                v.Value = Coerce(Scalar(expr, scope), v.Type)
            Case "setoption"
                ' Only NOCOUNT is applied. Every other SET option, such as ANSI_NULLS or
                ' XACT_ABORT, is parsed and ignored, where SQL Server applies it to the session.
                If s.Toks.Count >= 2 AndAlso s.Toks(0).IsWord("nocount") Then NoCount = s.Toks(1).IsWord("on")
            Case "return"
                ' The expression after RETURN is dropped, so RETURN 5 gives no status. In SQL
                ' Server it ends the procedure with that integer as its return status.
                Throw New ReturnSignal()
            Case "begintran" : BeginTran()
            Case "commit" : CommitTran()
            Case "rollback" : RollbackTran()
            ' These run as no-ops. PRINT sends no message to the client. BREAK and CONTINUE
            ' neither leave nor restart the enclosing WHILE as they do in SQL Server, so the rest
            ' of the loop body still runs.
            Case "print", "use", "dbcc", "checkpoint", "grant", "break", "continue"
            Case "raiserror"
                Dim m = s.Toks.FirstOrDefault(Function(x) x.Kind = TK.Str)
                ' Every RAISERROR throws error 50000 with the first string literal as its text,
                ' whatever its severity and without substituting its arguments. In SQL Server a
                ' severity of 10 or less only sends an informational message and raises no error.
                Throw New SqlError(If(m Is Nothing, "Error raised.", m.Text))
            Case "exec" : ExecCall(s.Toks, scope)
            Case "selassign" : SelectAssign(s.Toks, scope)
            Case "sql" : RunSql(s.Toks, scope)
        End Select
    End Sub

    Private Function Truth(cond As List(Of Tok), scope As Dictionary(Of String, Variable)) As Boolean
        Dim e As New List(Of Tok)(Translator.Lex("CASE WHEN"))
        e.AddRange(cond)
        e.AddRange(Translator.Lex("THEN 1 ELSE 0 END"))
        Dim v = Scalar(e, scope)
        Return Not TypeOf v Is DBNull AndAlso Convert.ToInt64(v) = 1
    End Function

    ''' <summary>Value of one expression (SELECT expr).</summary>
    Public Function Scalar(expr As List(Of Tok), scope As Dictionary(Of String, Variable)) As Object
        Dim q As New List(Of Tok) From {New Tok(TK.Word, "SELECT")}
        q.AddRange(expr)
        Dim r = RunQuery(q, scope, False)
        If r.Rows.Count = 0 Then Return DBNull.Value
        Return ToDb(r.Rows(0)(0))
    End Function

    Private Sub SelectAssign(toks As List(Of Tok), scope As Dictionary(Of String, Variable))
        ' SELECT @a = x, @b = y FROM ...  -> SELECT x, y FROM ...; the last row wins
        Dim endList = toks.Count, d = 0
        For i = 1 To toks.Count - 1
            If toks(i).IsOp("(") Then d += 1
            If toks(i).IsOp(")") Then d -= 1
            If d = 0 AndAlso toks(i).IsWord("from", "where", "group", "order", "having", "union") Then endList = i : Exit For
        Next
        Dim targets As New List(Of String)
        Dim q As New List(Of Tok) From {toks(0)}
        Dim startAt = ListStart(toks)
        q.AddRange(toks.GetRange(1, startAt - 1))
        For Each item In Translator.SplitCommas(toks, startAt, endList)
            If targets.Count > 0 Then q.Add(New Tok(TK.Op, ","))
            targets.Add(item(0).Text)
            q.AddRange(item.GetRange(2, item.Count - 2))
        Next
        q.AddRange(toks.GetRange(endList, toks.Count - endList))
        Dim r = RunQuery(q, scope, False)
        For Each row In r.Rows
            For i = 0 To targets.Count - 1
                Dim v As Variable = Nothing
                If Not scope.TryGetValue(targets(i), v) Then Throw New SqlError("Must declare the scalar variable """ & targets(i) & """.", 137)
                v.Value = Coerce(row(i), v.Type)
            Next
        Next
        mRowCount = r.Rows.Count
    End Sub

    ''' <summary>EXEC proc args / EXEC sp_executesql / EXEC ('sql').</summary>
    Private Sub ExecCall(toks As List(Of Tok), scope As Dictionary(Of String, Variable))
        If toks.Count = 0 Then Return
        If toks(0).IsOp("(") Then
            Dim sqlText = Convert.ToString(Scalar(toks.GetRange(1, Translator.CloseParen(toks, 0) - 1), scope))
            mResults.AddRange(New Nested(Me).Run(sqlText, Nothing))
            Return
        End If
        Dim retVar As String = Nothing, p = 0
        If toks(0).Kind = TK.Var AndAlso toks.Count > 1 AndAlso toks(1).IsOp("=") Then retVar = toks(0).Text : p = 2
        ' [db.][dbo.]name
        Dim name = toks(p).Text
        p += 1
        While p + 1 < toks.Count AndAlso toks(p).IsOp(".")
            name = toks(p + 1).Text : p += 2
        End While
        Dim args As New List(Of KeyValuePair(Of String, Variable))
        For Each a In Translator.SplitCommas(toks, p, toks.Count)
            If a.Count = 0 Then Continue For
            Dim pname As String = Nothing
            If a.Count > 2 AndAlso a(0).Kind = TK.Var AndAlso a(1).IsOp("=") Then pname = a(0).Text : a = a.GetRange(2, a.Count - 2)
            If a.Count > 1 AndAlso a(a.Count - 1).IsWord("output", "out") Then a = a.GetRange(0, a.Count - 1)
            Dim ty As SqlType = Nothing
            If a.Count = 1 AndAlso a(0).Kind = TK.Var AndAlso scope.ContainsKey(a(0).Text) Then ty = scope(a(0).Text).Type
            Dim tr As New Translator(Me, scope)
            If ty Is Nothing Then ty = tr.ExprType(a)
            Dim v = If(a.Count = 1 AndAlso a(0).Kind = TK.Word AndAlso Not a(0).IsWord("null", "default"), CObj(a(0).Text), Scalar(a, scope))
            args.Add(New KeyValuePair(Of String, Variable)(pname, New Variable(If(ty, SqlType.Parse("nvarchar")), v)))
        Next
        CallProc(name, args)
        ' EXEC @status = proc: the procedures return no status of their own
        If retVar IsNot Nothing AndAlso scope.ContainsKey(retVar) Then scope(retVar).Value = 0L
    End Sub

    ''' <summary>Runs a nested batch (EXEC of a string, sp_executesql) in its own scope on the same session.</summary>
    Friend Class Nested
        Private ReadOnly mOwner As SqlSession
        Public Sub New(owner As SqlSession)
            mOwner = owner
        End Sub
        Public Function Run(sql As String, params As Dictionary(Of String, Variable)) As List(Of ResultItem)
            Dim saved = mOwner.mResults
            Try
                Dim r = mOwner.Execute(sql, params)
                Dim err = r.FirstOrDefault(Function(x) x.ErrorText IsNot Nothing)
                If err IsNot Nothing Then
                    r.Remove(err)
                    saved.AddRange(r)
                    mOwner.mResults = saved
                    Throw New SqlError(err.ErrorText, err.ErrorNumber)
                End If
                Return r
            Finally
                mOwner.mResults = saved
            End Try
        End Function
    End Class

    Private Sub CallProc(name As String, args As List(Of KeyValuePair(Of String, Variable)))
        Dim low = name.ToLowerInvariant()
        If low = "sp_executesql" Then
            ' The parameter definition string in the second argument is skipped, so each parameter
            ' takes the type of the value passed rather than its declared type. Values passed by
            ' position, without @name =, are dropped, unlike SQL Server, which matches them to the
            ' definitions in order.
            Dim sqlText = CStr(args(0).Value.Value)
            Dim ps As New Dictionary(Of String, Variable)
            For i = 2 To args.Count - 1
                If args(i).Key IsNot Nothing Then ps(args(i).Key.ToLowerInvariant()) = args(i).Value
            Next
            mResults.AddRange(New Nested(Me).Run(sqlText, ps))
            Return
        End If
        If low = "sp_rename" Then
            Rename(CStr(args(0).Value.Value), CStr(args(1).Value.Value), If(args.Count > 2, CStr(args(2).Value.Value), "OBJECT"))
            Return
        End If
        If low = "sp_databases" Then
            ' DATABASE_SIZE is always 0 here, where SQL Server reports each database's size.
            RunSql(Translator.Lex("SELECT name AS DATABASE_NAME, 0 AS DATABASE_SIZE, NULL AS REMARKS FROM sys.databases"), New Dictionary(Of String, Variable))
            Return
        End If
        Dim defRows = Query("SELECT def FROM __procs WHERE name = @p0", name)
        If defRows.Count = 0 Then Throw New SqlError("Could not find stored procedure '" & name & "'.", 2812)
        Dim toks = Translator.Lex(CStr(defRows(0)(0)))
        ' CREATE PROCEDURE name params AS body
        Dim p = toks.FindIndex(Function(x) x.IsWord("procedure", "proc")) + 1
        While p < toks.Count AndAlso (toks(p).Name IsNot Nothing OrElse toks(p).IsOp(".")) AndAlso Not toks(p).IsWord("as")
            p += 1
            If p < toks.Count AndAlso toks(p - 1).Name IsNot Nothing AndAlso Not toks(p).IsOp(".") Then Exit While
        End While
        If p < toks.Count AndAlso toks(p).IsOp(";") Then p += 2
        Dim asAt = p, d = 0
        While asAt < toks.Count
            If toks(asAt).IsOp("(") Then d += 1
            If toks(asAt).IsOp(")") Then d -= 1
            If d = 0 AndAlso toks(asAt).IsWord("as") Then Exit While
            asAt += 1
        End While
        Dim scope As New Dictionary(Of String, Variable)
        Dim ptoks = toks.GetRange(p, asAt - p)
        If ptoks.Count > 0 AndAlso ptoks(0).IsOp("(") Then ptoks = ptoks.GetRange(1, ptoks.Count - 2)
        Dim order As New List(Of String)
        For Each decl In Translator.SplitCommas(ptoks, 0, ptoks.Count)
            If decl.Count < 2 Then Continue For
            decl = decl.Where(Function(x) Not x.IsWord("varying", "readonly")).ToList()
            Dim isOut = decl(decl.Count - 1).IsWord("output", "out")
            If isOut Then decl.RemoveAt(decl.Count - 1)
            Dim eq = decl.FindIndex(Function(x) x.IsOp("="))
            Dim typeToks = decl.GetRange(1, If(eq > 0, eq, decl.Count) - 1).Where(Function(x) Not x.IsWord("as")).ToList()
            Dim ty = SqlType.Parse(Translator.Render(typeToks).Replace(" ", "").Replace("""", ""))
            Dim v As New Variable(ty) With {.IsOutput = isOut}
            If eq > 0 Then v.Value = Coerce(Scalar(decl.GetRange(eq + 1, decl.Count - eq - 1), scope), ty)
            scope(decl(0).Text) = v
            order.Add(decl(0).Text)
        Next
        Dim idx = 0
        For Each a In args
            Dim target = If(a.Key IsNot Nothing, a.Key.ToLowerInvariant(), If(idx < order.Count, order(idx), Nothing))
            idx += 1
            If target Is Nothing OrElse Not scope.ContainsKey(target) Then
                If target Is Nothing Then Throw New SqlError("Procedure or function " & name & " has too many arguments specified.", 8144)
                Throw New SqlError("'" & target & "' is not a parameter for procedure " & name & ".", 8145)
            End If
            scope(target).Value = Coerce(a.Value.Value, scope(target).Type)
        Next
        Dim body As New List(Of Stmt)
        Dim bp = asAt + 1
        While bp < toks.Count
            Dim s = ParseStatement(toks, bp)
            If s IsNot Nothing Then body.Add(s)
        End While
        Dim savedNoCount = NoCount
        Try
            For Each s In body
                ExecStmt(s, scope)
            Next
        Catch ex As ReturnSignal
        Finally
            NoCount = savedNoCount
        End Try
    End Sub

    '---------------------------------------------------------------- statements that reach SQLite
    Private Sub RunSql(toks As List(Of Tok), scope As Dictionary(Of String, Variable))
        If toks.Count = 0 Then Return
        If toks(0).IsWord("create", "alter", "drop", "truncate") Then
            Ddl.Run(Me, toks, scope)
            SchemaChanged()
            Return
        End If
        Dim r = RunQuery(toks, scope, True)
        ' row sets always go back; row counts unless SET NOCOUNT ON
        If r.Cols IsNot Nothing OrElse Not NoCount Then mResults.Add(r)
    End Sub

    ''' <summary>Translates and runs one DML statement or query; keeps @@ROWCOUNT and SCOPE_IDENTITY().</summary>
    Public Function RunQuery(toks As List(Of Tok), scope As Dictionary(Of String, Variable), track As Boolean) As ResultItem
        Dim tr As New Translator(Me, scope)
        Dim sqlText = tr.Translate(toks)
        If tr.CatalogTables.Count > 0 Then Catalog.Build(Me, tr.CatalogTables)
        Dim r As New ResultItem
        Dim k0 = toks(0).Text.ToLowerInvariant()
        r.Cmd = If(k0 = "insert", &HC3, If(k0 = "delete", &HC4, If(k0 = "update", &HC5, If(k0 = "select", &HC1, 0))))
        Using cmd As New SqliteCommand(sqlText, Db)
            For Each vn In tr.UsedVars
                Dim val As Object
                Select Case vn
                    Case "@__rowcount" : val = mRowCount
                    Case "@__identity" : val = mIdentity
                    Case "@__trancount" : val = CLng(TranCount)
                    Case Else
                        Dim v As Variable = Nothing
                        If Not scope.TryGetValue(vn, v) Then Throw New SqlError("Must declare the scalar variable """ & vn & """.", 137)
                        val = v.Value
                End Select
                cmd.Parameters.AddWithValue(vn, If(val, DBNull.Value))
            Next
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount > 0 Then
                    r.Cols = New List(Of ColInfo)
                    r.Rows = New List(Of Object())
                    While rd.Read()
                        Dim row(rd.FieldCount - 1) As Object
                        For i = 0 To rd.FieldCount - 1
                            row(i) = SafeValue(rd, i)
                        Next
                        r.Rows.Add(row)
                    End While
                    For i = 0 To rd.FieldCount - 1
                        Dim c As New ColInfo With {.Name = rd.GetName(i)}
                        Dim decl = rd.GetDataTypeName(i)
                        c.Type = SqlType.Parse(decl)
                        If decl.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) Then
                            ' an identity column: its declared type
                            Dim idType = ColumnType(c.Name)
                            If idType IsNot Nothing AndAlso (idType.Name = "smallint" OrElse idType.Name = "bigint" OrElse idType.Name = "tinyint") Then c.Type = idType
                        End If
                        If c.Type Is Nothing AndAlso tr.TopOrder.Count = rd.FieldCount Then c.Type = tr.TopOrder(i)
                        If c.Type Is Nothing Then tr.TopColumns.TryGetValue(c.Name, c.Type)
                        If c.Type Is Nothing AndAlso c.Name <> "" Then c.Type = ColumnType(c.Name)
                        If c.Type Is Nothing Then c.Type = FromValues(r.Rows, i)
                        If c.Name.Contains("(") OrElse c.Name.StartsWith("""") Then c.Name = ""
                        r.Cols.Add(c)
                    Next
                    r.Count = r.Rows.Count
                    If k0 = "select" Then r.Cmd = &HC1
                Else
                    r.Count = Math.Max(0, rd.RecordsAffected)
                End If
            End Using
        End Using
        If track Then
            mRowCount = r.Count
            ' mIdentity belongs to the whole session and is set from SQLite's last rowid after any
            ' tracked insert that affects rows. It therefore also changes for tables without an
            ' identity column and for inserts inside a called procedure, whereas SQL Server's
            ' SCOPE_IDENTITY() is per scope and follows only identity columns.
            If k0 = "insert" AndAlso r.Count > 0 Then mIdentity = Query("SELECT last_insert_rowid()")(0)(0)
        End If
        If r.Cols Is Nothing AndAlso r.Cmd = &HC1 Then r.Cmd = 0
        Return r
    End Function

    Private Shared Function FromValues(rows As List(Of Object()), i As Integer) As SqlType
        Dim name As String = Nothing
        For Each row In rows
            Dim v = row(i)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
            Dim n As String
            If TypeOf v Is Long OrElse TypeOf v Is Integer Then
                Dim l = Convert.ToInt64(v)
                n = If(l > Integer.MaxValue OrElse l < Integer.MinValue, "bigint", "int")
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                n = "float"
            ElseIf TypeOf v Is Decimal Then
                n = "decimal(38,4)"
            ElseIf TypeOf v Is Byte() Then
                n = "varbinary"
            ElseIf TypeOf v Is DateTime Then
                n = "datetime"
            ElseIf TypeOf v Is Boolean Then
                n = "bit"
            ElseIf TypeOf v Is Guid Then
                n = "uniqueidentifier"
            Else
                Return SqlType.Parse("nvarchar")
            End If
            If name Is Nothing OrElse name = "int" Then name = n
        Next
        Return SqlType.Parse(If(name, "nvarchar"))
    End Function

    ''' <summary>sp_rename 'table.column', 'new', 'COLUMN' or sp_rename 'object', 'new'.</summary>
    Private Sub Rename(oldName As String, newName As String, kind As String)
        oldName = oldName.Replace("[", "").Replace("]", "")
        If oldName.ToLowerInvariant().StartsWith("dbo.") Then oldName = oldName.Substring(4)
        If kind.Equals("COLUMN", StringComparison.OrdinalIgnoreCase) Then
            Dim dot = oldName.LastIndexOf("."c)
            Dim tbl = oldName.Substring(0, dot), col = oldName.Substring(dot + 1)
            Ddl.RenameColumn(Me, tbl, col, newName)
        ElseIf kind.Equals("INDEX", StringComparison.OrdinalIgnoreCase) Then
            ' index names are not used by the callers; nothing to do
        Else
            If Query("SELECT 1 FROM __procs WHERE name = @p0", oldName).Count > 0 Then
                NonQuery("UPDATE __procs SET name = @p0 WHERE name = @p1", newName, oldName)
            ElseIf Query("SELECT 1 FROM __constraints WHERE name = @p0", oldName).Count > 0 Then
                NonQuery("UPDATE __constraints SET name = @p0 WHERE name = @p1", newName, oldName)
            Else
                NonQuery("PRAGMA legacy_alter_table=ON")
                NonQuery("ALTER TABLE """ & oldName.Replace("""", """""") & """ RENAME TO """ & newName.Replace("""", """""") & """")
                NonQuery("PRAGMA legacy_alter_table=OFF")
                NonQuery("UPDATE __constraints SET tbl = @p0 WHERE tbl = @p1", newName, oldName)
            End If
        End If
        SchemaChanged()
    End Sub
End Class
