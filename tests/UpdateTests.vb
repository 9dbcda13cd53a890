Imports Program = media_player_x.My.MyProject
Imports Xunit

Public Class UpdateTests
    Inherits ProgramTest

    <Fact>
    Public Sub CheckNotificationsOpensTheWindowOnlyWhenTheMarkerIsMissingAndSaysWhenTheServerFails()
        Dim Form1 = MainWindow()
        Serve("Notifications.txt", "1.0.0.0")
        Assert.Equal("No new notifications: No new notifications to show." & vbLf, Answer(Sub() Form1.CheckNotificationsToolStripMenuItem.PerformClick()))
        Assert.False(Program.Forms.Notifications.Visible)
        ' Text without the version opens the Notifications window without any message.
        Serve("Notifications.txt", "Version 2.0 is out.")
        Assert.Equal("", Answer(Sub() Form1.CheckNotificationsToolStripMenuItem.PerformClick()))
        Assert.True(Program.Forms.Notifications.Visible)
        IO.File.Delete(IO.Path.Combine("www", "Notifications.txt"))
        ' With the file deleted the server answers 404, and the check must report that failure in
        ' exactly one box.
        Assert.Equal("Quaverex Network Plug In 1.3beta (OnlyPremium): We lost Secure SSL (HTTPS) connection with server. Please try again." & vbLf,
                     Answer(Sub() Form1.CheckNotificationsToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub CheckForUpdatesOffersTheDownloadOnlyWhenThisVersionIsNotListedAndSaysWhenTheServerFails()
        Dim Form1 = MainWindow()
        Form1.CheckForUpdatesToolStripMenuItem.PerformClick()
        ' The label is read right after the click, so the check in the updater's Load has already
        ' run.
        Assert.Equal("Media Player X 1.0.0.0 is the current version.", Program.Forms.updater.Label1.Text)
        Assert.False(Program.Forms.updater.btnDownload.Visible)
        ' Closing disposes the default instance, so the next click builds a fresh updater whose
        ' Load checks again.
        Program.Forms.updater.Close()
        Serve("version.txt", "2.0.0.0")
        Form1.CheckForUpdatesToolStripMenuItem.PerformClick()
        Assert.Equal("A newer version of Media Player X is available.", Program.Forms.updater.Label1.Text)
        Assert.True(Program.Forms.updater.btnDownload.Visible)
        Program.Forms.updater.Close()
        IO.File.Delete(IO.Path.Combine("www", "version.txt"))
        Form1.CheckForUpdatesToolStripMenuItem.PerformClick()
        Assert.Equal("The update server can't be reached. Please try again.", Program.Forms.updater.Label1.Text)
        ' The failed download leaves Load before the version test, so btnDownload stays hidden.
        Assert.False(Program.Forms.updater.btnDownload.Visible)
    End Sub
End Class
