' Stand-in for the program's update web server, which can't be had here. It serves the files of a
' folder on 127.0.0.1 only: UpdateServer.exe PORT FOLDER. The program reaches it as its HTTP proxy
' (http_proxy=http://127.0.0.1:PORT), so a plain request line carries the full URL, and an https
' URL comes as CONNECT, after which the stand-in answers over TLS with the self-signed certificate
' www.drivetool.example.pfx beside it. At start it adds that certificate to the current user's
' trusted roots in Mono's store, as a real server's certificate would be trusted. The URL's path
' names the file under the folder. A missing file is answered with 404. Each request is printed as
' its method and full URL.

Module UpdateServer

    Private ReadOnly Certificate As New X509Certificate2(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www.drivetool.example.pfx"), "")

    Sub Main(ByVal args As String())
        Dim folder = args(1)
        Dim security = Reflection.Assembly.Load("Mono.Security, Version=4.0.0.0, Culture=neutral, PublicKeyToken=0738eb9f132ed756")
        Dim stores = security.GetType("Mono.Security.X509.X509StoreManager").GetProperty("NewCurrentUser").GetValue(Nothing)
        stores.TrustedRoot.Import(Activator.CreateInstance(security.GetType("Mono.Security.X509.X509Certificate"), New Object() {Certificate.RawData}))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("Serving " & folder & " at " & listener.LocalEndpoint.ToString())
        Do
            Using client = listener.AcceptTcpClient()
                Try
                    Answer(client.GetStream(), folder)
                Catch ex As IOException
                Catch ex As Security.Authentication.AuthenticationException
                End Try
            End Using
        Loop
    End Sub

    Sub Answer(ByVal stream As Stream, ByVal folder As String, Optional ByVal site As String = "http://localhost")
        Dim reader As New StreamReader(stream)
        Dim request = reader.ReadLine().Split(" "c)
        Do While reader.ReadLine() <> ""
        Loop
        If request(0) = "CONNECT" Then
            Dim established = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
            stream.Write(established, 0, established.Length)
            Using tls As New SslStream(stream)
                tls.AuthenticateAsServer(Certificate)
                Answer(tls, folder, "https://" & request(1).Split(":"c)(0))
            End Using
            Return
        End If
        Dim url As New Uri(New Uri(site), request(1))
        Console.WriteLine(request(0) & " " & url.AbsoluteUri)
        Dim file = Path.Combine(folder, Uri.UnescapeDataString(url.AbsolutePath.TrimStart("/"c)))
        Dim body = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), New Byte() {})
        Dim head = If(IO.File.Exists(file), "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
            "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
        Dim headBytes = Text.Encoding.ASCII.GetBytes(head)
        stream.Write(headBytes, 0, headBytes.Length)
        stream.Write(body, 0, body.Length)
    End Sub

End Module
