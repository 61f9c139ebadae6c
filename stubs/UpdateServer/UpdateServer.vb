' Stand-in for the update server at http://updates.example/: serves the files of a folder by their
' URL path, and 404 for any other path, on 127.0.0.1. The program reaches it through http_proxy, so
' a request names the whole URL ("GET http://updates.example/a/b HTTP/1.1"); only its path counts.
' Usage: UpdateServer.exe <folder> <port>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module UpdateServer

    Sub Main(ByVal args() As String)
        Dim root As String = args(0)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Console.WriteLine("Update server stand-in: serving " & root & " on 127.0.0.1:" & args(1))
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Serve(client.GetStream(), root)
            End Using
        Loop
    End Sub

    Sub Serve(ByVal stream As NetworkStream, ByVal root As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requestLine As String = reader.ReadLine()
        If requestLine Is Nothing Then Return
        Do While Not String.IsNullOrEmpty(reader.ReadLine())
        Loop
        Dim target As String = requestLine.Split(" "c)(1)
        Dim urlPath As String = Uri.UnescapeDataString(New Uri(New Uri("http://localhost/"), target).AbsolutePath)
        Dim file As String = Path.Combine(root, urlPath.TrimStart("/"c))
        Dim status As String = "200 OK"
        Dim body() As Byte
        If System.IO.File.Exists(file) Then
            body = System.IO.File.ReadAllBytes(file)
        Else
            status = "404 Not Found"
            body = Encoding.ASCII.GetBytes("Not found: " & urlPath)
        End If
        Console.WriteLine(status & " " & urlPath)
        Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module
