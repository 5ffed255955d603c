' Stand-in for Windows Media Player's ActiveX control (AxWMPLib), which needs COM. It plays
' nothing aloud: setting URL starts a silent play of that file, taken relative to the current
' folder, and each play, miss and stop is written as one line to standard output.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private currentUrl As String = ""

        ''' <summary>The real control's saved COM state; Nothing here, and unused.</summary>
        Public Property OcxState As AxHost.State

        Public ReadOnly Property settings As New PlayerSettings

        Public ReadOnly Property Ctlcontrols As New PlayerControls(Me)

        Public Property URL As String
            Get
                Return currentUrl
            End Get
            Set(value As String)
                currentUrl = value
                Dim found As Boolean = IO.File.Exists(IO.Path.Combine(Environment.CurrentDirectory, value))
                Console.WriteLine(Name & If(found, ": play ", ": not found ") & value)
            End Set
        End Property

        Friend Sub StopPlay()
            Console.WriteLine(Name & ": stop")
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerSettings
        Public Property volume As Integer = 50
    End Class

    Public Class PlayerControls
        Private ReadOnly player As AxWindowsMediaPlayer

        Friend Sub New(player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub [stop]()
            player.StopPlay()
        End Sub
    End Class
End Namespace
