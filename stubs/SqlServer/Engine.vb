' SQL Server stand-in: one SQLite connection per client session. Runs each statement of a batch, a parameterized
' statement or a stored procedure against the database file, and gives back result sets with SQL Server column
' types (from the declared column types, or from the values for computed columns) and row counts.
Friend Enum SqlKind
    Int
    SmallInt
    BigInt
    Bit
    DateTime
    Money
    [Decimal]
    Real
    Float
    NVarChar
    NVarCharMax
    VarBinary
End Enum

Friend Class Column
    Public Name As String
    Public Kind As SqlKind
    Public MaxBytes As Integer = 8000
    Public Precision As Byte = 18
    Public Scale As Byte
End Class

' One statement's outcome: a result set (Columns and Rows) or a row count (Count, -1 when none).
Friend Class StatementResult
    Public Columns As List(Of Column)
    Public Rows As New List(Of Object())
    Public Count As Integer = -1
    Public CurCmd As UShort
End Class

' An error that reaches the client as an ERROR token.
Friend Class StandInError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly [Class] As Byte

    Sub New(number As Integer, message As String, Optional severity As Byte = 16)
        MyBase.New(message)
        Me.Number = number
        Me.Class = severity
    End Sub
End Class

Friend Class Engine
    Implements IDisposable

    Private ReadOnly conn As SqliteConnection
    Private Const ProcedureTable As String = "StandInProcedures"

    Sub New(path As String)
        conn = New SqliteConnection("Data Source=" & path & ";Version=3;")
        conn.Open()
        NonQuery("PRAGMA foreign_keys = ON")
        NonQuery("PRAGMA busy_timeout = 10000")
    End Sub

    ' A new database file made from database/schema.sql (batches separated by GO lines).
    Shared Sub Create(path As String, schemaPath As String)
        Dim made = path & ".new"
        If File.Exists(made) Then File.Delete(made)
        Using e As New Engine(made)
            e.NonQuery("CREATE TABLE IF NOT EXISTS " & ProcedureTable & " (name TEXT PRIMARY KEY, parameters TEXT, body TEXT)")
            Dim batches = Text.RegularExpressions.Regex.Split(File.ReadAllText(schemaPath), "^\s*GO\s*$",
                Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
            e.NonQuery("BEGIN")
            For Each batch In batches
                e.Run(batch, New Dictionary(Of String, Object), Sub(r)
                                                                 End Sub)
            Next
            e.NonQuery("COMMIT")
        End Using
        File.Move(made, path)
    End Sub

    Private Sub NonQuery(sql As String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Runs a batch (or sp_executesql's statement) with its parameters; each statement's result goes to sink.
    Sub Run(sql As String, params As Dictionary(Of String, Object), sink As Action(Of StatementResult))
        Dim m = Text.RegularExpressions.Regex.Match(sql,
            "^(?:\s*--[^\n]*\n)*\s*CREATE\s+PROC(?:EDURE)?\s+(\S+?)\s*(\(?\s*@.*?)?\bAS\b(.*)$",
            Text.RegularExpressions.RegexOptions.Singleline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
        If m.Success Then
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "INSERT OR REPLACE INTO " & ProcedureTable & " VALUES (@n, @p, @b)"
                cmd.Parameters.Add(New SqliteParameter("@n", ProcedureName(m.Groups(1).Value)))
                cmd.Parameters.Add(New SqliteParameter("@p", m.Groups(2).Value.Trim().Trim("("c, ")"c)))
                cmd.Parameters.Add(New SqliteParameter("@b", m.Groups(3).Value))
                cmd.ExecuteNonQuery()
            End Using
            sink(New StatementResult())
            Return
        End If
        For Each statement In SplitStatements(sql)
            sink(RunStatement(statement, params))
        Next
    End Sub

    Private Shared Function ProcedureName(name As String) As String
        name = Text.RegularExpressions.Regex.Replace(name, "^(\[dbo\]|dbo)\.", "", Text.RegularExpressions.RegexOptions.IgnoreCase)
        Return name.Trim("["c, "]"c)
    End Function

    ' Runs a stored procedure made by CREATE PROCEDURE, its declared parameters taken from args by name.
    Sub RunProcedure(name As String, args As Dictionary(Of String, Object), sink As Action(Of StatementResult))
        Dim declared As String = Nothing
        Dim body As String = Nothing
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT parameters, body FROM " & ProcedureTable & " WHERE name = @n"
            cmd.Parameters.Add(New SqliteParameter("@n", ProcedureName(name)))
            Using r = cmd.ExecuteReader()
                If Not r.Read() Then Throw New StandInError(2812, "Could not find stored procedure '" & name & "'.")
                declared = r.GetString(0)
                body = r.GetString(1)
            End Using
        End Using
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ' Only declared parameters are read. An argument the procedure does not declare is
        ' ignored, and a declared parameter with neither an argument nor a default becomes NULL;
        ' SQL Server raises an error in both cases.
        For Each decl In SplitArgs(declared)
            Dim p = Text.RegularExpressions.Regex.Match(decl, "^(@\S+)\s+([^=]+?)\s*(=\s*(.+))?$")
            Dim value As Object = DBNull.Value
            If args.ContainsKey(p.Groups(1).Value) Then
                value = args(p.Groups(1).Value)
            ElseIf p.Groups(4).Success AndAlso p.Groups(4).Value.ToUpperInvariant() <> "NULL" Then
                value = p.Groups(4).Value.Trim("'"c)
            End If
            ' Only char types are converted, to strings, and a default is kept as text with its
            ' quotes stripped; SQL Server converts every value to the parameter's declared type.
            If p.Groups(2).Value.ToLowerInvariant().Contains("char") AndAlso Not IsDBNull(value) Then value = CStr(value)
            params(p.Groups(1).Value) = value
        Next
        For Each statement In SplitStatements(body)
            sink(RunStatement(statement, params))
        Next
    End Sub

    Private Function RunStatement(statement As String, params As Dictionary(Of String, Object)) As StatementResult
        Dim first = Text.RegularExpressions.Regex.Match(statement, "^\(*\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        Dim result As New StatementResult()
        Dim sql = Translate(statement)
        Select Case first
            ' SET statements are skipped and change nothing in this stub, whereas SQL Server
            ' applies the option (such as NOCOUNT) to the session.
            Case "SET"
                Return result
            ' Any statement whose first word is BEGIN becomes a bare SQLite BEGIN, so a
            ' BEGIN...END block also starts a transaction and the rest of its text is dropped; in
            ' SQL Server, BEGIN...END only groups statements.
            Case "BEGIN"
                sql = "BEGIN"
            Case "COMMIT"
                sql = "COMMIT"
            Case "ROLLBACK"
                sql = "ROLLBACK"
        End Select
        Try
            Using cmd = conn.CreateCommand()
                cmd.CommandText = sql
                Dim code = Text.RegularExpressions.Regex.Replace(sql, "'(?:[^']|'')*'", "''")
                For Each name As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(code, "(?<![@\w])@\w+")
                    If Not params.ContainsKey(name.Value) Then Throw New StandInError(137, "Must declare the scalar variable """ & name.Value & """.", 15)
                    If Not cmd.Parameters.Contains(name.Value) Then cmd.Parameters.Add(New SqliteParameter(name.Value, ToSqlite(params(name.Value))))
                Next
                If first = "SELECT" OrElse first = "WITH" Then
                    result.CurCmd = &HC1
                    ReadResult(cmd, result)
                    result.Count = result.Rows.Count
                Else
                    Dim n = cmd.ExecuteNonQuery()
                    Select Case first
                        Case "INSERT"
                            result.CurCmd = &HC3
                            result.Count = n
                        Case "DELETE"
                            result.CurCmd = &HC4
                            result.Count = n
                        Case "UPDATE"
                            result.CurCmd = &HC5
                            result.Count = n
                    End Select
                End If
            End Using
        Catch ex As SqliteException
            Throw ToSqlError(ex)
        End Try
        Return result
    End Function

    ' SQL Server's error numbers for the SQLite errors that the program can meet.
    Private Shared Function ToSqlError(ex As SqliteException) As StandInError
        Dim msg = ex.Message.Replace(vbCr, " ").Replace(vbLf, " ")
        Dim failed = Text.RegularExpressions.Regex.Match(msg, "failed: (\w+)\.(\w+)")
        ' Every UNIQUE failure is reported as error 2627 on a primary key named PK_ plus the table
        ' name, whereas SQL Server names the actual constraint and uses 2601 for a unique index.
        If msg.Contains("UNIQUE constraint failed") Then
            Return New StandInError(2627, "Violation of PRIMARY KEY constraint 'PK_" & failed.Groups(1).Value &
                "'. Cannot insert duplicate key in object 'dbo." & failed.Groups(1).Value & "'.", 14)
        ElseIf msg.Contains("FOREIGN KEY constraint failed") Then
            ' This 547 message names no statement kind, constraint, table or column, unlike SQL
            ' Server's message, which names them.
            Return New StandInError(547, "The statement conflicted with a FOREIGN KEY constraint.")
        ElseIf msg.Contains("NOT NULL constraint failed") Then
            Return New StandInError(515, "Cannot insert the value NULL into column '" & failed.Groups(2).Value &
                "', table '人事システム.dbo." & failed.Groups(1).Value & "'; column does not allow nulls.")
        ElseIf msg.Contains("no such table") Then
            Return New StandInError(208, "Invalid object name. (" & msg & ")")
        ElseIf msg.Contains("no such column") Then
            Return New StandInError(207, "Invalid column name. (" & msg & ")")
        ElseIf msg.Contains("syntax error") Then
            Return New StandInError(102, "Incorrect syntax. (" & msg & ")", 15)
        End If
        Return New StandInError(50000, msg)
    End Function

    ' Dates are stored as text in one form, so that a value read back and sent again compares equal.
    Shared Function DateText(d As Date) As String
        Return d.ToString(If(d.Millisecond = 0, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"), Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToSqlite(v As Object) As Object
        If TypeOf v Is Date Then Return DateText(CDate(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        Return v
    End Function

    Private Shared Sub ReadResult(cmd As SqliteCommand, result As StatementResult)
        Dim decls As New List(Of String)
        result.Columns = New List(Of Column)
        Using r = cmd.ExecuteReader()
            For i = 0 To r.FieldCount - 1
                result.Columns.Add(New Column With {.Name = r.GetName(i)})
                decls.Add(r.GetDataTypeName(i))
            Next
            While r.Read()
                Dim row(r.FieldCount - 1) As Object
                For i = 0 To r.FieldCount - 1
                    Try
                        row(i) = r.GetValue(i)
                    Catch ex As FormatException
                        row(i) = DBNull.Value
                    End Try
                Next
                result.Rows.Add(row)
            End While
        End Using
        For i = 0 To result.Columns.Count - 1
            Dim col = result.Columns(i)
            If Not FromDeclared(decls(i), col) Then Infer(result.Rows, i, col)
            For Each row In result.Rows
                row(i) = Normalize(row(i), col)
                ' SQLite keeps text longer than a column's declared length, which SQL Server
                ' refuses on insert, so the reported size is widened to fit the value.
                If col.Kind = SqlKind.NVarChar AndAlso TypeOf row(i) Is String AndAlso CStr(row(i)).Length * 2 > col.MaxBytes Then
                    col.MaxBytes = 8000
                    If CStr(row(i)).Length > 4000 Then col.Kind = SqlKind.NVarCharMax
                End If
            Next
        Next
    End Sub

    Private Shared Function FromDeclared(decl As String, col As Column) As Boolean
        Dim d = If(decl, "").ToLowerInvariant().Trim()
        Dim size = Text.RegularExpressions.Regex.Match(d, "\((\d+)(?:\s*,\s*(\d+))?\)")
        If d = "" Then Return False
        If d.Contains("binary") OrElse d.StartsWith("image") OrElse d.StartsWith("blob") Then
            col.Kind = SqlKind.VarBinary
        ElseIf d.Contains("max") OrElse d.StartsWith("ntext") OrElse d.StartsWith("text") Then
            col.Kind = SqlKind.NVarCharMax
        ElseIf d.Contains("char") Then
            col.Kind = SqlKind.NVarChar
            If size.Success Then col.MaxBytes = Math.Min(8000, 2 * CInt(size.Groups(1).Value))
        ElseIf d.StartsWith("bigint") Then
            col.Kind = SqlKind.BigInt
        ElseIf d.StartsWith("smallint") OrElse d.StartsWith("tinyint") Then
            col.Kind = SqlKind.SmallInt
        ElseIf d.StartsWith("int") Then
            col.Kind = SqlKind.Int
        ElseIf d.StartsWith("bit") Then
            col.Kind = SqlKind.Bit
        ElseIf d.Contains("date") OrElse d.Contains("time") Then
            col.Kind = SqlKind.DateTime
        ElseIf d.Contains("money") Then
            col.Kind = SqlKind.Money
        ElseIf d.StartsWith("decimal") OrElse d.StartsWith("numeric") Then
            col.Kind = SqlKind.Decimal
            If size.Success Then col.Precision = CByte(size.Groups(1).Value)
            If size.Groups(2).Success Then col.Scale = CByte(size.Groups(2).Value)
        ElseIf d.StartsWith("real") Then
            col.Kind = SqlKind.Real
        ElseIf d.StartsWith("float") OrElse d.StartsWith("double") Then
            col.Kind = SqlKind.Float
        Else
            Return False
        End If
        Return True
    End Function

    ' A computed column has no declared type: its values tell it (text in the stored date form is a date).
    Private Shared Sub Infer(rows As List(Of Object()), i As Integer, col As Column)
        Dim kinds As New HashSet(Of String)
        For Each row In rows
            Dim v = row(i)
            If TypeOf v Is Long Then
                kinds.Add(If(CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue, "big", "int"))
            ElseIf TypeOf v Is Double Then
                kinds.Add("float")
            ElseIf TypeOf v Is String Then
                kinds.Add(If(Text.RegularExpressions.Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d( \d\d:\d\d:\d\d(\.\d+)?)?$"), "date", "text"))
            ElseIf TypeOf v Is Byte() Then
                kinds.Add("blob")
            End If
        Next
        If kinds.Contains("blob") Then
            col.Kind = SqlKind.VarBinary
        ElseIf kinds.Count = 0 OrElse kinds.Contains("text") OrElse (kinds.Contains("date") AndAlso kinds.Count > 1) Then
            col.Kind = SqlKind.NVarChar
        ElseIf kinds.Contains("date") Then
            col.Kind = SqlKind.DateTime
        ElseIf kinds.Contains("float") Then
            col.Kind = SqlKind.Float
        ElseIf kinds.Contains("big") Then
            col.Kind = SqlKind.BigInt
        Else
            col.Kind = SqlKind.Int
        End If
    End Sub

    Private Shared Function Normalize(v As Object, col As Column) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
        Try
            Select Case col.Kind
                Case SqlKind.Int
                    Return CInt(v)
                Case SqlKind.SmallInt
                    Return CShort(v)
                Case SqlKind.BigInt
                    Return CLng(v)
                Case SqlKind.Bit
                    Return If(TypeOf v Is String, CStr(v) <> "0" AndAlso CStr(v) <> "", CBool(v))
                Case SqlKind.DateTime
                    If TypeOf v Is Date Then Return v
                    Return Date.Parse(CStr(v), Globalization.CultureInfo.InvariantCulture)
                Case SqlKind.Money, SqlKind.Decimal
                    Return CDec(v)
                Case SqlKind.Real
                    Return CSng(v)
                Case SqlKind.Float
                    Return CDbl(v)
                Case SqlKind.VarBinary
                    If TypeOf v Is Byte() Then Return v
                    Return Encoding.UTF8.GetBytes(CStr(v))
                Case Else
                    If TypeOf v Is Date Then Return DateText(CDate(v))
                    If TypeOf v Is Double Then Return CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture)
                    Return CStr(v)
            End Select
        Catch ex As InvalidCastException
            Return DBNull.Value
        Catch ex As FormatException
            Return DBNull.Value
        End Try
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        conn.Dispose()
    End Sub

End Class
