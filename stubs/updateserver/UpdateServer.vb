' A stand-in for the program's update server (files.example), which can't be had here. It listens on a
' loopback port and answers each request with the file under the folder it serves that the request's
' path names, so wot/tankcal.latest holds the latest version's text; a path it doesn't hold gets
' 404 «Page Not Found». The program reaches it when started with http_proxy=http://127.0.0.1:PORT.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public Module UpdateServer
    ''' <summary>
    ''' Serves the current folder on the port given as the first argument, 8080 by default.
    ''' </summary>
    Sub Main(ByVal Args As String())
        Dim Listener As New TcpListener(IPAddress.Loopback, If(Args.Length > 0, CInt(Args(0)), 8080))
        Listener.Start()
        Console.WriteLine("Stand-in update server on http://" & Listener.LocalEndpoint.ToString() & "/, serving " & Environment.CurrentDirectory)
        Serve(Listener, Environment.CurrentDirectory)
    End Sub

    ''' <summary>
    ''' Answers one connection after another, logging each request line with its status.
    ''' </summary>
    Public Sub Serve(ByVal Listener As TcpListener, ByVal Root As String)
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Dim Reader As New StreamReader(Client.GetStream())
                ' Through a proxy the target is a whole URL, "GET http://files.example/wot/tankcal.latest HTTP/1.1".
                Dim Request As String() = Reader.ReadLine().Split(" "c)
                Do While Reader.ReadLine() <> ""
                Loop
                Dim Target As String = Uri.UnescapeDataString(New Uri(New Uri("http://localhost/"), Request(1)).AbsolutePath)
                Dim File As String = Path.Combine(Root, Target.TrimStart("/"c))
                Dim Found As Boolean = IO.File.Exists(File)
                Dim Status As String = If(Found, "200 OK", "404 Not Found")
                Dim Body As Byte() = If(Found, IO.File.ReadAllBytes(File), Text.Encoding.ASCII.GetBytes("Page Not Found"))
                Console.WriteLine(Request(0) & " " & Target & " " & Status)
                Dim Head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Type: text/plain" & vbCrLf &
                    "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                Client.GetStream().Write(Head, 0, Head.Length)
                Client.GetStream().Write(Body, 0, Body.Length)
            End Using
        Loop
    End Sub
End Module
