''' <summary>
''' Help window that forces a fixed 392 by 262 size on load; its close button also hides
''' CTOpacityScreen before closing itself.
''' </summary>
Public Class CTHelp
    Private Sub CTHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Width = 392
        Me.Height = 262
    End Sub
    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        CTOpacityScreen.Hide()
        Me.Close()
    End Sub
End Class
