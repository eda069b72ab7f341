' Stand-in for the program's info server (services.listservice.example): it serves info.txt, the
' "code;version" lines the version check reads, and records each usage report (sql2.php) as a line
' in usage.log. It listens on 127.0.0.1 only; the program reaches it unchanged when http_proxy
' points at it, so requests arrive with the full address in their request line.
Imports System.Net.Sockets

Module Program
    ''' <summary>Arguments: port (8089), info file (info.txt beside the exe), log file (usage.log beside the exe).</summary>
    Sub Main(ByVal args() As String)
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8089)
        Dim infoFile As String = If(args.Length > 1, args(1), Path.Combine(folder, "info.txt"))
        Dim logFile As String = If(args.Length > 2, args(2), Path.Combine(folder, "usage.log"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Listening on 127.0.0.1:" & port)
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream)
                Dim requestLine() As String = reader.ReadLine().Split(" "c)
                Do While reader.ReadLine() <> ""
                Loop
                Dim target As New Uri(New Uri("http://localhost/"), requestLine(1))
                Dim status As String = "200 OK"
                Dim body As String = ""
                Select Case target.AbsolutePath
                    Case "/info.txt"
                        body = File.ReadAllText(infoFile)
                    Case "/sql2.php"
                        File.AppendAllText(logFile, DateTime.Now.ToString("s") & " " & Uri.UnescapeDataString(target.Query) & Environment.NewLine)
                        body = "OK"
                    Case Else
                        status = "404 Not Found"
                End Select
                Dim content() As Byte = Text.Encoding.UTF8.GetBytes(body)
                Dim head() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: text/plain; charset=utf-8" & vbCrLf & _
                    "Content-Length: " & content.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(content, 0, content.Length)
            End Using
        Loop
    End Sub
End Module
