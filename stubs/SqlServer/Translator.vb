' SQL Server stand-in: turns the T-SQL that the program and database/schema.sql use into SQLite's dialect.
' Only what they use: dbo. names, N'...' strings, IDENTITY columns, SCOPE_IDENTITY(), TOP, GETDATE(), ISNULL, LEN,
' CONCAT, SUBSTRING and the date functions YEAR, MONTH, DAY, DATEPART, DATEDIFF and DATEADD.
Friend Module Translator

    ' Splits a batch into its statements at the semicolons outside strings, bracketed names and comments.
    Function SplitStatements(sql As String) As List(Of String)
        Dim list As New List(Of String)
        Dim sb As New StringBuilder()
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c OrElse c = "["c OrElse c = """"c Then
                Dim j = SkipQuoted(sql, i)
                sb.Append(sql, i, j - i)
                i = j
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Dim j = sql.IndexOf(ChrW(10), i)
                i = If(j < 0, sql.Length, j)
            ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2)
            ElseIf c = ";"c Then
                If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
                sb.Clear()
                i += 1
            Else
                sb.Append(c)
                i += 1
            End If
        End While
        If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
        Return list
    End Function

    ' The index just past the string or bracketed name that starts at i (a doubled closing mark stays inside).
    Function SkipQuoted(s As String, i As Integer) As Integer
        Dim close = If(s(i) = "["c, "]"c, s(i))
        Dim j = i + 1
        While j < s.Length
            If s(j) = close Then
                If j + 1 < s.Length AndAlso s(j + 1) = close Then
                    j += 2
                    Continue While
                End If
                Return j + 1
            End If
            j += 1
        End While
        Return s.Length
    End Function

    Function Translate(sql As String) As String
        ' Seed and increment are dropped, so such a column always starts at 1 and steps by 1 here,
        ' whatever SQL Server would use.
        sql = Text.RegularExpressions.Regex.Replace(sql,
            "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s+(NOT\s+NULL\s+)?PRIMARY\s+KEY",
            "INTEGER PRIMARY KEY AUTOINCREMENT", Text.RegularExpressions.RegexOptions.IgnoreCase)
        ' nvarchar(max) and varbinary(max): SQLite takes no "max" size, and keeps "nvarchar max" as the declared type.
        sql = Text.RegularExpressions.Regex.Replace(sql, "\(\s*max\s*\)", " max", Text.RegularExpressions.RegexOptions.IgnoreCase)
        Dim limit As String = Nothing
        Dim result = Rewrite(sql, limit)
        ' A TOP anywhere, even in a subquery, becomes one LIMIT on the whole statement, the last
        ' one seen winning, unlike SQL Server, where TOP limits only its own SELECT.
        If limit IsNot Nothing Then result &= " LIMIT " & limit
        Return result
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c
    End Function

    Private ReadOnly Functions As String() = {"SCOPE_IDENTITY", "GETDATE", "ISNULL", "LEN", "CONCAT", "YEAR", "MONTH", "DAY", "DATEPART", "DATEDIFF", "DATEADD", "SUBSTRING"}

    Private Function Rewrite(s As String, ByRef limit As String) As String
        Dim sb As New StringBuilder()
        Dim i = 0
        While i < s.Length
            Dim c = s(i)
            If (c = "N"c OrElse c = "n"c) AndAlso i + 1 < s.Length AndAlso s(i + 1) = "'"c AndAlso (i = 0 OrElse Not IsWordChar(s(i - 1))) Then
                i += 1
                Continue While
            End If
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim j = SkipQuoted(s, i)
                If String.Compare(s.Substring(i, j - i), "[dbo]", True) = 0 AndAlso j < s.Length AndAlso s(j) = "."c Then
                    i = j + 1
                Else
                    sb.Append(s, i, j - i)
                    i = j
                End If
                Continue While
            End If
            If c = "@"c AndAlso String.Compare(s, i, "@@IDENTITY", 0, 10, True) = 0 Then
                sb.Append("last_insert_rowid()")
                i += 10
                Continue While
            End If
            If IsWordChar(c) AndAlso (i = 0 OrElse (Not IsWordChar(s(i - 1)) AndAlso s(i - 1) <> "@"c)) Then
                Dim j = i
                While j < s.Length AndAlso IsWordChar(s(j))
                    j += 1
                End While
                Dim word = s.Substring(i, j - i)
                Dim k = j
                While k < s.Length AndAlso Char.IsWhiteSpace(s(k))
                    k += 1
                End While
                If String.Compare(word, "dbo", True) = 0 AndAlso k < s.Length AndAlso s(k) = "."c Then
                    i = k + 1
                    Continue While
                End If
                If String.Compare(word, "TOP", True) = 0 AndAlso k < s.Length Then
                    Dim m = Text.RegularExpressions.Regex.Match(s.Substring(k), "^\(?\s*(\d+)\s*\)?")
                    If m.Success Then
                        limit = m.Groups(1).Value
                        i = k + m.Length
                        Continue While
                    End If
                End If
                If k < s.Length AndAlso s(k) = "("c AndAlso Array.IndexOf(Functions, word.ToUpperInvariant()) >= 0 Then
                    Dim close = MatchParen(s, k)
                    Dim args = SplitArgs(s.Substring(k + 1, close - k - 1)).ConvertAll(Function(a) Rewrite(a, Nothing))
                    sb.Append(CallFunction(word.ToUpperInvariant(), args))
                    i = close + 1
                    Continue While
                End If
                sb.Append(word)
                i = j
                Continue While
            End If
            sb.Append(c)
            i += 1
        End While
        Return sb.ToString()
    End Function

    Private Function MatchParen(s As String, open As Integer) As Integer
        Dim depth = 0
        Dim i = open
        While i < s.Length
            Dim c = s(i)
            If c = "'"c OrElse c = "["c OrElse c = """"c Then
                i = SkipQuoted(s, i)
                Continue While
            End If
            If c = "("c Then depth += 1
            If c = ")"c Then
                depth -= 1
                If depth = 0 Then Return i
            End If
            i += 1
        End While
        Throw New StandInError(102, "Incorrect syntax: missing ')'.")
    End Function

    ' Splits at the commas outside parentheses, strings and bracketed names.
    Function SplitArgs(s As String) As List(Of String)
        Dim list As New List(Of String)
        Dim depth = 0
        Dim start = 0
        Dim i = 0
        While i < s.Length
            Dim c = s(i)
            If c = "'"c OrElse c = "["c OrElse c = """"c Then
                i = SkipQuoted(s, i)
                Continue While
            End If
            If c = "("c Then depth += 1
            If c = ")"c Then depth -= 1
            If c = ","c AndAlso depth = 0 Then
                list.Add(s.Substring(start, i - start).Trim())
                start = i + 1
            End If
            i += 1
        End While
        If s.Trim() <> "" Then list.Add(s.Substring(start).Trim())
        Return list
    End Function

    Private Function Part(fmt As String, d As String) As String
        Return "CAST(strftime('" & fmt & "', " & d & ") AS INTEGER)"
    End Function

    Private Function CallFunction(name As String, a As List(Of String)) As String
        Select Case name
            Case "SCOPE_IDENTITY"
                Return "last_insert_rowid()"
            Case "GETDATE"
                ' This gives local time as text to the whole second, while SQL Server's GETDATE
                ' returns a datetime with fractions of a second.
                Return "strftime('%Y-%m-%d %H:%M:%S', 'now', 'localtime')"
            Case "ISNULL"
                Return "IFNULL(" & a(0) & ", " & a(1) & ")"
            Case "LEN"
                Return "LENGTH(RTRIM(" & a(0) & "))"
            Case "CONCAT"
                Return "(" & String.Join(" || ", a.ConvertAll(Function(x) "IFNULL(" & x & ", '')")) & ")"
            Case "YEAR"
                Return Part("%Y", a(0))
            Case "MONTH"
                Return Part("%m", a(0))
            Case "DAY"
                Return Part("%d", a(0))
            Case "DATEPART"
                Select Case a(0).ToLowerInvariant()
                    Case "weekday", "dw"
                        Return "(" & Part("%w", a(1)) & " + 1)"
                    Case "year", "yy", "yyyy"
                        Return Part("%Y", a(1))
                    Case "month", "mm", "m"
                        Return Part("%m", a(1))
                    Case Else
                        ' Any other unit, hour or minute among them, yields the day of the month
                        ' here, while SQL Server returns the part asked for.
                        Return Part("%d", a(1))
                End Select
            Case "SUBSTRING"
                Return "substr(" & String.Join(", ", a) & ")"
            Case "DATEDIFF"
                Select Case a(0).ToLowerInvariant()
                    Case "year", "yy", "yyyy"
                        Return "(" & Part("%Y", a(2)) & " - " & Part("%Y", a(1)) & ")"
                    Case "month", "mm", "m"
                        Return "((" & Part("%Y", a(2)) & " * 12 + " & Part("%m", a(2)) & ") - (" & Part("%Y", a(1)) & " * 12 + " & Part("%m", a(1)) & "))"
                    Case Else
                        ' Any other unit is counted in days here, where SQL Server counts
                        ' boundaries of the unit asked for.
                        Return "CAST(julianday(date(" & a(2) & ")) - julianday(date(" & a(1) & ")) AS INTEGER)"
                End Select
            Case "DATEADD"
                Dim unit As String
                Select Case a(0).ToLowerInvariant()
                    Case "year", "yy", "yyyy"
                        unit = " years"
                    Case "month", "mm", "m"
                        ' SQLite's '+N months' keeps the day and rolls over, so 31 January plus
                        ' one month gives 3 March in a non-leap year, where SQL Server gives 28
                        ' February.
                        unit = " months"
                    Case Else
                        unit = " days"
                End Select
                Return "strftime('%Y-%m-%d %H:%M:%S', " & a(2) & ", (" & a(1) & ") || '" & unit & "')"
        End Select
        Throw New StandInError(195, "'" & name & "' is not a recognized built-in function name.")
    End Function

End Module
