' Stand-in for Windows Media Player (AxWMPLib, WMPLib), which can't be had here. Playlists are
' real; playItem and stop play nothing and write what they do to standard output.
Namespace Global.WMPLib

    Public Class IWMPMedia
        Public ReadOnly Property sourceURL As String

        Public Sub New(ByVal url As String)
            sourceURL = url
        End Sub
    End Class

    Public Class IWMPPlaylist
        Private ReadOnly items As New List(Of IWMPMedia)
        Public ReadOnly Property name As String

        Public Sub New(ByVal name As String)
            Me.name = name
        End Sub

        Public Sub appendItem(ByVal item As IWMPMedia)
            items.Add(item)
        End Sub

        Public ReadOnly Property count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public ReadOnly Property Item(ByVal index As Integer) As IWMPMedia
            Get
                Return items(index)
            End Get
        End Property
    End Class

    Public Class IWMPControls
        Public Sub playItem(ByVal item As IWMPMedia)
            Console.WriteLine("Media player plays: " & item.sourceURL)
        End Sub

        Public Sub [stop]()
            Console.WriteLine("Media player stops")
        End Sub
    End Class

    Public Class WindowsMediaPlayer
        Public Property currentPlaylist As IWMPPlaylist
        Public ReadOnly Property Ctlcontrols As New IWMPControls

        ''' <summary>
        ''' The url is ignored and the playlist always starts empty, whereas Windows Media Player
        ''' loads the playlist a given url names.
        ''' </summary>
        Public Function newPlaylist(ByVal name As String, ByVal url As String) As IWMPPlaylist
            Return New IWMPPlaylist(name)
        End Function

        Public Function newMedia(ByVal url As String) As IWMPMedia
            Return New IWMPMedia(url)
        End Function
    End Class

End Namespace

Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits AxStandIn.ActiveXControl

        Private ReadOnly player As New WMPLib.WindowsMediaPlayer

        Public Property currentPlaylist As WMPLib.IWMPPlaylist
            Get
                Return player.currentPlaylist
            End Get
            Set(ByVal value As WMPLib.IWMPPlaylist)
                player.currentPlaylist = value
            End Set
        End Property

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return player.Ctlcontrols
            End Get
        End Property

        Public Function newPlaylist(ByVal name As String, ByVal url As String) As WMPLib.IWMPPlaylist
            Return player.newPlaylist(name, url)
        End Function

        Public Function newMedia(ByVal url As String) As WMPLib.IWMPMedia
            Return player.newMedia(url)
        End Function
    End Class

End Namespace
