''' <summary>
''' Advances a progress bar one step each time the timer is enabled, beside an image loaded from
''' Ontop_Image.jpg in the executable's folder. Each tick adds 15 to dev and then disables the
''' timer. Load and every VisibleChanged re-enable it, so each show or hide yields a single step
''' after 300 ms. The bar takes the values 25, 40 … 100. The next tick reaches 115, which resets dev
''' to 10 and leaves the bar unchanged. Closing stops the timer.
''' </summary>
Public Class FrmWait
    Dim dev As Integer = 10
    Dim caption As String
    Private Sub FrmWait_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timerwait.Enabled = False
    End Sub

    Private Sub FrmWait_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timerwait.Enabled = True
        Timerwait.Interval = 300
        caption = Me.Text
        PictureBox1.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Application.ExecutablePath), "Ontop_Image.jpg"))
    End Sub

    Private Sub Timerwait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerwait.Tick
        dev = dev + 15
        If dev > 100 Then
            dev = 10
        Else
            ProgressBar.Value = dev
        End If

        Timerwait.Enabled = False
    End Sub

    Private Sub FrmWait_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Timerwait.Enabled = True
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FrmWait_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub
End Class
