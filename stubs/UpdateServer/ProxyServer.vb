' Stand-in for the vendor's update server that DownUpdate downloads the program's files from
' (the URLs in UpdateForm.GetTable). That server can't be had: this is a plain HTTP proxy on 127.0.0.1 that
' answers the absolute-URI GET requests a client sends through a proxy ("GET http://host/prg/x HTTP/1.1")
' with the file at the URL's path under a local folder, with Content-Length so the download shows progress.
' DownUpdate is pointed at it by the http_proxy environment variable (Mono honours it); its URLs stay.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class ProxyServer
    Private ReadOnly _folder As String
    Private ReadOnly _listener As TcpListener

    ''' <summary>Listens on 127.0.0.1:port (0 takes a free port) and serves the files under folder.</summary>
    Public Sub New(port As Integer, folder As String)
        _folder = Path.GetFullPath(folder)
        _listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return DirectCast(_listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        _listener.Start()
        Dim t As New Thread(AddressOf AcceptLoop)
        t.IsBackground = True
        t.Start()
    End Sub

    Public Sub [Stop]()
        _listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Do
            Dim client As TcpClient
            Try
                client = _listener.AcceptTcpClient()
            Catch ex As Exception
                Exit Do ' stopped
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Answer(client))
        Loop
    End Sub

    Private Sub Answer(client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine As String = reader.ReadLine()
            Do ' the headers, up to the blank line
                Dim header As String = reader.ReadLine()
                If String.IsNullOrEmpty(header) Then Exit Do
            Loop
            If requestLine Is Nothing Then Return
            Dim parts As String() = requestLine.Split(" "c)
            Dim url As Uri = Nothing
            If parts.Length < 3 OrElse parts(0) <> "GET" OrElse Not Uri.TryCreate(parts(1), UriKind.Absolute, url) Then
                WriteHead(stream, "400 Bad Request", 0)
                Return
            End If
            Dim file As String = Path.Combine(_folder, Uri.UnescapeDataString(url.AbsolutePath).TrimStart("/"c))
            If Not IO.File.Exists(file) Then
                Console.WriteLine("404 " & url.ToString())
                WriteHead(stream, "404 Not Found", 0)
                Return
            End If
            Using body As FileStream = IO.File.OpenRead(file)
                WriteHead(stream, "200 OK", body.Length)
                Try
                    body.CopyTo(stream)
                Catch ex As IOException
                    Console.WriteLine("cut " & url.ToString()) ' the client stopped the download (Cancel)
                    Return
                End Try
            End Using
            Console.WriteLine("200 " & url.ToString())
        End Using
    End Sub

    Private Shared Sub WriteHead(stream As Stream, status As String, length As Long)
        Dim head As String = "HTTP/1.1 " & status & vbCrLf &
            "Content-Type: application/octet-stream" & vbCrLf &
            "Content-Length: " & length & vbCrLf &
            "Connection: close" & vbCrLf & vbCrLf
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(head)
        stream.Write(bytes, 0, bytes.Length)
    End Sub
End Class
