' Stand-in for the program's data server (http://data.example/), which cannot be reached here.
' DBUpdate_Click (src/Form1.ToolButtons.vb) reads CGCDate.txt and downloads IdolDB.accdb from it.
' This serves the files of one folder over HTTP on 127.0.0.1, whatever host the request names,
' so the program can be pointed at it through a proxy setting: http_proxy=http://127.0.0.1:PORT
'
' Usage: mono DataServer.exe <folder> <port>
' Missing files get 404. One request per connection. Runs until killed.

Module DataServer

    Sub Main(args As String())
        If args.Length <> 2 Then
            Console.WriteLine("Usage: mono DataServer.exe <folder> <port>")
            Environment.Exit(2)
        End If
        Dim root As String = Path.GetFullPath(args(0))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(1)))
        listener.Start()
        Console.WriteLine("Serving " & root & " on http://127.0.0.1:" & args(1) & "/")
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Serve(client.GetStream(), root)
                Catch ex As Exception
                    Console.WriteLine("Error: " & ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Serve(stream As NetworkStream, root As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requestLine As String = reader.ReadLine()
        If requestLine Is Nothing Then Return
        ' Read the headers up to the blank line; they are not needed.
        Dim line As String = reader.ReadLine()
        Do While line IsNot Nothing AndAlso line <> ""
            line = reader.ReadLine()
        Loop

        ' "GET http://data.example/CGCDate.txt HTTP/1.1" or "GET /CGCDate.txt HTTP/1.1"
        Dim parts As String() = requestLine.Split(" "c)
        Dim target As String = If(parts.Length > 1, parts(1), "/")
        Dim urlPath As String = target
        If target.Contains("://") Then
            urlPath = New Uri(target).AbsolutePath
        End If
        Dim q As Integer = urlPath.IndexOfAny({"?"c, "#"c})
        If q >= 0 Then urlPath = urlPath.Substring(0, q)
        Dim name As String = Uri.UnescapeDataString(urlPath).TrimStart("/"c)

        Dim filePath As String = Path.GetFullPath(Path.Combine(root, name))
        Dim inRoot As Boolean = filePath.StartsWith(root.TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar)

        Dim status As String
        Dim body As Byte()
        If name <> "" AndAlso inRoot AndAlso File.Exists(filePath) Then
            status = "200 OK"
            body = File.ReadAllBytes(filePath)
        Else
            status = "404 Not Found"
            body = Encoding.ASCII.GetBytes("Not Found")
        End If
        Console.WriteLine(requestLine & " -> " & status)

        Dim head As String = "HTTP/1.1 " & status & vbCrLf &
                             "Content-Type: application/octet-stream" & vbCrLf &
                             "Content-Length: " & body.Length & vbCrLf &
                             "Connection: close" & vbCrLf & vbCrLf
        Dim headBytes As Byte() = Encoding.ASCII.GetBytes(head)
        stream.Write(headBytes, 0, headBytes.Length)
        If parts(0) <> "HEAD" Then stream.Write(body, 0, body.Length)
        stream.Flush()
    End Sub

End Module
