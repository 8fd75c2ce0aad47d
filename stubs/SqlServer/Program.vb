' Stands in for Microsoft SQL Server, which these machines cannot run: serves the WIC database over TDS
' on 127.0.0.1, keeping it in memory (SQLite) while the process runs.
' Usage: SqlServer <port> <schema file>
Module Program

    Sub Main(args As String())
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: SqlServer <port> <schema file>")
            Environment.Exit(2)
        End If
        Dim server As New TdsServer(CInt(args(0)), args(1))
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & args(0))
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
