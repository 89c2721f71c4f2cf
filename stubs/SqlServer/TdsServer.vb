' Stand-in for SQL Server (for the RetailPOS program's tests and local runs).
' TdsServer: creates the SQLite database from the schema on first start, listens on 127.0.0.1 and serves
' each client connection with a TdsSession on a background thread.
' Namespace Global: namespace-less although the project's RootNamespace is SqlServer.
Namespace Global
    Public Class TdsServer
        Private ReadOnly RequestedPort As Integer, DatabaseFile As String, SchemaFile As String
        Private Listener As TcpListener, Database As SqlDatabase, ActualPort As Integer
        Private ReadOnly Clients As New List(Of TcpClient)

        ''' <param name="port">TCP port on 127.0.0.1; 0 picks a free one (see Port after Start).</param>
        Public Sub New(port As Integer, databaseFile As String, schemaFile As String)
            RequestedPort = port : Me.DatabaseFile = databaseFile : Me.SchemaFile = schemaFile
        End Sub

        ''' <summary>The port actually listened on (after Start).</summary>
        Public ReadOnly Property Port As Integer
            Get
                Return If(ActualPort <> 0, ActualPort, RequestedPort)
            End Get
        End Property

        ''' <summary>Creates the database from the schema file when the database file doesn't exist, then listens; returns at once.</summary>
        Public Sub Start()
            Database = New SqlDatabase(DatabaseFile, SchemaFile)
            Listener = New TcpListener(IPAddress.Loopback, RequestedPort)
            Listener.Start()
            ActualPort = CType(Listener.LocalEndpoint, IPEndPoint).Port
            Dim acceptor As New Thread(AddressOf AcceptLoop) With {.IsBackground = True, .Name = "SqlServer stand-in"}
            acceptor.Start()
        End Sub

        Private Sub AcceptLoop()
            Try
                Do
                    Dim tcp = Listener.AcceptTcpClient()
                    tcp.NoDelay = True
                    SyncLock Clients
                        Clients.Add(tcp)
                    End SyncLock
                    Dim session As New TdsSession(tcp, Database)
                    Dim worker As New Thread(Sub()
                                                 session.Run()
                                                 SyncLock Clients
                                                     Clients.Remove(tcp)
                                                 End SyncLock
                                             End Sub) With {.IsBackground = True}
                    worker.Start()
                Loop
            Catch ex As Exception   ' the listener was stopped
            End Try
        End Sub

        Public Sub [Stop]()
            If Listener IsNot Nothing Then Listener.Stop()
            SyncLock Clients
                For Each tcp In Clients : tcp.Close() : Next
                Clients.Clear()
            End SyncLock
            If Database IsNot Nothing Then Database.Close()
        End Sub
    End Class
End Namespace
