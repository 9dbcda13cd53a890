Imports System.Windows.Forms
Imports Program = media_player_x.My.MyProject
Imports Xunit

Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartShowsForm1AsMainFormWithNoMessageWhenThisVersionIsListedOrTheServerFails()
        Dim Shown As Boolean = False
        ' Closing the form in Shown ends the message loop that Application.Run starts, so Run
        ' returns once the form has appeared.
        AddHandler Program.Forms.Form1.Shown, Sub()
                                                  Shown = True
                                                  Program.Forms.Form1.Close()
                                              End Sub
        ' Answer returns the text of every message box, so an empty result proves that start-up
        ' raised none.
        Assert.Equal("", Answer(Sub() Program.Application.Run(New String() {})))
        Assert.True(Shown)
        ' With version.txt gone the server answers 404, and the window must still open without any
        ' message.
        IO.File.Delete(IO.Path.Combine("www", "version.txt"))
        Assert.True(MainWindow().Visible)
    End Sub

    <Fact>
    Public Sub StartAnnouncesANewVersionWhenThisVersionIsNotListed()
        Serve("version.txt", "2.0.0.0")
        Assert.StartsWith("Quaverex Updater Plug In 1.0beta (OnlyPremium): New Version available.", Answer(Sub() Program.Forms.Form1.Show()))
    End Sub

    <Fact>
    Public Sub OpenItemsHandTheChosenFileToThePlayerAndTheTitle()
        Dim Form1 = MainWindow()
        ' Each Open item handles its own file type, and every one must pass the chosen path to
        ' both the player's URL and the window title.
        For Each Item As KeyValuePair(Of ToolStripMenuItem, String) In New Dictionary(Of ToolStripMenuItem, String) From {
                {Form1.VideoToolStripMenuItem, "clip.mp4"}, {Form1.AudioToolStripMenuItem, "song.mp3"},
                {Form1.ImageToolStripMenuItem, "photo.jpg"}, {Form1.OtherExtensionToolStripMenuItem, "notes.txt"}}
            Dim Path As String = Open(Item.Key, Item.Value)
            Assert.Equal(Path, Form1.wmp.URL)
            Assert.Equal(Path, Form1.Text)
        Next
    End Sub

    <Fact>
    Public Sub KeyboardShortcutsOpensTheShortcutsWindow()
        MainWindow().KeyboardShortcutsToolStripMenuItem.PerformClick()
        Assert.True(Program.Forms.shortcuts.Visible)
    End Sub

    <Fact>
    Public Sub VersionShowsTheVersionThatLabel1Holds()
        Dim Form1 = MainWindow()
        ' Answer ends each box with vbLf, so exactly one box with this caption and text is
        ' expected.
        Assert.Equal("Version Informations: 1.0.0.0" & vbLf, Answer(Sub() Form1.VersionToolStripMenuItem.PerformClick()))
        Assert.Equal("1.0.0.0", Form1.Label1.Text)
    End Sub

    <Fact>
    Public Sub AboutMediaPlayerXShowsItsMessage()
        Assert.Equal("About Media Player X: Media Player X Information page is not available at this moment." & vbLf,
                     Answer(Sub() MainWindow().MediaPlayerToolStripMenuItem.PerformClick()))
    End Sub
End Class
