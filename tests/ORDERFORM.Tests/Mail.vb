Imports System.IO
Imports System.Text

''' <summary>
''' Test helper: reads the messages that the mail stand-in kept in STUBS_OUTBOX, with their headers,
''' decoded text and attachments.
''' </summary>
Public Class Mail
    ''' <summary>
    ''' Holds only the top-level headers, matched without regard to case; headers of inner parts
    ''' never land here.
    ''' </summary>
    Public ReadOnly Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Gathers every text/plain part without a Content-Disposition, joined in the order they are
    ''' found.
    ''' </summary>
    Public Text As String = ""
    Public ReadOnly Attachments As New List(Of Byte())

    Public ReadOnly Property [To] As String
        Get
            ' Indexing throws KeyNotFoundException when the message has no such header.
            Return Headers("To")
        End Get
    End Property

    Public ReadOnly Property Subject As String
        Get
            Return Headers("Subject")
        End Get
    End Property

    ''' <summary>
    ''' Read once when the class loads; if the variable is unset, Clear and Sent fail in
    ''' Directory.GetFiles with ArgumentNullException.
    ''' </summary>
    Public Shared ReadOnly Outbox As String = Environment.GetEnvironmentVariable("STUBS_OUTBOX")

    Public Shared Sub Clear()
        ' Deletes every file in the folder, not only the .eml ones.
        For Each f In Directory.GetFiles(Outbox)
            File.Delete(f)
        Next
    End Sub

    ''' <summary>The kept messages, oldest first.</summary>
    Public Shared Function Sent() As List(Of Mail)
        Return Directory.GetFiles(Outbox, "*.eml").OrderBy(Function(f) f).Select(Function(f) Parse(File.ReadAllText(f))).ToList()
    End Function

    Private Shared Function Parse(ByVal raw As String) As Mail
        Dim m As New Mail()
        Read(raw, m, True)
        Return m
    End Function

    Private Shared Sub Read(ByVal part As String, ByVal m As Mail, ByVal top As Boolean)
        ' Head and body split at the first blank line; folded header lines (a CRLF followed by a
        ' space or tab) are joined before splitting into headers.
        Dim split = part.IndexOf(vbCrLf & vbCrLf)
        Dim head = part.Substring(0, split).Replace(vbCrLf & " ", " ").Replace(vbCrLf & vbTab, " ")
        Dim body = part.Substring(split + 4)
        Dim h As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each line In head.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim colon = line.IndexOf(":"c)
            ' The name is the text before the first colon; a repeated name keeps its last value.
            h(line.Substring(0, colon)) = Words(line.Substring(colon + 1).Trim())
        Next
        If top Then
            For Each kv In h
                m.Headers(kv.Key) = kv.Value
            Next
        End If
        Dim type = If(h.ContainsKey("Content-Type"), h("Content-Type"), "text/plain")
        If type.StartsWith("multipart/", StringComparison.OrdinalIgnoreCase) Then
            ' Everything after "boundary=" is taken, so boundary must be the last parameter of the
            ' Content-Type.
            Dim boundary = "--" & type.Substring(type.IndexOf("boundary=") + 9).Trim(""""c)
            ' Skip(1) drops the preamble, and the piece starting with "--" is what follows the
            ' closing delimiter; nested multiparts recurse.
            For Each piece In body.Split({boundary}, StringSplitOptions.None).Skip(1)
                If Not piece.StartsWith("--") Then Read(piece.TrimStart(ChrW(13), ChrW(10)), m, False)
            Next
            Return
        End If
        Dim bytes = Decode(body, If(h.ContainsKey("Content-Transfer-Encoding"), h("Content-Transfer-Encoding"), ""))
        ' Any other part, text/html included, is stored as an attachment.
        If type.StartsWith("text/plain", StringComparison.OrdinalIgnoreCase) AndAlso Not h.ContainsKey("Content-Disposition") Then
            m.Text &= Encoding.UTF8.GetString(bytes)
        Else
            m.Attachments.Add(bytes)
        End If
    End Sub

    Private Shared Function Decode(ByVal body As String, ByVal encoding As String) As Byte()
        Select Case encoding.ToLowerInvariant()
            Case "base64"
                Return Convert.FromBase64String(body.Replace(vbCrLf, ""))
            Case "quoted-printable"
                Dim out As New List(Of Byte)
                ' Soft line breaks go first; then "caf=C3=A9" yields bytes 63 61 66 C3 A9, the
                ' UTF-8 form of "café".
                Dim text = body.Replace("=" & vbCrLf, "")
                Dim i = 0
                Do While i < text.Length
                    If text(i) = "="c AndAlso i + 2 < text.Length Then
                        out.Add(Convert.ToByte(text.Substring(i + 1, 2), 16))
                        i += 3
                    Else
                        ' Any other character is copied as its code, so one above 255 makes CByte
                        ' throw.
                        out.Add(CByte(AscW(text(i))))
                        i += 1
                    End If
                Loop
                Return out.ToArray()
            Case Else
                ' A missing or other encoding, such as 7bit, gives the body's UTF-8 bytes
                ' unchanged.
                Return System.Text.Encoding.UTF8.GetBytes(body)
        End Select
    End Function

    ''' <summary>Decodes the =?charset?B|Q?...?= words of a header.</summary>
    Private Shared Function Words(ByVal value As String) As String
        ' The trailing \s* is part of the match, so adjacent encoded words join without a space;
        ' "=?UTF-8?B?SGk=?=" becomes "Hi".
        Return System.Text.RegularExpressions.Regex.Replace(value, "=\?([^?]+)\?([BbQq])\?([^?]*)\?=\s*",
            Function(w)
                Dim data = w.Groups(3).Value
                ' For Q, underscores become spaces before quoted-printable decoding.
                Dim bytes = If(w.Groups(2).Value.ToUpperInvariant() = "B", Convert.FromBase64String(data), Decode(data.Replace("_", " "), "quoted-printable"))
                ' The named charset goes to Encoding.GetEncoding, which throws for a name it does
                ' not know.
                Return System.Text.Encoding.GetEncoding(w.Groups(1).Value).GetString(bytes)
            End Function)
    End Function
End Class
