' Stand-in for SQL Server: starts the TDS server of TdsServer.vb on localhost.
' Usage: SqlServerStandIn.exe <port> <database file> <schema.sql> [more.sql ...]
' A missing database file is made from the schema, then the further SQL files are run on it.
Module Program

    Sub Main(ByVal args As String())
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: SqlServerStandIn.exe <port> <database file> <schema.sql> [more.sql ...]")
            Environment.Exit(2)
        End If
        Dim setupFiles As New List(Of String)(args)
        setupFiles.RemoveRange(0, 2)
        Dim server As New TdsServer(CInt(args(0)), args(1), setupFiles)
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on localhost:" & server.Port & ", data in " & args(1))
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub

End Module
