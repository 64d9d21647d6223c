''' <summary>
''' Either close button hides this form and CTOpacityScreen, while OK calls ValreRixSys.CloseForm
''' instead.
''' </summary>
Public Class CTExit
    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton1.Click, Btn_Close.Click
        Me.Hide()
        CTOpacityScreen.Hide()
    End Sub
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ValreRixSys.CloseForm()
    End Sub
End Class
