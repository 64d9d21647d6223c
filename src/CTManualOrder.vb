''' <summary>
''' Dialog that sends a manual correction order through ValreRixSys; the OK button's caption picks
''' either a resync to the target quantity or a close-out to zero, the order is sent only when the
''' login status text shows success, and both buttons hide the CTOpacityScreen overlay.
''' </summary>
Public Class CTManualOrder

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the Win32 drop-shadow class style (CS_DROPSHADOW) to the window.
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property

    Private Sub CTManualOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cmb_OrderType.Text = "範圍市價"
    End Sub
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        Try
            Select Case Btn_OK.Text
                Case "同步補單"
                    ' The logged change is target minus current: a target of 5 and a current of 3
                    ' logs 2.
                    If ValreRixSys.Btn_Start.Checked Then ValreRixSys.SaveLogs("同步補單 " & TB_SymbCode.Text & " " & TB_AQty.Text & " -> " & CDbl(TB_SQty.Text) - CDbl(TB_AQty.Text))
                    If ValreRixSys.TB_LoginStatus.Text = "登入成功" Then
                        ' CShort throws on non-numeric text or values above 32767, and the Catch
                        ' below logs the error.
                        ValreRixSys.ReSendOrder(CShort(TB_SQty.Text), CShort(TB_AQty.Text), TB_SymbCode.Text, Cmb_OrderType.Text)
                    Else
                        ValreRixSys.SaveLogs(ValreRixSys.TB_LoginStatus.Text & " 無法補單")
                    End If
                Case "全部清倉"
                    If ValreRixSys.Btn_Start.Checked Then ValreRixSys.SaveLogs("全部清倉 " & TB_SymbCode.Text & " " & TB_AQty.Text & " -> 0")
                    If ValreRixSys.TB_LoginStatus.Text = "登入成功" Then
                        ValreRixSys.ReSendOrder(0, CShort(TB_AQty.Text), TB_SymbCode.Text, Cmb_OrderType.Text)
                    Else
                        ValreRixSys.SaveLogs(ValreRixSys.TB_LoginStatus.Text & " 無法補單")
                    End If
            End Select
            ' Skipped when an exception occurs, so the dialog stays open while the overlay is
            ' still hidden.
            Me.Close()
        Catch ex As Exception
            ValreRixSys.SaveLogs("手動下單程序，" & ex.Message)
        End Try
        CTOpacityScreen.Hide()
    End Sub
    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        CTOpacityScreen.Hide()
        Me.Close()
    End Sub
End Class
