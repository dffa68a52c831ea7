' Web stand-in for the host names the programs use (www.google.com, www.selvitec.com,
' www.updates.example): answers GET on port 80, and with TLS on port 443, with the file
' WEBROOT/<host>/<path>, "/" giving index.html; anything else answers 404. For 443, Mono's
' HttpListener takes the certificate and key that with-stubs puts in ~/.config/.mono/httplistener.
Imports System.IO
Imports System.Net

Public Class WebServer
    Private ReadOnly root As String
    Private ReadOnly listener As New HttpListener()

    Public Sub New(ByVal webRoot As String)
        root = webRoot
        listener.Prefixes.Add("http://*:80/")
        listener.Prefixes.Add("https://*:443/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        Do
            Dim context = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine("web: " & ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim url = context.Request.Url
        Dim relative = Uri.UnescapeDataString(url.AbsolutePath).TrimStart("/"c)
        If relative = "" Then relative = "index.html"
        Dim file = Path.GetFullPath(Path.Combine(root, url.Host.ToLowerInvariant(), relative))
        Dim response = context.Response
        If context.Request.HttpMethod = "GET" AndAlso file.StartsWith(Path.GetFullPath(root)) AndAlso IO.File.Exists(file) Then
            Dim body = IO.File.ReadAllBytes(file)
            response.ContentType = If(file.EndsWith(".txt") OrElse file.EndsWith(".html"), "text/plain; charset=utf-8", "application/octet-stream")
            response.ContentLength64 = body.Length
            response.OutputStream.Write(body, 0, body.Length)
        Else
            response.StatusCode = 404
        End If
        response.Close()
    End Sub
End Class
