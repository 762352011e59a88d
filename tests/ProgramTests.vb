'All tests sit in one class, so that xunit runs them one after another on one thread.
Public Class ProgramTests

    ''' <summary>
    ''' Holds the My.Forms default instances, so the tests and the forms' own Show calls act on the
    ''' same objects.
    ''' </summary>
    Private ReadOnly Forms As Global.PrintScreenHelper.My.MyProject.MyForms = Global.PrintScreenHelper.My.MyProject.Forms

    <Fact>
    Public Sub MainWindowOpensBothHelpWindowsAndShowsItsTrayIcon()
        Forms.Form1.Show()
        ' PerformClick runs the Click handlers, so these two clicks show help and help1 through
        ' Form1.
        Forms.Form1.Button1.PerformClick()
        Forms.Form1.Button2.PerformClick()
        Assert.True(Forms.help.Visible)
        Assert.True(Forms.help1.Visible)
        Assert.True(Forms.Form1.NotifyIcon1.Visible)
        Assert.NotNull(Forms.Form1.NotifyIcon1.Icon)
    End Sub

    <Fact>
    Public Sub HelpWindowsShowTheirPictures()
        Forms.help.Show()
        Forms.help1.Show()
        Assert.Equal(New System.Drawing.Size(253, 420), Forms.help.PictureBox1.Image.Size)
        Assert.Equal(New System.Drawing.Size(619, 406), Forms.help1.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub QuestionMarkRaisesTheBalloonThenItsExplanation()
        Dim boxTitle As String = Nothing, balloonTitle As String = Nothing
        ' If Button5 opens a modal window, PerformClick returns only after it closes, so this
        ' timer fires every 200 ms inside that window's message loop.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms
                                       If form.Modal Then
                                           ' Stops first so no later tick closes a second modal
                                           ' window.
                                           timer.Stop()
                                           boxTitle = form.Text
                                           ' Read while the box is still open, which proves the
                                           ' balloon was set before the box was dismissed.
                                           balloonTitle = Forms.Form1.NotifyIcon1.BalloonTipTitle
                                           form.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Forms.help.Show()
        ' Must start before the click, because the click blocks until the modal window closes.
        timer.Start()
        Forms.help.Button5.PerformClick()
        ' If no modal window ever appears, both values stay Nothing and these checks fail.
        Assert.Equal("PrintScreen Helper: Help", boxTitle)
        Assert.Equal("PrintScreen Helper: Example balloon.", balloonTitle)
    End Sub

    <Fact>
    Public Sub ExampleBalloonButtonSetsTheTrayBalloon()
        Forms.help1.Show()
        Forms.help1.Button1.PerformClick()
        Assert.Equal("PrintScreen Helper: Example balloon.", Forms.Form1.NotifyIcon1.BalloonTipTitle)
        Assert.Equal("This is an example balloon. A balloon like this will pop up when this option is selected.", Forms.Form1.NotifyIcon1.BalloonTipText)
        Assert.Equal(ToolTipIcon.Info, Forms.Form1.NotifyIcon1.BalloonTipIcon)
    End Sub

    <Fact>
    Public Sub ChangelogButtonReusesAnOpenChangelogAndMakesANewOneAfterClosing()
        Forms.help1.Show()
        Forms.help1.Button2.PerformClick()
        ' Reading Forms.changelog gives the default instance and creates one if none exists.
        Dim first = Forms.changelog
        Assert.True(first.Visible)
        Forms.help1.Button2.PerformClick()
        ' A second click while the window is open keeps the same instance.
        Assert.Same(first, Forms.changelog)
        ' Closing a modeless form disposes it, so the next access to Forms.changelog builds a
        ' fresh instance.
        first.Close()
        Forms.help1.Button2.PerformClick()
        Assert.NotSame(first, Forms.changelog)
        Assert.True(Forms.changelog.Visible)
    End Sub
End Class
