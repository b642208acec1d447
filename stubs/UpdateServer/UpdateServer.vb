' Stand-in for the program's update web server, which can't be had here. It serves the files of a
' folder on 127.0.0.1 only: UpdateServer.exe PORT FOLDER. The program reaches it as its HTTP proxy
' (http_proxy=http://127.0.0.1:PORT), so a request line carries the full URL, and the URL's path
' names the file under the folder. A missing file is answered with 404.

Module UpdateServer

    Sub Main(ByVal args As String())
        Dim folder = args(1)
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("Serving " & folder & " at " & listener.LocalEndpoint.ToString())
        Do
            Using client = listener.AcceptTcpClient()
                Try
                    Answer(client.GetStream(), folder)
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    Sub Answer(ByVal stream As Stream, ByVal folder As String)
        Dim reader As New StreamReader(stream)
        Dim target = reader.ReadLine().Split(" "c)(1)
        Do While reader.ReadLine() <> ""
        Loop
        Dim file = Path.Combine(folder, Uri.UnescapeDataString(New Uri(New Uri("http://localhost"), target).AbsolutePath.TrimStart("/"c)))
        Dim body = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), New Byte() {})
        Dim head = If(IO.File.Exists(file), "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
            "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
        Dim headBytes = Text.Encoding.ASCII.GetBytes(head)
        stream.Write(headBytes, 0, headBytes.Length)
        stream.Write(body, 0, body.Length)
    End Sub

End Module
