Imports System.IO

Public Class FunctionTests
    ''' <summary>Checks or unchecks a function as a click does: the check, then the selection.</summary>
    Private Shared Sub Tick(ByVal form As FrmOrder1002, ByVal number As String, ByVal checked As Boolean)
        ' A row matches when its text starts with the number and a space, so "05" finds "05 ..."
        ' but not "050 ..."; First throws when no row matches.
        Dim i = Enumerable.Range(0, form.ListFunction.Items.Count).First(Function(n) CStr(form.ListFunction.Items(n)).StartsWith(number & " "))
        form.ListFunction.SetItemChecked(i, checked)
        ' Going through -1 makes the next assignment a real change, so the selection handling runs
        ' even when row i was already selected.
        form.ListFunction.SelectedIndex = -1
        form.ListFunction.SelectedIndex = i
    End Sub

    Private Shared Function Codes(ByVal form As FrmOrder1002) As String()
        ' Takes the first word of each trimmed entry and sorts the words, so comparisons ignore
        ' the list's own order.
        Return form.ListItems.Items.Cast(Of Object).Select(Function(o) CStr(o).Trim().Split(" "c)(0)).OrderBy(Function(c) c).ToArray()
    End Function

    <Fact>
    Public Sub CheckedFunctionsNarrowTheCategorysProducts()
        File.Delete(Paths.Information)
        Dim form = StartTests.NewForm()
        Dim full = Ui.Run(Function()
                              form.ButtonAuto.PerformClick()
                              Return Codes(form)
                          End Function)
        Ui.Run(Sub() Tick(form, "05", True))
        ' With function 05 ticked, the Auto list narrows to these fifteen codes and ListItems
        ' turns LightBlue.
        Assert.Equal({"DIA004A", "DIA004B", "DIA006A", "DIA006B", "DIA006C", "EC1002", "EC1005", "EC1006", "ET1013", "ET1017", "ET1018", "ET1023", "ET1024A", "ET1024B", "ET1025"},
                     Ui.Run(Function() Codes(form)))
        Assert.Equal(Drawing.Color.LightBlue, Ui.Run(Function() form.ListItems.BackColor))
        Ui.Run(Sub() Tick(form, "13", True))
        ' Ticking 13 as well leaves four codes, all of them among the fifteen above, so each added
        ' function narrows the list further.
        Assert.Equal({"ET1013", "ET1018", "ET1024A", "ET1024B"}, Ui.Run(Function() Codes(form)))
        Ui.Run(Sub()
                   Tick(form, "05", False)
                   Tick(form, "13", False)
               End Sub)
        ' Unticking both must give back exactly the Auto list captured before any tick.
        Assert.Equal(full, Ui.Run(Function() Codes(form)))
    End Sub
End Class
