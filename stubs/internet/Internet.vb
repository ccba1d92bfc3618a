' Stand-in for the internet, which this machine cannot reach: an HTTP proxy on the loopback
' address that answers every request it is sent with a small page naming the address asked for.
' With http_proxy=http://127.0.0.1:PORT the program's connection check reaches it.
Public Module Internet

    Sub Main(args As String())
        Dim listener = Start(If(args.Length > 0, CInt(args(0)), 8089))
        Console.WriteLine("Internet stand-in listening on " & listener.LocalEndpoint.ToString())
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Listens on the loopback address at the port (0 for any free one) and answers
    ''' each request on a thread of its own.</summary>
    Public Function Start(port As Integer) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim accept As New Threading.Thread(
            Sub()
                Do
                    Dim client = listener.AcceptTcpClient()
                    Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(client))
                Loop
            End Sub) With {.IsBackground = True}
        accept.Start()
        Return listener
    End Function

    ''' <summary>Reads one request, "METHOD address HTTP/1.x" and its headers, and answers it;
    ''' a client that goes away first gets no answer.</summary>
    Private Sub Answer(client As TcpClient)
        Using client
            Try
                Dim stream = client.GetStream()
                Dim reader As New IO.StreamReader(stream, Text.Encoding.ASCII)
                Dim request = reader.ReadLine()
                Do While Not String.IsNullOrEmpty(reader.ReadLine())
                Loop
                If request Is Nothing Then Return
                Dim parts = request.Split(" "c)
                Dim address = If(parts.Length > 1, parts(1), "")
                Dim body = Text.Encoding.UTF8.GetBytes("<html><body>" & WebUtility.HtmlEncode(address) & "</body></html>")
                Dim head = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf &
                    "Content-Type: text/html; charset=utf-8" & vbCrLf &
                    "Content-Length: " & body.Length & vbCrLf &
                    "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            Catch ex As IO.IOException
            End Try
        End Using
    End Sub
End Module
