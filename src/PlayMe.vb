Imports System.IO
Public Class PlayMe
    ''' <summary>
    ''' Stays Nothing until the first drop; a new one is made on each drop until a file is listed.
    ''' </summary>
    Dim Playlist As WMPLib.IWMPPlaylist = Nothing
    Dim mediaPlaylist As WMPLib.IWMPPlaylist

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ListBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragDrop
        'add some objects to the list
        Dim filenames() As String
        Dim i As Integer

        filenames = e.Data.GetData(DataFormats.FileDrop, False)
        Dim format() As String = ".dvr-ms .avi .mp3 .wav".Split(" "c)
        If ListBox1.Items.Count = 0 Then

            ' Later drops append to this same playlist.
            Playlist = Player.newPlaylist("myPlayList", "")
            For i = 0 To filenames.Length - 1
                ' Only these whole extensions, in any case, are listed.
                If format.Contains(Path.GetExtension(filenames(i)).ToLowerInvariant()) Then
                    ListBox1.Items.Add(Path.GetFileName(filenames(i)))
                    Playlist.appendItem(Player.newMedia(filenames(i)))
                    ' The player is pointed at the playlist only on the first drop that lists a file.
                    Player.currentPlaylist = Playlist
                End If
                InfoLabel.Visible = False
            Next
        Else
            ' Later drops add the files with the same extensions.
            For i = 0 To filenames.Length - 1
                If format.Contains(Path.GetExtension(filenames(i)).ToLowerInvariant()) Then
                    ListBox1.Items.Add(Path.GetFileName(filenames(i)))
                    Playlist.appendItem(Player.newMedia(filenames(i)))
                End If
            Next
        End If
    End Sub

    Private Sub ListBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragEnter
        'will react and accept files if dragged over the listbox

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub RemoveSong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveSong.Click

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
    End Sub

    Private Sub AddSong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSong.Click
        ' A picked file is added as if it had been dropped on the list.
        If OpenMediaFile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ListBox1_DragDrop(ListBox1, New DragEventArgs(New DataObject(DataFormats.FileDrop, OpenMediaFile.FileNames), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
        End If
    End Sub

    Private Sub PlayMe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Cursor.Current = Cursors.WaitCursor
            ' Fills the list with the library's audio items. A NullReferenceException leaves the
            ' list unfilled, but the volume below is still set.
            mediaPlaylist = Player.mediaCollection.getByAttribute("MediaType", "audio")
            Fill_listview1()
            Cursor.Current = Cursors.Default
        Catch ex As NullReferenceException
        End Try
        ' The volume scale runs from 0 to 100, so this is full volume.
        Player.settings.volume = 100
    End Sub
    Private Sub Fill_listview1()

        Dim intCount As Integer

        ' Cleared first so that a refill does not duplicate entries.
        ListView1.Items.Clear()

        For intCount = 0 To mediaPlaylist.count - 1

            ListView1.Items.Add(mediaPlaylist.Item(intCount).name)

        Next

    End Sub
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick

    End Sub
End Class
