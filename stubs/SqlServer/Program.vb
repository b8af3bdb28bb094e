' Stand-in for Microsoft SQL Server (see Server.vb), started from the command line:
'   dotnet run --project stubs/SqlServer -- [port] [data folder] [schema script]
Module Program
    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim folder = If(args.Length > 1, args(1), IO.Path.Combine(IO.Path.GetTempPath(), "sqlserver-standin"))
        Dim script = If(args.Length > 2, args(2), Nothing)
        Dim server As New Server(port, folder, script)
        server.Start()
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}, databases in {folder}")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
