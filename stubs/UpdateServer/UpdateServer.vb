' Stand-in for FFXI Calculator's update server (stubs/, not part of the program): serves the files
' of one folder over HTTP with their Content-Length, e.g. <folder>/rtm/ver5.dat as
' http://localhost:8709/rtm/ver5.dat, answers 404 for a file it does not have, and logs each
' request with the user agent that sent it.
' Start: mono UpdateServer.exe <folder> <prefix>, e.g. mono UpdateServer.exe stubs/update-site http://localhost:8709/

Public Class UpdateServer

    Private ReadOnly Listener As New HttpListener
    Private ReadOnly Folder As String
    Private ReadOnly Log As TextWriter

    ''' <summary>
    ''' Starts serving folder at prefix (ending in "/") on a background thread.
    ''' </summary>
    Public Sub New(ByVal folder As String, ByVal prefix As String, ByVal log As TextWriter)
        Me.Folder = folder
        Me.Log = log
        Listener.Prefixes.Add(prefix)
        Listener.Start()
        Dim serving As New Thread(AddressOf Serve)
        serving.IsBackground = True
        serving.Start()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = Listener.GetContext()
            Catch ex As Exception
                Exit Sub ' Stopped.
            End Try
            Dim file As String = Path.Combine(Folder, context.Request.Url.AbsolutePath.TrimStart("/"c))
            If IO.File.Exists(file) Then
                Dim data As Byte() = IO.File.ReadAllBytes(file)
                context.Response.ContentLength64 = data.Length
                context.Response.OutputStream.Write(data, 0, data.Length)
            Else
                context.Response.StatusCode = 404
            End If
            Log.WriteLine(context.Request.HttpMethod & " " & context.Request.Url.AbsolutePath & " " & context.Response.StatusCode & " " & context.Request.UserAgent)
            context.Response.Close()
        Loop
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    Public Shared Sub Main(ByVal args As String())
        Dim server As New UpdateServer(args(0), args(1), Console.Out)
        Console.WriteLine("Serving " & args(0) & " at " & args(1))
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Class
