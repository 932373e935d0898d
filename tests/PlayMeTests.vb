Imports System.IO

Public Class PlayMeTests
    Implements IDisposable

    ''' <summary>
    ''' A random folder under the temp path that only the second test creates, so the first load
    ''' finds no music folder.
    ''' </summary>
    Private ReadOnly Music As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        ' Points the user's music folder at Music, the folder that MediaCollection reads through
        ' SpecialFolder.MyMusic as the player's library.
        Environment.SetEnvironmentVariable("XDG_MUSIC_DIR", Music)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("XDG_MUSIC_DIR", Nothing)
        ' The variable is cleared and the folder is deleted recursively, so later tests see no
        ' music folder.
        If Directory.Exists(Music) Then Directory.Delete(Music, True)
    End Sub

    Private Sub Drop(ByVal player As PlayMe, ByVal ParamArray files() As String)
        Dim data As New DataObject(DataFormats.FileDrop, files)
        ' Calls the list box's protected OnDragDrop with the paths as a FileDrop payload, as a
        ' drop from a file manager would.
        Raise(player.ListBox1, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
    End Sub

    <Fact>
    Public Sub DropsListAndPlayOnlyMediaFiles()
        Using player As New PlayMe
            player.Show()
            Drop(player, "/music/readme.txt")
            Assert.Empty(player.ListBox1.Items)

            ' Extensions match regardless of case, so one.mp3 and TWO.WAV are kept by file name;
            ' the extensionless notes, .mp and .txt are left out. Each kept file also joins the
            ' current playlist, and the info label hides once anything is listed.
            Drop(player, "/music/one.mp3", "/music/TWO.WAV", "/music/notes", "/music/part.mp", "/music/readme.txt")
            Assert.Equal({"one.mp3", "TWO.WAV"}, player.ListBox1.Items.Cast(Of String)())
            Assert.Equal(2, player.Player.currentPlaylist.count)
            Assert.False(player.InfoLabel.Visible)

            Drop(player, "/music/list.txt", "/music/three.avi")
            Assert.Equal({"one.mp3", "TWO.WAV", "three.avi"}, player.ListBox1.Items.Cast(Of String)())
            ' The playlist name has no extension, since Media.name uses
            ' GetFileNameWithoutExtension.
            Assert.Equal("three", player.Player.currentPlaylist.Item(2).name)
        End Using
    End Sub

    <Fact>
    Public Sub LoadListsTheMusicFolderAndTurnsTheVolumeUp()
        Using player As New PlayMe
            player.Show()
            Assert.True(player.Visible)
            ' With no Music folder, getByAttribute returns an empty playlist, so nothing is
            ' listed.
            Assert.Empty(player.ListView1.Items)
        End Using

        Directory.CreateDirectory(Music)
        For Each name As String In {"one.mp3", "two.wav", "cover.jpg"}
            File.WriteAllText(Path.Combine(Music, name), "")
        Next
        Using player As New PlayMe
            player.Show()
            ' Sorted because Directory.GetFiles gives no set order; cover.jpg is skipped as it has
            ' no audio extension.
            Dim names = player.ListView1.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text).OrderBy(Function(name) name)
            Assert.Equal({"one", "two"}, names)
            ' Loading raises the volume from the Settings default of 50 to 100.
            Assert.Equal(100, player.Player.settings.volume)
        End Using
    End Sub
End Class
