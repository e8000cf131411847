' Starts the stand-in report server: dotnet run --project stubs/ReportServer -- PORT (default 8080).
Module Program
    Sub Main(ByVal args As String())
        Dim server As New ReportServer(If(args.Length > 0, CInt(args(0)), 8080))
        server.Start()
        Console.WriteLine("Stand-in report server at " & server.Url & "; Ctrl+C stops it.")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
