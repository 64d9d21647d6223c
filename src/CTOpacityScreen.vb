''' <summary>
''' The dim overlay that covers the main window while a dialog is open; each dialog hides it.
''' </summary>
Public Class CTOpacityScreen
    Private Sub CTOpacityScreen_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then Bounds = ValreRixSys.Bounds
    End Sub
End Class
