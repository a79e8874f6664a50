' Stand-in for the tax authority's web service WSIEL_2011 (see StandInServer.vb). Usage:
'   mono WSIELStandIn.exe [port] [state folder]
' The port defaults to the one in WSIELStandIn.employers.xml (8011); the state file is kept next to that
' data file unless a folder is given. The program's URL setting is http://127.0.0.1:<port>/WSIEL_2011.asmx.
Module Program

    Sub Main(ByVal args() As String)
        Dim dataFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WSIELStandIn.employers.xml")
        Dim server As New StandInServer(dataFile, If(args.Length > 1, args(1), Path.GetDirectoryName(dataFile)))
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), server.DefaultPort)
        server.Log = Console.Out
        server.Start(port)
        Console.WriteLine("WSIEL_2011 stand-in listening on http://127.0.0.1:{0}/", port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
