''' <summary>
''' Window whose handlers respond to a close button, form closing, timer ticks and visibility
''' changes. Integer fields hold state that these handlers can share.
''' </summary>
Public Class ShutDownForm
    Private Interval As Integer
    Private LastValueProcessIsRunning As Integer

    Private Sub CloseButtonX_Click(sender As System.Object, e As System.EventArgs) Handles CloseButtonX.Click
    End Sub
    Private Sub ShutDownForm_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub Timer_Tick(sender As System.Object, e As System.EventArgs) Handles Timer.Tick
    End Sub
    Private Sub ShutDownForm_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
    End Sub

End Class
