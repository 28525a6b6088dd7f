' Stand-in for the photo album web server (photo-album.example) that NORDEMEX loads its photos from.
' It listens on 127.0.0.1 at the port it is given and answers each GET with the file under the folder
' it is given whose path is the request's path, as image/jpeg; 404 when there is no such file.
' The request line may be plain (GET /pkmn/img/025_1.jpg) or in proxy form (GET http://host/pkmn/...).
' Usage: mono PhotoAlbum.exe PORT FOLDER
Module Program
    Sub Main(args As String())
        Dim folder As String = args(1)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Answer(client.GetStream(), folder)
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(stream As NetworkStream, folder As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requestLine As String = reader.ReadLine()
        Do While reader.ReadLine() <> ""
        Loop
        Dim target As String = requestLine.Split(" "c)(1)
        If target.Contains("://") Then
            target = New Uri(target).AbsolutePath
        End If
        Dim photo As String = Path.Combine(folder, Uri.UnescapeDataString(target).TrimStart("/"c))
        Dim body As Byte() = Encoding.ASCII.GetBytes("Not Found")
        Dim head As String = "HTTP/1.1 404 Not Found" & vbCrLf & "Content-Type: text/plain"
        If File.Exists(photo) Then
            body = File.ReadAllBytes(photo)
            head = "HTTP/1.1 200 OK" & vbCrLf & "Content-Type: image/jpeg"
        End If
        head &= vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
        Dim headBytes As Byte() = Encoding.ASCII.GetBytes(head)
        stream.Write(headBytes, 0, headBytes.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module
