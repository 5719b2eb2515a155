' Stands in for SQL Server: reads T-SQL into tokens and rewrites a statement into SQLite's dialect.

Friend Enum TK
    Word
    Ident
    Str
    Num
    Var
    Op
    Bin
End Enum

''' <summary>One lexical token of T-SQL.</summary>
Friend Class Tok
    Public Kind As TK
    Public Text As String

    Public Sub New(k As TK, t As String)
        Kind = k : Text = t
    End Sub

    Public Function IsWord(ParamArray kws As String()) As Boolean
        If Kind <> TK.Word Then Return False
        For Each k In kws
            If String.Equals(Text, k, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsOp(s As String) As Boolean
        Return Kind = TK.Op AndAlso Text = s
    End Function

    ''' <summary>Name of a word or quoted identifier, else Nothing.</summary>
    Public ReadOnly Property Name As String
        Get
            Return If(Kind = TK.Word OrElse Kind = TK.Ident, Text, Nothing)
        End Get
    End Property

    Public Function Sql() As String
        Select Case Kind
            Case TK.Ident : Return """" & Text.Replace("""", """""") & """"
            Case TK.Str : Return "'" & Text.Replace("'", "''") & "'"
            Case TK.Bin : Return "X'" & Text & "'"
            Case Else : Return Text
        End Select
    End Function

    Public Overrides Function ToString() As String
        Return Sql()
    End Function
End Class

''' <summary>A SQL Server data type as declared (int, nvarchar(50), decimal(18,2) ...).</summary>
Friend Class SqlType
    Public Name As String
    Public Size As Integer = -1
    Public Scale As Integer

    Public Shared Function Parse(text As String) As SqlType
        If String.IsNullOrWhiteSpace(text) Then Return Nothing
        Dim t As String = text.Trim().ToLowerInvariant().Replace("[", "").Replace("]", "")
        Dim r As New SqlType
        Dim p = t.IndexOf("("c)
        Dim args As String() = {}
        If p >= 0 Then
            args = t.Substring(p + 1).TrimEnd(")"c, " "c).Split(","c)
            t = t.Substring(0, p).Trim()
        End If
        t = t.Split(" "c)(0)
        Select Case t
            Case "int", "integer" : r.Name = "int"
            Case "smallint", "tinyint", "bigint", "bit", "float", "real", "money", "uniqueidentifier"
                r.Name = t
            ' smallmoney is treated as money here, although SQL Server gives smallmoney a smaller
            ' range and storage size.
            Case "smallmoney" : r.Name = "money"
            Case "double" : r.Name = "float"
            Case "decimal", "numeric", "dec"
                r.Name = "decimal" : r.Size = 18 : r.Scale = 0
                Dim n As Integer
                If args.Length > 0 AndAlso Integer.TryParse(args(0).Trim(), n) Then r.Size = n
                If args.Length > 1 AndAlso Integer.TryParse(args(1).Trim(), n) Then r.Scale = n
                Return r
            ' date, time, smalldatetime, datetime2 and datetimeoffset all become one datetime type
            ' here. SQL Server keeps them distinct, with their own ranges, precision and offset
            ' handling.
            Case "datetime", "smalldatetime", "date", "datetime2", "datetimeoffset", "time", "timestamp_dt"
                r.Name = "datetime"
            Case "varbinary", "binary", "image", "timestamp", "rowversion", "blob"
                r.Name = "varbinary"
            Case "text", "ntext", "xml" : r.Name = "nvarchar" : r.Size = Integer.MaxValue
            ' Any type name not listed, such as varchar, char, nchar or sql_variant, is treated as
            ' nvarchar here. SQL Server keeps non-Unicode, fixed-length and variant types
            ' distinct.
            Case Else : r.Name = "nvarchar"
        End Select
        If args.Length > 0 Then
            Dim n As Integer
            If args(0).Trim() = "max" Then r.Size = Integer.MaxValue Else If Integer.TryParse(args(0).Trim(), n) Then r.Size = n
        End If
        Return r
    End Function

    Public ReadOnly Property IsString As Boolean
        Get
            Return Name = "nvarchar"
        End Get
    End Property
End Class

''' <summary>A T-SQL variable or parameter: declared type and its value in SQLite form.</summary>
Friend Class Variable
    Public Type As SqlType
    Public Value As Object = DBNull.Value
    Public IsOutput As Boolean

    Public Sub New(t As SqlType, Optional v As Object = Nothing)
        Type = t
        If v IsNot Nothing Then Value = v
    End Sub
End Class

