' Stand-in for the vendor's licence and version server (Class01define.WEB_AUTH_URL and
' HINAGATA_VERSION_URL), which can't be reached from here. It listens on 127.0.0.1 and the program
' reaches it through the http_proxy setting, its URLs unchanged. Like a licence server that knows
' no licence of this computer, it refuses every authentication and removal (FLG=NG, ERROR=101); the
' version page answers "VER=" and the latest version it was started with; HEAD answers 200.
' Start: LicenceServer.exe [port (8931)] [latest version (1.0.0.0)]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module LicenceServer

    Sub Main(args As String())
        Start(If(args.Length > 0, CInt(args(0)), 8931), If(args.Length > 1, args(1), "1.0.0.0"))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Listens on 127.0.0.1:port (0 takes a free port) until the listener is stopped.</summary>
    Public Function Start(port As Integer, latestVersion As String) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim serving As New Thread(Sub() Serve(listener, latestVersion)) With {.IsBackground = True}
        serving.Start()
        Return listener
    End Function

    Private Sub Serve(listener As TcpListener, latestVersion As String)
        Do
            Dim accepted As TcpClient
            Try
                accepted = listener.AcceptTcpClient()
            Catch ex As Exception
                ' SocketException or InvalidOperationException: the listener was stopped.
                Return
            End Try
            Using client As TcpClient = accepted, stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                ' Through a proxy the request line holds the whole URL: "GET http://host/page.php?... HTTP/1.1".
                Dim request() As String = reader.ReadLine().Split(" "c)
                Do While reader.ReadLine() <> ""
                Loop
                Dim body As String = If(request(1).Contains("HinagataVersionInfo.php"), "VER=" & latestVersion, "FLG=NG" & vbLf & "ERROR=101")
                Dim content() As Byte = Encoding.ASCII.GetBytes(body)
                Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf &
                    "Content-Length: " & content.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                If request(0) <> "HEAD" Then stream.Write(content, 0, content.Length)
            End Using
        Loop
    End Sub

End Module
