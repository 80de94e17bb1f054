' The SQL Server stand-in's command line: mono SqlServerStandIn.exe <database file> [--port N].
' Serves the SQLite database file over TDS on 127.0.0.1 (port 1433 by default) until killed.
Module Program

    Sub Main(args As String())
        If Not (args.Length = 1 OrElse (args.Length = 3 AndAlso args(1) = "--port")) Then
            Console.Error.WriteLine("usage: mono SqlServerStandIn.exe <database file> [--port N]")
            Environment.Exit(2)
        End If
        Dim port = If(args.Length = 3, Integer.Parse(args(2)), 1433)
        Dim server As New TdsServer(args(0), port)
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & " with database " & args(0))
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
