Namespace My
    'My.Computer.Audio is the stand-in in stubs/, so that a missing ring file is logged under Mono too.
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Audio As New MonoAudio
    End Class
End Namespace
