' Stand-in for the program's update and licence server, which can't be had here. It answers, on
' this machine, the requests that the program sends through http_proxy: a file under the folder it
' is given is served by its path (aktual/vergrb.txt holds the newest version); as a licence server
' it always refuses, so every request under aktivace/ gets 403.
' Use: mono UpdateServer.exe PORT [FOLDER]   (FOLDER defaults to www beside this program)
Imports System.IO
Imports System.Net

Module Server
    Sub Main(args As String())
        Dim folder As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www"))
        Dim listener As New HttpListener()
        ' Any host name: the requests come through the proxy setting with the program's own host names.
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("listening on port " & args(0) & ", serving " & folder)
        Do
            Dim context = listener.GetContext()
            Dim localPath = context.Request.Url.AbsolutePath.TrimStart("/"c)
            Dim file = Path.Combine(folder, localPath)
            If localPath.StartsWith("aktivace/") Then
                context.Response.StatusCode = 403
            ElseIf IO.File.Exists(file) Then
                Dim body = IO.File.ReadAllBytes(file)
                context.Response.ContentLength64 = body.Length
                context.Response.OutputStream.Write(body, 0, body.Length)
            Else
                context.Response.StatusCode = 404
            End If
            Console.WriteLine(context.Response.StatusCode & " " & context.Request.Url.ToString())
            context.Response.Close()
        Loop
    End Sub
End Module
