' Test helper for the SQL Server stand-in (stubs/SqlServer): Start gives the calling test its own stand-in on a free
' port over a fresh database (a copy of one made from database/schema.sql, kept in the tests' output folder) and points
' the program's connection setting at it; Query and Execute run SQL against it through SqlClient, to set up rows and
' read the database back.
Friend Module StandIn

    Private ReadOnly gate As New Object()
    Private template As String
    Private server As SqlServerStandIn.Server
    Private database As String

    ' The running stand-in's connection string, the one the program's adapters now use.
    Friend Property ConnectionString As String

    Friend Sub Start()
        SyncLock gate
            Dim folder = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "standin")
            If template Is Nothing Then
                If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
                IO.Directory.CreateDirectory(folder)
                template = IO.Path.Combine(folder, "schema.db")
                SqlServerStandIn.Server.CreateDatabase(template, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
            End If
            If server IsNot Nothing Then
                server.Stop()
                Data.SqlClient.SqlConnection.ClearAllPools()
                For Each name In {database, database & "-wal", database & "-shm"}
                    IO.File.Delete(name)
                Next
            End If
            database = IO.Path.Combine(folder, Guid.NewGuid().ToString("N") & ".db")
            IO.File.Copy(template, database)
            server = New SqlServerStandIn.Server(0, database, Nothing)
            ConnectionString = "Data Source=localhost," & server.Port & ";Initial Catalog=人事システム;User ID=jinji;Password=jinji;Encrypt=False"
            Global.VisualBasic人事システム.My.MySettings.Default("_VisualBasic人事システム_SQLConnectionString") = ConnectionString
        End SyncLock
    End Sub

    ' Runs a query whose parameters are named @p0, @p1, … in the order of values.
    Friend Function Query(sql As String, ParamArray values() As Object) As Data.DataTable
        Dim table As New Data.DataTable()
        Using connection As New Data.SqlClient.SqlConnection(ConnectionString), adapter As New Data.SqlClient.SqlDataAdapter(Command(sql, connection, values))
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ' Runs a statement (parameters as for Query) and returns its row count.
    Friend Function Execute(sql As String, ParamArray values() As Object) As Integer
        Using connection As New Data.SqlClient.SqlConnection(ConnectionString)
            connection.Open()
            Return Command(sql, connection, values).ExecuteNonQuery()
        End Using
    End Function

    Private Function Command(sql As String, connection As Data.SqlClient.SqlConnection, values() As Object) As Data.SqlClient.SqlCommand
        Dim cmd As New Data.SqlClient.SqlCommand(sql, connection)
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return cmd
    End Function

End Module
