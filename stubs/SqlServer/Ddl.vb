' Stands in for SQL Server: T-SQL DDL (tables, columns, constraints, indexes, views, procedures) and the catalog views, over SQLite.

Friend Class ColDef
    Public Name As String
    Public OldName As String
    Public TypeText As String
    Public NotNull As Boolean
    Public DefaultSql As String
    Public DefaultName As String
    Public Identity As Boolean
End Class

Friend Class TableDef
    Public Name As String
    Public Cols As New List(Of ColDef)
    Public PkCols As New List(Of String)
    Public PkName As String

    Public Function Col(name As String) As ColDef
        Return Cols.FirstOrDefault(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
    End Function
End Class

''' <summary>DDL statements: CREATE/ALTER/DROP of tables, indexes, views and procedures.</summary>
Friend Module Ddl
    Private Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    ''' <summary>Reads a possibly qualified name (db.dbo.name); returns the last part.</summary>
    Private Function ReadName(t As List(Of Tok), ByRef p As Integer) As String
        Dim n = t(p).Text
        p += 1
        While p + 1 < t.Count AndAlso t(p).IsOp(".")
            n = t(p + 1).Text : p += 2
        End While
        Return n
    End Function

    Public Sub Run(s As SqlSession, t As List(Of Tok), scope As Dictionary(Of String, Variable))
        Dim p = 1
        Dim verb = t(0).Text.ToLowerInvariant()
        If p < t.Count AndAlso t(p).IsWord("or") Then p += 2 : verb = "createoralter"
        While p < t.Count AndAlso t(p).IsWord("unique", "clustered", "nonclustered")
            p += 1
        End While
        Dim what = t(p).Text.ToLowerInvariant()
        If what = "proc" Then what = "procedure"
        p += 1
        Select Case verb & " " & what
            Case "create table" : CreateTable(s, t, p)
            Case "create index" : CreateIndex(s, t)
            Case "alter table" : AlterTable(s, t, p)
            ' These statements are accepted and do nothing here, even when the named index or
            ' database does not exist. SQL Server acts on them and raises an error for an unknown
            ' object.
            Case "alter index", "alter database", "create statistics", "drop statistics"
            Case "create procedure", "alter procedure", "createoralter procedure"
                Dim nm = ReadName(t, p)
                ' The procedure body is stored as rendered text without being parsed. SQL Server
                ' rejects a body with syntax errors when the CREATE runs.
                Dim exists = s.Query("SELECT 1 FROM __procs WHERE name = @p0", nm).Count > 0
                If verb = "create" AndAlso exists Then Throw New SqlError("There is already an object named '" & nm & "' in the database.", 2714)
                If verb = "alter" AndAlso Not exists Then Throw New SqlError("Cannot alter '" & nm & "' because it does not exist.", 15151)
                s.NonQuery("INSERT OR REPLACE INTO __procs (name, def) VALUES (@p0, @p1)", nm, Translator.Render(t))
            Case "create view", "alter view", "createoralter view"
                CreateView(s, t, p, verb <> "create", scope)
            Case "drop table", "drop view", "drop procedure", "drop index", "drop function", "drop trigger"
                Dim ifExists = False
                If p + 1 < t.Count AndAlso t(p).IsWord("if") Then ifExists = True : p += 2
                Do
                    Dim nm = ReadName(t, p)
                    Dim onTable As String = Nothing
                    If what = "index" AndAlso p < t.Count AndAlso t(p).IsWord("on") Then p += 1 : onTable = ReadName(t, p)
                    Drop(s, what, nm, onTable, ifExists)
                    If p < t.Count AndAlso t(p).IsOp(",") Then p += 1 Else Exit Do
                Loop
            Case "drop database"
                Dim nm = ReadName(t, p)
                ' File.Delete does nothing when the file is missing, so dropping a database that
                ' does not exist succeeds silently here. SQL Server raises error 3701.
                File.Delete(Path.Combine(SqlSession.DataFolder, nm & ".sqlite"))
            Case "create database"
                Dim nm = ReadName(t, p)
                Dim other As New SqlSession(nm)
                other.Close()
            Case "truncate table"
                Dim nm = ReadName(t, p)
                s.NonQuery("DELETE FROM " & Q(nm))
                s.NonQuery("DELETE FROM sqlite_sequence WHERE name = @p0", nm)
            Case Else
                ' Statements such as CREATE FUNCTION, CREATE TRIGGER or CREATE SCHEMA fail here
                ' with error 102, although SQL Server accepts them.
                Throw New SqlError("Statement not supported by the stand-in: " & Translator.Render(t.Take(4)), 102)
        End Select
    End Sub

    Private Sub Drop(s As SqlSession, what As String, nm As String, onTable As String, ifExists As Boolean)
        Select Case what
            Case "procedure", "function", "trigger"
                If s.NonQuery("DELETE FROM __procs WHERE name = @p0", nm) = 0 AndAlso Not ifExists Then
                    ' The message always says "procedure", also when a function or trigger is
                    ' dropped. SQL Server names the kind of object in its 3701 message.
                    Throw New SqlError("Cannot drop the procedure '" & nm & "', because it does not exist or you do not have permission.", 3701)
                End If
            Case "table", "view"
                If s.Query("SELECT 1 FROM sqlite_master WHERE type = @p0 AND name = @p1 COLLATE NOCASE", what, nm).Count = 0 AndAlso
                   s.Query("SELECT 1 FROM sqlite_temp_master WHERE type = @p0 AND name = @p1 COLLATE NOCASE", what, nm).Count = 0 Then
                    If ifExists Then Return
                    Throw New SqlError("Cannot drop the " & what & " '" & nm & "', because it does not exist or you do not have permission.", 3701)
                End If
                s.NonQuery("DROP " & what.ToUpperInvariant() & " " & Q(nm))
                If what = "table" Then s.NonQuery("DELETE FROM __constraints WHERE tbl = @p0", nm) Else s.NonQuery("DELETE FROM __viewcols WHERE view = @p0", nm)
            Case "index"
                Dim tbl = onTable
                If tbl Is Nothing Then
                    For Each r In s.Query("SELECT tbl_name FROM sqlite_master WHERE type='index' AND name = @p0 COLLATE NOCASE", nm)
                        tbl = CStr(r(0))
                    Next
                End If
                Dim rows = s.Query("SELECT name FROM sqlite_master WHERE type='index' AND tbl_name = @p0 COLLATE NOCASE AND (name = @p1 COLLATE NOCASE OR name = @p2 COLLATE NOCASE)", If(tbl, ""), nm, tbl & "." & nm)
                If rows.Count = 0 Then
                    If ifExists Then Return
                    Throw New SqlError("Cannot drop the index '" & nm & "', because it does not exist or you do not have permission.", 3701)
                End If
                s.NonQuery("DROP INDEX " & Q(CStr(rows(0)(0))))
        End Select
    End Sub

    '---------------------------------------------------------------- tables
    Private Sub CreateTable(s As SqlSession, t As List(Of Tok), p As Integer)
        Dim def As New TableDef With {.Name = ReadName(t, p)}
        Dim close = Translator.CloseParen(t, p)
        For Each item In Translator.SplitCommas(t, p + 1, close)
            If item.Count = 0 Then Continue For
            If Not TableConstraint(s, def, item) Then def.Cols.Add(ParseCol(s, def, item))
        Next
        Dim temp = def.Name.StartsWith("#")
        s.NonQuery(CreateSql(def, def.Name, temp))
        SaveNames(s, def)
    End Sub

    ''' <summary>PRIMARY KEY / UNIQUE / FOREIGN KEY / CHECK item; True when it was one.</summary>
    Private Function TableConstraint(s As SqlSession, def As TableDef, item As List(Of Tok)) As Boolean
        Dim p = 0, cname As String = Nothing
        If item(0).IsWord("constraint") Then cname = item(1).Text : p = 2
        If p >= item.Count Then Return False
        If item(p).IsWord("primary") Then
            Dim o = item.FindIndex(p, Function(x) x.IsOp("("))
            Dim cols = Translator.SplitCommas(item, o + 1, Translator.CloseParen(item, o)).Select(Function(c) c(0).Text).ToList()
            def.PkCols = cols
            ' A generated name is fixed, for example PK_Orders. SQL Server generates names with a
            ' hex suffix, such as PK__Orders__ followed by hex digits, so code that guesses the
            ' generated name sees different names here.
            def.PkName = If(cname, "PK_" & def.Name)
            Return True
        End If
        If item(p).IsWord("unique") Then
            Dim o = item.FindIndex(p, Function(x) x.IsOp("("))
            Dim cols = Translator.SplitCommas(item, o + 1, Translator.CloseParen(item, o)).Select(Function(c) Q(c(0).Text))
            Dim nm = If(cname, "UQ_" & def.Name & "_" & Guid.NewGuid().ToString("N").Substring(0, 8))
            pendingUnique.Add("CREATE UNIQUE INDEX " & Q(nm) & " ON " & Q(def.Name) & " (" & String.Join(",", cols) & ")")
            Return True
        End If
        If item(p).IsWord("foreign", "check") Then
            ' An unnamed FOREIGN KEY or CHECK is not recorded at all, so it never appears in the
            ' catalog views. SQL Server gives it a generated name and lists it in sysobjects.
            If cname IsNot Nothing Then s.NonQuery("INSERT INTO __constraints (name, tbl, col, kind) VALUES (@p0, @p1, NULL, @p2)", cname, def.Name, If(item(p).IsWord("check"), "C", "F"))
            Return True
        End If
        Return False
    End Function

    ''' <summary>UNIQUE constraints met while reading a definition, created once the table exists (one list per client thread).</summary>
    <ThreadStatic> Private mPending As List(Of String)

    Private ReadOnly Property pendingUnique As List(Of String)
        Get
            If mPending Is Nothing Then mPending = New List(Of String)
            Return mPending
        End Get
    End Property

    ''' <summary>Reads "name type [IDENTITY] [NULL|NOT NULL] [CONSTRAINT n] [DEFAULT x] [PRIMARY KEY] ...".</summary>
    Private Function ParseCol(s As SqlSession, def As TableDef, item As List(Of Tok)) As ColDef
        Dim c As New ColDef With {.Name = item(0).Text}
        Dim p = 1
        Dim typ As New StringBuilder
        If p < item.Count AndAlso item(p).Name IsNot Nothing AndAlso Not item(p).IsWord("identity", "not", "null", "constraint", "default", "primary") Then
            typ.Append(item(p).Text) : p += 1
            If p < item.Count AndAlso item(p).IsOp("(") Then
                Dim e = Translator.CloseParen(item, p)
                typ.Append(Translator.Render(item.GetRange(p, e - p + 1)).Replace(" ", ""))
                p = e + 1
            End If
        End If
        ' A MAX size is kept as Integer.MaxValue in the type text, so the catalog reports
        ' 2147483647 as the length where SQL Server reports -1.
        c.TypeText = If(typ.Length = 0, "NVARCHAR(255)", typ.ToString().ToUpperInvariant().Replace("(MAX)", "(" & Integer.MaxValue & ")"))
        Dim cname As String = Nothing
        While p < item.Count
            Dim k = item(p)
            If k.IsWord("not") Then
                c.NotNull = True : p += 2
            ElseIf k.IsWord("null") Then
                p += 1
            ElseIf k.IsWord("identity") Then
                c.Identity = True : p += 1
                ' The IDENTITY seed and increment are skipped. SQLite's AUTOINCREMENT always
                ' numbers from 1 in steps of 1, so IDENTITY(100,10) yields 1, 2, 3 here, where SQL
                ' Server yields 100, 110, 120.
                If p < item.Count AndAlso item(p).IsOp("(") Then p = Translator.CloseParen(item, p) + 1
            ElseIf k.IsWord("constraint") Then
                cname = item(p + 1).Text : p += 2
            ElseIf k.IsWord("default") Then
                p += 1
                Dim e = p
                If item(p).IsOp("(") Then
                    e = Translator.CloseParen(item, p) + 1
                Else
                    If item(e).IsOp("-") OrElse item(e).IsOp("+") Then e += 1
                    e += 1
                    If e < item.Count AndAlso item(e).IsOp("(") Then e = Translator.CloseParen(item, e) + 1
                End If
                c.DefaultSql = DefaultExpr(s, item.GetRange(p, e - p))
                c.DefaultName = cname : cname = Nothing
                p = e
            ElseIf k.IsWord("primary") Then
                def.PkCols = New List(Of String) From {c.Name}
                def.PkName = If(cname, "PK_" & def.Name)
                cname = Nothing : p += 2
            ElseIf k.IsWord("unique") Then
                pendingUnique.Add("CREATE UNIQUE INDEX " & Q(If(cname, "UQ_" & def.Name & "_" & c.Name)) & " ON " & Q(def.Name) & " (" & Q(c.Name) & ")")
                cname = Nothing : p += 1
            ElseIf k.IsOp("(") Then
                p = Translator.CloseParen(item, p) + 1
            ElseIf k.IsWord("references", "check") Then
                ' foreign keys and checks are not enforced by the stand-in
                p += 1
                While p < item.Count AndAlso Not item(p).IsWord("constraint", "default", "not", "null", "primary", "unique", "identity")
                    If item(p).IsOp("(") Then p = Translator.CloseParen(item, p)
                    p += 1
                End While
            Else
                p += 1  ' COLLATE x, ROWGUIDCOL, CLUSTERED, SPARSE ...
            End If
        End While
        Return c
    End Function

    Private Function DefaultExpr(s As SqlSession, e As List(Of Tok)) As String
        Dim tr As New Translator(s, New Dictionary(Of String, Variable))
        Return tr.Translate(e)
    End Function

    Private Function IsText(typeText As String) As Boolean
        Dim ty = SqlType.Parse(typeText)
        Return ty IsNot Nothing AndAlso (ty.IsString OrElse ty.Name = "uniqueidentifier")
    End Function

    Private Function ColSql(c As ColDef) As String
        ' Any identity column becomes SQLite's 64-bit INTEGER PRIMARY KEY, so it is always unique
        ' and cannot overflow at the INT limit. In SQL Server an identity column need not be a key
        ' and overflows at its declared type's maximum.
        If c.Identity Then Return Q(c.Name) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        Dim sb As New StringBuilder(Q(c.Name) & " " & c.TypeText)
        ' NOCASE folds only the ASCII letters A to Z. SQL Server's case-insensitive collations
        ' also treat accented and other non-ASCII letters of different case as equal.
        If IsText(c.TypeText) Then sb.Append(" COLLATE NOCASE")
        If c.NotNull Then sb.Append(" NOT NULL")
        If c.DefaultSql IsNot Nothing Then sb.Append(" DEFAULT (" & c.DefaultSql & ")")
        Return sb.ToString()
    End Function

    Private Function CreateSql(def As TableDef, name As String, temp As Boolean) As String
        Dim hasIdentity = def.Cols.Any(Function(c) c.Identity)
        Dim parts = def.Cols.Select(Function(c) ColSql(c)).ToList()
        If def.PkCols.Count > 0 Then
            Dim pkIsIdentity = def.PkCols.Count = 1 AndAlso def.Col(def.PkCols(0)) IsNot Nothing AndAlso def.Col(def.PkCols(0)).Identity
            ' When the table has an identity column, a declared primary key on other columns
            ' becomes a SQLite UNIQUE constraint. UNIQUE accepts several NULLs, while SQL Server's
            ' primary key columns reject NULL.
            If Not pkIsIdentity Then parts.Add(If(hasIdentity, "UNIQUE", "PRIMARY KEY") & " (" & String.Join(",", def.PkCols.Select(Function(x) Q(x))) & ")")
        End If
        Return "CREATE " & If(temp, "TEMP ", "") & "TABLE " & Q(name) & " (" & String.Join(", ", parts) & ")"
    End Function

    ''' <summary>Records constraint names and creates the pending unique indexes.</summary>
    Private Sub SaveNames(s As SqlSession, def As TableDef)
        s.NonQuery("DELETE FROM __constraints WHERE tbl = @p0 AND kind IN ('D','PK','I')", def.Name)
        For Each c In def.Cols
            ' an identity column is SQLite's INTEGER PRIMARY KEY; its declared type is kept here
            If c.Identity Then s.NonQuery("INSERT INTO __constraints (name, tbl, col, kind) VALUES (@p0, @p1, @p2, 'I')", c.TypeText, def.Name, c.Name)
            If c.DefaultSql IsNot Nothing Then
                s.NonQuery("INSERT INTO __constraints (name, tbl, col, kind) VALUES (@p0, @p1, @p2, 'D')", If(c.DefaultName, DefaultName(def.Name, c.Name)), def.Name, c.Name)
            End If
        Next
        If def.PkCols.Count > 0 Then
            s.NonQuery("INSERT INTO __constraints (name, tbl, col, kind) VALUES (@p0, @p1, @p2, 'PK')", If(def.PkName, "PK_" & def.Name), def.Name, String.Join(",", def.PkCols))
        End If
        For Each u In pendingUnique
            s.NonQuery(u)
        Next
        pendingUnique.Clear()
    End Sub

    ''' <summary>
    ''' The generated name is, for example, DF__Orders__Status, with no suffix. SQL Server appends a
    ''' generated hex suffix to default constraint names.
    ''' </summary>
    Public Function DefaultName(tbl As String, col As String) As String
        Return "DF__" & tbl & "__" & col
    End Function

    ''' <summary>Reads a table's definition back from SQLite and the constraint names.</summary>
    Public Function ReadTable(s As SqlSession, name As String) As TableDef
        Dim rows = s.Query("SELECT name FROM sqlite_master WHERE type='table' AND name = @p0 COLLATE NOCASE", name)
        If rows.Count = 0 Then Throw New SqlError("Cannot find the object """ & name & """ because it does not exist or you do not have permissions.", 4902)
        Dim def As New TableDef With {.Name = CStr(rows(0)(0))}
        Dim pk As New SortedDictionary(Of Long, String)
        For Each r In s.Query("PRAGMA table_info(" & Q(def.Name) & ")")
            Dim c As New ColDef With {.Name = CStr(r(1)), .OldName = CStr(r(1)), .TypeText = CStr(r(2)), .NotNull = Convert.ToInt64(r(3)) <> 0}
            If Not TypeOf r(4) Is DBNull Then c.DefaultSql = CStr(r(4))
            If Convert.ToInt64(r(5)) > 0 Then pk(Convert.ToInt64(r(5))) = c.Name
            c.Identity = c.TypeText.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) AndAlso Convert.ToInt64(r(5)) > 0
            If c.Identity Then c.TypeText = "INT" : c.NotNull = True
            def.Cols.Add(c)
        Next
        def.PkCols = pk.Values.ToList()
        For Each r In s.Query("SELECT name, col, kind FROM __constraints WHERE tbl = @p0 AND kind IN ('D','PK','I')", def.Name)
            If CStr(r(2)) = "I" Then
                Dim c = def.Col(CStr(r(1)))
                If c IsNot Nothing AndAlso c.Identity Then c.TypeText = CStr(r(0))
            ElseIf CStr(r(2)) = "PK" Then
                def.PkName = CStr(r(0)) : def.PkCols = CStr(r(1)).Split(","c).ToList()
            Else
                Dim c = def.Col(CStr(r(1)))
                If c IsNot Nothing Then c.DefaultName = CStr(r(0))
            End If
        Next
        Return def
    End Function

    ''' <summary>Recreates a table from its changed definition, copying the rows and indexes.</summary>
    Public Sub Rebuild(s As SqlSession, def As TableDef)
        Dim idx = s.Query("SELECT sql FROM sqlite_master WHERE type='index' AND tbl_name = @p0 COLLATE NOCASE AND sql IS NOT NULL", def.Name)
        Dim tmp = "__rebuild_" & def.Name
        s.NonQuery("PRAGMA legacy_alter_table=ON")
        Try
            s.NonQuery("DROP TABLE IF EXISTS " & Q(tmp))
            s.NonQuery(CreateSql(def, tmp, False))
            Dim kept = def.Cols.Where(Function(c) c.OldName IsNot Nothing).ToList()
            If kept.Count > 0 Then
                s.NonQuery("INSERT INTO " & Q(tmp) & " (" & String.Join(",", kept.Select(Function(c) Q(c.Name))) & ") SELECT " &
                           String.Join(",", kept.Select(Function(c) Q(c.OldName))) & " FROM " & Q(def.Name))
            End If
            s.NonQuery("DROP TABLE " & Q(def.Name))
            s.NonQuery("ALTER TABLE " & Q(tmp) & " RENAME TO " & Q(def.Name))
            For Each r In idx
                Try
                    s.NonQuery(CStr(r(0)))
                Catch
                    ' an index on a dropped column goes with it
                End Try
            Next
        Finally
            s.NonQuery("PRAGMA legacy_alter_table=OFF")
        End Try
        SaveNames(s, def)
    End Sub

    Public Sub RenameColumn(s As SqlSession, tbl As String, col As String, newName As String)
        Dim def = ReadTable(s, tbl)
        Dim c = def.Col(col)
        If c Is Nothing Then Throw New SqlError("Either the parameter @objname is ambiguous or the claimed @objtype (COLUMN) is wrong.", 15248)
        c.Name = newName
        For i = 0 To def.PkCols.Count - 1
            If String.Equals(def.PkCols(i), col, StringComparison.OrdinalIgnoreCase) Then def.PkCols(i) = newName
        Next
        s.NonQuery("UPDATE __constraints SET col = @p0 WHERE tbl = @p1 AND col = @p2", newName, def.Name, col)
        Rebuild(s, def)
    End Sub

    Private Sub AlterTable(s As SqlSession, t As List(Of Tok), p As Integer)
        Dim name = ReadName(t, p)
        Dim def = ReadTable(s, name)
        If p < t.Count AndAlso t(p).IsWord("with") Then p += 2 ' WITH CHECK / NOCHECK
        ' Enabling or disabling constraint checking has no effect here; foreign keys and checks
        ' are not enforced anyway. SQL Server switches the constraint on or off and, WITH CHECK,
        ' validates existing rows.
        If p < t.Count AndAlso t(p).IsWord("check", "nocheck") Then Return ' (NO)CHECK CONSTRAINT ...
        Dim action = t(p).Text.ToLowerInvariant()
        p += 1
        Select Case action
            Case "add"
                Dim items = Translator.SplitCommas(t, p, t.Count)
                Dim simple = True
                Dim added As New List(Of ColDef)
                For Each item In items
                    If item.Count > 0 AndAlso item(0).IsWord("column") Then item = item.GetRange(1, item.Count - 1)
                    If item(0).IsWord("constraint") AndAlso item.Count > 3 AndAlso item(2).IsWord("default") Then
                        ' ADD CONSTRAINT n DEFAULT (x) FOR col
                        Dim forAt = item.FindIndex(Function(x) x.IsWord("for"))
                        Dim c = def.Col(item(forAt + 1).Text)
                        If c Is Nothing Then Throw New SqlError("Invalid column name '" & item(forAt + 1).Text & "'.", 207)
                        If c.DefaultSql IsNot Nothing AndAlso c.DefaultName IsNot Nothing Then Throw New SqlError("Column already has a DEFAULT bound to it.", 1781)
                        c.DefaultSql = DefaultExpr(s, item.GetRange(3, forAt - 3))
                        c.DefaultName = item(1).Text
                        simple = False
                    ElseIf item(0).IsWord("constraint", "primary", "unique", "foreign", "check") Then
                        Dim hadPk = def.PkCols.Count > 0
                        Dim hasIdentity = def.Cols.Any(Function(c) c.Identity)
                        TableConstraint(s, def, item)
                        If def.PkCols.Count > 0 AndAlso (Not hadPk OrElse hasIdentity) Then simple = False
                    Else
                        Dim c = ParseCol(s, def, item)
                        If def.Col(c.Name) IsNot Nothing Then Throw New SqlError("Column names in each table must be unique. Column name '" & c.Name & "' in table '" & def.Name & "' is specified more than once.", 2705)
                        def.Cols.Add(c)
                        added.Add(c)
                        If c.Identity OrElse (c.NotNull AndAlso c.DefaultSql Is Nothing) OrElse (c.DefaultSql IsNot Nothing AndAlso c.DefaultSql.Contains("tsql")) OrElse def.PkCols.Contains(c.Name) Then simple = False
                    End If
                Next
                If simple Then
                    For Each c In added
                        s.NonQuery("ALTER TABLE " & Q(def.Name) & " ADD COLUMN " & ColSql(c))
                    Next
                    SaveNames(s, def)
                Else
                    Rebuild(s, def)
                End If
            Case "alter"
                If t(p).IsWord("column") Then p += 1
                Dim c = def.Col(t(p).Text)
                If c Is Nothing Then Throw New SqlError("Invalid column name '" & t(p).Text & "'.", 207)
                Dim nc = ParseCol(s, def, t.GetRange(p, t.Count - p))
                ' A type change is refused only when the column has a named default; a default
                ' named by DefaultName alone never blocks it.
                If c.DefaultSql IsNot Nothing AndAlso c.DefaultName IsNot Nothing AndAlso Not SqlType.Parse(c.TypeText).Name.Equals(SqlType.Parse(nc.TypeText).Name) Then
                    Throw New SqlError("The object '" & c.DefaultName & "' is dependent on column '" & c.Name & "'." & vbLf & "ALTER TABLE ALTER COLUMN " & c.Name & " failed because one or more objects access this column.", 5074)
                End If
                c.TypeText = nc.TypeText
                c.NotNull = nc.NotNull
                Rebuild(s, def)
            Case "drop"
                For Each item In Translator.SplitCommas(t, p, t.Count)
                    Dim isConstraint = item(0).IsWord("constraint")
                    If item(0).IsWord("column", "constraint") Then item = item.GetRange(1, item.Count - 1)
                    Dim ifExists = item(0).IsWord("if")
                    If ifExists Then item = item.GetRange(2, item.Count - 2)
                    Dim nm = item(0).Text
                    If isConstraint OrElse def.Col(nm) Is Nothing Then
                        DropConstraint(s, def, nm, ifExists)
                    Else
                        def.Cols.Remove(def.Col(nm))
                        def.PkCols.RemoveAll(Function(x) String.Equals(x, nm, StringComparison.OrdinalIgnoreCase))
                        s.NonQuery("DELETE FROM __constraints WHERE tbl = @p0 AND col = @p1", def.Name, nm)
                    End If
                Next
                Rebuild(s, def)
            Case Else
                Throw New SqlError("ALTER TABLE form not supported by the stand-in: " & action, 102)
        End Select
    End Sub

    Private Sub DropConstraint(s As SqlSession, def As TableDef, nm As String, ifExists As Boolean)
        For Each c In def.Cols
            If c.DefaultSql IsNot Nothing AndAlso String.Equals(If(c.DefaultName, DefaultName(def.Name, c.Name)), nm, StringComparison.OrdinalIgnoreCase) Then
                c.DefaultSql = Nothing : c.DefaultName = Nothing
                Return
            End If
        Next
        If String.Equals(def.PkName, nm, StringComparison.OrdinalIgnoreCase) Then
            If Not def.Cols.Any(Function(c) c.Identity) Then def.PkCols.Clear()
            def.PkName = Nothing
            s.NonQuery("DELETE FROM __constraints WHERE tbl = @p0 AND kind = 'PK'", def.Name)
            Return
        End If
        If s.NonQuery("DELETE FROM __constraints WHERE tbl = @p0 AND name = @p1", def.Name, nm) > 0 Then Return
        If s.Query("SELECT 1 FROM sqlite_master WHERE type='index' AND name = @p0 COLLATE NOCASE", nm).Count > 0 Then
            s.NonQuery("DROP INDEX " & Q(nm)) : Return
        End If
        If Not ifExists Then Throw New SqlError("'" & nm & "' is not a constraint." & vbLf & "Could not drop constraint. See previous errors.", 3728)
    End Sub

    '---------------------------------------------------------------- indexes and views
    Private Sub CreateIndex(s As SqlSession, t As List(Of Tok))
        Dim unique = t.Take(4).Any(Function(x) x.IsWord("unique"))
        Dim p = t.FindIndex(Function(x) x.IsWord("index")) + 1
        Dim nm = ReadName(t, p)
        p += 1 ' ON
        Dim tbl = ReadName(t, p)
        Dim close = Translator.CloseParen(t, p)
        Dim cols = Translator.Render(t.GetRange(p, close - p + 1))
        Dim sqlName = nm
        If s.Query("SELECT 1 FROM sqlite_master WHERE type='index' AND name = @p0 COLLATE NOCASE AND tbl_name <> @p1 COLLATE NOCASE", nm, tbl).Count > 0 Then sqlName = tbl & "." & nm
        ' SQLite index names are unique per database, so an index whose name is already used on
        ' another table is stored as table.name. The sys_indexes view strips the prefix again, so
        ' callers see the plain name as SQL Server would show it.
        s.NonQuery("CREATE " & If(unique, "UNIQUE ", "") & "INDEX " & Q(sqlName) & " ON " & Q(tbl) & " " & cols)
    End Sub

    Private Sub CreateView(s As SqlSession, t As List(Of Tok), p As Integer, replace As Boolean, scope As Dictionary(Of String, Variable))
        Dim nm = ReadName(t, p)
        Dim colList As String = ""
        If t(p).IsOp("(") Then
            Dim e = Translator.CloseParen(t, p)
            colList = " " & Translator.Render(t.GetRange(p, e - p + 1))
            p = e + 1
        End If
        While p < t.Count AndAlso Not t(p).IsWord("as")
            p += 1 ' WITH SCHEMABINDING ...
        End While
        Dim body = t.GetRange(p + 1, t.Count - p - 1)
        While body.Count > 0 AndAlso body(body.Count - 1).IsOp(";")
            body.RemoveAt(body.Count - 1)
        End While
        Dim tr As New Translator(s, scope)
        Dim sqlText = tr.Translate(body)
        If replace Then Drop(s, "view", nm, Nothing, True)
        s.NonQuery("CREATE VIEW " & Q(nm) & colList & " AS " & sqlText)
        s.NonQuery("DELETE FROM __viewcols WHERE view = @p0", nm)
        For Each kv In tr.TopColumns
            s.NonQuery("INSERT INTO __viewcols (view, col, type) VALUES (@p0, @p1, @p2)", nm, kv.Key, kv.Value.Name & If(kv.Value.Name = "decimal", "(" & kv.Value.Size & "," & kv.Value.Scale & ")", ""))
        Next
    End Sub
End Module


''' <summary>The catalog views the callers read (sysobjects, sys.indexes, INFORMATION_SCHEMA ...), as live temp views over SQLite's schema.</summary>
Friend Module Catalog
    ' user tables and views; ids are sqlite_master rowids, other objects get ids in their own ranges
    Private Const T As String = "(SELECT rowid AS id, name COLLATE NOCASE AS name, type FROM main.sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite%' AND name NOT LIKE '\_\_%' ESCAPE '\')"
    ''' <summary>
    ''' Only primary keys, defaults, foreign keys and checks become catalog objects. UNIQUE
    ''' constraints are plain SQLite indexes, so they never appear in sysobjects,
    ''' sys_key_constraints or information_schema_table_constraints, where SQL Server lists them
    ''' with type UQ.
    ''' </summary>
    Private Const HasPk As String = "(EXISTS (SELECT 1 FROM pragma_table_info(t.name) p WHERE p.pk > 0) OR EXISTS (SELECT 1 FROM __constraints c WHERE c.kind = 'PK' AND c.tbl = t.name))"
    Private Const PkName As String = "COALESCE((SELECT c.name FROM __constraints c WHERE c.kind = 'PK' AND c.tbl = t.name), 'PK_' || t.name)"
    Private Const DfName As String = "COALESCE((SELECT c.name FROM __constraints c WHERE c.kind = 'D' AND c.tbl = t.name AND c.col = p.name), 'DF__' || t.name || '__' || p.name)"
    ''' <summary>
    ''' The length is the first number in the declared type. For example, NVARCHAR(50) gives 50
    ''' where SQL Server's max_length gives 100 bytes, and DECIMAL(10,2) gives 10 as
    ''' CHARACTER_MAXIMUM_LENGTH where SQL Server gives NULL.
    ''' </summary>
    Private Const Size As String = "(CASE WHEN instr(p.type, '(') > 0 THEN CAST(substr(p.type, instr(p.type, '(') + 1) AS INTEGER) END)"

    ' in the order they depend on each other
    Private ReadOnly Views As String()() = {
        New String() {"sysobjects", "SELECT id, name, CASE type WHEN 'table' THEN 'U' ELSE 'V' END AS xtype, CASE type WHEN 'table' THEN 'U' ELSE 'V' END AS type, 0 AS parent_obj, 1 AS uid FROM " & T &
            " UNION ALL SELECT 1000000 + rowid, name, 'P', 'P', 0, 1 FROM __procs" &
            " UNION ALL SELECT 2000000 + t.id * 1000 + p.cid, " & DfName & ", 'D', 'D', t.id, 1 FROM " & T & " t JOIN pragma_table_info(t.name) p WHERE t.type = 'table' AND p.dflt_value IS NOT NULL" &
            " UNION ALL SELECT 3000000 + t.id, " & PkName & ", 'PK', 'K', t.id, 1 FROM " & T & " t WHERE t.type = 'table' AND " & HasPk &
            " UNION ALL SELECT 4000000 + c.rowid, c.name, c.kind, c.kind, t.id, 1 FROM __constraints c JOIN " & T & " t ON t.name = c.tbl WHERE c.kind IN ('F','C')"},
        New String() {"syscolumns", "SELECT t.id AS id, p.cid + 1 AS colid, p.name COLLATE NOCASE AS name, 0 AS xtype, " & Size & " AS length, " &
            "CASE WHEN p.""notnull"" = 0 AND NOT (p.type = 'INTEGER' AND p.pk > 0) THEN 1 ELSE 0 END AS isnullable, " &
            "CASE WHEN p.dflt_value IS NULL THEN 0 ELSE 2000000 + t.id * 1000 + p.cid END AS cdefault FROM " & T & " t JOIN pragma_table_info(t.name) p"},
        New String() {"sysconstraints", "SELECT 2000000 + t.id * 1000 + p.cid AS constid, t.id AS id, p.cid + 1 AS colid, 0 AS status FROM " & T & " t JOIN pragma_table_info(t.name) p WHERE t.type = 'table' AND p.dflt_value IS NOT NULL" &
            " UNION ALL SELECT 3000000 + t.id, t.id, 0, 0 FROM " & T & " t WHERE t.type = 'table' AND " & HasPk},
        New String() {"sys_indexes", "SELECT t.id AS object_id, " & PkName & " AS name, 1 AS index_id, 1 AS type, 'CLUSTERED' AS type_desc, 1 AS is_unique, 1 AS is_primary_key FROM " & T & " t WHERE t.type = 'table' AND " & HasPk &
            " UNION ALL SELECT t.id, (CASE WHEN i.name LIKE t.name || '.%' THEN substr(i.name, length(t.name) + 2) ELSE i.name END) COLLATE NOCASE, i.rowid + 1, 2, 'NONCLUSTERED', i.sql LIKE 'CREATE UNIQUE%', 0" &
            " FROM main.sqlite_master i JOIN " & T & " t ON i.tbl_name = t.name WHERE i.type = 'index' AND i.name NOT LIKE 'sqlite%'"},
        New String() {"sysindexes", "SELECT object_id AS id, index_id AS indid, name FROM sys_indexes"},
        New String() {"sys_objects", "SELECT id AS object_id, name, xtype AS type, CASE xtype WHEN 'U' THEN 'USER_TABLE' WHEN 'V' THEN 'VIEW' WHEN 'P' THEN 'SQL_STORED_PROCEDURE' WHEN 'D' THEN 'DEFAULT_CONSTRAINT' " &
            "WHEN 'PK' THEN 'PRIMARY_KEY_CONSTRAINT' WHEN 'F' THEN 'FOREIGN_KEY_CONSTRAINT' ELSE 'CHECK_CONSTRAINT' END AS type_desc, parent_obj AS parent_object_id, 1 AS schema_id FROM sysobjects"},
        New String() {"sys_tables", "SELECT id AS object_id, name, 1 AS schema_id, 'U' AS type FROM sysobjects WHERE xtype = 'U'"},
        New String() {"sys_views", "SELECT id AS object_id, name, 1 AS schema_id FROM sysobjects WHERE xtype = 'V'"},
        New String() {"sys_procedures", "SELECT id AS object_id, name, 1 AS schema_id, 'P' AS type FROM sysobjects WHERE xtype = 'P'"},
        New String() {"sys_columns", "SELECT id AS object_id, colid AS column_id, name, isnullable AS is_nullable, " &
            "(SELECT COUNT(*) FROM " & T & " t JOIN pragma_table_info(t.name) p WHERE t.id = c.id AND p.cid + 1 = c.colid AND p.type = 'INTEGER' AND p.pk > 0) AS is_identity, " &
            "length AS max_length, cdefault AS default_object_id FROM syscolumns c"},
        New String() {"sys_default_constraints", "SELECT 2000000 + t.id * 1000 + p.cid AS object_id, " & DfName & " AS name, t.id AS parent_object_id, p.cid + 1 AS parent_column_id, '(' || p.dflt_value || ')' AS definition " &
            "FROM " & T & " t JOIN pragma_table_info(t.name) p WHERE t.type = 'table' AND p.dflt_value IS NOT NULL"},
        New String() {"sys_key_constraints", "SELECT id AS object_id, name, parent_obj AS parent_object_id, 'PK' AS type FROM sysobjects WHERE xtype = 'PK'"},
        New String() {"sys_schemas", "SELECT 1 AS schema_id, 'dbo' AS name"},
        New String() {"information_schema_tables", "SELECT {db} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME, CASE type WHEN 'table' THEN 'BASE TABLE' ELSE 'VIEW' END AS TABLE_TYPE FROM " & T},
        New String() {"information_schema_views", "SELECT {db} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME FROM " & T & " WHERE type = 'view'"},
        New String() {"information_schema_columns", "SELECT {db} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, t.name AS TABLE_NAME, p.name COLLATE NOCASE AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, " &
            "'(' || p.dflt_value || ')' AS COLUMN_DEFAULT, CASE WHEN p.""notnull"" = 0 AND NOT (p.type = 'INTEGER' AND p.pk > 0) THEN 'YES' ELSE 'NO' END AS IS_NULLABLE, " &
            "lower(CASE WHEN p.type = 'INTEGER' THEN 'int' WHEN instr(p.type, '(') > 0 THEN substr(p.type, 1, instr(p.type, '(') - 1) ELSE p.type END) AS DATA_TYPE, " & Size & " AS CHARACTER_MAXIMUM_LENGTH " &
            "FROM " & T & " t JOIN pragma_table_info(t.name) p"},
        New String() {"information_schema_routines", "SELECT {db} AS ROUTINE_CATALOG, 'dbo' AS ROUTINE_SCHEMA, name AS ROUTINE_NAME, 'PROCEDURE' AS ROUTINE_TYPE, def AS ROUTINE_DEFINITION FROM __procs"},
        New String() {"information_schema_table_constraints", "SELECT {db} AS CONSTRAINT_CATALOG, 'dbo' AS CONSTRAINT_SCHEMA, o.name AS CONSTRAINT_NAME, 'dbo' AS TABLE_SCHEMA, t.name AS TABLE_NAME, " &
            "CASE o.xtype WHEN 'PK' THEN 'PRIMARY KEY' WHEN 'F' THEN 'FOREIGN KEY' ELSE 'CHECK' END AS CONSTRAINT_TYPE FROM sysobjects o JOIN sysobjects t ON t.id = o.parent_obj WHERE o.xtype IN ('PK','F','C')"},
        New String() {"information_schema_key_column_usage", "SELECT " & PkName & " AS CONSTRAINT_NAME, 'dbo' AS TABLE_SCHEMA, t.name AS TABLE_NAME, p.name AS COLUMN_NAME, p.pk AS ORDINAL_POSITION " &
            "FROM " & T & " t JOIN pragma_table_info(t.name) p WHERE t.type = 'table' AND p.pk > 0"}}

    ''' <summary>Creates the catalog views this session lacks; sys.databases is a temp table of the data folder's files.</summary>
    Public Sub Build(s As SqlSession, names As List(Of String))
        If names.Contains("sys_databases") Then
            s.NonQuery("DROP TABLE IF EXISTS temp.sys_databases")
            s.NonQuery("CREATE TEMP TABLE sys_databases (name NVARCHAR(128) COLLATE NOCASE, database_id INT, state INT, state_desc NVARCHAR(60))")
            ' sys_databases is a snapshot of the data folder, taken when Build runs, so a database
            ' created afterwards is missing until it is rebuilt. Ids here follow the file names'
            ' sort order and every row says ONLINE. SQL Server's sys.databases is live, and ids 1
            ' to 4 belong to its system databases.
            Dim files = Directory.GetFiles(SqlSession.DataFolder, "*.sqlite").Select(Function(f) Path.GetFileNameWithoutExtension(f)).OrderBy(Function(f) f).ToList()
            For i = 0 To files.Count - 1
                s.NonQuery("INSERT INTO temp.sys_databases VALUES (@p0, @p1, 0, 'ONLINE')", files(i), i + 1)
            Next
        End If
        For Each v In Views
            s.NonQuery("CREATE TEMP VIEW IF NOT EXISTS " & v(0) & " AS " & v(1).Replace("{db}", "'" & s.DbName.Replace("'", "''") & "'"))
        Next
    End Sub
End Module
