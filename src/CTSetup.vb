Public Class CTSetup
    Private Sub Btn_Update_Click(sender As Object, e As EventArgs) Handles Btn_Update.Click
        ' CTUpdateBox shows this window again when it is cancelled or closed.
        Me.Hide()
        ValreRixSys.ShowOverScreen(CTUpdateBox)
    End Sub
    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        ' Hidden rather than closed, so that the alert switches and risk rules set here last.
        Me.Hide()
        CTOpacityScreen.Hide()
    End Sub
End Class
