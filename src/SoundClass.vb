''' <summary>
''' Plays a WAV file for the game. SoundPlayer.Play loads and plays it on a thread of its own, so
''' the click or timer tick that asks for the sound goes on at once.
''' </summary>
Public Class SoundClass
    Public Sub PlaySoundFile(ByVal path As String)
        Dim speler As New System.Media.SoundPlayer(path)
        speler.Play()
    End Sub
End Class
