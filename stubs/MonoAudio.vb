' Stand-in for My.Computer.Audio's Play under Mono. There, a sound played in the background is loaded on another
' thread, where a missing or bad file ends the whole program, while on Windows the call itself throws. This one
' loads the sound before it plays it, so that the caller gets the error, as on Windows.
Public Class MonoAudio
    Inherits Devices.Audio
    ''' <summary>Plays in the background, the one way that the program plays a file.</summary>
    Public Shadows Sub Play(Location As String, PlayMode As AudioPlayMode)
        Dim Sound As New Media.SoundPlayer(Location)
        Sound.Load()
        Sound.Play()
    End Sub
End Class
