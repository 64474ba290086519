' Stand-in for the vendor's update server, which can't be had here. It serves the files of a folder
' over HTTP on a loopback port, also when asked in proxy form with the full URL, so the program
' reaches it through the http_proxy setting with no change to the URL in its code.
' Usage: UpdateServer.exe <folder> <port>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Module UpdateServer

    Sub Main(ByVal args() As String)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Console.WriteLine("Serving " & args(0) & " on 127.0.0.1:" & args(1))
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream)
                ' GET /uploads/x.txt HTTP/1.1, or in proxy form GET http://host/uploads/x.txt HTTP/1.1
                Dim target As String = reader.ReadLine().Split(" "c)(1)
                Do While reader.ReadLine() <> ""
                Loop
                If target.Contains("://") Then target = New Uri(target).AbsolutePath
                Dim file As String = Path.Combine(args(0), Uri.UnescapeDataString(target).TrimStart("/"c))
                Dim body() As Byte = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), Text.Encoding.ASCII.GetBytes("Not Found"))
                Dim head() As Byte = Text.Encoding.ASCII.GetBytes(String.Format("HTTP/1.1 {0}" & vbCrLf & "Content-Length: {1}" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf, If(IO.File.Exists(file), "200 OK", "404 Not Found"), body.Length))
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

End Module
