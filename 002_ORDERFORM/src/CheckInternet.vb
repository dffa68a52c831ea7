Imports System.Net
Module CheckInternet
    Public Function check_internet() As Boolean
        Dim url As New Uri("http://www.google.com") 'check internet bang cach cho vao website google.com
        Dim request As WebRequest = WebRequest.Create(url)
        Dim response As WebResponse
        Try
            ' GetResponse throws on a DNS failure, a timeout or an HTTP error status, so reaching
            ' these lines means a response arrived.
            response = request.GetResponse()
            response.Close()
            response = Nothing
            Return True
        Catch ex As Exception
            response = Nothing
            request = Nothing
            Return False
        End Try
    End Function
End Module
