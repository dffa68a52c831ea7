Imports ORDERFORM.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub FormLoadsWithALanguageAndACategoryFillsTheProducts()
        Dim form = Ui.Run(Function() MyProject.Forms.FrmOrder1002)
        Ui.Run(Sub() form.Show())
        Ui.Run(Sub() form.opt_english.Checked = True)
        Ui.Run(Sub() form.ButtonAllProducts.PerformClick())
        Assert.Equal(133, Ui.Run(Function() form.ListItems.Items.Count))
    End Sub
End Class
