''' <summary>
''' Drives the main window and its dialogs through their click handlers, then checks what a user
''' would see: which forms and the dim overlay are visible, the account image, the saved settings,
''' and the controls of the settings window. Each test gets its own ValreRixSys from the field and
''' reaches each dialog through Forms, so every assertion reads the state that the handlers just
''' left. Tests that change My.Settings set it back, so later tests and later starts see no image
''' path.
''' </summary>
Public Class MainWindowTests
    Private ReadOnly Main As ValreRixSys = NewMain()

    <Fact>
    Public Sub PresetImageComesBackFromTheAccountImageDialog()
        Raise(Main.Guna2CirclePictureBox1, "OnClick")
        Assert.True(Forms.CTImage.Visible And Forms.CTOpacityScreen.Visible)
        Raise(Forms.CTImage.Btn_Preset, "OnClick")
        Assert.Equal("", Global.ValreRix.My.Settings.ImagePath)
        ' 64 by 64 is the preset image that ValreRixSys_Load also falls back to, so this size,
        ' together with the empty ImagePath, shows that Preset put the default picture back.
        Assert.Equal(New Size(64, 64), Main.Guna2CirclePictureBox1.Image.Size)
        Assert.False(Forms.CTOpacityScreen.Visible)
    End Sub

    <Fact>
    Public Sub AccountImageInTheSettingLastsAcrossStartsWhileItsFileIsThere()
        ' A 3 by 5 bitmap can't be confused with the 64 by 64 preset, so the image size alone
        ' tells which picture was loaded.
        Dim Picture As String = Path.Combine(Path.GetTempPath(), "valrerix-account.png")
        Using Chosen As New Bitmap(3, 5)
            Chosen.Save(Picture)
        End Using
        Global.ValreRix.My.Settings.ImagePath = Picture
        ' A new main window reads ImagePath again as it loads; with the file present it shows the
        ' 3 by 5 picture.
        Assert.Equal(New Size(3, 5), NewMain().Guna2CirclePictureBox1.Image.Size)
        File.Delete(Picture)
        ' With the file deleted, the same setting is ignored and the window falls back to the
        ' preset.
        Assert.Equal(New Size(64, 64), NewMain().Guna2CirclePictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub ClosingAsksFirstAndOnlyOkEndsAndSaves()
        ' The first Close is cancelled in FormClosing and only opens CTExit over the overlay; its
        ' Guna2GradientButton1 dismisses both and leaves the main window open.
        Main.Close()
        Assert.True(Main.Visible And Forms.CTExit.Visible And Forms.CTOpacityScreen.Visible)
        Raise(Forms.CTExit.Guna2GradientButton1, "OnClick")
        Assert.False(Forms.CTExit.Visible Or Forms.CTOpacityScreen.Visible)
        Assert.True(Main.Visible)

        ' The path is set before OK and changed after it. Reload then bringing back saved.png
        ' proves that CloseForm saved the settings on the way out.
        Global.ValreRix.My.Settings.ImagePath = "saved.png"
        Main.Close()
        Raise(Forms.CTExit.Btn_OK, "OnClick")
        Assert.True(Main.IsDisposed)
        Global.ValreRix.My.Settings.ImagePath = "unsaved.png"
        Global.ValreRix.My.Settings.Reload()
        Assert.Equal("saved.png", Global.ValreRix.My.Settings.ImagePath)
        Global.ValreRix.My.Settings.ImagePath = ""
        Global.ValreRix.My.Settings.Save()
    End Sub

    <Fact>
    Public Sub SettingsWindowHoldsItsControlsAndHidesWhileTheUpdateBoxIsOpen()
        Raise(Main.ImgBtn_Setup, "OnClick")
        Dim Setup As CTSetup = Forms.CTSetup
        Assert.True(Setup.Visible And Forms.CTOpacityScreen.Visible)
        ' The three user controls must sit on this very form, not on a copy or a detached control.
        Assert.Same(Setup, Setup.UserControlRisk1.FindForm())
        Assert.Same(Setup, Setup.UserControlRing1.FindForm())
        Assert.Same(Setup, Setup.UserControlNotice1.FindForm())
        Raise(Setup.Btn_Update, "OnClick")
        Assert.True(Forms.CTUpdateBox.Visible)
        Assert.False(Setup.Visible)
        Raise(Forms.CTUpdateBox.Guna2GradientButton1, "OnClick")
        Assert.True(Setup.Visible)
        Raise(Setup.Btn_Close, "OnClick")
        Assert.False(Setup.Visible Or Forms.CTOpacityScreen.Visible)
    End Sub

    <Fact>
    Public Sub HelpButtonOpensHelpOnItsOwnPageWithItsCloseBoxOnTop()
        Dim Risk As UserControlRisk = Forms.CTSetup.UserControlRisk1
        ' For each help button, the checks run on a timer tick, which also fires if the click does
        ' not return until CTHelp closes. The tick closes CTHelp itself through Btn_Close.
        For Each Help In {(Button:=Risk.HelpBtn_ErrorOrder, Page:="異常下單"), (Button:=Risk.HelpBtn_LimitOrder, Page:="單日上限")}
            Dim Shown As String = Nothing, VisiblePages As String = Nothing, AtCloseBox As Control = Nothing
            Using Watch As New Timer With {.Interval = 50}
                AddHandler Watch.Tick, Sub()
                                           If Not Forms.CTHelp.Visible Then Return
                                           Watch.Stop()
                                           With Forms.CTHelp
                                               Shown = .TabControlExt1.SelectedTab.Name
                                               ' Every page whose Visible is true is joined here,
                                               ' so a page left showing from an earlier selection
                                               ' would appear beside the selected one.
                                               VisiblePages = String.Join(",", .TabControlExt1.TabPages.Cast(Of TabPage).Where(Function(p) p.Visible).Select(Function(p) p.Name))
                                               Dim Box As Rectangle = .Btn_Close.Bounds
                                               ' GetChildAtPoint gives the topmost child at the
                                               ' close box's centre, so it is Btn_Close only when
                                               ' no other control covers it.
                                               AtCloseBox = .Btn_Close.Parent.GetChildAtPoint(New Point(Box.X + Box.Width \ 2, Box.Y + Box.Height \ 2))
                                               Raise(.Btn_Close, "OnClick")
                                           End With
                                       End Sub
                Watch.Start()
                Raise(Help.Button, "OnClick")
            End Using
            ' For HelpBtn_ErrorOrder both values must be 異常下單: the selected page and the one
            ' visible page.
            Assert.Equal({Help.Page, Help.Page}, {Shown, VisiblePages})
            Assert.Same(Forms.CTHelp.Btn_Close, AtCloseBox)
            Assert.False(Forms.CTHelp.Visible)
        Next
    End Sub

    <Fact>
    Public Sub NoticeShowsAFailedSettingInTheSettingsWindow()
        Forms.CTSetup.UserControlNotice1.SetExceptionNotice("【連續下單設定】failed")
        Assert.Equal("【連續下單設定】failed", Forms.CTSetup.UserControlNotice1.Label_Notice.Text)
    End Sub

    <Fact>
    Public Sub SwitchedOffAlertPlaysNothingAndAMissingRingIsRefused()
        Dim Ring As UserControlRing = Forms.CTSetup.UserControlRing1
        Ring.Switch_Error.Checked = False
        Raise(Ring.ImgBtn_Error, "OnClick")
        ' With the error alert switched off, the click leaves the log empty.
        Assert.Equal("", Logs(Main))
        Ring.Switch_Error.Checked = True
        Raise(Ring.ImgBtn_Error, "OnClick")
        ' With the switch on, the click does try to play, and the failure is caught and logged
        ' under 鈴聲播放程序 rather than ending the test run.
        Assert.Contains("鈴聲播放程序", Logs(Main))
        Assert.False(Ring.SetCustomRing(Path.Combine(Path.GetTempPath(), "no-such-ring.wav")))
    End Sub

    <Fact>
    Public Sub RiskLabelsFollowTheTrackBars()
        Dim Risk As UserControlRisk = Forms.CTSetup.UserControlRisk1
        Risk.Track_Continuous.Value = 3
        Risk.Track_ErrorOrder.Value = 12
        Risk.Track_LimitOrder.Value = 250
        ' Each label follows its bar with its own unit: seconds 秒, orders 筆, lots 口.
        Assert.Equal({"3秒", "12筆", "250口"}, {Risk.Label_Continuous.Text, Risk.Label_ErrorOrder.Text, Risk.Label_LimitOrder.Text})
    End Sub
End Class
