' Stand-in for Windows Media Player's ActiveX control: no sound is made, play() writes the file
' it would play to standard output.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property URL As String

        Public ReadOnly Property Ctlcontrols As WMPLib.PlayerControls
            Get
                Return New WMPLib.PlayerControls(Me)
            End Get
        End Property

        ''' <summary>Closes the file last played, leaving no file loaded.</summary>
        Public Sub close()
            URL = ""
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace WMPLib

    Public Class PlayerControls
        Private ReadOnly _player As AxWMPLib.AxWindowsMediaPlayer

        Public Sub New(ByVal player As AxWMPLib.AxWindowsMediaPlayer)
            _player = player
        End Sub

        Public Sub play()
            Console.WriteLine("play: " & _player.URL)
        End Sub
    End Class

End Namespace
