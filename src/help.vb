''' <summary>
''' A help window in which each button explains one option of the main window by showing an
''' information message box, all under the same title. Nothing here reads or changes a setting; the
''' messages only describe behaviour that other code implements. Two handlers also demonstrate the
''' tray balloon. They set up and show a balloon on Form1's NotifyIcon1 before opening their message
''' box, so the balloon appears while the modal box is waiting.
''' </summary>
Public Class help

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The Handles clauses tie each handler to a designer button, so renaming a button means
        ' updating its clause.
        MsgBox("When this is selected, PrintScreen Helper will ask every time where to save the screenshot.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox("When this is selected, PrintScreen Helper will save the screenshot in the selected folder.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsgBox("The selected path for the previous option is displayed here.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' These balloon properties are written onto Form1's tray icon and stay there. A later
        ' ShowBalloonTip call elsewhere that does not set its own text, title and icon would show
        ' this example balloon.
        Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        Form1.NotifyIcon1.BalloonTipText = "This is an example balloon. A balloon like this will pop up when this option is selected."
        Form1.NotifyIcon1.BalloonTipTitle = "PrintScreen Helper: Example balloon."
        ' ShowBalloonTip uses the properties set just above, so they must be assigned first; 2000
        ' is the requested display time in milliseconds.
        Form1.NotifyIcon1.ShowBalloonTip(2000)
        ' MsgBox is modal, so showing the balloon before it lets the example appear while the
        ' explanation is still open.
        MsgBox("Every time PrintScreen Helper detected the PrintScreen key and reacted on it, a balloon from the system tray will pop up.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("The window with the captured screenshot will open, and minimize itself.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The conditions in this message are only text; this handler checks no setting and no
        ' path.
        MsgBox("When the PrintScreen key is pressed, the program will automatically save it to a file. The filename will have the date and time included. This only works if the 'Always save to this location' option is selected, and a path is specified.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        MsgBox("This option will start PrintScreen Helper when the current user logs in. It works by creating a registry key.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' This is the same demonstration as Button5, with identical example text; only the
        ' explanation that follows differs.
        Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        Form1.NotifyIcon1.BalloonTipText = "This is an example balloon. A balloon like this will pop up when this option is selected."
        Form1.NotifyIcon1.BalloonTipTitle = "PrintScreen Helper: Example balloon."
        Form1.NotifyIcon1.ShowBalloonTip(2000)
        MsgBox("When in the main window the minimize button is pressed, PrintScreen Helper will minimize to the system tray. When this option is selected, a balloon with the message that PrintScreen Helper is minimized to the system tray will pop up.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("If this option is selected, the program will minimize itself when it's started.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        MsgBox("When clicked a confirmation prompt will pop up. If 'yes' is clicked, the settings will be reset to default. This does not effect the 'start at boot' option.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The message refers to this help window itself.
        MsgBox("Shows this window.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        MsgBox("Shows the window with information about the program.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        MsgBox("Click this to select the folder where you want to save the screenshots when the 'Always save to this location' option is selected.", MsgBoxStyle.Information, Title:="PrintScreen Helper: Help")
    End Sub
End Class
