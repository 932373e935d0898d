' Stand-in for the Windows Media Player ActiveX control (AxWMPLib) and its COM types (WMPLib),
' which need COM and cannot be had here. It holds only the members that PlayMe calls: it keeps
' playlists and reads the audio files of the user's Music folder as the player's library, but it
' plays no sound and draws nothing but a plain background.
Imports System.ComponentModel
Imports System.IO

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property currentPlaylist As WMPLib.IWMPPlaylist
        Public ReadOnly Property mediaCollection As New WMPLib.MediaCollection
        Public ReadOnly Property settings As New WMPLib.Settings

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Function newPlaylist(ByVal bstrName As String, ByVal bstrURL As String) As WMPLib.IWMPPlaylist
            Return New WMPLib.Playlist
        End Function

        Public Function newMedia(ByVal bstrURL As String) As WMPLib.IWMPMedia
            Return New WMPLib.Media(bstrURL)
        End Function
    End Class

End Namespace

Namespace WMPLib

    Public Interface IWMPMedia
        ReadOnly Property name As String
    End Interface

    Public Interface IWMPPlaylist
        Sub appendItem(ByVal newMedia As IWMPMedia)
        ReadOnly Property count As Integer
        ReadOnly Property Item(ByVal lIndex As Integer) As IWMPMedia
    End Interface

    Public Class Media
        Implements IWMPMedia

        Private ReadOnly sourceURL As String

        Public Sub New(ByVal url As String)
            sourceURL = url
        End Sub

        ''' <summary>
        ''' For a file, its name without the extension.
        ''' </summary>
        Public ReadOnly Property name As String Implements IWMPMedia.name
            Get
                Return Path.GetFileNameWithoutExtension(sourceURL)
            End Get
        End Property
    End Class

    Public Class Playlist
        Implements IWMPPlaylist

        Private ReadOnly items As New List(Of IWMPMedia)

        Public Sub appendItem(ByVal newMedia As IWMPMedia) Implements IWMPPlaylist.appendItem
            items.Add(newMedia)
        End Sub

        Public ReadOnly Property count As Integer Implements IWMPPlaylist.count
            Get
                Return items.Count
            End Get
        End Property

        Public ReadOnly Property Item(ByVal lIndex As Integer) As IWMPMedia Implements IWMPPlaylist.Item
            Get
                Return items(lIndex)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The player's library: the audio files in the user's Music folder, none when it is missing.
    ''' </summary>
    Public Class MediaCollection
        Private Shared ReadOnly AudioExtensions() As String = {".mp3", ".wav", ".wma", ".mid", ".midi", ".aac", ".m4a", ".flac", ".ogg"}

        Public Function getByAttribute(ByVal bstrAttribName As String, ByVal bstrAttribVal As String) As IWMPPlaylist
            Dim found As New Playlist
            Dim music As String = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
            If bstrAttribName = "MediaType" AndAlso bstrAttribVal = "audio" AndAlso Directory.Exists(music) Then
                For Each file As String In Directory.GetFiles(music, "*", SearchOption.AllDirectories)
                    If Array.IndexOf(AudioExtensions, Path.GetExtension(file).ToLowerInvariant()) >= 0 Then
                        found.appendItem(New Media(file))
                    End If
                Next
            End If
            Return found
        End Function
    End Class

    Public Class Settings
        ''' <summary>
        ''' From 0 (silent) to 100 (full volume).
        ''' </summary>
        Public Property volume As Integer = 50
    End Class

End Namespace
