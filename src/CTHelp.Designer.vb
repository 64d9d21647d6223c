<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CTHelp
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTHelp))
        Me.pnMsgbox = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label_SumDayGO = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_LossGO = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_WinGO = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_ErrorOrder = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_Continuous = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Close = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.TabControlExt1 = New HZH_Controls.Controls.TabControlExt()
        Me.連續下單 = New System.Windows.Forms.TabPage()
        Me.異常下單 = New System.Windows.Forms.TabPage()
        Me.單日上限 = New System.Windows.Forms.TabPage()
        Me.獲利保本 = New System.Windows.Forms.TabPage()
        Me.虧損下限 = New System.Windows.Forms.TabPage()
        Me.當日累計 = New System.Windows.Forms.TabPage()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.ImgBtn_Msgbox = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.pnMsgbox.SuspendLayout()
        Me.Guna2Panel1.SuspendLayout()
        Me.TabControlExt1.SuspendLayout()
        Me.連續下單.SuspendLayout()
        Me.異常下單.SuspendLayout()
        Me.單日上限.SuspendLayout()
        Me.獲利保本.SuspendLayout()
        Me.虧損下限.SuspendLayout()
        Me.當日累計.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnMsgbox
        '
        Me.pnMsgbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pnMsgbox.BorderRadius = 12
        Me.pnMsgbox.BorderThickness = 2
        Me.pnMsgbox.Controls.Add(Me.TabControlExt1)
        Me.pnMsgbox.Controls.Add(Me.Guna2Panel1)
        Me.pnMsgbox.Controls.Add(Me.Btn_Close)
        Me.pnMsgbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMsgbox.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.Location = New System.Drawing.Point(0, 0)
        Me.pnMsgbox.Name = "pnMsgbox"
        Me.pnMsgbox.ShadowDecoration.Parent = Me.pnMsgbox
        Me.pnMsgbox.Size = New System.Drawing.Size(392, 239)
        Me.pnMsgbox.TabIndex = 4
        '
        'Label_SumDayGO
        '
        Me.Label_SumDayGO.AutoSize = False
        Me.Label_SumDayGO.BackColor = System.Drawing.Color.Transparent
        Me.Label_SumDayGO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_SumDayGO.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_SumDayGO.ForeColor = System.Drawing.Color.White
        Me.Label_SumDayGO.IsSelectionEnabled = False
        Me.Label_SumDayGO.Location = New System.Drawing.Point(0, 0)
        Me.Label_SumDayGO.Name = "Label_SumDayGO"
        Me.Label_SumDayGO.Size = New System.Drawing.Size(363, 141)
        Me.Label_SumDayGO.TabIndex = 701
        Me.Label_SumDayGO.Text = "條件:08:00至隔日05:00計算<span style=  ""background-color:OrangeRed; color: " &
    "white; "">【當日累計金額】</span>執行停利停損出場。<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "每日早上08:00重新計算。<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "符合條件執行: 全部平倉+line訊息" &
    "通知。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label_LossGO
        '
        Me.Label_LossGO.AutoSize = False
        Me.Label_LossGO.BackColor = System.Drawing.Color.Transparent
        Me.Label_LossGO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_LossGO.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_LossGO.ForeColor = System.Drawing.Color.White
        Me.Label_LossGO.IsSelectionEnabled = False
        Me.Label_LossGO.Location = New System.Drawing.Point(0, 0)
        Me.Label_LossGO.Name = "Label_LossGO"
        Me.Label_LossGO.Size = New System.Drawing.Size(363, 141)
        Me.Label_LossGO.TabIndex = 700
        Me.Label_LossGO.Text = "條件:虧損金額達<span style=  ""background-color:OrangeRed; color: white; "">【虧損下" &
    "限】</span>，執行全部平倉出場<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "符合條件執行:全部平倉+line訊息通知。" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label_WinGO
        '
        Me.Label_WinGO.AutoSize = False
        Me.Label_WinGO.BackColor = System.Drawing.Color.Transparent
        Me.Label_WinGO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_WinGO.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_WinGO.ForeColor = System.Drawing.Color.White
        Me.Label_WinGO.IsSelectionEnabled = False
        Me.Label_WinGO.Location = New System.Drawing.Point(0, 0)
        Me.Label_WinGO.Name = "Label_WinGO"
        Me.Label_WinGO.Size = New System.Drawing.Size(363, 141)
        Me.Label_WinGO.TabIndex = 699
        Me.Label_WinGO.Text = "條件:未實現損益達<span style=  ""background-color:OrangeRed; color: white; "">【獲利目標】</s" &
    "pan>時，取最高獲利金額執行移動式出場，並以損益兩平成數(%)換算之金額($)全部平倉。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "符合條件執行:全部平倉+line訊息通知。"
        '
        'Label_ErrorOrder
        '
        Me.Label_ErrorOrder.AutoSize = False
        Me.Label_ErrorOrder.BackColor = System.Drawing.Color.Transparent
        Me.Label_ErrorOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ErrorOrder.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_ErrorOrder.ForeColor = System.Drawing.Color.White
        Me.Label_ErrorOrder.IsSelectionEnabled = False
        Me.Label_ErrorOrder.Location = New System.Drawing.Point(3, 3)
        Me.Label_ErrorOrder.Name = "Label_ErrorOrder"
        Me.Label_ErrorOrder.Size = New System.Drawing.Size(357, 135)
        Me.Label_ErrorOrder.TabIndex = 698
        Me.Label_ErrorOrder.Text = "條件:一秒內連續下【幾筆】單，即判定異常連續下單。<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "符合風控條件時執行:關閉自動交易及" &
    "line訊息通知<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "預設 : 30筆。"
        '
        'Label_Continuous
        '
        Me.Label_Continuous.AutoSize = False
        Me.Label_Continuous.BackColor = System.Drawing.Color.Transparent
        Me.Label_Continuous.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Continuous.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Continuous.ForeColor = System.Drawing.Color.White
        Me.Label_Continuous.IsSelectionEnabled = False
        Me.Label_Continuous.Location = New System.Drawing.Point(3, 3)
        Me.Label_Continuous.Name = "Label_Continuous"
        Me.Label_Continuous.Size = New System.Drawing.Size(357, 135)
        Me.Label_Continuous.TabIndex = 697
        Me.Label_Continuous.Text = "條件:一定秒數時間內連續下<span style=  ""background-color:OrangeRed; color: white; "">" &
    "【4筆】</span>單，即判定異常連續下單。<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "符合風控條件時執行:關閉自動交易及" &
    "line訊息通知<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "預設 : 6秒。"
        '
        'Btn_Close
        '
        Me.Btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Close.ControlBoxStyle = Guna.UI2.WinForms.Enums.ControlBoxStyle.Custom
        Me.Btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Close.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.HoverState.IconColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.Btn_Close.HoverState.Parent = Me.Btn_Close
        Me.Btn_Close.IconColor = System.Drawing.Color.White
        Me.Btn_Close.Location = New System.Drawing.Point(346, 2)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Close.ShadowDecoration.Parent = Me.Btn_Close
        Me.Btn_Close.Size = New System.Drawing.Size(45, 32)
        Me.Btn_Close.TabIndex = 694
        Me.Btn_Close.UseTransparentBackground = True
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        '
        'Guna2AnimateWindow1
        '
        Me.Guna2AnimateWindow1.AnimationType = Guna.UI2.WinForms.Guna2AnimateWindow.AnimateWindowType.AW_BLEND
        Me.Guna2AnimateWindow1.Interval = 1000
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 22
        Me.Guna2Elipse1.TargetControl = Me
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Msgbox)
        Me.Guna2Panel1.Location = New System.Drawing.Point(12, 5)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.ShadowDecoration.Parent = Me.Guna2Panel1
        Me.Guna2Panel1.Size = New System.Drawing.Size(328, 70)
        Me.Guna2Panel1.TabIndex = 702
        '
        'TabControlExt1
        '
        Me.TabControlExt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TabControlExt1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TabControlExt1.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TabControlExt1.Controls.Add(Me.連續下單)
        Me.TabControlExt1.Controls.Add(Me.異常下單)
        Me.TabControlExt1.Controls.Add(Me.單日上限)
        Me.TabControlExt1.Controls.Add(Me.獲利保本)
        Me.TabControlExt1.Controls.Add(Me.虧損下限)
        Me.TabControlExt1.Controls.Add(Me.當日累計)
        Me.TabControlExt1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TabControlExt1.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TabControlExt1.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TabControlExt1.IsShowCloseBtn = False
        Me.TabControlExt1.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControlExt1.Location = New System.Drawing.Point(9, 81)
        Me.TabControlExt1.Name = "TabControlExt1"
        Me.TabControlExt1.SelectedIndex = 0
        Me.TabControlExt1.Size = New System.Drawing.Size(371, 150)
        Me.TabControlExt1.TabIndex = 703
        Me.TabControlExt1.UncloseTabIndexs = Nothing
        '
        '連續下單
        '
        Me.連續下單.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.連續下單.Controls.Add(Me.Label_Continuous)
        Me.連續下單.Location = New System.Drawing.Point(4, 5)
        Me.連續下單.Name = "連續下單"
        Me.連續下單.Padding = New System.Windows.Forms.Padding(3)
        Me.連續下單.Size = New System.Drawing.Size(363, 141)
        Me.連續下單.TabIndex = 0
        '
        '異常下單
        '
        Me.異常下單.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.異常下單.Controls.Add(Me.Label_ErrorOrder)
        Me.異常下單.Location = New System.Drawing.Point(4, 5)
        Me.異常下單.Name = "異常下單"
        Me.異常下單.Padding = New System.Windows.Forms.Padding(3)
        Me.異常下單.Size = New System.Drawing.Size(363, 141)
        Me.異常下單.TabIndex = 1
        '
        '單日上限
        '
        Me.單日上限.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.單日上限.Controls.Add(Me.Guna2HtmlLabel1)
        Me.單日上限.Location = New System.Drawing.Point(4, 5)
        Me.單日上限.Name = "單日上限"
        Me.單日上限.Size = New System.Drawing.Size(363, 141)
        Me.單日上限.TabIndex = 2
        '
        '獲利保本
        '
        Me.獲利保本.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.獲利保本.Controls.Add(Me.Label_WinGO)
        Me.獲利保本.Location = New System.Drawing.Point(4, 5)
        Me.獲利保本.Name = "獲利保本"
        Me.獲利保本.Size = New System.Drawing.Size(363, 141)
        Me.獲利保本.TabIndex = 3
        '
        '虧損下限
        '
        Me.虧損下限.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.虧損下限.Controls.Add(Me.Label_LossGO)
        Me.虧損下限.Location = New System.Drawing.Point(4, 5)
        Me.虧損下限.Name = "虧損下限"
        Me.虧損下限.Size = New System.Drawing.Size(363, 141)
        Me.虧損下限.TabIndex = 4
        '
        '當日累計
        '
        Me.當日累計.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.當日累計.Controls.Add(Me.Label_SumDayGO)
        Me.當日累計.Location = New System.Drawing.Point(4, 5)
        Me.當日累計.Name = "當日累計"
        Me.當日累計.Size = New System.Drawing.Size(363, 141)
        Me.當日累計.TabIndex = 5
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.IsSelectionEnabled = False
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(363, 141)
        Me.Guna2HtmlLabel1.TabIndex = 702
        Me.Guna2HtmlLabel1.Text = "條件:當日下單口數超過上限【幾口】，既判定異常下單，1進1出計算為2口 。<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每日早上08:00重新計" &
    "算、預設: 100口。<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "符合條件執行: 全部平倉+line訊息通知。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ImgBtn_Msgbox
        '
        Me.ImgBtn_Msgbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Msgbox.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Msgbox.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImgBtn_Msgbox.CheckedState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Msgbox.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Me.ImgBtn_Msgbox.HoverState.ImageRotate = 4.0!
        Me.ImgBtn_Msgbox.HoverState.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.HoverState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Image = CType(resources.GetObject("ImgBtn_Msgbox.Image"), System.Drawing.Image)
        Me.ImgBtn_Msgbox.ImageRotate = 0.0!
        Me.ImgBtn_Msgbox.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.Location = New System.Drawing.Point(159, 7)
        Me.ImgBtn_Msgbox.Name = "ImgBtn_Msgbox"
        Me.ImgBtn_Msgbox.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.ImgBtn_Msgbox.PressedState.ImageRotate = 22.0!
        Me.ImgBtn_Msgbox.PressedState.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.PressedState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Size = New System.Drawing.Size(55, 55)
        Me.ImgBtn_Msgbox.TabIndex = 696
        Me.ImgBtn_Msgbox.UseTransparentBackground = True
        '
        'CTHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(392, 239)
        Me.Controls.Add(Me.pnMsgbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CTHelp"
        Me.Opacity = 0.96R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "說明"
        Me.TopMost = True
        Me.pnMsgbox.ResumeLayout(False)
        Me.Guna2Panel1.ResumeLayout(False)
        Me.TabControlExt1.ResumeLayout(False)
        Me.連續下單.ResumeLayout(False)
        Me.異常下單.ResumeLayout(False)
        Me.單日上限.ResumeLayout(False)
        Me.獲利保本.ResumeLayout(False)
        Me.虧損下限.ResumeLayout(False)
        Me.當日累計.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnMsgbox As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents ImgBtn_Msgbox As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Label_Continuous As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents Label_ErrorOrder As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_WinGO As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_LossGO As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_SumDayGO As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents TabControlExt1 As HZH_Controls.Controls.TabControlExt
    Friend WithEvents 連續下單 As TabPage
    Friend WithEvents 異常下單 As TabPage
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents 單日上限 As TabPage
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents 獲利保本 As TabPage
    Friend WithEvents 虧損下限 As TabPage
    Friend WithEvents 當日累計 As TabPage
End Class
