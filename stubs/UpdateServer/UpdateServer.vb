' STAND-IN for the vendor's update site, which can't be had here. Usage:
'     mono UpdateServer.exe PORT FOLDER
' It serves, on 127.0.0.1:PORT only, the files of FOLDER under the URL paths of the two URLs in
' LottraModule: lottraversioninfo.txt (the one-line version file) at /lottraversioninfo.txt and
' lottrasetup.exe at /downloads_02/lottrasetup.exe. Anything else is 404. A request sent to it as
' a proxy (http_proxy) carries the whole URL, and only its path is looked at. Mono's HttpListener
' refuses such requests unless it listens on every address, so this answers HTTP itself on a
' loopback TcpListener.
Imports System.Net.Sockets
Imports System.Text

Module UpdateServer

    Private ReadOnly stringUrlPaths() As String = {"/lottraversioninfo.txt", "/downloads_02/lottrasetup.exe"}

    Function Main(ByVal stringArgs() As String) As Int32
        If stringArgs.Length <> 2 Then
            Console.Error.WriteLine("usage: UpdateServer.exe PORT FOLDER")
            Return 2
        End If
        Dim listenerTcp As New TcpListener(IPAddress.Loopback, CInt(stringArgs(0)))
        listenerTcp.Start()
        Console.WriteLine("Serving " & stringArgs(1) & " on http://127.0.0.1:" & stringArgs(0) & "/")
        While True
            Using clientTcp As TcpClient = listenerTcp.AcceptTcpClient(), streamClient As NetworkStream = clientTcp.GetStream()
                subAnswer(streamClient, stringArgs(1))
            End Using
        End While
        Return 0
    End Function

    Private Sub subAnswer(ByVal streamClient As NetworkStream, ByVal stringFolder As String)
        Dim readerRequest As New StreamReader(streamClient, Encoding.ASCII)
        Dim stringRequestLine As String = readerRequest.ReadLine()
        While Not String.IsNullOrEmpty(readerRequest.ReadLine())
            ' The headers are not needed.
        End While
        Dim stringParts() As String = If(stringRequestLine, "").Split(" "c)
        Dim stringPath As String = ""
        If stringParts.Length = 3 AndAlso stringParts(0) = "GET" Then
            stringPath = New Uri(New Uri("http://127.0.0.1/"), stringParts(1)).AbsolutePath.ToLowerInvariant()
        End If
        Dim stringFile As String = Path.Combine(stringFolder, Path.GetFileName(stringPath))
        Dim byteContent() As Byte = New Byte() {}
        Dim stringStatus As String = "404 Not Found"
        If Array.IndexOf(stringUrlPaths, stringPath) >= 0 AndAlso File.Exists(stringFile) Then
            byteContent = File.ReadAllBytes(stringFile)
            stringStatus = "200 OK"
        End If
        Dim byteHead() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & stringStatus & vbCrLf & "Content-Length: " & byteContent.Length &
                                                         vbCrLf & "Content-Type: application/octet-stream" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        streamClient.Write(byteHead, 0, byteHead.Length)
        streamClient.Write(byteContent, 0, byteContent.Length)
        Console.WriteLine(stringStatus & " " & stringRequestLine)
    End Sub

End Module
