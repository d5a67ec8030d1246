' Starts the SQL Server stand-in (see TdsServer.vb): SqlServer.exe <script.sql> [port, default 1433]
Module Program
    Sub Main(args As String())
        Dim server As New TdsServer(File.ReadAllText(args(0)), If(args.Length > 1, CInt(args(1)), 1433))
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & server.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
