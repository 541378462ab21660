' Stand-in for the unlock servers that the Register and Upgrade forms ask (key.vb, upgrade.vb),
' which can't be had here. It listens on 127.0.0.1 as the HTTP proxy the tries and tests set, and
' answers the two unlock pages. It holds no purchase and knows no serial, so it refuses every
' unlock with a page that holds no serial.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class UnlockServer
    ''' <summary>The unlock pages answered, as host and path.</summary>
    Private Shared ReadOnly Pages As String() = {"www.unlockserver.example/unlocktsmversion3.php", "www.unlockservice.example/unlockversion3.php"}
    Private ReadOnly listener As TcpListener
    Public ReadOnly Port As Integer

    ''' <summary>Starts serving on 127.0.0.1:port (0 picks a free port, see Port).</summary>
    Public Sub New(port As Integer)
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Me.Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Serve()
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception ' stopped
                Exit Do
            End Try
            Try
                Using stream As NetworkStream = client.GetStream(), reader As New StreamReader(stream)
                    Dim request As String = reader.ReadLine()
                    Dim host As String = ""
                    Dim line As String = reader.ReadLine()
                    Do While Not String.IsNullOrEmpty(line)
                        If line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = line.Substring(5).Trim()
                        line = reader.ReadLine()
                    Loop
                    Dim status As String = Nothing, body As String = Nothing
                    Answer(If(request, ""), host, status, body)
                    Console.WriteLine(request & " -> " & status)
                    Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(body)
                    Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/html; charset=utf-8" & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(bytes, 0, bytes.Length)
                End Using
            Catch ex As IOException ' the client went away
            End Try
            client.Close()
        Loop
    End Sub

    ''' <summary>
    ''' The answer to one request line: "GET http://host/page?email=..&amp;userid=.. HTTP/1.1" as
    ''' sent through a proxy, or "GET /page?.. HTTP/1.1" with the Host header.
    ''' </summary>
    Private Shared Sub Answer(request As String, host As String, ByRef status As String, ByRef body As String)
        Dim parts As String() = request.Split(" "c)
        Dim url As Uri = Nothing
        If parts.Length <> 3 OrElse parts(0) <> "GET" OrElse Not Uri.TryCreate(New Uri("http://" & host), parts(1), url) Then
            status = "400 Bad Request" : body = "<html><body>Bad request.</body></html>"
        ElseIf Array.IndexOf(Pages, url.Host & url.AbsolutePath) < 0 Then
            status = "404 Not Found" : body = "<html><body>No such page.</body></html>"
        Else
            Dim query = url.Query.TrimStart("?"c).Split("&"c).Where(Function(p) p.Contains("=")).ToLookup(Function(p) p.Substring(0, p.IndexOf("=")), Function(p) Uri.UnescapeDataString(p.Substring(p.IndexOf("=") + 1)))
            If query("email").FirstOrDefault() = "" OrElse query("userid").FirstOrDefault() = "" Then
                status = "400 Bad Request" : body = "<html><body>An e-mail address and a user id are required.</body></html>"
            Else
                status = "200 OK" : body = "<html><body>Unlock refused: no purchase is registered for this e-mail address and user id.</body></html>"
            End If
        End If
    End Sub

End Class

Module Program
    ''' <summary>UnlockServer.exe [port]: serves on 127.0.0.1:port (8079 if none) until stopped.</summary>
    Sub Main(args As String())
        Dim server As New UnlockServer(If(args.Length > 0, CInt(args(0)), 8079))
        Console.WriteLine("Unlock server stand-in on 127.0.0.1:" & server.Port & "; run the program with http_proxy=http://127.0.0.1:" & server.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
