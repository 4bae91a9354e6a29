' Stand-in for the web servers ipinfo-home.example, www.sample-site.example and
' whois-lookup.example, listening on 127.0.0.1. The program reaches it as its HTTP proxy
' (http_proxy), so each request line carries the full URL with its host.
' Usage: WebServer.exe [port] [version file]; the latest version is read from that file
' (fileversion.txt beside the program unless named) at each request.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module WebServer
    Private listener As TcpListener
    Private versionFile As String

    Sub Main(ByVal args() As String)
        Start(If(args.Length > 0, CInt(args(0)), 18080), If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fileversion.txt")))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Sub Start(ByVal port As Integer, ByVal versionPath As String)
        versionFile = versionPath
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim worker As New Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start(listener)
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Serve(ByVal state As Object)
        Dim server As TcpListener = CType(state, TcpListener)
        Try
            Do
                Using client As TcpClient = server.AcceptTcpClient()
                    Try
                        Answer(client)
                    Catch ex As IOException
                    End Try
                End Using
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Answer(ByVal client As TcpClient)
        Dim stream As NetworkStream = client.GetStream()
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        ' Only the request line's target and the Host header are used. The method is ignored and
        ' any request body is left unread, so every request is answered like a GET.
        Dim target As String = reader.ReadLine().Split(" "c)(1)
        Dim host As String = ""
        Dim header As String = reader.ReadLine()
        Do While Not String.IsNullOrEmpty(header)
            If header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = header.Substring(5).Trim()
            header = reader.ReadLine()
        Loop
        Dim url As New Uri(If(target.StartsWith("/"), "http://" & host & target, target))

        Dim status As String = "200 OK"
        Dim contentType As String = "text/plain"
        Dim body As String
        Select Case url.Host & url.AbsolutePath
            Case "ipinfo-home.example/", "www.sample-site.example/", "whois-lookup.example/"
                contentType = "text/html"
                body = "<html><body><h1>" & url.Host & "</h1></body></html>"
            Case "ipinfo-home.example/file/curip.php"
                body = CType(client.Client.RemoteEndPoint, IPEndPoint).Address.ToString()
            Case "ipinfo-home.example/file/fileversion.txt", "www.sample-site.example/file/fileversion.txt"
                body = File.ReadAllText(versionFile).Trim()
            Case "whois-lookup.example/file/whois.php"
                contentType = "text/html"
                body = Whois(QueryValue(url, "domain"))
            Case Else
                status = "404 Not Found"
                body = "Not found: " & url.ToString()
        End Select

        Dim content As Byte() = Encoding.UTF8.GetBytes(body)
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: " & contentType & "; charset=utf-8" & vbCrLf & "Content-Length: " & content.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(content, 0, content.Length)
    End Sub

    Private Function QueryValue(ByVal url As Uri, ByVal name As String) As String
        For Each pair As String In url.Query.TrimStart("?"c).Split("&"c)
            If pair.StartsWith(name & "=") Then Return Uri.UnescapeDataString(pair.Substring(name.Length + 1))
        Next
        Return ""
    End Function

    ' A page about the domain, from this machine's resolver.
    Private Function Whois(ByVal domain As String) As String
        Dim text As String
        Try
            Dim entry As IPHostEntry = Dns.GetHostEntry(domain)
            text = "<p>Host name: " & WebUtility.HtmlEncode(entry.HostName) & "</p><p>Addresses: " & String.Join(", ", entry.AddressList.Select(Function(a) a.ToString())) & "</p>"
        Catch ex As SocketException
            text = "<p>" & WebUtility.HtmlEncode(domain) & " does not resolve.</p>"
        End Try
        Return "<html><body><h1>Lookup: " & WebUtility.HtmlEncode(domain) & "</h1>" & text & "</body></html>"
    End Function
End Module
