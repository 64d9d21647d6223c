Public Class UserControlNotice
    ''' <summary>
    ''' Shows a failed setting's message in the settings window.
    ''' </summary>
    Public Sub SetExceptionNotice(ByVal Message As String)
        Label_Notice.Text = Message
    End Sub
End Class
