''' <summary>
''' Confirm hides CTOpacityScreen and calls ValreRixSys.UpdateOnline without closing this box, while
''' cancel and close both show CTSetup and then close this box.
''' </summary>
Public Class CTUpdateBox
#Region "UI"
#Region "按下確定按鈕"
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        CTOpacityScreen.Hide()
        ValreRixSys.UpdateOnline()
    End Sub
#End Region
#Region "按下取消按鈕"
    Private Sub Guna2GradientButton1_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton1.Click
        ' Same two steps as Btn_Close_Click.
        CTSetup.Show()
        Me.Close()
    End Sub
#End Region
#Region "按下關閉按鈕"
    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        CTSetup.Show()
        Me.Close()
    End Sub
#End Region
#End Region
End Class
