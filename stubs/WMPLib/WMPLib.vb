' Plain stand-in for the Windows Media Player library: no media player device can be had here, so it holds the URLs and the playlist and plays nothing.
Namespace WMPLib

    Public Interface IWMPMedia
    End Interface

    Public Interface IWMPMedia2
        Inherits IWMPMedia
    End Interface

    Public Interface IWMPMedia3
        Inherits IWMPMedia2
    End Interface

    Public Interface IWMPPlaylist
        Sub appendItem(pIWMPMedia As IWMPMedia)
    End Interface

    Public Interface IWMPPlaylistCollection
        Function newPlaylist(bstrName As String) As IWMPPlaylist
    End Interface

    Public Class WindowsMediaPlayer
        Private ReadOnly daftar As New KoleksiPlaylist

        Public ReadOnly Property playlistCollection As IWMPPlaylistCollection
            Get
                Return daftar
            End Get
        End Property

        ''' <summary>
        ''' Only holds the value; setting it on the library's player loads that playlist and, with
        ''' autostart on, starts playing it.
        ''' </summary>
        Public Property currentPlaylist As IWMPPlaylist

        Public Function newMedia(bstrURL As String) As IWMPMedia
            Return New Media(bstrURL)
        End Function
    End Class

    Friend Class Media
        Implements IWMPMedia3

        Friend ReadOnly Url As String

        Friend Sub New(url As String)
            Me.Url = url
        End Sub
    End Class

    Friend Class Playlist
        Implements IWMPPlaylist

        Friend ReadOnly Nama As String
        Friend ReadOnly Item As New List(Of IWMPMedia)

        Friend Sub New(nama As String)
            Me.Nama = nama
        End Sub

        Public Sub appendItem(pIWMPMedia As IWMPMedia) Implements IWMPPlaylist.appendItem
            Item.Add(pIWMPMedia)
        End Sub
    End Class

    Friend Class KoleksiPlaylist
        Implements IWMPPlaylistCollection

        Public Function newPlaylist(bstrName As String) As IWMPPlaylist Implements IWMPPlaylistCollection.newPlaylist
            Return New Playlist(bstrName)
        End Function
    End Class

End Namespace
