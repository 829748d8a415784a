' Test helpers: point the program's web requests (WebRequest.DefaultWebProxy) at this machine, and
' reach Lookup's private members.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers
    Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    Private standInPort As Integer
    Private ReadOnly locations As String = IO.Path.GetTempFileName()

    ' The web sites' stand-in (stubs/WebSites), started once, answering from these location lines.
    Sub UseStandIn(ParamArray places As String())
        IO.File.WriteAllLines(locations, places)
        If standInPort = 0 Then
            standInPort = FreePort()
            Dim server As New Threading.Thread(Sub() WebSites.Main({standInPort.ToString(), locations}))
            server.IsBackground = True
            server.Start()
        End If
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", standInPort)
        ' Waits until the stand-in answers.
        For tries = 1 To 100
            Try
                Call New Net.WebClient().DownloadString("http://ready.test/")
                Exit For
            Catch ex As Net.WebException
                Threading.Thread.Sleep(50)
            End Try
        Next
    End Sub

    ' A proxy port where nothing listens: every request fails at once.
    Sub UseNothing()
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", FreePort())
    End Sub

    ' A proxy port of its own that answers the next request with this Content-Type and page.
    Sub UseOneAnswer(type As String, page As String)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", CType(listener.LocalEndpoint, Net.IPEndPoint).Port)
        Dim server As New Threading.Thread(
            Sub()
                Using client = listener.AcceptTcpClient(), stream = client.GetStream(),
                      reader As New IO.StreamReader(stream), writer As New IO.StreamWriter(stream)
                    Do While reader.ReadLine() <> ""
                    Loop
                    writer.Write("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: " & type & vbCrLf & "Content-Length: " &
                                 Text.Encoding.UTF8.GetByteCount(page) & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & page)
                End Using
                listener.Stop()
            End Sub)
        server.IsBackground = True
        server.Start()
    End Sub

    Function CallPrivate(form As Lookup, name As String, ParamArray args As Object()) As Object
        Return GetType(Lookup).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, args)
    End Function
End Module
