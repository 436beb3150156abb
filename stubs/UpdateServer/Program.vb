' Stand-in update server for DownUpdate: see ProxyServer.vb.
' Usage: mono UpdateServer.exe PORT FOLDER   (then http_proxy=http://127.0.0.1:PORT for DownUpdate)
Module Program
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: UpdateServer.exe PORT FOLDER")
            Return 2
        End If
        Dim server As New ProxyServer(CInt(args(0)), args(1))
        server.Start()
        Console.WriteLine("update server stand-in on 127.0.0.1:" & server.Port & " serving " & args(1))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
        Return 0
    End Function
End Module
