''' <summary>
''' Shows a progress animation after a data download, then restarts into an update. Loading stores
''' the notice text and starts the timer; each tick moves the picture box, advances the bar by 2
''' and, at the maximum, stops the timer, shows the notice, launches FrmOrder1002.path_update and
''' exits.
''' </summary>
Public Class FrmUpdate
    Dim msg As String
    ''' <summary>
    ''' Y coordinate for the picture box, raised by 2 per tick.
    ''' </summary>
    Dim kc As Integer = 18
    Private Sub FrmUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        msg = "- Việc tải dữ liệu đã hoàn tất. Chương trình sẽ tự khởi động lại trong vài giây để cập nhật dữ liệu mới." & vbNewLine & vbNewLine & _
              "- Vui lòng click 'OK' để tiếp tục"

        TimerUpdate.Enabled = True

    End Sub
    Private Sub TimerUpdate_Tick(sender As Object, e As EventArgs) Handles TimerUpdate.Tick
        PictureBox1.Location = New Point(PictureBox1.Location.X, kc)
        kc = kc + 2
        ' Wraps the bounce: from 5 the Y runs 5, 7 … 29, then resets.
        If kc > 30 Then
            kc = 5
        End If
        ProgressBarUpdate.Increment(2)
        LabelLoad.Text = ProgressBarUpdate.Value & "%"
        ' Increment clamps at Maximum, so this equality is reached even when Maximum is odd.
        If ProgressBarUpdate.Value = ProgressBarUpdate.Maximum Then
            TimerUpdate.Enabled = False
            MsgBox(msg, MsgBoxStyle.Information, "ORDER FORM LIVE UPDATE")
            Process.Start(FrmOrder1002.path_update)
            Application.Exit()
        End If
    End Sub

    Private Sub LabelNote2_Click(sender As Object, e As EventArgs) Handles LabelNote2.Click

    End Sub
End Class
