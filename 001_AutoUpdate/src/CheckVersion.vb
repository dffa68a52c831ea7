Imports System.Net
Imports System.IO

''' <summary>
''' Compares the locally stored version number with one downloaded as text and reports whether the
''' server's is newer; both numbers stay public so the updater can write one back.
''' </summary>
Module CheckVersion
    Private Client As New WebClient
    Private url_version As String = "http://www.updates.example/Update_ORDERFORM/sever_version.txt"
    Dim path_version As String = Path.GetDirectoryName(Application.StartupPath) & "\ORDER FORM\version.txt"
    Public sever_version As Integer
    Public current_version As Integer

    Public Function check_version() As Boolean

        Try
            current_version = CInt(ReadTextFile(path_version, 1))
        Catch ex As Exception
        End Try


        Try
            sever_version = CInt(Client.DownloadString(url_version))
        Catch ex As System.Net.WebException
        End Try

        ' A failed read leaves its field at its earlier value, zero at first, so a failed download
        ' gives 0 < 0 or less, which is False.
        If current_version < sever_version Then
            Return True
        End If

        Return False

    End Function
End Module
