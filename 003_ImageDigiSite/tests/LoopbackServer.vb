Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Serves the bytes put under a path on 127.0.0.1 and a free port; any other path is 404.
''' </summary>
Public Class LoopbackServer
    Implements IDisposable

    Public ReadOnly Url As String
    Public ReadOnly Files As New Dictionary(Of String, Byte())
    Private ReadOnly Listener As New HttpListener()

    Public Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Url = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        Listener.Prefixes.Add(Url)
        Listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Private Sub Serve()
        Do While Listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = Listener.GetContext()
            Catch ex As Exception
                Exit Sub
            End Try
            Dim body As Byte() = Nothing
            If Files.TryGetValue(context.Request.Url.AbsolutePath.TrimStart("/"c), body) Then
                context.Response.OutputStream.Write(body, 0, body.Length)
            Else
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Listener.Close()
    End Sub
End Class