''' <summary>T-SQL lexer and the rewrites that turn a statement into SQLite.</summary>
Friend Class Translator
    Private ReadOnly mSession As SqlSession
    Private ReadOnly mVars As Dictionary(Of String, Variable)
    ''' <summary>Alias (or column) name to its SQL Server type, for result columns without a declared type.</summary>
    Public ReadOnly Aliases As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Output column types of the outermost SELECT, by name.</summary>
    Public ReadOnly TopColumns As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly TopOrder As New List(Of SqlType)
    Public ReadOnly UsedVars As New List(Of String)
    Public ReadOnly CatalogTables As New List(Of String)

    Private Shared ReadOnly Funcs As String() = {"len", "charindex", "left", "right", "datediff", "dateadd", "datepart", "datename", "space", "replicate", "str", "floor", "ceiling", "power", "square", "sqrt", "reverse", "isnumeric", "isdate", "newid", "serverproperty", "stuff", "patindex", "convert", "getdate", "month", "year", "day", "log", "exp", "sign", "pi", "ascii", "char", "nchar", "unicode", "datalength", "eomonth", "has_dbaccess"}
    Private Shared ReadOnly CatalogNames As String() = {"sysobjects", "syscolumns", "sysconstraints", "sysindexes", "sys_indexes", "sys_objects", "sys_tables", "sys_columns", "sys_databases", "sys_procedures", "sys_views", "sys_default_constraints", "sys_key_constraints", "sys_schemas", "information_schema_tables", "information_schema_columns", "information_schema_routines", "information_schema_views", "information_schema_table_constraints", "information_schema_key_column_usage"}
    Public Shared ReadOnly Starters As String() = {"select", "insert", "update", "delete", "create", "alter", "drop", "declare", "set", "if", "else", "begin", "end", "exec", "execute", "print", "return", "while", "truncate", "use", "commit", "rollback", "raiserror", "grant", "break", "continue", "dbcc", "checkpoint", "save"}

    Public Sub New(session As SqlSession, vars As Dictionary(Of String, Variable))
        mSession = session : mVars = vars
    End Sub

    '---------------------------------------------------------------- lexer
    Public Shared Function Lex(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i As Integer = 0, n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                ' The block comment ends at the first closing marker here. SQL Server nests block
                ' comments, so an inner comment's closing marker does not end the outer one there.
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                i += 1
                r.Add(New Tok(TK.Str, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close As Char = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then sb.Append(close) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                i += 1
                r.Add(New Tok(TK.Ident, sb.ToString()))
            ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                Dim s = i + 2
                i = s
                While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                r.Add(New Tok(TK.Bin, sql.Substring(s, i - s)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                r.Add(New Tok(TK.Num, sql.Substring(s, i - s)))
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim s = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c OrElse sql(i) = "@"c) : i += 1 : End While
                Dim w = sql.Substring(s, i - s)
                If c = "@"c Then
                    r.Add(New Tok(TK.Var, w.ToLowerInvariant()))
                ElseIf c = "#"c Then
                    r.Add(New Tok(TK.Ident, w))
                Else
                    r.Add(New Tok(TK.Word, w))
                End If
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" OrElse
                   two = "+=" OrElse two = "-=" OrElse two = "*=" OrElse two = "/=" Then
                    r.Add(New Tok(TK.Op, two)) : i += 2
                Else
                    r.Add(New Tok(TK.Op, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    Public Shared Function Render(toks As IEnumerable(Of Tok)) As String
        Return String.Join(" ", toks.Select(Function(t) t.Sql()))
    End Function

    ''' <summary>Index of the token that closes the parenthesis opened at index open.</summary>
    Public Shared Function CloseParen(t As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For i = open To t.Count - 1
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Return t.Count - 1
    End Function

    ''' <summary>Splits t(from..to-1) at top-level commas.</summary>
    Public Shared Function SplitCommas(t As List(Of Tok), from As Integer, upto As Integer) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)), cur As New List(Of Tok), d = 0
        For i = from To upto - 1
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then d -= 1
            If d = 0 AndAlso t(i).IsOp(",") Then r.Add(cur) : cur = New List(Of Tok) : Continue For
            cur.Add(t(i))
        Next
        If cur.Count > 0 OrElse r.Count > 0 Then r.Add(cur)
        Return r
    End Function

    '---------------------------------------------------------------- statement rewrite
    ''' <summary>Rewrites one T-SQL statement (DML or query) into SQLite text.</summary>
    Public Function Translate(src As List(Of Tok)) As String
        Dim t As New List(Of Tok)(src)
        Names(t)
        DateLiterals(t)
        Functions(t)
        InferSelects(t)
        Concat(t)
        TopToLimit(t)
        UnionParens(t)
        If t.Count > 1 AndAlso t(0).IsWord("insert") AndAlso Not t(1).IsWord("into") Then t.Insert(1, New Tok(TK.Word, "INTO"))
        If t.Count > 1 AndAlso t(0).IsWord("delete") AndAlso Not t(1).IsWord("from") Then t.Insert(1, New Tok(TK.Word, "FROM"))
        IntegerColumns(t)
        NestedJoins(t)
        If t.Count > 0 AndAlso t(0).IsWord("update") Then UpdateFrom(t)
        SelectInto(t)
        For Each k In t
            If k.Kind = TK.Var AndAlso Not UsedVars.Contains(k.Text) Then UsedVars.Add(k.Text)
        Next
        Return Render(t)
    End Function

    ''' <summary>Drops dbo., maps catalog views and temp tables, removes table hints.</summary>
    Private Sub Names(t As List(Of Tok))
        Dim i = 0
        While i < t.Count
            Dim k = t(i)
            If (k.Kind = TK.Word OrElse k.Kind = TK.Ident) AndAlso i + 1 < t.Count AndAlso t(i + 1).IsOp(".") Then
                Dim nm = k.Text.ToLowerInvariant()
                If nm = "dbo" AndAlso i + 2 < t.Count AndAlso t(i + 2).Name IsNot Nothing Then
                    t.RemoveRange(i, 2)
                    ' a database name before dbo. goes too
                    If i >= 2 AndAlso t(i - 1).IsOp(".") AndAlso t(i - 2).Name IsNot Nothing AndAlso String.Equals(t(i - 2).Text, mSession.DbName, StringComparison.OrdinalIgnoreCase) Then
                        t.RemoveRange(i - 2, 2) : i -= 2
                    End If
                    Continue While
                End If
                If (nm = "sys" OrElse nm = "information_schema") AndAlso i + 2 < t.Count AndAlso t(i + 2).Name IsNot Nothing Then
                    t(i) = New Tok(TK.Ident, nm & "_" & t(i + 2).Text.ToLowerInvariant())
                    t.RemoveRange(i + 1, 2)
                End If
            End If
            If t(i).Kind = TK.Word OrElse t(i).Kind = TK.Ident Then
                Dim low = t(i).Text.ToLowerInvariant()
                If Array.IndexOf(CatalogNames, low) >= 0 Then
                    If Not CatalogTables.Contains(low) Then CatalogTables.Add(low)
                    t(i) = New Tok(TK.Ident, low)
                End If
            End If
            ' WITH (NOLOCK) and similar table hints
            If t(i).IsWord("with") AndAlso i + 2 < t.Count AndAlso t(i + 1).IsOp("(") AndAlso t(i + 2).IsWord("nolock", "readuncommitted", "rowlock", "updlock", "holdlock", "tablock", "readpast", "index") Then
                ' Table hints such as NOLOCK, UPDLOCK or INDEX(...) are dropped without effect
                ' here. SQL Server applies them to locking and index choice.
                t.RemoveRange(i, CloseParen(t, i + 1) - i + 1)
                Continue While
            End If
            If t(i).IsWord("nolock") AndAlso i > 0 AndAlso t(i - 1).IsOp("(") Then
                t.RemoveRange(i - 1, 3) : i -= 1 : Continue While
            End If
            i += 1
        End While
    End Sub

    ''' <summary>INSERT .. (cols) VALUES and UPDATE .. SET: a value going to an int, smallint, tinyint or bit column is converted to its type, as SQL Server stores it.</summary>
    Private Sub IntegerColumns(t As List(Of Tok))
        Dim isInsert = t.Count > 3 AndAlso t(0).IsWord("insert") AndAlso t(3).IsOp("(")
        If Not isInsert AndAlso Not (t.Count > 3 AndAlso t(0).IsWord("update") AndAlso t(2).IsWord("set")) Then Return
        Dim tbl = t(If(isInsert, 2, 1)).Name
        If tbl Is Nothing Then Return
        Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each r In mSession.Query("SELECT name, type FROM pragma_table_info(@p0)", tbl)
            Dim ty = SqlType.Parse(Convert.ToString(r(1)))
            If ty IsNot Nothing AndAlso {"int", "smallint", "tinyint", "bit"}.Contains(ty.Name) Then types(CStr(r(0))) = ty.Name
        Next
        If types.Count = 0 Then Return
        Dim wrap = Function(col As Tok, e As List(Of Tok)) As List(Of Tok)
                       If col Is Nothing OrElse col.Name Is Nothing OrElse Not types.ContainsKey(col.Text) OrElse e.Count = 0 OrElse (e.Count = 1 AndAlso e(0).IsWord("default", "null")) Then Return e
                       Dim r = Lex("tsql('convert', '" & types(col.Text) & "',")
                       r.AddRange(e) : r.Add(New Tok(TK.Op, ")"))
                       Return r
                   End Function
        If isInsert Then
            Dim c3 = CloseParen(t, 3)
            Dim cols = SplitCommas(t, 4, c3)
            If c3 + 1 >= t.Count OrElse Not t(c3 + 1).IsWord("values") Then Return
            Dim p = c3 + 2
            While p < t.Count AndAlso t(p).IsOp("(")
                Dim c = CloseParen(t, p)
                Dim vals = SplitCommas(t, p + 1, c)
                Dim row As New List(Of Tok)
                For j = 0 To vals.Count - 1
                    If j > 0 Then row.Add(New Tok(TK.Op, ","))
                    row.AddRange(If(j < cols.Count AndAlso cols(j).Count > 0, wrap(cols(j).Last(), vals(j)), vals(j)))
                Next
                t.RemoveRange(p + 1, c - p - 1) : t.InsertRange(p + 1, row)
                p = CloseParen(t, p) + 1
                If p < t.Count AndAlso t(p).IsOp(",") Then p += 1
            End While
        Else
            Dim upto = 3, d = 0
            While upto < t.Count
                If t(upto).IsOp("(") Then d += 1
                If t(upto).IsOp(")") Then d -= 1
                If d = 0 AndAlso (t(upto).IsWord("from", "where", "option") OrElse t(upto).IsOp(";")) Then Exit While
                upto += 1
            End While
            Dim sets As New List(Of Tok)
            For Each s In SplitCommas(t, 3, upto)
                If sets.Count > 0 Then sets.Add(New Tok(TK.Op, ","))
                Dim eq = s.FindIndex(Function(k) k.IsOp("="))
                If eq < 1 Then sets.AddRange(s) : Continue For
                sets.AddRange(s.GetRange(0, eq + 1))
                sets.AddRange(wrap(s(eq - 1), s.GetRange(eq + 1, s.Count - eq - 1)))
            Next
            t.RemoveRange(3, upto - 3) : t.InsertRange(3, sets)
        End If
    End Sub

    ''' <summary>A string compared with a datetime column is read as a date, as SQL Server converts it.</summary>
    Private Sub DateLiterals(t As List(Of Tok))
        Dim cmp = {"=", "<", ">", "<=", ">=", "<>", "!="}
        ' INSERT INTO t (a, b) VALUES ('..', ..): strings going to datetime columns too
        If t.Count > 3 AndAlso t(0).IsWord("insert") Then
            Dim o = t.FindIndex(Function(x) x.IsOp("("))
            Dim v = t.FindIndex(Function(x) x.IsWord("values"))
            If o > 0 AndAlso v > o Then
                Dim cols = SplitCommas(t, o + 1, CloseParen(t, o))
                Dim p = v + 1
                While p < t.Count AndAlso t(p).IsOp("(")
                    Dim c = CloseParen(t, p), j = 0, d = 0, k = p + 1
                    For k = p + 1 To c - 1
                        If t(k).IsOp("(") Then d += 1
                        If t(k).IsOp(")") Then d -= 1
                        If d = 0 AndAlso t(k).IsOp(",") Then j += 1
                        If d = 0 AndAlso t(k).Kind = TK.Str AndAlso j < cols.Count AndAlso cols(j).Count > 0 AndAlso (t(k - 1).IsOp(",") OrElse t(k - 1).IsOp("(")) Then
                            Dim ty = NameType(cols(j).Last())
                            If ty IsNot Nothing AndAlso ty.Name = "datetime" Then
                                Try
                                    t(k) = New Tok(TK.Str, SqlSession.ParseDate(t(k).Text).ToString(SqlSession.DateFormat, CultureInfo.InvariantCulture))
                                Catch ex As SqlError
                                End Try
                            End If
                        End If
                    Next
                    p = c + 1
                    If p < t.Count AndAlso t(p).IsOp(",") Then p += 1
                End While
            End If
        End If
        For i = 0 To t.Count - 1
            If t(i).Kind <> TK.Str Then Continue For
            Dim ty As SqlType = Nothing
            If i >= 2 AndAlso t(i - 1).Kind = TK.Op AndAlso cmp.Contains(t(i - 1).Text) Then
                ty = OperandType(t, i - 2, -1)
            ElseIf i + 2 < t.Count AndAlso t(i + 1).Kind = TK.Op AndAlso cmp.Contains(t(i + 1).Text) Then
                ty = OperandType(t, i + 2, 1)
            ElseIf i >= 2 AndAlso t(i - 1).IsWord("between") Then
                ty = OperandType(t, i - 2, -1)
            ElseIf i >= 4 AndAlso t(i - 1).IsWord("and") AndAlso t(i - 3).IsWord("between") Then
                ty = OperandType(t, i - 4, -1)
            End If
            If ty Is Nothing OrElse ty.Name <> "datetime" Then Continue For
            Try
                t(i) = New Tok(TK.Str, SqlSession.ParseDate(t(i).Text).ToString(SqlSession.DateFormat, CultureInfo.InvariantCulture))
            Catch ex As SqlError
            End Try
        Next
    End Sub

    ''' <summary>Type of the operand ending (dirn -1) or starting (dirn 1) at index at: a variable, a (qualified) name, or either in parentheses.</summary>
    Private Function OperandType(t As List(Of Tok), at As Integer, dirn As Integer) As SqlType
        If dirn > 0 AndAlso t(at).IsOp("(") Then Return ExprType(t.GetRange(at, CloseParen(t, at) - at + 1))
        If dirn > 0 Then
            While at + 2 < t.Count AndAlso t(at + 1).IsOp(".") : at += 2 : End While
        ElseIf t(at).IsOp(")") Then
            Dim d = 0, o = at
            Do
                If t(o).IsOp(")") Then d += 1
                If t(o).IsOp("(") Then d -= 1
                If d = 0 OrElse o = 0 Then Exit Do
                o -= 1
            Loop
            ' a function's result is not its argument's type
            If o > 0 AndAlso t(o - 1).Kind = TK.Word AndAlso Not t(o - 1).IsWord("where", "and", "or", "not", "on", "having", "when", "then", "else", "select") Then Return Nothing
            Return ExprType(t.GetRange(o, at - o + 1))
        End If
        Return NameType(t(at))
    End Function

    ''' <summary>Maps T-SQL built-ins and system variables onto SQLite or the registered tsql() function.</summary>
    Private Sub Functions(t As List(Of Tok))
        Dim i = 0
        While i < t.Count
            Dim k = t(i)
            If k.Kind = TK.Var AndAlso k.Text.StartsWith("@@") Then
                Select Case k.Text
                    Case "@@rowcount" : t(i) = New Tok(TK.Var, "@__rowcount")
                    Case "@@identity" : t(i) = New Tok(TK.Var, "@__identity")
                    Case "@@trancount" : t(i) = New Tok(TK.Var, "@__trancount")
                    Case "@@version" : t(i) = New Tok(TK.Str, SqlSession.VersionText)
                    ' @@SERVERNAME is always 'localhost' here. SQL Server gives the name of the
                    ' instance it runs as.
                    Case "@@servername" : t(i) = New Tok(TK.Str, "localhost")
                    ' @@SPID is always 51 here. SQL Server gives the id of the current session.
                    Case "@@spid" : t(i) = New Tok(TK.Num, "51")
                    ' Any other @@ system function becomes 0 here. In SQL Server each one returns
                    ' its own value.
                    Case Else : t(i) = New Tok(TK.Num, "0")
                End Select
            ElseIf k.IsWord("current_timestamp") Then
                t.RemoveAt(i) : t.InsertRange(i, Lex("tsql('getdate')"))
            ElseIf k.IsWord("system_user", "current_user", "session_user") Then
                ' SYSTEM_USER, CURRENT_USER and SESSION_USER all give 'dbo' here. SQL Server gives
                ' the session's login or database user name.
                t(i) = New Tok(TK.Str, "dbo")
            ElseIf k.Kind = TK.Word AndAlso i + 1 < t.Count AndAlso t(i + 1).IsOp("(") AndAlso Not (i > 0 AndAlso (t(i - 1).IsOp(".") OrElse t(i - 1).IsWord("into", "table", "update", "from", "join", "view", "procedure", "proc"))) Then
                Dim fn = k.Text.ToLowerInvariant()
                Dim close = CloseParen(t, i + 1)
                Select Case fn
                    Case "scope_identity", "ident_current"
                        ' SCOPE_IDENTITY and IDENT_CURRENT both become the same last-identity
                        ' value, and IDENT_CURRENT's table argument is ignored. In SQL Server,
                        ' IDENT_CURRENT gives the last identity generated for the named table in
                        ' any session or scope.
                        t.RemoveRange(i, close - i + 1) : t.Insert(i, New Tok(TK.Var, "@__identity"))
                    Case "isnull" : t(i) = New Tok(TK.Word, "ifnull")
                    Case "count_big" : t(i) = New Tok(TK.Word, "count")
                    ' GETUTCDATE, SYSDATETIME and SYSUTCDATETIME all become GETDATE here, so they
                    ' return the same value. In SQL Server the UTC forms give UTC time, and the
                    ' SYS forms give higher precision.
                    Case "getutcdate", "sysdatetime", "sysutcdatetime" : t(i) = New Tok(TK.Word, "getdate") : Continue While
                    ' DB_NAME always gives the session's database here, ignoring any database id
                    ' argument. SQL Server returns the name of the database with that id.
                    Case "db_name" : t.RemoveRange(i, close - i + 1) : t.Insert(i, New Tok(TK.Str, mSession.DbName))
                    Case "user_name", "suser_sname", "suser_name", "host_name", "app_name"
                        ' These functions all give 'dbo' here, and their arguments are ignored.
                        ' SQL Server returns the actual user, login, workstation or application
                        ' name.
                        t.RemoveRange(i, close - i + 1) : t.Insert(i, New Tok(TK.Str, "dbo"))
                    Case "object_id"
                        Dim args = SplitCommas(t, i + 2, close)
                        ' Only a single string literal is read as the object name here, so any
                        ' other argument looks up an empty name. Any object-type second argument
                        ' is dropped, whereas SQL Server's OBJECT_ID also checks that type.
                        Dim nm = If(args.Count > 0 AndAlso args(0).Count = 1 AndAlso args(0)(0).Kind = TK.Str, args(0)(0).Text, "")
                        nm = nm.Replace("[", "").Replace("]", "")
                        If nm.ToLowerInvariant().StartsWith("dbo.") Then nm = nm.Substring(4)
                        t.RemoveRange(i, close - i + 1)
                        t.InsertRange(i, Lex("(SELECT id FROM sysobjects WHERE name = '" & nm.Replace("'", "''") & "' LIMIT 1)"))
                        t(i + 4) = New Tok(TK.Ident, "sysobjects")
                        If Not CatalogTables.Contains("sysobjects") Then CatalogTables.Add("sysobjects")
                    Case "cast"
                        ' CAST(expr AS type)
                        Dim asAt = -1, d = 0
                        For j = i + 2 To close - 1
                            If t(j).IsOp("(") Then d += 1
                            If t(j).IsOp(")") Then d -= 1
                            If d = 0 AndAlso t(j).IsWord("as") Then asAt = j
                        Next
                        If asAt > 0 Then
                            Dim typ = Render(t.GetRange(asAt + 1, close - asAt - 1)).Replace(" ", "").Replace("""", "")
                            Dim repl As New List(Of Tok)
                            repl.AddRange(Lex("tsql('convert','" & typ & "',")) : repl.AddRange(t.GetRange(i + 2, asAt - i - 2)) : repl.Add(New Tok(TK.Op, ")"))
                            t.RemoveRange(i, close - i + 1)
                            t.InsertRange(i, repl)
                            i += 1
                            Continue While
                        End If
                    Case "convert"
                        Dim args = SplitCommas(t, i + 2, close)
                        If args.Count >= 2 Then
                            Dim repl As New List(Of Tok)
                            repl.AddRange(Lex("tsql('convert','" & Render(args(0)).Replace(" ", "").Replace("""", "") & "',"))
                            repl.AddRange(args(1))
                            If args.Count > 2 Then repl.Add(New Tok(TK.Op, ",")) : repl.AddRange(args(2))
                            repl.Add(New Tok(TK.Op, ")"))
                            t.RemoveRange(i, close - i + 1)
                            t.InsertRange(i, repl)
                            i += 1
                            Continue While
                        End If
                    Case Else
                        If Array.IndexOf(Funcs, fn) >= 0 Then
                            ' fn(a, b) -> tsql('fn', a, b); a date part keyword becomes a string
                            t(i) = New Tok(TK.Word, "tsql")
                            Dim ins As New List(Of Tok) From {New Tok(TK.Str, fn)}
                            If Not t(i + 2).IsOp(")") Then ins.Add(New Tok(TK.Op, ","))
                            If (fn = "dateadd" OrElse fn = "datediff" OrElse fn = "datepart" OrElse fn = "datename") AndAlso t(i + 2).Kind = TK.Word Then
                                t(i + 2) = New Tok(TK.Str, t(i + 2).Text.ToLowerInvariant())
                            End If
                            t.InsertRange(i + 2, ins)
                        End If
                End Select
            End If
            i += 1
        End While
    End Sub

    ''' <summary>TOP n / TOP (n) becomes LIMIT n at the end of that SELECT.</summary>
    Private Sub TopToLimit(t As List(Of Tok))
        For i = t.Count - 1 To 0 Step -1
            If Not t(i).IsWord("top") OrElse i = 0 Then Continue For
            Dim sel = i - 1
            If t(sel).IsWord("distinct", "all") Then sel -= 1
            If sel < 0 OrElse Not t(sel).IsWord("select") Then Continue For
            Dim lim As List(Of Tok), e As Integer
            If t(i + 1).IsOp("(") Then
                e = CloseParen(t, i + 1)
                lim = t.GetRange(i + 2, e - i - 2)
            Else
                e = i + 1
                lim = New List(Of Tok) From {t(i + 1)}
            End If
            Dim percent = e + 1 < t.Count AndAlso t(e + 1).IsWord("percent")
            ' TOP n PERCENT is removed with no LIMIT put in its place, so every row comes back
            ' here. SQL Server returns only that percentage of the rows.
            If percent Then e += 1
            ' WITH TIES is dropped, so the LIMIT cuts at exactly n rows. SQL Server also returns
            ' the rows that tie with the last one on the ORDER BY.
            If e + 2 < t.Count AndAlso t(e + 1).IsWord("with") AndAlso t(e + 2).IsWord("ties") Then e += 2
            t.RemoveRange(i, e - i + 1)
            If percent Then Continue For
            ' end of this SELECT: a closing paren or UNION at the same depth, or the end
            Dim d = 0, j = i
            While j < t.Count
                If t(j).IsOp("(") Then d += 1
                If t(j).IsOp(")") Then
                    If d = 0 Then Exit While
                    d -= 1
                End If
                If d = 0 AndAlso (t(j).IsWord("union", "except", "intersect") OrElse t(j).IsOp(";")) Then Exit While
                j += 1
            End While
            Dim ins As New List(Of Tok) From {New Tok(TK.Word, "LIMIT")}
            ins.AddRange(lim)
            t.InsertRange(j, ins)
        Next
    End Sub

    ''' <summary>UNION (SELECT ..) becomes UNION SELECT * FROM (SELECT ..), as SQLite takes no parenthesised member.</summary>
    Private Sub UnionParens(t As List(Of Tok))
        For i = t.Count - 2 To 1 Step -1
            If Not (t(i).IsOp("(") AndAlso t(i + 1).IsWord("select") AndAlso t(i - 1).IsWord("union", "all", "except", "intersect")) Then Continue For
            If t(i - 1).IsWord("all") AndAlso Not (i >= 2 AndAlso t(i - 2).IsWord("union")) Then Continue For
            t.InsertRange(i, Lex("SELECT * FROM"))
        Next
    End Sub

    ''' <summary>A + B between strings becomes A || B, judged by the operands' types.</summary>
    Private Sub Concat(t As List(Of Tok))
        For i = 1 To t.Count - 2
            If Not t(i).IsOp("+") Then Continue For
            If OperandIsString(t, i, -1) OrElse OperandIsString(t, i, 1) Then t(i) = New Tok(TK.Op, "||")
        Next
    End Sub

    Private Function OperandIsString(t As List(Of Tok), opAt As Integer, dirn As Integer) As Boolean
        Dim j = opAt + dirn
        If j < 0 OrElse j >= t.Count Then Return False
        Dim k = t(j)
        If k.Kind = TK.Str Then Return True
        If k.IsOp("||") Then Return True
        If dirn < 0 AndAlso k.IsOp(")") Then
            ' find the matching open paren, then look at the function name before it
            Dim d = 0, o = j
            While o >= 0
                If t(o).IsOp(")") Then d += 1
                If t(o).IsOp("(") Then
                    d -= 1
                    If d = 0 Then Exit While
                End If
                o -= 1
            End While
            Dim ty = ExprType(t.GetRange(Math.Max(0, o - 1), j - Math.Max(0, o - 1) + 1))
            Return ty IsNot Nothing AndAlso ty.IsString
        End If
        If dirn > 0 AndAlso k.IsOp("(") Then
            Dim c = CloseParen(t, j)
            Dim ty = ExprType(t.GetRange(j, c - j + 1))
            Return ty IsNot Nothing AndAlso ty.IsString
        End If
        If dirn > 0 AndAlso k.Kind = TK.Word AndAlso j + 1 < t.Count AndAlso t(j + 1).IsOp("(") Then
            Dim c = CloseParen(t, j + 1)
            Dim ty = ExprType(t.GetRange(j, c - j + 1))
            Return ty IsNot Nothing AndAlso ty.IsString
        End If
        ' a (qualified) column or a variable
        If dirn > 0 Then
            While j + 2 < t.Count AndAlso t(j + 1).IsOp(".") : j += 2 : End While
            k = t(j)
        End If
        Dim typ = NameType(k)
        Return typ IsNot Nothing AndAlso typ.IsString
    End Function

    Private Function NameType(k As Tok) As SqlType
        If k.Kind = TK.Var Then
            If k.Text = "@__identity" Then Return SqlType.Parse("decimal(38,0)")
            If k.Text = "@__rowcount" OrElse k.Text = "@__trancount" Then Return SqlType.Parse("int")
            Dim v As Variable = Nothing
            If mVars.TryGetValue(k.Text, v) Then Return v.Type
            Return Nothing
        End If
        If k.Kind = TK.Word OrElse k.Kind = TK.Ident Then
            Dim ty As SqlType = Nothing
            If Aliases.TryGetValue(k.Text, ty) Then Return ty
            Return mSession.ColumnType(k.Text)
        End If
        Return Nothing
    End Function

    ''' <summary>The SQL Server type of an expression, as far as its text tells.</summary>
    Public Function ExprType(e As List(Of Tok)) As SqlType
        If e.Count = 0 Then Return Nothing
        If e.Count = 1 Then
            Select Case e(0).Kind
                Case TK.Str : Return SqlType.Parse("nvarchar")
                Case TK.Num : Return SqlType.Parse(If(e(0).Text.Contains("."), "decimal(18,4)", If(e(0).Text.Length > 9, "bigint", "int")))
                Case TK.Bin : Return SqlType.Parse("varbinary")
            End Select
        End If
        If e(0).IsOp("(") AndAlso CloseParen(e, 0) = e.Count - 1 Then Return ExprType(e.GetRange(1, e.Count - 2))
        Dim f = e(0)
        If f.IsWord("count") Then Return SqlType.Parse("int")
        If f.IsWord("case") Then
            For j = 1 To e.Count - 1
                If e(j).IsWord("then") Then
                    Dim s = j + 1, d = 0, x = s
                    While x < e.Count AndAlso Not ((e(x).IsWord("when", "else", "end")) AndAlso d = 0)
                        If e(x).IsWord("case") Then d += 1
                        If e(x).IsWord("end") Then d -= 1
                        x += 1
                    End While
                    Dim ty = ExprType(e.GetRange(s, x - s))
                    If ty IsNot Nothing Then Return ty
                End If
            Next
        End If
        If f.IsWord("tsql") AndAlso e.Count > 2 AndAlso e(2).Kind = TK.Str Then
            Select Case e(2).Text
                Case "convert"
                    If e.Count > 4 AndAlso e(4).Kind = TK.Str Then Return SqlType.Parse(e(4).Text)
                Case "len", "charindex", "datediff", "datepart", "year", "month", "day", "isnumeric", "isdate", "datalength", "patindex"
                    Return SqlType.Parse("int")
                Case "getdate", "dateadd", "eomonth" : Return SqlType.Parse("datetime")
                Case "newid" : Return SqlType.Parse("uniqueidentifier")
                Case "left", "right", "space", "replicate", "str", "reverse", "datename", "stuff", "char", "nchar", "serverproperty"
                    Return SqlType.Parse("nvarchar")
            End Select
        End If
        If f.IsWord("upper", "lower", "ltrim", "rtrim", "substring", "substr", "replace", "trim") Then Return SqlType.Parse("nvarchar")
        If f.IsWord("sum", "min", "max", "avg", "abs", "round", "ifnull", "coalesce") AndAlso e.Count > 2 AndAlso e(1).IsOp("(") AndAlso CloseParen(e, 1) = e.Count - 1 Then
            ' the type of the (first typed) argument
            For Each arg In SplitCommas(e, 2, e.Count - 1)
                Dim ty = ExprType(arg.Where(Function(x) Not x.IsWord("distinct", "all")).ToList())
                If ty IsNot Nothing Then Return ty
            Next
        End If
        ' the first variable or known column decides
        For j = 0 To e.Count - 1
            Dim k = e(j)
            If k.Kind = TK.Var Then
                Dim ty = NameType(k)
                If ty IsNot Nothing Then Return ty
            ElseIf (k.Kind = TK.Word OrElse k.Kind = TK.Ident) AndAlso Not (j + 1 < e.Count AndAlso (e(j + 1).IsOp("(") OrElse e(j + 1).IsOp("."))) Then
                Dim ty = NameType(k)
                If ty IsNot Nothing Then Return ty
            ElseIf k.Kind = TK.Str AndAlso j + 1 < e.Count AndAlso (e(j + 1).IsOp("||") OrElse e(j + 1).IsOp("+")) Then
                Return SqlType.Parse("nvarchar")
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Types each select item by its aliasName, innermost SELECT first; keeps the outermost list.</summary>
    Private Sub InferSelects(t As List(Of Tok))
        Dim sels As New List(Of Tuple(Of Integer, Integer))
        Dim d = 0
        For i = 0 To t.Count - 1
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then d -= 1
            If t(i).IsWord("select") Then sels.Add(Tuple.Create(d, i))
        Next
        Dim topSel = If(sels.Count > 0, sels.OrderBy(Function(s) s.Item1).ThenBy(Function(s) s.Item2).First().Item2, -1)
        For Each s In sels.OrderByDescending(Function(x) x.Item1)
            Dim st = s.Item2 + 1
            If st < t.Count AndAlso t(st).IsWord("distinct", "all") Then st += 1
            If st < t.Count AndAlso t(st).IsWord("top") Then
                st += If(t(st + 1).IsOp("("), CloseParen(t, st + 1) - st + 1, 2)
            End If
            ' the list ends at FROM/INTO/WHERE... at the same depth
            Dim en = st, dd = 0
            While en < t.Count
                If t(en).IsOp("(") Then dd += 1
                If t(en).IsOp(")") Then
                    If dd = 0 Then Exit While
                    dd -= 1
                End If
                If dd = 0 AndAlso t(en).IsWord("from", "into", "where", "group", "order", "having", "union", "except", "intersect") Then Exit While
                en += 1
            End While
            For Each item In SplitCommas(t, st, en)
                If item.Count = 0 Then Continue For
                Dim nm As String = Nothing, expr = item
                If item.Count >= 3 AndAlso item(item.Count - 2).IsWord("as") Then
                    nm = item(item.Count - 1).Text : expr = item.GetRange(0, item.Count - 2)
                ElseIf item.Count >= 3 AndAlso item(1).IsOp("=") AndAlso item(0).Kind <> TK.Var Then
                    nm = item(0).Text : expr = item.GetRange(2, item.Count - 2)
                ElseIf item.Count >= 2 AndAlso item(item.Count - 1).Kind = TK.Ident AndAlso Not item(item.Count - 2).IsOp(".") Then
                    nm = item(item.Count - 1).Text : expr = item.GetRange(0, item.Count - 1)
                Else
                    nm = item(item.Count - 1).Text
                End If
                Dim ty = ExprType(expr)
                If ty IsNot Nothing AndAlso nm IsNot Nothing Then
                    If s.Item2 = topSel Then TopColumns(nm) = ty
                    If Not Aliases.ContainsKey(nm) Then Aliases(nm) = ty
                End If
                If s.Item2 = topSel Then TopOrder.Add(ty)
            Next
        Next
    End Sub

    ''' <summary>A JOIN B JOIN C ON x ON y (nested joins) become A JOIN (B JOIN C ON x) ON y.</summary>
    Private Sub NestedJoins(t As List(Of Tok))
        For i = t.Count - 1 To 0 Step -1
            If Not t(i).IsWord("from") Then Continue For
            ' the FROM list ends at a clause keyword or a closing paren at its depth
            Dim e = i + 1, d = 0, cased = 0
            While e < t.Count
                Dim k = t(e)
                If k.IsOp("(") Then d += 1
                If k.IsOp(")") Then
                    If d = 0 Then Exit While
                    d -= 1
                End If
                If k.IsWord("case") Then cased += 1
                If k.IsWord("end") AndAlso cased > 0 Then cased -= 1 : e += 1 : Continue While
                If d = 0 AndAlso cased = 0 AndAlso (k.IsOp(";") OrElse k.IsWord("where", "group", "order", "having", "union", "except", "intersect", "limit", "option") OrElse
                    (k.Kind = TK.Word AndAlso Array.IndexOf(Starters, k.Text.ToLowerInvariant()) >= 0)) Then Exit While
                e += 1
            End While
            If Not t.Skip(i + 1).Take(e - i - 1).Any(Function(x) x.IsWord("join")) Then Continue For
            Dim chain = JoinChain(t.GetRange(i + 1, e - i - 1))
            t.RemoveRange(i + 1, e - i - 1)
            t.InsertRange(i + 1, chain)
        Next
    End Sub

    Private Shared Function IsJoinWord(k As Tok) As Boolean
        Return k.IsWord("join", "inner", "left", "right", "full", "cross", "outer")
    End Function

    ''' <summary>Rewrites one join chain; the right side of a JOIN runs up to its own ON (JOINs and ONs pair like brackets).</summary>
    Private Function JoinChain(t As List(Of Tok)) As List(Of Tok)
        Dim out As New List(Of Tok)
        Dim p = 0
        While p < t.Count
            If t(p).IsOp(",") Then out.Add(t(p)) : p += 1 : Continue While
            ' a table source: up to the next join word at depth 0
            Dim s = p, d = 0
            While p < t.Count AndAlso Not (d = 0 AndAlso (IsJoinWord(t(p)) OrElse t(p).IsOp(",")))
                If t(p).IsOp("(") Then d += 1
                If t(p).IsOp(")") Then d -= 1
                p += 1
            End While
            out.AddRange(t.GetRange(s, p - s))
            While p < t.Count AndAlso IsJoinWord(t(p))
                Dim cross = False
                While p < t.Count AndAlso IsJoinWord(t(p)) AndAlso Not t(p).IsWord("join")
                    If t(p).IsWord("cross") Then cross = True
                    out.Add(t(p)) : p += 1
                End While
                out.Add(t(p)) : p += 1 ' JOIN
                ' find the matching ON
                Dim q = p, cnt = 1, dd = 0
                While q < t.Count
                    If t(q).IsOp("(") Then dd += 1
                    If t(q).IsOp(")") Then dd -= 1
                    If cross AndAlso dd = 0 AndAlso (IsJoinWord(t(q)) OrElse t(q).IsOp(",")) Then Exit While
                    If dd = 0 AndAlso t(q).IsWord("join") AndAlso Not t(q - 1).IsWord("cross") Then cnt += 1
                    If dd = 0 AndAlso t(q).IsWord("on") Then
                        cnt -= 1
                        If cnt = 0 Then Exit While
                    End If
                    q += 1
                End While
                Dim right = t.GetRange(p, q - p)
                If right.Any(Function(x) x.IsWord("join")) AndAlso Not (right(0).IsOp("(") AndAlso CloseParen(right, 0) = right.Count - 1) Then
                    out.Add(New Tok(TK.Op, "(")) : out.AddRange(JoinChain(right)) : out.Add(New Tok(TK.Op, ")"))
                Else
                    out.AddRange(right)
                End If
                p = q
                If Not cross AndAlso p < t.Count AndAlso t(p).IsWord("on") Then
                    ' the condition runs to the next join word at depth 0
                    out.Add(t(p)) : p += 1
                    Dim d2 = 0
                    While p < t.Count AndAlso Not (d2 = 0 AndAlso (IsJoinWord(t(p)) OrElse t(p).IsOp(",")))
                        If t(p).IsOp("(") Then d2 += 1
                        If t(p).IsOp(")") Then d2 -= 1
                        out.Add(t(p)) : p += 1
                    End While
                End If
            End While
        End While
        Return out
    End Function

    Private Shared Function IsClauseEnd(k As Tok) As Boolean
        Return k.IsOp(")") OrElse k.IsOp(";") OrElse k.IsWord("where", "group", "order", "having", "union", "except", "intersect", "limit", "on", "set", "option") OrElse
            (k.Kind = TK.Word AndAlso Array.IndexOf(Starters, k.Text.ToLowerInvariant()) >= 0)
    End Function

    ''' <summary>UPDATE T SET .. FROM T AS a JOIN .. WHERE w  becomes row-value subqueries keyed by rowid.</summary>
    Private Sub UpdateFrom(t As List(Of Tok))
        Dim d = 0, setAt = -1, fromAt = -1, whereAt = -1
        For i = 0 To t.Count - 1
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then d -= 1
            If d <> 0 Then Continue For
            If setAt < 0 AndAlso t(i).IsWord("set") Then setAt = i
            If setAt > 0 AndAlso fromAt < 0 AndAlso t(i).IsWord("from") Then fromAt = i
            If fromAt > 0 AndAlso whereAt < 0 AndAlso t(i).IsWord("where") Then whereAt = i
        Next
        If setAt < 0 OrElse fromAt < 0 Then Return
        Dim target = t(setAt - 1)
        Dim targetName = target.Text
        ' find the target in the FROM list: as an alias (UPDATE a SET .. FROM T a) or as the table itself
        Dim aliasName As String = Nothing, realTable = targetName
        Dim fromEnd = If(whereAt > 0, whereAt, t.Count)
        For i = fromAt + 1 To fromEnd - 1
            If t(i).Name Is Nothing OrElse Not String.Equals(t(i).Text, targetName, StringComparison.OrdinalIgnoreCase) OrElse t(i - 1).IsOp(".") OrElse (i + 1 < t.Count AndAlso t(i + 1).IsOp(".")) Then Continue For
            Dim prev = t(i - 1)
            If prev.IsWord("as") OrElse prev.Kind = TK.Ident OrElse (prev.Kind = TK.Word AndAlso Not IsJoinWord(prev) AndAlso Not IsClauseEnd(prev) AndAlso Not prev.IsWord("from")) Then
                realTable = If(prev.IsWord("as"), t(i - 2).Text, prev.Text)
                aliasName = targetName
            Else
                aliasName = targetName
                If i + 1 < fromEnd AndAlso t(i + 1).IsWord("as") Then
                    aliasName = t(i + 2).Text
                ElseIf i + 1 < fromEnd AndAlso (t(i + 1).Kind = TK.Ident OrElse (t(i + 1).Kind = TK.Word AndAlso Not IsJoinWord(t(i + 1)) AndAlso Not IsClauseEnd(t(i + 1)))) Then
                    aliasName = t(i + 1).Text
                End If
            End If
            Exit For
        Next
        If aliasName Is Nothing Then
            ' plain SQLite UPDATE ... FROM (target not repeated)
            Return
        End If
        Dim sets = SplitCommas(t, setAt + 1, fromAt)
        Dim fromPart = t.GetRange(fromAt, If(whereAt > 0, whereAt, t.Count) - fromAt)
        Dim wherePart = If(whereAt > 0, t.GetRange(whereAt + 1, t.Count - whereAt - 1), New List(Of Tok))
        Dim key = Lex("""" & aliasName.Replace("""", """""") & """.rowid = ""__u"".rowid")
        Dim cond As New List(Of Tok)
        If wherePart.Count > 0 Then
            cond.Add(New Tok(TK.Op, "(")) : cond.AddRange(wherePart) : cond.Add(New Tok(TK.Op, ")")) : cond.Add(New Tok(TK.Word, "AND"))
        End If
        Dim cols As New List(Of Tok), vals As New List(Of Tok)
        For Each s In sets
            Dim eq = s.FindIndex(Function(k) k.IsOp("="))
            If cols.Count > 0 Then cols.Add(New Tok(TK.Op, ",")) : vals.Add(New Tok(TK.Op, ","))
            Dim c = s(eq - 1)
            cols.Add(New Tok(TK.Ident, c.Text))
            vals.AddRange(s.GetRange(eq + 1, s.Count - eq - 1))
        Next
        Dim outT As New List(Of Tok)
        outT.AddRange(Lex("UPDATE """ & realTable.Replace("""", """""") & """ AS ""__u"" SET ("))
        outT.AddRange(cols)
        outT.AddRange(Lex(") = (SELECT"))
        outT.AddRange(vals)
        outT.AddRange(fromPart)
        outT.Add(New Tok(TK.Word, "WHERE")) : outT.AddRange(cond) : outT.AddRange(key)
        outT.AddRange(Lex("LIMIT 1) WHERE rowid IN (SELECT"))
        outT.AddRange(Lex("""" & aliasName.Replace("""", """""") & """.rowid"))
        outT.AddRange(fromPart)
        If wherePart.Count > 0 Then outT.Add(New Tok(TK.Word, "WHERE")) : outT.AddRange(wherePart)
        outT.Add(New Tok(TK.Op, ")"))
        t.Clear() : t.AddRange(outT)
    End Sub

    ''' <summary>SELECT .. INTO #t FROM .. becomes CREATE TEMP TABLE #t AS SELECT ..</summary>
    Private Sub SelectInto(t As List(Of Tok))
        If t.Count = 0 OrElse Not t(0).IsWord("select") Then Return
        Dim d = 0
        For i = 0 To t.Count - 2
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then d -= 1
            If d = 0 AndAlso t(i).IsWord("into") Then
                Dim nm = t(i + 1)
                t.RemoveRange(i, 2)
                Dim temp = nm.Text.StartsWith("#")
                t.InsertRange(0, Lex("CREATE " & If(temp, "TEMP ", "") & "TABLE " & nm.Sql() & " AS"))
                Return
            End If
        Next
    End Sub
End Class
