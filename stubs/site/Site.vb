' Stands in for the web sites that the program reads (the announcement page on blog.example, the
' day's answer page and the grade pages): it serves FOLDER/host/path for each request that reaches it
' as the program's HTTP proxy, 404 when that file is not there, and prints each request it answers.
' Usage: Site FOLDER PORT
Imports System.IO
Imports System.Net

Module Site
    Sub Main(ByVal args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & args(1) & "/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim address As Uri = context.Request.Url
            Dim file As String = Path.Combine(args(0), address.Host, Uri.UnescapeDataString(address.AbsolutePath).TrimStart("/"c))
            If IO.File.Exists(file) Then
                Dim body As Byte() = IO.File.ReadAllBytes(file)
                context.Response.ContentLength64 = body.Length
                context.Response.OutputStream.Write(body, 0, body.Length)
            Else
                context.Response.StatusCode = 404
            End If
            Console.WriteLine(context.Response.StatusCode & " " & address.Host & address.AbsolutePath)
            context.Response.Close()
        Loop
    End Sub
End Module
