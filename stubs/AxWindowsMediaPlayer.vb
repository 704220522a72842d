' Stand-in for Windows Media Player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer): there is no
' COM here. It plays nothing; it keeps what it is told and prints one line for each call.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public ReadOnly Property Ctlcontrols As New PlayerControls
        Public ReadOnly Property settings As New PlayerSettings

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerControls
        Public Property Playing As Boolean

        Public Sub play()
            Playing = True
            Console.WriteLine("AxWindowsMediaPlayer: play")
        End Sub

        Public Sub [stop]()
            Playing = False
            Console.WriteLine("AxWindowsMediaPlayer: stop")
        End Sub
    End Class

    Public Class PlayerSettings
        Public ReadOnly Property Modes As New Dictionary(Of String, Boolean)

        Public Sub setMode(ByVal mode As String, ByVal value As Boolean)
            Modes(mode) = value
            Console.WriteLine("AxWindowsMediaPlayer: setMode " & mode & " " & value)
        End Sub
    End Class
End Namespace
