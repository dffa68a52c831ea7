''' <summary>
''' Checks connectivity by requesting a fixed web page; any exception while getting the response
''' counts as offline.
''' </summary>
Module CheckInternet

    Public Function check_internet() As Boolean

        Dim url As New Uri("http://www.google.com")
        Dim req As System.Net.WebRequest
        Dim resp As System.Net.WebResponse
        req = System.Net.WebRequest.Create(url)

        Try
            ' Only a completed response returns True.
            resp = req.GetResponse()
            resp.Close()
            resp = Nothing
            Return True

        Catch ex As Exception
            resp = Nothing
            req = Nothing
            Return False
        End Try

    End Function

End Module
