' Stands in for the remote services of BF Alerts (Betfair, TextAnywhere, mail relay): starts the
' stand-in server. Usage: StandIn.exe [dataFile (default data.xml)] [port (default 8089)]
Module Program
    Sub Main(args As String())
        Dim dataFile = If(args.Length > 0, args(0), "data.xml")
        Dim port = If(args.Length > 1, Integer.Parse(args(1)), 8089)
        Dim server As New StandInServer(dataFile, port)
        server.Start()
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
