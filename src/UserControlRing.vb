' Plays a sound for deal, error and system notices, but only while the matching switch is checked.
' The three image buttons share one click handler, which passes the button's name to SetRingSound.
' Playback errors in the three sound methods are logged instead of raised.
Imports System.Media
Public Class UserControlRing
    ''' <summary>
    ''' The button's Name chooses the sound, so renaming a button silently stops its sound.
    ''' </summary>
    Private Sub ImgBtn_Deal_Click(sender As Object, e As EventArgs) Handles ImgBtn_Deal.Click, ImgBtn_Error.Click, ImgBtn_System.Click
        Dim oImgBtn As Guna.UI2.WinForms.Guna2ImageButton = DirectCast(sender, Guna.UI2.WinForms.Guna2ImageButton)
        SetRingSound(oImgBtn.Name)
    End Sub
    Public Sub SetRingSound(ByVal Name As String)
        ' Each case also accepts a short name such as "Deal"; unmatched names play nothing.
        Select Case Name
            Case "ImgBtn_Deal", "Deal"
                If Switch_Deal.Checked Then
                    SetDealSound()
                End If
            Case "ImgBtn_Error", "Error"
                If Switch_Error.Checked Then
                    SetErrorSound()
                End If
            Case "ImgBtn_System", "System"
                If Switch_System.Checked Then
                    SetNoticeSound()
                End If
        End Select
    End Sub
    Public Sub SetDealSound()
        Try
            ' Background mode returns at once while the file keeps playing.
            My.Computer.Audio.Play(Application.StartupPath + "\Ring\" + "Deal.wav", AudioPlayMode.Background)
        Catch ex As Exception
            ValreRixSys.SaveLogs("鈴聲播放程序，" + ex.Message)
        End Try
    End Sub
    Public Sub SetErrorSound()
        Try
            My.Computer.Audio.Play(Application.StartupPath + "\Ring\" + "bb.wav", AudioPlayMode.Background)
        Catch ex As Exception
            ValreRixSys.SaveLogs("鈴聲播放程序，" + ex.Message)
        End Try
    End Sub
    Public Sub SetNoticeSound()
        Try
            My.Computer.Audio.PlaySystemSound(SystemSounds.Beep)
        Catch ex As Exception
            ValreRixSys.SaveLogs("鈴聲播放程序，" + ex.Message)
        End Try
    End Sub
    Public Function SetCustomRing(ByVal sPath As String) As Boolean
        ' A missing path returns False and plays nothing.
        If My.Computer.FileSystem.FileExists(sPath) Then
            My.Computer.Audio.Play(sPath, AudioPlayMode.Background)
            Return True
        Else
            Return False
        End If
    End Function
End Class
