' Stand-in for SQL Server (for the RetailPOS program's tests and local runs).
' Command-line entry point: SqlServer.exe PORT DATABASE_FILE SCHEMA_FILE starts the TDS server
' (creating the SQLite database from the schema when the file does not exist) and runs until killed.
' Namespace Global: namespace-less although the project's RootNamespace is SqlServer.
Namespace Global
    Module Program
        Sub Main(args As String())
            If args.Length < 3 Then
                Console.Error.WriteLine("usage: SqlServer.exe PORT DATABASE_FILE SCHEMA_FILE")
                Environment.Exit(2)
            End If
            Dim server As New TdsServer(Integer.Parse(args(0)), args(1), args(2))
            server.Start()
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & server.Port)
            Thread.Sleep(Timeout.Infinite)
        End Sub
    End Module
End Namespace
