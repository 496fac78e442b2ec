' Stand-in for SQL Server (see README): starts the TDS listener on 127.0.0.1.
' Usage: SqlServerStandIn [port] [schema script]; defaults 14330 and src/Database/LorbeDor.sql.
Module Program

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 14330)
        Dim schema As String = If(args.Length > 1, args(1), IO.Path.Combine("src", "Database", "LorbeDor.sql"))
        Dim server As New StandInServer(schema)
        server.Start(port)
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & server.Port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
