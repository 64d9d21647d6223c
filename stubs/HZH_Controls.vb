' Stand-in for HZH_Controls, which NuGet does not serve here: its TabControlExt is a plain WinForms TabControl,
' so SelectTab by a page's name works; its colours and close buttons are only held, not drawn.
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
    End Class
End Namespace
