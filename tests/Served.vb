Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The stand-in update server, started once on a free loopback port and made the proxy of every web
''' request of the tests; it serves the files under Root.
''' </summary>
Module Served
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private Started As Boolean

    ''' <summary>
    ''' Serves Text as the latest version's text.
    ''' </summary>
    Sub Latest(ByVal Text As String)
        Put("wot/tankcal.latest", Text)
    End Sub

    Sub Put(ByVal Name As String, ByVal Text As String)
        If Not Started Then
            Dim Listener As New TcpListener(IPAddress.Loopback, 0)
            Listener.Start()
            Call New Threading.Thread(Sub() UpdateServer.Serve(Listener, Root)) With {.IsBackground = True}.Start()
            WebRequest.DefaultWebProxy = New WebProxy("http://" & Listener.LocalEndpoint.ToString())
            Started = True
        End If
        Dim File As String = Path.Combine(Root, Name)
        Directory.CreateDirectory(Path.GetDirectoryName(File))
        IO.File.WriteAllText(File, Text)
    End Sub
End Module
