''' <summary>
''' A second help window with two actions: one shows the example tray balloon on Form1's NotifyIcon1
''' for 2000 milliseconds, and the other opens the changelog form non-modally through Show.
''' </summary>
Public Class help1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        Form1.NotifyIcon1.BalloonTipText = "This is an example balloon. A balloon like this will pop up when this option is selected."
        Form1.NotifyIcon1.BalloonTipTitle = "PrintScreen Helper: Example balloon."
        Form1.NotifyIcon1.ShowBalloonTip(2000)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        changelog.Show()
    End Sub
End Class
