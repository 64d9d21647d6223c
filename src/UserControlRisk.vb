''' <summary>
''' A risk settings panel with three track bars, each echoing its value into a label with a unit
''' suffix. The continuous and error-order values are also passed to ValreRixSys. Any exception is
''' shown through CTSetup's notice control, prefixed with the setting's title. Three help buttons
''' share one handler that opens the CTHelp dialog on the tab for that setting.
''' </summary>
Public Class UserControlRisk

    Private Sub Track_Continuous_ValueChanged(sender As Object, e As EventArgs)
        Try
            Label_Continuous.Text = Track_Continuous.Value & "秒"
            ValreRixSys.SetContinuousSecond(Track_Continuous.Value)
        Catch ex As Exception
            CTSetup.UserControlNotice1.SetExceptionNotice("【連續下單設定】" + ex.Message)
        End Try
    End Sub
    Private Sub Track_ErrorOrder_ValueChanged(sender As Object, e As EventArgs)
    End Sub


    Private Sub HelpBtn_Continuous_Click(sender As Object, e As EventArgs) Handles HelpBtn_Continuous.Click, HelpBtn_ErrorOrder.Click, HelpBtn_LimitOrder.Click
        Dim HelpBtn As Guna.UI2.WinForms.Guna2ImageButton = CType(sender, Guna.UI2.WinForms.Guna2ImageButton)
        ' ShowDialog throws on a form that is already visible, so an open help window is closed
        ' first.
        If CTHelp.Visible Then
            CTHelp.Close()
        End If
        With CTHelp
            ' The tab is picked by the sender's control Name. A name that matches no case leaves
            ' whatever tab was last selected.
            Select Case HelpBtn.Name
                Case "HelpBtn_Continuous"
                    .TabControlExt1.SelectTab("連續下單")
                Case "HelpBtn_ErrorOrder"
                    .TabControlExt1.SelectTab("異常下單")
                Case "HelpBtn_LimitOrder"
                    .TabControlExt1.SelectTab("單日上限")
            End Select
            .ShowDialog()
        End With
    End Sub

    Private Sub Track_Continuous1_ValueChanged(sender As Object, e As EventArgs) Handles Track_Continuous.ValueChanged
        Try
            ' The label is set before the ValreRixSys call, so if that call throws, the label
            ' still shows the new value, e.g. 5 as "5秒".
            Label_Continuous.Text = Track_Continuous.Value & "秒"
            ValreRixSys.SetContinuousSecond(Track_Continuous.Value)
        Catch ex As Exception
            CTSetup.UserControlNotice1.SetExceptionNotice("【連續下單設定】" + ex.Message)
        End Try
    End Sub

    Private Sub Track_ErrorOrder1_ValueChanged(sender As Object, e As EventArgs) Handles Track_ErrorOrder.ValueChanged
        Try
            Label_ErrorOrder.Text = Track_ErrorOrder.Value & "筆"
            ValreRixSys.SetErrorOrderCount(Track_ErrorOrder.Value)
        Catch ex As Exception
            CTSetup.UserControlNotice1.SetExceptionNotice("【異常下單設定】" + ex.Message)
        End Try
    End Sub

    Private Sub Track_LimitOrder1_ValueChanged(sender As Object, e As EventArgs) Handles Track_LimitOrder.ValueChanged
        Try
            Label_LimitOrder.Text = Track_LimitOrder.Value & "口"
        Catch ex As Exception
            CTSetup.UserControlNotice1.SetExceptionNotice("【當日口數上限設定】" + ex.Message)
        End Try
    End Sub
End Class
