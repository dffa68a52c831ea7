' Stand-in servers (see README.md): starts the web stand-in and the mail stand-in and serves until
' the process is ended.
' Usage: StandIns.exe WEBROOT OUTBOX CERT.pfx
Module Program
    Sub Main(ByVal args() As String)
        Dim web As New WebServer(args(0))
        Dim mail As New MailServer(args(0), args(1), New Security.Cryptography.X509Certificates.X509Certificate2(args(2), ""))
        web.Start()
        mail.Start()
        Console.WriteLine("stand-ins ready")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
