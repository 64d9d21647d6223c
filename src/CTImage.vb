''' <summary>
''' A dialog form that swaps the round picture on ValreRixSys for a user-chosen image file or for
''' the built-in AccImg resource, records the choice in My.Settings.ImagePath (empty for the
''' resource), then closes itself and hides CTOpacityScreen.
''' </summary>
Public Class CTImage

    Public Sub New()
        InitializeComponent()

    End Sub
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp = MyBase.CreateParams
            ' ORs in &H20000, the Win32 drop-shadow class style, so the borderless form gets a
            ' shadow.
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property
    Private Sub CTImage_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub Btn_Change_Click(sender As Object, e As EventArgs) Handles Btn_Change.Click
        Dim ImageDialog As New OpenFileDialog
        If ImageDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Only the last three characters are compared with jpg, png, bmp and gif, after lowercasing,
        ' so "PHOTO.PNG" passes but a ".jpeg" file is rejected.
        Dim ImageFormat As String = Microsoft.VisualBasic.Right(LCase(ImageDialog.FileName), 3)
        If ImageFormat = "jpg" OrElse ImageFormat = "png" OrElse ImageFormat = "bmp" OrElse ImageFormat = "gif" Then
            Dim OldImage As Image = ValreRixSys.Guna2CirclePictureBox1.Image
            ' Reading the bytes into memory leaves the file unlocked; the MemoryStream stays
            ' undisposed because Image.FromStream needs it alive for the image's lifetime.
            ValreRixSys.Guna2CirclePictureBox1.Image = Image.FromStream(New IO.MemoryStream(My.Computer.FileSystem.ReadAllBytes(ImageDialog.FileName)))
            ' The old image is disposed only after the replacement is assigned, so the picture box
            ' never shows a disposed image.
            OldImage?.Dispose()
            My.Settings.ImagePath = ImageDialog.FileName
            Close()
            CTOpacityScreen.Hide()
        Else
            ValreRixSys.SetShowMsg(False, "圖片僅支援 jpg、png、bmp、gif")
        End If
    End Sub

    Private Sub Btn_Preset_Click(sender As Object, e As EventArgs) Handles Btn_Preset.Click
        ' An empty path marks the built-in picture.
        My.Settings.ImagePath = ""
        Dim OldImage As Image = ValreRixSys.Guna2CirclePictureBox1.Image
        ValreRixSys.Guna2CirclePictureBox1.Image = My.Resources.AccImg
        OldImage?.Dispose()
        Close()
        CTOpacityScreen.Hide()
    End Sub
    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        CTOpacityScreen.Hide()
    End Sub

End Class
