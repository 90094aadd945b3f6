' Stand-in for the CalraVan update server (http://updates.example/appupdates/), which can't be had here.
' It serves the files of the folder named on the command line over HTTP on a loopback port (0 picks a
' free one, which it prints), and answers 404 for a missing file and for every path outside
' /appupdates/. Run the loader with http_proxy=http://127.0.0.1:PORT: the requests then arrive with
' the full address, GET http://updates.example/appupdates/latestversion.txt HTTP/1.1.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module UpdateServer

    Sub Main(ByVal args() As String)
        If args.Length < 2 Then
            Console.WriteLine("Usage: mono UpdateServer.exe FOLDER PORT")
            Return
        End If
        Dim root As String = Path.GetFullPath(args(0)).TrimEnd("/"c) & "/"
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Console.WriteLine("Listening on port " & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Answer(client.GetStream(), root)
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal stream As NetworkStream, ByVal root As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requestLine As String = reader.ReadLine()
        If requestLine Is Nothing Then Return
        Do While reader.ReadLine() <> ""
        Loop
        Dim target As String = requestLine.Split(" "c)(1)
        Dim localPath As String = If(target.StartsWith("/"), target, New Uri(target).AbsolutePath)
        Dim file As String = Path.GetFullPath(root & Uri.UnescapeDataString(localPath).TrimStart("/"c))
        Dim body() As Byte
        Dim status As String
        If localPath.StartsWith("/appupdates/") AndAlso file.StartsWith(root) AndAlso IO.File.Exists(file) Then
            body = IO.File.ReadAllBytes(file)
            status = "200 OK"
        Else
            body = Encoding.ASCII.GetBytes("Not Found")
            status = "404 Not Found"
        End If
        Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

End Module
