' Stand-in for the program's update server, which can't be had here: serves the files of a folder of its
' own by the request's path, on a port of this machine, whatever host the request names. The program
' reaches it through the http_proxy setting. Start: mono UpdateServer.exe [port], serving www/ beside it.
Public Class UpdateServer
    Implements IDisposable

    Private ReadOnly listener As New HttpListener
    Private ReadOnly folder As String

    Public Sub New(ByVal port As Integer, ByVal folder As String)
        Me.folder = folder
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        listener.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    Private Sub Serve(ByVal result As IAsyncResult)
        If Not listener.IsListening Then Return
        Dim context As HttpListenerContext = listener.EndGetContext(result)
        listener.BeginGetContext(AddressOf Serve, Nothing)
        Dim file As String = Path.Combine(folder, context.Request.Url.AbsolutePath.TrimStart("/"c))
        If IO.File.Exists(file) Then
            Dim data As Byte() = IO.File.ReadAllBytes(file)
            context.Response.OutputStream.Write(data, 0, data.Length)
        Else
            context.Response.StatusCode = 404
        End If
        context.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub

    Public Shared Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8123)
        Using New UpdateServer(port, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www"))
            Console.WriteLine("Update server on port " & port & "; Enter stops it.")
            Console.ReadLine()
        End Using
    End Sub
End Class
