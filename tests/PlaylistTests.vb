Imports System.Reflection
Imports Program = media_player_x.My.MyProject
Imports Xunit

Public Class PlaylistTests
    Inherits ProgramTest

    ''' <summary>
    ''' These are the full temporary paths that Open returns, and the location list must hold them
    ''' exactly.
    ''' </summary>
    Private ReadOnly Clip, Song As String
    Private ReadOnly Playlist As media_player_x.playlist

    ''' <summary>Plays clip.mp4 through Open > Video and song.mp3 through Open > Audio, adding each.</summary>
    Public Sub New()
        Dim Form1 = MainWindow()
        Form1.PlaylistToolStripMenuItem.PerformClick()
        Playlist = Program.Forms.playlist
        Clip = Open(Form1.VideoToolStripMenuItem, "clip.mp4")
        ' Add is pressed right after each Open, so it takes the file playing at that moment and
        ' the lists end in play order.
        Playlist.btnAdd.PerformClick()
        Song = Open(Form1.AudioToolStripMenuItem, "song.mp3")
        Playlist.btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub AddListsEachPlayedFileByItsOwnNameBesideItsLocation()
        ' File_Name holds only the name while File_Location holds the full path, at matching
        ' indexes.
        Assert.Equal({"clip.mp4", "song.mp3"}, Playlist.File_Name.Items.Cast(Of String)())
        Assert.Equal({Clip, Song}, Playlist.File_Location.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub SelectingANameSelectsItsLocationAndDoubleClickPlaysIt()
        Playlist.File_Name.SelectedIndex = 0
        ' Selecting a name moves the location list to the same index.
        Assert.Equal(0, Playlist.File_Location.SelectedIndex)
        ' OnDoubleClick is protected, so it is invoked through reflection to raise the DoubleClick
        ' a user would cause; the player must then hold the selected entry's location.
        GetType(System.Windows.Forms.Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Playlist.File_Name, {EventArgs.Empty})
        Assert.Equal(Clip, Program.Forms.Form1.wmp.URL)
    End Sub

    <Fact>
    Public Sub RemoveTakesTheSelectedEntryOutOfBothLists()
        Playlist.File_Name.SelectedIndex = 0
        ' An empty result shows that removing a selected entry opens no confirmation or other
        ' message.
        Assert.Equal("", Answer(Sub() Playlist.BtnRemove.PerformClick()))
        Assert.Equal({"song.mp3"}, Playlist.File_Name.Items.Cast(Of String)())
        Assert.Equal({Song}, Playlist.File_Location.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub RemoveWithNothingSelectedSaysSoAndKeepsBothLists()
        ' With nothing selected the first box must be this error, and both lists keep their two
        ' entries.
        Assert.StartsWith("Error: Nothing Selected!" & vbLf, Answer(Sub() Playlist.BtnRemove.PerformClick()))
        Assert.Equal(2, Playlist.File_Name.Items.Count)
        Assert.Equal(2, Playlist.File_Location.Items.Count)
    End Sub

    <Fact>
    Public Sub HelpButtonTellsHowThePlaylistIsUsed()
        Assert.StartsWith("Media Player X: First play any file from Player window", Answer(Sub() Playlist.Button1.PerformClick()))
    End Sub
End Class
