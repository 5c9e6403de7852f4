' Stand-in for the Windows Media Player ActiveX control (AxWMPLib) and the WMPLib types behind it.
' The real control is a host program and renderer; this plain control, with no COM, keeps the URL,
' the play state, the volume and mute, and answers item info for the current media. It opens no
' connection and plays no sound.
Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
    End Enum

    Public Interface IWMPMedia
        Function getItemInfo(bstrItemName As String) As String
    End Interface

    Public Interface IWMPControls
        ReadOnly Property currentItem As IWMPMedia
        Sub play()
        Sub [stop]()
    End Interface

    Public Interface IWMPSettings
        Property volume As Integer
        Property mute As Boolean
    End Interface

End Namespace

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize, WMPLib.IWMPControls, WMPLib.IWMPSettings

        Private _url As String = ""
        Private _currentItem As Media

        Public Sub New()
            BackColor = Color.Black
        End Sub

        Public Property uiMode As String = "full"
        Public Property enableContextMenu As Boolean = True
        Public Property OcxState As AxHost.State
        Public ReadOnly Property playState As WMPLib.WMPPlayState

        ''' <summary>Setting the address makes it the current media.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = value
                _currentItem = New Media(value)
            End Set
        End Property

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property settings As WMPLib.IWMPSettings
            Get
                Return Me
            End Get
        End Property

        Private ReadOnly Property currentItem As WMPLib.IWMPMedia Implements WMPLib.IWMPControls.currentItem
            Get
                Return _currentItem
            End Get
        End Property

        Private Sub play() Implements WMPLib.IWMPControls.play
            If _currentItem IsNot Nothing Then _playState = WMPLib.WMPPlayState.wmppsPlaying
        End Sub

        Private Sub [stop]() Implements WMPLib.IWMPControls.stop
            _playState = WMPLib.WMPPlayState.wmppsStopped
        End Sub

        Private Property volume As Integer Implements WMPLib.IWMPSettings.volume
        Private Property mute As Boolean Implements WMPLib.IWMPSettings.mute

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The media at one address. With no stream to read, its title is the address.</summary>
        Private Class Media
            Implements WMPLib.IWMPMedia

            Private ReadOnly _address As String

            Public Sub New(address As String)
                _address = address
            End Sub

            Public Function getItemInfo(bstrItemName As String) As String Implements WMPLib.IWMPMedia.getItemInfo
                Return If(bstrItemName = "Title", _address, "")
            End Function
        End Class
    End Class

End Namespace
