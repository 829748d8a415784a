' Stand-in for the two web sites that Lookup.vb asks (the connection probe and the IP lookup site),
' which can't be reached here. The program uses it as its HTTP proxy:
'   mono WebSites.exe PORT LOCATIONS-FILE      and the program with http_proxy=http://127.0.0.1:PORT
' - www.find-ip-address.org: a page in that site's layout for the client's address, from the
'   locations file, one place a line: address|country|CC|region|city|ISP|latitude|longitude
'   (the address matches exactly or as a prefix, such as "127."); its flag images are a blank PNG.
' - any other host: 200 with a short page.
Public Module WebSites
    Public Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Try
                    Dim reader As New StreamReader(stream, Encoding.ASCII)
                    Dim url As New Uri(reader.ReadLine().Split(" "c)(1))
                    Do While reader.ReadLine() <> ""
                    Loop
                    Dim address = CType(client.Client.RemoteEndPoint, IPEndPoint).Address.ToString()
                    Dim type = "text/html; charset=utf-8"
                    Dim body = Encoding.UTF8.GetBytes("<html><body>Stand-in page</body></html>")
                    If url.Host = "www.find-ip-address.org" AndAlso url.AbsolutePath.StartsWith("/images/flags/") Then
                        type = "image/png"
                        body = BlankPng()
                    ElseIf url.Host = "www.find-ip-address.org" Then
                        body = Encoding.UTF8.GetBytes(Page(address, args(1)))
                    End If
                    Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: " & type & vbCrLf &
                        "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(body, 0, body.Length)
                Catch ex As Exception
                    Console.Error.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    ' The site's page for one address; without a matching place it holds the address alone.
    Private Function Page(address As String, locations As String) As String
        Dim place = File.ReadAllLines(locations).Select(Function(line) line.Split("|"c)).
            FirstOrDefault(Function(f) f.Length = 8 AndAlso f(0) <> "" AndAlso address.StartsWith(f(0)))
        Dim html As New StringBuilder("<html><body><h1>My IP Address</h1><strong>My IP Country Name:</strong>")
        If place IsNot Nothing Then
            html.Append(" <b>Country</b>:&nbsp;&nbsp;<font color='#980000'> " & place(1) & "</font>&nbsp;&nbsp;")
            html.Append("<img src='images/flags/" & place(2).ToLower() & ".png'><br><strong>My IP Country Continent</strong>: (-)")
            html.Append("<br><br><strong>My IP Address Region</strong>: <font color='#980000'>" & place(3) & "</font>")
            html.Append("<br><b>My IP Address City</b>:&nbsp;&nbsp; <font color='#980000'>" & place(4) & "</font>")
            html.Append("<br><b>My IP Address Latitude</b>: " & place(6) & "<br><b>My IP Address Longtitude</b>: " & place(7))
            html.Append("<br><br><strong>My ISP (Internet Service Provider)</strong>:&nbsp;<font color='#980000'> " & place(5) & "</font><br />")
        End If
        html.Append("<br><strong>My IP Address lookup</strong> for <b>" & address & "</b> show IP which is yours.")
        html.Append("<h2>IP Address Lookup Location</h2></body></html>")
        Return html.ToString()
    End Function

    Private Function BlankPng() As Byte()
        Using flag As New Drawing.Bitmap(16, 11), png As New MemoryStream()
            flag.Save(png, Drawing.Imaging.ImageFormat.Png)
            Return png.ToArray()
        End Using
    End Function
End Module
