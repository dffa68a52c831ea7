Imports System.Net
Imports System.IO

''' <summary>
''' On load, updates only when the network answers and the server version is newer: it ends running
''' ORDERFORM processes, downloads the package to a fixed path, records the new version and starts
''' the downloaded file, then exits.
''' </summary>
Public Class FrmUpdate

    Private Client As New WebClient
    Private url_file As String = "https://www.updates.example/Update_ORDERFORM/ORDERFORM_UPDATE.rar"
    Private path_version As String = Path.GetDirectoryName(Application.StartupPath) & "\ORDER FORM\version.txt"
    Private path_file As String = Path.Combine(Path.GetDirectoryName(Application.StartupPath), "ORDER FORM", "ORDERFORM_UPDATE.exe")


    Private Sub FrmUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            If check_internet() Then
                If check_version() Then
                    Application.DoEvents()
                    doUpdate()
                End If
            End If

        Catch ex As Exception

        End Try

        ' Reached on every path, so the form never stays open.
        Application.Exit()

    End Sub

    Private Sub doUpdate()

        For Each p In Process.GetProcesses

            If p.ProcessName = "ORDERFORM" Then
                p.Kill()
            End If

        Next

        ' Waits three seconds so the ended processes can let go of their files before the target
        ' is replaced.
        Threading.Thread.Sleep(3000)

        Try

            File.Delete(path_file)
            Client.DownloadFile(url_file, path_file)
            Client.Dispose()
            ' The version file is rewritten only after the download succeeds.
            doClearText(path_version)
            doWriteLine(path_version, sever_version.ToString.Trim)
            Process.Start(path_file)


        Catch ex As Exception
            ' Any failure restores the local number, so the next run still sees an older version
            ' and tries again.
            doClearText(path_version)
            doWriteLine(path_version, current_version.ToString.Trim)
        End Try

        Application.Exit()

    End Sub

End Class
