' Stand-in for the outside web, written for this project: a proxy on 127.0.0.1 that answers every
' HTTP request sent through it with 200 and an empty body, so the program's connectivity check
' passes without leaving this machine. Start it with the port as argument (default 8089) and set
' http_proxy=http://127.0.0.1:<port> for the program.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program
    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8089)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("web stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(client))
        Loop
    End Sub

    Private Sub Answer(client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim request As New StringBuilder()
            Dim buffer(4095) As Byte
            Do
                Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
                If count = 0 Then Exit Do
                request.Append(Encoding.ASCII.GetString(buffer, 0, count))
            Loop Until request.ToString().Contains(vbCrLf & vbCrLf)
            Dim reply As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Length: 0" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(reply, 0, reply.Length)
        End Using
    End Sub
End Module
