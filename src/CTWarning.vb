''' <summary>
''' Confirmation dialog: OK calls ValreRixSys.OpenTrading, and either button hides CTOpacityScreen
''' and then closes the dialog.
''' </summary>
Public Class CTWarning
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp = MyBase.CreateParams
            ' OR-ing in &H20000, the Win32 CS_DROPSHADOW class style, keeps the base class styles
            ' and gives the window a drop shadow.
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ValreRixSys.OpenTrading()
        CTOpacityScreen.Hide()
        Me.Close()
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        CTOpacityScreen.Hide()
        Me.Close()
    End Sub
End Class
