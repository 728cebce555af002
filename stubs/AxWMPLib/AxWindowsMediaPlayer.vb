' Stand-in for Windows Media Player's ActiveX control (AxWMPLib), which cannot be had here:
' it plays nothing and connects to nothing. It keeps what it was told (the URL, the volume,
' whether it is playing) and writes one line to standard output for each thing it is told.
' Its namespace, AxWMPLib, is the project's root namespace.

Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Private urlValue As String
    Private ReadOnly settingsValue As New PlayerSettings()
    Private ReadOnly controlsValue As New PlayerControls(Me)

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property Playing As Boolean

    Public Property URL As String
        Get
            Return urlValue
        End Get
        Set(ByVal value As String)
            urlValue = value
            Playing = True
            Console.WriteLine("WMP stand-in: playing " & value)
        End Set
    End Property

    Public ReadOnly Property settings As PlayerSettings
        Get
            Return settingsValue
        End Get
    End Property

    Public ReadOnly Property Ctlcontrols As PlayerControls
        Get
            Return controlsValue
        End Get
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class PlayerSettings
    Private volumeValue As Integer

    Public Property volume As Integer
        Get
            Return volumeValue
        End Get
        Set(ByVal value As Integer)
            volumeValue = value
            Console.WriteLine("WMP stand-in: volume " & value)
        End Set
    End Property
End Class

Public Class PlayerControls
    Private ReadOnly player As AxWindowsMediaPlayer

    Public Sub New(ByVal player As AxWindowsMediaPlayer)
        Me.player = player
    End Sub

    Public Sub [stop]()
        player.Playing = False
        Console.WriteLine("WMP stand-in: stop")
    End Sub
End Class
