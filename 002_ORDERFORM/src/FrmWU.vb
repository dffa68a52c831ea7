''' <summary>
''' A form with a single handler: its close button closes the form.
''' </summary>
Public Class FrmWU
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
