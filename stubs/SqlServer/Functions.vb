' Stands in for SQL Server: the T-SQL built-in functions SQLite lacks, as one registered SQLite function tsql('name', args...).

<SqliteFunction(Name:="tsql", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Friend Class TsqlFunction
    Inherits SqliteFunction

    Private Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Shared Function Str(v As Object) As String
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function Num(v As Object) As Double
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return Convert.ToDouble(v)
        Return SqlSession.ParseNumber(v)
    End Function

    Private Shared Function DateOut(d As DateTime) As String
        Return d.ToString(SqlSession.DateFormat, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function Part(p As String) As String
        Select Case p.ToLowerInvariant()
            Case "yy", "yyyy", "year" : Return "year"
            Case "qq", "q", "quarter" : Return "quarter"
            Case "mm", "m", "month" : Return "month"
            Case "dy", "y", "dayofyear" : Return "dayofyear"
            Case "dd", "d", "day" : Return "day"
            Case "wk", "ww", "week" : Return "week"
            Case "dw", "weekday" : Return "weekday"
            Case "hh", "hour" : Return "hour"
            Case "mi", "n", "minute" : Return "minute"
            Case "ss", "s", "second" : Return "second"
            Case Else : Return "millisecond"
        End Select
    End Function

    Private Shared Function DatePart(p As String, d As DateTime) As Long
        Select Case Part(p)
            Case "year" : Return d.Year
            Case "quarter" : Return (d.Month - 1) \ 3 + 1
            Case "month" : Return d.Month
            Case "dayofyear" : Return d.DayOfYear
            Case "day" : Return d.Day
            Case "week" : Return CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday)
            Case "weekday" : Return CInt(d.DayOfWeek) + 1
            Case "hour" : Return d.Hour
            Case "minute" : Return d.Minute
            Case "second" : Return d.Second
            Case Else : Return d.Millisecond
        End Select
    End Function

    Public Overrides Function Invoke(args As Object()) As Object
        Dim fn = Str(args(0))
        Dim a = args.Skip(1).ToArray()
        Select Case fn
            Case "getdate" : Return DateOut(DateTime.Now)
            Case "newid" : Return Guid.NewGuid().ToString().ToUpperInvariant()
            ' HAS_DBACCESS here gives 1 for any argument, whereas SQL Server gives 1 only when the
            ' caller can access the named database, and NULL for an unknown name.
            Case "has_dbaccess" : Return 1L
            ' SERVERPROPERTY returns fixed values here, and any other property name gives
            ' "localhost", whereas SQL Server reports its own values and gives NULL for an
            ' unrecognized property.
            Case "serverproperty"
                Select Case Str(a(0)).ToLowerInvariant()
                    Case "productversion" : Return "10.0.1600.0"
                    Case "edition" : Return "Express Edition"
                    Case "engineedition" : Return 4L
                    Case "productlevel" : Return "RTM"
                    Case Else : Return "localhost"
                End Select
        End Select
        If a.Length > 0 AndAlso IsNull(a(0)) AndAlso fn <> "datediff" AndAlso fn <> "dateadd" AndAlso fn <> "datepart" AndAlso fn <> "datename" AndAlso fn <> "convert" AndAlso fn <> "charindex" Then
            If fn = "isnumeric" OrElse fn = "isdate" Then Return 0L
            Return DBNull.Value
        End If
        Select Case fn
            Case "len" : Return CLng(Str(a(0)).TrimEnd(" "c).Length)
            ' For non-binary values this counts two bytes per character of the text form, unlike
            ' SQL Server, where DATALENGTH depends on the type: varchar 'abc' is 3 and an int is
            ' 4.
            Case "datalength" : Return CLng(If(TypeOf a(0) Is Byte(), CType(a(0), Byte()).Length, Str(a(0)).Length * 2))
            Case "charindex"
                If IsNull(a(0)) OrElse IsNull(a(1)) Then Return DBNull.Value
                Dim start = If(a.Length > 2 AndAlso Not IsNull(a(2)), Math.Max(1, CInt(Num(a(2)))), 1)
                Dim hay = Str(a(1))
                If start > hay.Length Then Return 0L
                Return CLng(hay.IndexOf(Str(a(0)), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
            Case "left"
                Dim s = Str(a(0)), n = CInt(Num(a(1)))
                Return s.Substring(0, Math.Max(0, Math.Min(n, s.Length)))
            Case "right"
                Dim s = Str(a(0)), n = CInt(Num(a(1)))
                Return s.Substring(s.Length - Math.Max(0, Math.Min(n, s.Length)))
            Case "space" : Return New String(" "c, CInt(Num(a(0))))
            Case "replicate" : Return String.Concat(Enumerable.Repeat(Str(a(0)), CInt(Num(a(1)))))
            Case "reverse" : Return New String(Str(a(0)).Reverse().ToArray())
            Case "str"
                Dim len = If(a.Length > 1, CInt(Num(a(1))), 10), dec = If(a.Length > 2, CInt(Num(a(2))), 0)
                ' Results longer than the length argument are only left-padded here, while SQL
                ' Server's STR returns asterisks, for example STR(123456, 3) gives '***'.
                Return Math.Round(Num(a(0)), dec, MidpointRounding.AwayFromZero).ToString("F" & dec, CultureInfo.InvariantCulture).PadLeft(len)
            Case "stuff"
                Dim s = Str(a(0)), st = CInt(Num(a(1))) - 1, ln = CInt(Num(a(2)))
                If st < 0 OrElse st > s.Length Then Return DBNull.Value
                Return s.Remove(st, Math.Min(ln, s.Length - st)).Insert(st, If(IsNull(a(3)), "", Str(a(3))))
            Case "patindex"
                ' Only surrounding % signs are stripped and the rest is searched as literal text,
                ' unlike SQL Server's PATINDEX, which honours _ and [ ] wildcards and needs a
                ' match at the start when there is no leading %.
                Dim pat = Str(a(0)).Trim("%"c)
                Return CLng(Str(a(1)).IndexOf(pat, StringComparison.OrdinalIgnoreCase) + 1)
            Case "floor" : Return Math.Floor(Num(a(0)))
            Case "ceiling" : Return Math.Ceiling(Num(a(0)))
            Case "power" : Return Math.Pow(Num(a(0)), Num(a(1)))
            Case "square" : Return Num(a(0)) * Num(a(0))
            Case "sqrt" : Return Math.Sqrt(Num(a(0)))
            ' Any second argument is ignored, whereas SQL Server's LOG takes an optional base.
            Case "log" : Return Math.Log(Num(a(0)))
            Case "exp" : Return Math.Exp(Num(a(0)))
            Case "sign" : Return CLng(Math.Sign(Num(a(0))))
            Case "pi" : Return Math.PI
            Case "ascii", "unicode" : Return CLng(AscW(Str(a(0))(0)))
            Case "char", "nchar" : Return ChrW(CInt(Num(a(0)))).ToString()
            Case "isnumeric"
                Dim d As Double
                Return If(Double.TryParse(Str(a(0)), NumberStyles.Any, CultureInfo.InvariantCulture, d), 1L, 0L)
            Case "isdate"
                Try
                    SqlSession.ParseDate(a(0)) : Return 1L
                Catch
                    Return 0L
                End Try
            Case "year", "month", "day" : Return DatePart(fn, SqlSession.ParseDate(a(0)))
            Case "eomonth"
                Dim d = SqlSession.ParseDate(a(0))
                Return DateOut(New DateTime(d.Year, d.Month, DateTime.DaysInMonth(d.Year, d.Month)))
            Case "datepart"
                If IsNull(a(1)) Then Return DBNull.Value
                Return DatePart(Str(a(0)), SqlSession.ParseDate(a(1)))
            Case "datename"
                If IsNull(a(1)) Then Return DBNull.Value
                Dim d = SqlSession.ParseDate(a(1))
                Select Case Part(Str(a(0)))
                    Case "month" : Return d.ToString("MMMM", CultureInfo.InvariantCulture)
                    Case "weekday" : Return d.DayOfWeek.ToString()
                    Case Else : Return DatePart(Str(a(0)), d).ToString(CultureInfo.InvariantCulture)
                End Select
            Case "dateadd"
                If IsNull(a(1)) OrElse IsNull(a(2)) Then Return DBNull.Value
                Dim n = Num(a(1)), d = SqlSession.ParseDate(a(2))
                Select Case Part(Str(a(0)))
                    Case "year" : d = d.AddYears(CInt(n))
                    Case "quarter" : d = d.AddMonths(CInt(n) * 3)
                    Case "month" : d = d.AddMonths(CInt(n))
                    Case "day", "dayofyear", "weekday" : d = d.AddDays(CInt(n))
                    Case "week" : d = d.AddDays(CInt(n) * 7)
                    Case "hour" : d = d.AddHours(CInt(n))
                    Case "minute" : d = d.AddMinutes(CInt(n))
                    Case "second" : d = d.AddSeconds(CInt(n))
                    Case Else : d = d.AddMilliseconds(n)
                End Select
                Return DateOut(d)
            Case "datediff"
                If IsNull(a(1)) OrElse IsNull(a(2)) Then Return DBNull.Value
                Dim d1 = SqlSession.ParseDate(a(1)), d2 = SqlSession.ParseDate(a(2))
                Select Case Part(Str(a(0)))
                    Case "year" : Return CLng(d2.Year - d1.Year)
                    Case "quarter" : Return CLng((d2.Year - d1.Year) * 4 + (d2.Month - 1) \ 3 - (d1.Month - 1) \ 3)
                    Case "month" : Return CLng((d2.Year - d1.Year) * 12 + d2.Month - d1.Month)
                    Case "day", "dayofyear", "weekday" : Return CLng((d2.Date - d1.Date).TotalDays)
                    Case "week" : Return CLng(Math.Floor((d2.Date.AddDays(-CInt(d2.DayOfWeek)) - d1.Date.AddDays(-CInt(d1.DayOfWeek))).TotalDays / 7))
                    ' Hours, minutes and seconds are floored elapsed time here, but SQL Server
                    ' counts boundaries crossed: from 10:59 to 11:01 is 1 hour there and 0 here.
                    Case "hour" : Return CLng(Math.Floor((d2 - d1).TotalHours))
                    Case "minute" : Return CLng(Math.Floor((d2 - d1).TotalMinutes))
                    Case "second" : Return CLng(Math.Floor((d2 - d1).TotalSeconds))
                    Case Else : Return CLng((d2 - d1).TotalMilliseconds)
                End Select
            Case "convert"
                Return ConvertTo(Str(a(0)), a(1), If(a.Length > 2 AndAlso Not IsNull(a(2)), CInt(Num(a(2))), -1))
        End Select
        Throw New SqlError("'" & fn & "' is not a recognized built-in function name.", 195)
    End Function

    ''' <summary>CONVERT(type, value, style) / CAST(value AS type).</summary>
    Private Shared Function ConvertTo(typeText As String, v As Object, style As Integer) As Object
        If IsNull(v) Then Return DBNull.Value
        Dim t = SqlType.Parse(typeText)
        If t.IsString AndAlso style >= 0 Then
            ' date styles
            Dim d As DateTime
            Try
                d = SqlSession.ParseDate(v)
            Catch
                Return SqlSession.Coerce(v, t)
            End Try
            Dim fmt As String
            Select Case style Mod 100
                Case 1 : fmt = If(style >= 100, "MM/dd/yyyy", "MM/dd/yy")
                Case 2 : fmt = If(style >= 100, "yyyy.MM.dd", "yy.MM.dd")
                Case 3 : fmt = If(style >= 100, "dd/MM/yyyy", "dd/MM/yy")
                Case 4 : fmt = If(style >= 100, "dd.MM.yyyy", "dd.MM.yy")
                Case 5 : fmt = If(style >= 100, "dd-MM-yyyy", "dd-MM-yy")
                Case 8 : fmt = "HH:mm:ss"
                Case 10 : fmt = If(style >= 100, "MM-dd-yyyy", "MM-dd-yy")
                Case 11 : fmt = If(style >= 100, "yyyy/MM/dd", "yy/MM/dd")
                Case 12 : fmt = If(style >= 100, "yyyyMMdd", "yyMMdd")
                Case 20 : fmt = "yyyy-MM-dd HH:mm:ss"
                Case 21 : fmt = "yyyy-MM-dd HH:mm:ss.fff"
                Case 26 : fmt = "yyyy-MM-ddTHH:mm:ss.fff"
                ' Unlisted styles such as 23 fall back to this default, whereas SQL Server gives
                ' each its own format, for example yyyy-mm-dd for 23.
                Case Else : fmt = "MMM d yyyy h:mmtt"
            End Select
            If style = 126 OrElse style = 127 Then fmt = "yyyy-MM-ddTHH:mm:ss.fff"
            Dim s = d.ToString(fmt, CultureInfo.InvariantCulture)
            If t.Size > 0 AndAlso s.Length > t.Size Then s = s.Substring(0, t.Size)
            Return s
        End If
        If t.Name = "datetime" AndAlso typeText.ToLowerInvariant().StartsWith("date") AndAlso Not typeText.ToLowerInvariant().StartsWith("datetime") Then
            Return DateOut(SqlSession.ParseDate(v).Date)
        End If
        Return SqlSession.Coerce(v, t)
    End Function
End Class
