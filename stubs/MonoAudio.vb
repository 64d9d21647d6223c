' Stand-in for My.Computer.Audio's Play under Mono. There, a sound played in the background is loaded on another
' thread, where a missing file ends the whole program, while on Windows the call itself throws. This one reads the
' file before it plays it, so that the caller gets the error, as on Windows.

Public Class MonoAudio
    Inherits Devices.Audio
    Public Shadows Sub Play(Location As String, PlayMode As AudioPlayMode)
        MyBase.Play(File.ReadAllBytes(Location), PlayMode)
    End Sub
End Class
