' SQL Server stand-in (SQL Server can't be had here): a console program that speaks TDS to the program's SqlClient
' and keeps the data in SQLite.
'   SqlServerStandIn.exe [--port 14330] [--database <file>] [--schema <schema.sql>]
' The database file (default: 人事システム.db beside the exe) is made from the schema (default: the copy of
' database/schema.sql beside the exe) when it does not exist.
Module Program

    Sub Main(args As String())
        Dim here = AppDomain.CurrentDomain.BaseDirectory
        Dim port = 14330
        Dim database = Path.Combine(here, "人事システム.db")
        Dim schema = Path.Combine(here, "schema.sql")
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port"
                    port = CInt(args(i + 1))
                Case "--database"
                    database = Path.GetFullPath(args(i + 1))
                Case "--schema"
                    schema = Path.GetFullPath(args(i + 1))
            End Select
        Next
        Dim server As New Server(port, database, schema)
        Console.WriteLine("SQL Server stand-in on localhost," & server.Port & " over " & database)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
