Imports System.IO
Imports ORDERFORM.My

Public Class UpdateTests
    ''' <summary>Serves this version number as the seller's (or the updater's) newest one.</summary>
    Private Shared Sub Serve(ByVal host As String, ByVal version As String)
        ' The served version is the whole content of sever_version.txt under the host's folder.
        File.WriteAllText(Path.Combine(Paths.Served(host), "sever_version.txt"), version)
    End Sub

    Private Shared Sub ClickUpdatePicture(ByVal form As FrmOrder1002)
        ' OnMouseClick is protected, so a left click at (5, 5) on the update picture is sent
        ' through reflection.
        Ui.Run(Sub() GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                   Invoke(form.PictureBox14, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)}))
    End Sub

    <Fact>
    Public Sub TheUpdatePictureOffersANewerVersionOnly()
        File.Delete(Paths.Information)
        Dim form = StartTests.NewForm()
        Try
            ClickUpdatePicture(form)
            ' The served version 1 counts as current, so the form only says so and stays open.
            Assert.Equal("Your version of ORDER FORM is up to date. There is no new version of ORDER FORM", Ui.Shown.Last())
            Assert.True(Ui.Run(Function() form.Visible))

            ' With version 2 served, the click offers the update, hides the order form and opens
            ' FrmUpdate_E.
            Serve("www.selvitec.com", "2")
            ClickUpdatePicture(form)
            Assert.StartsWith("Present, there is new update version for price and products on: 01/12/2026", Ui.Shown.Last())
            Assert.False(Ui.Run(Function() form.Visible))
            Assert.True(Ui.Run(Function() MyProject.Forms.FrmUpdate_E.Visible))
        Finally
            ' Drops the update window and serves version 1 again, even when an assertion fails, so
            ' later tests see no update.
            Ui.Run(Sub() MyProject.Forms.FrmUpdate_E = Nothing)
            Serve("www.selvitec.com", "1")
        End Try
    End Sub

    ''' <summary>Runs AutoUpdate from a new ORDER FORM folder holding version 1 and hands back that folder.</summary>
    Private Shared Function RunAutoUpdate(ByVal served As String) As String
        ' A random temporary folder for each run, with the last folder named "ORDER FORM" like the
        ' program's own.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "ORDER FORM")
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(Paths.ProgramFolder, "AutoUpdate.exe"), Path.Combine(folder, "AutoUpdate.exe"))
        ' The installed version starts at 1, written with a line break.
        File.WriteAllText(Path.Combine(folder, "version.txt"), "1" & vbCrLf)
        Serve("www.updates.example", served)
        Try
            ' AutoUpdate runs under mono and must finish within 30 seconds.
            Using p = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(folder, "AutoUpdate.exe") & """") With {.UseShellExecute = False})
                Assert.True(p.WaitForExit(30000))
            End Using
        Finally
            ' Serves version 1 again for the updates host, whatever the outcome.
            Serve("www.updates.example", "1")
        End Try
        Return folder
    End Function

    <Fact>
    Public Sub AutoUpdateInstallsANewerVersion()
        Dim folder = RunAutoUpdate("2")
        Assert.Equal({"2"}, File.ReadAllLines(Path.Combine(folder, "version.txt")))
        Dim log = Path.Combine(folder, "update.log")
        ' The log can appear after AutoUpdate has exited, so the loop polls for up to 50 × 200 ms
        ' = 10 seconds.
        For i = 1 To 50
            If File.Exists(log) Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.Equal({"ORDERFORM_UPDATE ran"}, File.ReadAllLines(log))

        ' An update that cannot be started leaves the old version, so that it is offered again.
        Dim installer = Path.Combine(Paths.Served("www.updates.example"), "ORDERFORM_UPDATE.rar")
        Dim program = File.ReadAllBytes(installer)
        ' Overwriting the installer with text means it cannot start; the installed version must
        ' then stay at 1.
        File.WriteAllText(installer, "not a program")
        Try
            Assert.Equal({"1"}, File.ReadAllLines(Path.Combine(RunAutoUpdate("2"), "version.txt")))
        Finally
            ' Restores the installer's original bytes for later tests.
            File.WriteAllBytes(installer, program)
        End Try
    End Sub

    <Fact>
    Public Sub AutoUpdateChangesNothingForTheSameVersion()
        Dim folder = RunAutoUpdate("1")
        Assert.Equal({"1"}, File.ReadAllLines(Path.Combine(folder, "version.txt")))
        ' When the versions match, no ORDERFORM_UPDATE.exe is left in the folder.
        Assert.False(File.Exists(Path.Combine(folder, "ORDERFORM_UPDATE.exe")))
    End Sub
End Class
