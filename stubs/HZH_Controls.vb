' Stand-in for HZH_Controls, which NuGet does not serve here: its TabControlExt is a plain WinForms TabControl,
' so SelectTab by a page's name works; its colours and close buttons are only held, not drawn. A page selected while
' it has no handle (a dialog shown again) is shown under Mono once the handle is made, beside the page selected
' before; so, when its handle is made, it hides every page but the selected one.
Namespace HZH_Controls.Controls
    Public Class TabControlExt
        Inherits TabControl
        Public Property BorderColor As Color
        Public Property CloseBtnColor As Color
        Public Property HeadSelectedBackColor As Color
        Public Property HeadSelectedBorderColor As Color
        Public Property HeaderBackColor As Color
        Public Property IsShowCloseBtn As Boolean
        Public Property UncloseTabIndexs As Integer()
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            For Each Page As TabPage In TabPages
                If Page IsNot SelectedTab Then Page.Hide()
            Next
        End Sub
    End Class
End Namespace
