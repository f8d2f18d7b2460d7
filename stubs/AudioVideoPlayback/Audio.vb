' STAND-IN: a plain replacement for Microsoft.DirectX.AudioVideoPlayback.Audio, the Windows-only
' DirectX player that the game plays its sounds and music through. It is on no package registry.
' It holds only the members the game calls, checks that the file exists like the real one and
' keeps the playing state, but it makes no sound.
Imports System.IO

Namespace Microsoft.DirectX.AudioVideoPlayback
    Public Class Audio
        Private fileName As String
        Private isPlaying As Boolean

        ''' <summary>Raised when a playing track reaches its end; the stand-in never reaches one.</summary>
        Public Event Ending As EventHandler

        Public Sub New(ByVal fileName As String)
            Me.New(fileName, False)
        End Sub

        Public Sub New(ByVal fileName As String, ByVal autoPlay As Boolean)
            Open(fileName)
            If autoPlay Then Play()
        End Sub

        Public Sub Open(ByVal fileName As String)
            If Not File.Exists(fileName) Then Throw New FileNotFoundException("Audio file not found.", fileName)
            Me.fileName = fileName
            isPlaying = False
            CurrentPosition = 0
        End Sub

        Public Sub Play()
            isPlaying = True
        End Sub

        Public Sub [Stop]()
            isPlaying = False
            CurrentPosition = 0
        End Sub

        Public Property CurrentPosition As Double
    End Class
End Namespace
