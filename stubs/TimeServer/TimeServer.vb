' Stand-in for the web time server that Form1.GetDateTime asks (its Date header), which no machine
' here reaches. Bound to 127.0.0.1 on the port given as its one argument, it answers every GET,
' in origin or proxy form (GET http://host/ HTTP/1.1), with 200 OK and the current UTC time in the
' Date header (RFC 1123). The program reaches it through http_proxy=http://127.0.0.1:PORT.
Module TimeServer
    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Do
            Try
                Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                    Dim reader As New StreamReader(stream, Encoding.ASCII)
                    ' A GET has no body: its request ends at the first empty line.
                    Do
                    Loop Until String.IsNullOrEmpty(reader.ReadLine())
                    Dim answer = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf &
                                                         "Date: " & DateTime.UtcNow.ToString("r") & vbCrLf &
                                                         "Content-Length: 0" & vbCrLf &
                                                         "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(answer, 0, answer.Length)
                End Using
            Catch ex As IOException
                ' A client that hangs up early ends only its own connection.
            End Try
        Loop
    End Sub
End Module
