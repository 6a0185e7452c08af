' STAND-IN for the program's update server, which can't be had here.
' Usage: mono UpdateServer.exe <folder> <port>
' On 127.0.0.1:<port> it serves the files of <folder> by the last part of the requested path
' (also for a request sent to it as a proxy, with the whole URL), and answers 404 for any other.
Module UpdateServer

    Sub Main(ByVal args As String())
        Dim folder As String = args(0)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Console.WriteLine("Update server: " & folder & " on 127.0.0.1:" & args(1))

        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim requestLine As String = reader.ReadLine()
                Do While reader.ReadLine() <> ""
                Loop

                Dim requestPath As String = requestLine.Split(" "c)(1)
                Dim name As String = requestPath.Substring(requestPath.LastIndexOf("/"c) + 1)
                Dim file As String = Path.Combine(folder, name)
                Dim status As String = "200 OK"
                Dim body As Byte()
                If name <> "" AndAlso System.IO.File.Exists(file) Then
                    body = System.IO.File.ReadAllBytes(file)
                Else
                    status = "404 Not Found"
                    body = Encoding.ASCII.GetBytes("Not found")
                End If
                Console.WriteLine(requestLine & " -> " & status)

                Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

End Module
