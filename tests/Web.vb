' Test helper: points the program's web requests (WebRequest.DefaultWebProxy) at this machine.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Web
    Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    ' A proxy port where nothing listens: every request fails at once.
    Sub UseNothing()
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", FreePort())
    End Sub
End Module
