' Mail stand-in for smtp.gmail.com port 587: EHLO offering STARTTLS, TLS with the certificate it is
' given, AUTH LOGIN checked against the password that the web stand-in serves as
' www.selvitec.com/Update_ORDERFORM/email_pass.txt, then MAIL FROM, RCPT TO and DATA. Each accepted
' message is kept whole as one .eml file in OUTBOX.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

Public Class MailServer
    Private ReadOnly webRoot, outbox As String
    Private ReadOnly certificate As X509Certificate2
    Private ReadOnly listener As New TcpListener(IPAddress.Any, 587)
    Private count As Integer

    Public Sub New(ByVal webRoot As String, ByVal outbox As String, ByVal certificate As X509Certificate2)
        Me.webRoot = webRoot
        Me.outbox = outbox
        Me.certificate = certificate
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Threading.Thread(Sub() Session(client)) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Private Sub Session(ByVal client As TcpClient)
        Try
            Using client
                Converse(client.GetStream())
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("mail: " & ex.Message)
        End Try
    End Sub

    Private Sub Converse(ByVal stream As Stream)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim writer As New StreamWriter(stream, Encoding.ASCII) With {.NewLine = vbCrLf, .AutoFlush = True}
        Dim secure = False, user As String = Nothing, loggedIn = False
        Dim from As String = Nothing, recipients As New List(Of String)
        writer.WriteLine("220 smtp.gmail.com ESMTP stand-in")
        Do
            Dim line = reader.ReadLine()
            If line Is Nothing Then Return
            Dim verb = line.Split(" "c)(0).ToUpperInvariant()
            Select Case verb
                Case "EHLO", "HELO"
                    writer.WriteLine("250-smtp.gmail.com")
                    ' Before STARTTLS only STARTTLS is advertised and after it only AUTH LOGIN,
                    ' whereas Gmail's reply lists further extensions such as SIZE and 8BITMIME and
                    ' also offers AUTH PLAIN.
                    writer.WriteLine(If(secure, "250 AUTH LOGIN", "250 STARTTLS"))
                Case "STARTTLS"
                    writer.WriteLine("220 2.0.0 Ready to start TLS")
                    Dim tls As New SslStream(stream)
                    tls.AuthenticateAsServer(certificate, False, SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12, False)
                    stream = tls
                    reader = New StreamReader(stream, Encoding.ASCII)
                    writer = New StreamWriter(stream, Encoding.ASCII) With {.NewLine = vbCrLf, .AutoFlush = True}
                    secure = True
                Case "AUTH"
                    If Not secure Then
                        writer.WriteLine("530 5.7.0 Must issue a STARTTLS command first")
                        Continue Do
                    End If
                    writer.WriteLine("334 " & Convert.ToBase64String(Encoding.ASCII.GetBytes("Username:")))
                    user = Decode(reader.ReadLine())
                    writer.WriteLine("334 " & Convert.ToBase64String(Encoding.ASCII.GetBytes("Password:")))
                    ' Only the password is compared here and the user name read above is ignored,
                    ' whereas Gmail accepts a login only when the account and its password match.
                    loggedIn = Decode(reader.ReadLine()) = ServedPassword()
                    writer.WriteLine(If(loggedIn, "235 2.7.0 Accepted", "535 5.7.8 Username and Password not accepted"))
                Case "MAIL"
                    If Not loggedIn Then
                        writer.WriteLine("530 5.7.0 Authentication Required")
                        Continue Do
                    End If
                    from = line.Substring(line.IndexOf(":"c) + 1).Trim()
                    recipients.Clear()
                    writer.WriteLine("250 2.1.0 OK")
                Case "RCPT"
                    If from Is Nothing Then
                        writer.WriteLine("503 5.5.1 MAIL first")
                        Continue Do
                    End If
                    recipients.Add(line.Substring(line.IndexOf(":"c) + 1).Trim())
                    writer.WriteLine("250 2.1.5 OK")
                Case "DATA"
                    If recipients.Count = 0 Then
                        writer.WriteLine("503 5.5.1 RCPT first")
                        Continue Do
                    End If
                    writer.WriteLine("354 Go ahead")
                    Keep(ReadData(reader))
                    from = Nothing
                    writer.WriteLine("250 2.0.0 OK")
                ' NOOP drops the sender here just as RSET does, while in SMTP a NOOP leaves the
                ' transaction unchanged.
                Case "RSET", "NOOP"
                    from = Nothing
                    writer.WriteLine("250 2.0.0 OK")
                Case "QUIT"
                    writer.WriteLine("221 2.0.0 closing connection")
                    Return
                Case Else
                    writer.WriteLine("502 5.5.1 Unrecognized command")
            End Select
        Loop
    End Sub

    Private Shared Function Decode(ByVal line As String) As String
        Try
            Return Encoding.UTF8.GetString(Convert.FromBase64String(line))
        Catch ex As FormatException
            Return Nothing
        End Try
    End Function

    Private Function ServedPassword() As String
        Dim file = Path.Combine(webRoot, "www.selvitec.com", "Update_ORDERFORM", "email_pass.txt")
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
    End Function

    ''' <summary>Reads the message up to the line holding a single dot, undoing dot-stuffing.</summary>
    Private Shared Function ReadData(ByVal reader As StreamReader) As String
        Dim message As New StringBuilder()
        Do
            Dim line = reader.ReadLine()
            If line Is Nothing OrElse line = "." Then Exit Do
            If line.StartsWith(".") Then line = line.Substring(1)
            message.Append(line).Append(vbCrLf)
        Loop
        Return message.ToString()
    End Function

    Private Sub Keep(ByVal message As String)
        Dim n = Threading.Interlocked.Increment(count)
        Dim name = Path.Combine(outbox, DateTime.Now.ToString("yyyyMMdd-HHmmss") & "-" & n.ToString("000") & ".eml")
        File.WriteAllText(name, message, Encoding.ASCII)
    End Sub
End Class
