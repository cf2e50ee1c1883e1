' Stand-in for the update server, which can't be reached here: serves the files of a folder by the
' request's path on a port of this machine. The program reaches it through http_proxy.
' Arguments: [port, default 8765] [folder, default www beside this program].
Public Module Program

    Public Sub Main(ByVal args As String())
        Dim port As String = If(args.Length > 0, args(0), "8765")
        Dim folder As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www"))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim file As String = Path.Combine(folder, context.Request.Url.LocalPath.TrimStart("/"c))
            If IO.File.Exists(file) Then
                Dim data As Byte() = IO.File.ReadAllBytes(file)
                context.Response.ContentLength64 = data.Length
                context.Response.OutputStream.Write(data, 0, data.Length)
            Else
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        Loop
    End Sub

End Module
