''' <summary>
''' Shows a timed loading animation and then hands off to an updater. Load starts the timer and
''' builds the notice text. Each tick sets PictureBox1's Y position from kc, which runs 18, 20 … 30
''' and then 5, 7 … 29 repeating. It also adds 2 to the progress bar and shows its value followed by
''' '%'. When the bar reaches Maximum, the timer stops, the notice appears, FrmOrder1002.path_update
''' is started and the application exits.
''' </summary>
Public Class FrmUpdate_E
    Dim msg As String
    Dim kc As Integer = 18
    Private Sub Update_E_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TimerUpdateE.Enabled = True
        msg = "- The loading data is complete." + vbCrLf + "- The program will automatically restart to update new data in a few seconds." + vbCrLf + "- Please click 'OK' to continue"
    End Sub

    Private Sub TimerUpdateE_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdateE.Tick
        PictureBox1.Location = New Point(PictureBox1.Location.X, kc)
        kc = kc + 2
        If kc > 30 Then
            kc = 5
        End If
        ProgressBarUpdateE.Increment(2)
        LabelLoad.Text = ProgressBarUpdateE.Value & "%"
        If ProgressBarUpdateE.Value = ProgressBarUpdateE.Maximum Then
            TimerUpdateE.Enabled = False
            MsgBox(msg, vbInformation, "ORDER FORM LIVE UPDATE")
            System.Diagnostics.Process.Start(FrmOrder1002.path_update)
            Application.Exit()
        End If
    End Sub
End Class
