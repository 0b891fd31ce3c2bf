''' <summary>
''' Sounds registered under a key, each played in the background so the caller goes on at once.
''' </summary>
Public Class MultiSounds

    Private ReadOnly Sounds As New Dictionary(Of String, String)

    Public Sub AddSound(ByVal key As String, ByVal file As String)
        Sounds(key) = file
    End Sub

    Public Sub Play(ByVal key As String)
        Dim player As New System.Media.SoundPlayer(Sounds(key))
        player.Play()
    End Sub

End Class
