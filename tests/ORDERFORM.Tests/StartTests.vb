Imports System.IO
Imports ORDERFORM.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    ''' <summary>
    ''' A new order form as the program makes it: the server data fetched as at start, then the
    ''' My.Forms default instance, shown.
    ''' </summary>
    Friend Shared Function NewForm() As FrmOrder1002
        ' The server data is fetched first, because the form reads it while loading.
        CheckVersion.check_version()
        Return Ui.Run(Function()
                          ' Setting the My.Forms default instance to Nothing disposes it, so the
                          ' next read builds a new form. Both steps run on the UI thread because
                          ' My.Forms keeps its instances per thread.
                          MyProject.Forms.FrmOrder1002 = Nothing
                          Dim form = MyProject.Forms.FrmOrder1002
                          form.Show()
                          Return form
                      End Function)
    End Function

    ''' <summary>The order form that is showing, or a new English one.</summary>
    Friend Shared Function Form() As FrmOrder1002
        Dim current = Ui.Run(Function() MyProject.Forms.FrmOrder1002)
        ' A form that is no longer showing is not reused.
        If Ui.Run(Function() current.Visible) Then Return current
        ' Without the Information file the new form opens in English with empty customer fields.
        File.Delete(Paths.Information)
        Return NewForm()
    End Function

    <Fact>
    Public Sub FormLoadsWithALanguageAndACategoryFillsTheProducts()
        File.Delete(Paths.Information)
        Dim form = NewForm()
        Assert.True(Ui.Run(Function() form.opt_english.Checked))
        Ui.Run(Sub() form.ButtonAllProducts.PerformClick())
        Assert.Equal(133, Ui.Run(Function() form.ListItems.Items.Count))
    End Sub

    <Fact>
    Public Sub SavedCustomerAndVietnameseAreRestored()
        ' The lines are name, company, phone, email, address and language letter.
        File.WriteAllLines(Paths.Information, {"Nguyen Van A", "Garage A", "0901234567", "a@example.com", "12 Le Loi", "V"})
        Try
            Dim form = NewForm()
            Assert.True(Ui.Run(Function() form.opt_vietnam.Checked))
            Assert.Equal({"Nguyen Van A", "Garage A", "0901234567", "a@example.com", "12 Le Loi"},
                         Ui.Run(Function() {form.txtname.Text, form.txtcompany.Text, form.txtphone.Text, form.txtemail.Text, form.txtaddress.Text}))
            ' In Vietnamese the Training1 category lists two products.
            Ui.Run(Sub() form.ButtonTraining1.PerformClick())
            Assert.Equal(2, Ui.Run(Function() form.ListItems.Items.Count))
        Finally
            File.Delete(Paths.Information)
        End Try
    End Sub

    <Fact>
    Public Sub ASecondCopyEndsWhileTheFirstRuns()
        ' Starts "ORDERFORM" from the program folder, with the quoted path of ORDERFORM.exe as its
        ' argument.
        Dim start As New ProcessStartInfo(Path.Combine(Paths.ProgramFolder, "ORDERFORM"), """" & Path.Combine(Paths.ProgramFolder, "ORDERFORM.exe") & """") With {.UseShellExecute = False}
        Using first = Process.Start(start)
            Try
                ' Three seconds let the first copy get running before the second starts.
                Threading.Thread.Sleep(3000)
                Using second = Process.Start(start)
                    ' The second copy must end on its own within 15 seconds with exit code 0.
                    Assert.True(second.WaitForExit(15000))
                    Assert.Equal(0, second.ExitCode)
                End Using
                ' The first copy must still be running after the second has ended.
                Assert.False(first.HasExited)
            Finally
                ' Killing the first copy makes sure it never outlives the test.
                first.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CheckVersionFetchesTheServerData()
        Dim served = Paths.Served("www.selvitec.com")
        CheckVersion.check_version()
        ' The rate is compared as a whole number; the other values must equal the served files'
        ' text unchanged.
        Assert.Equal(CInt(File.ReadAllText(Path.Combine(served, "rate_usd1.txt"))), CheckVersion.RateUSD_VND)
        Assert.Equal(File.ReadAllText(Path.Combine(served, "sever_date.txt")), CheckVersion.server_date)
        Assert.Equal(File.ReadAllText(Path.Combine(served, "email_pass.txt")), CheckVersion.email_pass)
        Assert.Equal(File.ReadAllText(Path.Combine(served, "hotline_E.txt")), CheckVersion.Server_hotline_E)
    End Sub
End Class
