' SQL Server stand-in: listens on localhost and serves each client connection on its own thread.
' The tests start one in their own process with Server.Start; Program starts one from the command line.
Public Class Server

    Private ReadOnly listener As Net.Sockets.TcpListener
    Private ReadOnly databasePath As String

    ' Listens on the port (0: a free one) over the database file, made from the schema file when it is missing.
    Sub New(port As Integer, databasePath As String, schemaPath As String)
        Me.databasePath = databasePath
        If Not File.Exists(databasePath) Then CreateDatabase(databasePath, schemaPath)
        listener = New Net.Sockets.TcpListener(Net.IPAddress.Loopback, port)
        listener.Start()
        Dim accept As New Threading.Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        accept.Start()
    End Sub

    ' Makes a new database file from the schema file.
    Shared Sub CreateDatabase(databasePath As String, schemaPath As String)
        Engine.Create(databasePath, schemaPath)
    End Sub

    ReadOnly Property Port As Integer
        Get
            Return DirectCast(listener.LocalEndpoint, Net.IPEndPoint).Port
        End Get
    End Property

    Private Sub AcceptLoop()
        Try
            Do
                Dim client = listener.AcceptTcpClient()
                client.NoDelay = True
                Dim session As New TdsSession(client, databasePath)
                Dim t As New Threading.Thread(AddressOf session.Run) With {.IsBackground = True}
                t.Start()
            Loop
        Catch ex As Net.Sockets.SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Sub [Stop]()
        listener.Stop()
    End Sub

End Class
