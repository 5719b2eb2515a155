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
            Case "alter index", "alter database", "create statistics", "drop statistics"
            Case "create procedure", "alter procedure", "createoralter procedure"
                Dim nm = ReadName(t, p)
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
                Throw New SqlError("Statement not supported by the stand-in: " & Translator.Render(t.Take(4)), 102)
        End Select
    End Sub

    Private Sub Drop(s As SqlSession, what As String, nm As String, onTable As String, ifExists As Boolean)
        Select Case what
            Case "procedure", "function", "trigger"
                If s.NonQuery("DELETE FROM __procs WHERE name = @p0", nm) = 0 AndAlso Not ifExists Then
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
            If cname IsNot Nothing Then s.NonQuery("INSERT INTO __constraints (name, tbl, col, kind) VALUES (@p0, @p1, NULL, @p2)", cname, def.Name, If(item(p).IsWord("check"), "C", "F"))
            Return True
        End If
        Return False
    End Function

    Private ReadOnly pendingUnique As New List(Of String)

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
        If c.Identity Then Return Q(c.Name) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        Dim sb As New StringBuilder(Q(c.Name) & " " & c.TypeText)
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
            If Not pkIsIdentity Then parts.Add(If(hasIdentity, "UNIQUE", "PRIMARY KEY") & " (" & String.Join(",", def.PkCols.Select(Function(x) Q(x))) & ")")
        End If
        Return "CREATE " & If(temp, "TEMP ", "") & "TABLE " & Q(name) & " (" & String.Join(", ", parts) & ")"
    End Function

    ''' <summary>Records constraint names and creates the pending unique indexes.</summary>
    Private Sub SaveNames(s As SqlSession, def As TableDef)
        s.NonQuery("DELETE FROM __constraints WHERE tbl = @p0 AND kind IN ('D','PK')", def.Name)
        For Each c In def.Cols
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
        For Each r In s.Query("SELECT name, col, kind FROM __constraints WHERE tbl = @p0 AND kind IN ('D','PK')", def.Name)
            If CStr(r(2)) = "PK" Then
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

''' <summary>The catalog views the callers read (sysobjects, sys.indexes, INFORMATION_SCHEMA ...), made as temp tables on demand.</summary>
Friend Module Catalog
    Private ReadOnly Shapes As New Dictionary(Of String, String) From {
        {"sysobjects", "id INT, name NVARCHAR(128), xtype NVARCHAR(2), type NVARCHAR(2), parent_obj INT, uid SMALLINT, crdate DATETIME"},
        {"syscolumns", "id INT, colid SMALLINT, name NVARCHAR(128), xtype TINYINT, length SMALLINT, isnullable INT, cdefault INT"},
        {"sysconstraints", "constid INT, id INT, colid SMALLINT, status INT"},
        {"sysindexes", "id INT, indid SMALLINT, name NVARCHAR(128)"},
        {"sys_indexes", "object_id INT, name NVARCHAR(128), index_id INT, type TINYINT, type_desc NVARCHAR(60), is_unique BIT, is_primary_key BIT"},
        {"sys_objects", "object_id INT, name NVARCHAR(128), type NVARCHAR(2), type_desc NVARCHAR(60), parent_object_id INT, schema_id INT"},
        {"sys_tables", "object_id INT, name NVARCHAR(128), schema_id INT, type NVARCHAR(2)"},
        {"sys_views", "object_id INT, name NVARCHAR(128), schema_id INT"},
        {"sys_procedures", "object_id INT, name NVARCHAR(128), schema_id INT, type NVARCHAR(2)"},
        {"sys_columns", "object_id INT, column_id INT, name NVARCHAR(128), is_nullable BIT, is_identity BIT, max_length SMALLINT, default_object_id INT"},
        {"sys_default_constraints", "object_id INT, name NVARCHAR(128), parent_object_id INT, parent_column_id INT, definition NVARCHAR(4000)"},
        {"sys_key_constraints", "object_id INT, name NVARCHAR(128), parent_object_id INT, type NVARCHAR(2)"},
        {"sys_schemas", "schema_id INT, name NVARCHAR(128)"},
        {"sys_databases", "name NVARCHAR(128), database_id INT, state INT, state_desc NVARCHAR(60)"},
        {"information_schema_tables", "TABLE_CATALOG NVARCHAR(128), TABLE_SCHEMA NVARCHAR(128), TABLE_NAME NVARCHAR(128), TABLE_TYPE NVARCHAR(20)"},
        {"information_schema_views", "TABLE_CATALOG NVARCHAR(128), TABLE_SCHEMA NVARCHAR(128), TABLE_NAME NVARCHAR(128)"},
        {"information_schema_columns", "TABLE_CATALOG NVARCHAR(128), TABLE_SCHEMA NVARCHAR(128), TABLE_NAME NVARCHAR(128), COLUMN_NAME NVARCHAR(128), ORDINAL_POSITION INT, COLUMN_DEFAULT NVARCHAR(4000), IS_NULLABLE NVARCHAR(3), DATA_TYPE NVARCHAR(128), CHARACTER_MAXIMUM_LENGTH INT, NUMERIC_PRECISION TINYINT, NUMERIC_SCALE INT"},
        {"information_schema_routines", "ROUTINE_CATALOG NVARCHAR(128), ROUTINE_SCHEMA NVARCHAR(128), ROUTINE_NAME NVARCHAR(128), ROUTINE_TYPE NVARCHAR(20), ROUTINE_DEFINITION NVARCHAR(4000)"},
        {"information_schema_table_constraints", "CONSTRAINT_CATALOG NVARCHAR(128), CONSTRAINT_SCHEMA NVARCHAR(128), CONSTRAINT_NAME NVARCHAR(128), TABLE_SCHEMA NVARCHAR(128), TABLE_NAME NVARCHAR(128), CONSTRAINT_TYPE NVARCHAR(20)"},
        {"information_schema_key_column_usage", "CONSTRAINT_NAME NVARCHAR(128), TABLE_SCHEMA NVARCHAR(128), TABLE_NAME NVARCHAR(128), COLUMN_NAME NVARCHAR(128), ORDINAL_POSITION INT"}}

    Public Sub Build(s As SqlSession, names As List(Of String))
        Dim rows As New Dictionary(Of String, List(Of Object()))
        For Each k In Shapes.Keys
            rows(k) = New List(Of Object())
        Next
        Dim id = 1000
        Dim db = s.DbName
        rows("sys_schemas").Add({1, "dbo"})
        Dim files = Directory.GetFiles(SqlSession.DataFolder, "*.sqlite").Select(Function(f) Path.GetFileNameWithoutExtension(f)).OrderBy(Function(f) f).ToList()
        For i = 0 To files.Count - 1
            rows("sys_databases").Add({files(i), i + 1, 0, "ONLINE"})
        Next
        Dim objs = s.Query("SELECT name, type, sql FROM sqlite_master WHERE type IN ('table','view','index') AND name NOT LIKE 'sqlite%' AND name NOT LIKE '\_\_%' ESCAPE '\' ORDER BY rowid")
        Dim tableIds As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        For Each o In objs.Where(Function(x) CStr(x(1)) <> "index")
            id += 1
            Dim nm = CStr(o(0)), isTable = CStr(o(1)) = "table"
            tableIds(nm) = id
            Dim xt = If(isTable, "U", "V")
            rows("sysobjects").Add({id, nm, xt, xt, 0, 1, Nothing})
            rows("sys_objects").Add({id, nm, xt, If(isTable, "USER_TABLE", "VIEW"), 0, 1})
            rows("information_schema_tables").Add({db, "dbo", nm, If(isTable, "BASE TABLE", "VIEW")})
            If isTable Then rows("sys_tables").Add({id, nm, 1, "U"}) Else rows("sys_views").Add({id, nm, 1}) : rows("information_schema_views").Add({db, "dbo", nm})
            Dim def = If(isTable, ReadTable(s, nm), Nothing)
            Dim colid = 0
            For Each c In s.Query("PRAGMA table_info(""" & nm.Replace("""", """""") & """)")
                colid += 1
                Dim cn = CStr(c(1)), ty = SqlType.Parse(CStr(c(2)))
                Dim cd = If(def IsNot Nothing, def.Col(cn), Nothing)
                Dim ident = cd IsNot Nothing AndAlso cd.Identity
                Dim nullable = Convert.ToInt64(c(3)) = 0 AndAlso Not ident
                Dim tyName = If(ty Is Nothing, "sql_variant", If(ident, "int", CStr(c(2)).Split("("c)(0).ToLowerInvariant()))
                Dim defaultId = 0
                If cd IsNot Nothing AndAlso cd.DefaultSql IsNot Nothing Then
                    id += 1 : defaultId = id
                    Dim dn = If(cd.DefaultName, DefaultName(nm, cn))
                    rows("sysobjects").Add({id, dn, "D", "D", tableIds(nm), 1, Nothing})
                    rows("sys_objects").Add({id, dn, "D", "DEFAULT_CONSTRAINT", tableIds(nm), 1})
                    rows("sysconstraints").Add({id, tableIds(nm), colid, 0})
                    rows("sys_default_constraints").Add({id, dn, tableIds(nm), colid, "(" & cd.DefaultSql & ")"})
                End If
                rows("syscolumns").Add({tableIds(nm), colid, cn, 0, If(ty IsNot Nothing AndAlso ty.Size > 0 AndAlso ty.Size < 10000, ty.Size, 0), If(nullable, 1, 0), defaultId})
                rows("sys_columns").Add({tableIds(nm), colid, cn, If(nullable, 1, 0), If(ident, 1, 0), If(ty IsNot Nothing AndAlso ty.Size > 0 AndAlso ty.Size < 10000, ty.Size, -1), defaultId})
                rows("information_schema_columns").Add({db, "dbo", nm, cn, colid, If(cd IsNot Nothing AndAlso cd.DefaultSql IsNot Nothing, "(" & cd.DefaultSql & ")", Nothing), If(nullable, "YES", "NO"), tyName,
                                                        If(ty IsNot Nothing AndAlso ty.IsString AndAlso ty.Size > 0, If(ty.Size = Integer.MaxValue, -1, ty.Size), CObj(Nothing)), Nothing, Nothing})
            Next
            If def IsNot Nothing AndAlso def.PkCols.Count > 0 Then
                id += 1
                Dim pn = If(def.PkName, "PK_" & nm)
                rows("sysobjects").Add({id, pn, "PK", "K", tableIds(nm), 1, Nothing})
                rows("sys_objects").Add({id, pn, "PK", "PRIMARY_KEY_CONSTRAINT", tableIds(nm), 1})
                rows("sysconstraints").Add({id, tableIds(nm), 0, 0})
                rows("sys_key_constraints").Add({id, pn, tableIds(nm), "PK"})
                rows("sys_indexes").Add({tableIds(nm), pn, 1, 1, "CLUSTERED", 1, 1})
                rows("sysindexes").Add({tableIds(nm), 1, pn})
                rows("information_schema_table_constraints").Add({db, "dbo", pn, "dbo", nm, "PRIMARY KEY"})
                For i = 0 To def.PkCols.Count - 1
                    rows("information_schema_key_column_usage").Add({pn, "dbo", nm, def.PkCols(i), i + 1})
                Next
            End If
        Next
        For Each c In s.Query("SELECT name, tbl, kind FROM __constraints WHERE kind IN ('F','C')")
            If Not tableIds.ContainsKey(CStr(c(1))) Then Continue For
            id += 1
            rows("sysobjects").Add({id, c(0), c(2), c(2), tableIds(CStr(c(1))), 1, Nothing})
            rows("sys_objects").Add({id, c(0), c(2), If(CStr(c(2)) = "F", "FOREIGN_KEY_CONSTRAINT", "CHECK_CONSTRAINT"), tableIds(CStr(c(1))), 1})
        Next
        Dim indexNo As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        For Each o In s.Query("SELECT name, tbl_name, sql FROM sqlite_master WHERE type='index' AND name NOT LIKE 'sqlite%'")
            Dim tb = CStr(o(1))
            If Not tableIds.ContainsKey(tb) Then Continue For
            Dim nm = CStr(o(0))
            If nm.StartsWith(tb & ".", StringComparison.OrdinalIgnoreCase) Then nm = nm.Substring(tb.Length + 1)
            indexNo(tb) = If(indexNo.ContainsKey(tb), indexNo(tb), 1) + 1
            Dim uq = Not TypeOf o(2) Is DBNull AndAlso CStr(o(2)).StartsWith("CREATE UNIQUE", StringComparison.OrdinalIgnoreCase)
            rows("sys_indexes").Add({tableIds(tb), nm, indexNo(tb), 2, "NONCLUSTERED", If(uq, 1, 0), 0})
            rows("sysindexes").Add({tableIds(tb), indexNo(tb), nm})
        Next
        For Each pr In s.Query("SELECT name, def FROM __procs")
            id += 1
            rows("sysobjects").Add({id, pr(0), "P", "P", 0, 1, Nothing})
            rows("sys_objects").Add({id, pr(0), "P", "SQL_STORED_PROCEDURE", 0, 1})
            rows("sys_procedures").Add({id, pr(0), 1, "P"})
            rows("information_schema_routines").Add({db, "dbo", pr(0), "PROCEDURE", pr(1)})
        Next
        For Each n In names
            If Not Shapes.ContainsKey(n) Then Continue For
            s.NonQuery("DROP TABLE IF EXISTS temp." & n)
            s.NonQuery("CREATE TEMP TABLE " & n & " (" & Text.RegularExpressions.Regex.Replace(Shapes(n), "NVARCHAR\(\d+\)", "$0 COLLATE NOCASE") & ")")
            Dim width = Shapes(n).Split(","c).Length
            Dim ins = "INSERT INTO temp." & n & " VALUES (" & String.Join(",", Enumerable.Range(0, width).Select(Function(i) "@p" & i)) & ")"
            For Each r In rows(n)
                s.NonQuery(ins, r.Select(Function(v) If(v, DBNull.Value)).ToArray())
            Next
        Next
    End Sub
End Module
