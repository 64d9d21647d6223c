<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControlRisk
    Inherits System.Windows.Forms.UserControl

    'UserControl 覆寫 Dispose 以清除元件清單。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlRisk))
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Track_ErrorOrder = New Guna.UI2.WinForms.Guna2TrackBar()
        Me.HelpBtn_ErrorOrder = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Label_ErrorOrder = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_ErrorOrder = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Track_Continuous = New Guna.UI2.WinForms.Guna2TrackBar()
        Me.HelpBtn_Continuous = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Label_Continuous = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Continuous = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlToolTip1 = New Guna.UI2.WinForms.Guna2HtmlToolTip()
        Me.HelpBtn_LimitOrder = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Track_LimitOrder = New Guna.UI2.WinForms.Guna2TrackBar()
        Me.Label_LimitOrder = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_LimitOrder = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Enabled = False
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.IsSelectionEnabled = False
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(252, 27)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(83, 27)
        Me.Guna2HtmlLabel1.TabIndex = 11
        Me.Guna2HtmlLabel1.Text = "風控機制"
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.BorderRadius = 2
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Track_ErrorOrder)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.HelpBtn_ErrorOrder)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Label_ErrorOrder)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Switch_ErrorOrder)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(69, 143)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel2
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(441, 37)
        Me.Guna2CustomGradientPanel2.TabIndex = 379
        '
        'Track_ErrorOrder
        '
        Me.Track_ErrorOrder.BackColor = System.Drawing.Color.Transparent
        Me.Track_ErrorOrder.FillColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Track_ErrorOrder.HoverState.Parent = Me.Track_ErrorOrder
        Me.Track_ErrorOrder.IndicateFocus = False
        Me.Track_ErrorOrder.Location = New System.Drawing.Point(73, 7)
        Me.Track_ErrorOrder.Minimum = 2
        Me.Track_ErrorOrder.Name = "Track_ErrorOrder"
        Me.Track_ErrorOrder.Size = New System.Drawing.Size(254, 23)
        Me.Track_ErrorOrder.TabIndex = 382
        Me.Track_ErrorOrder.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Track_ErrorOrder.Value = 30
        '
        'HelpBtn_ErrorOrder
        '
        Me.HelpBtn_ErrorOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpBtn_ErrorOrder.BackColor = System.Drawing.Color.Transparent
        Me.HelpBtn_ErrorOrder.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_ErrorOrder.CheckedState.Parent = Me.HelpBtn_ErrorOrder
        Me.HelpBtn_ErrorOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpBtn_ErrorOrder.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_ErrorOrder.HoverState.Parent = Me.HelpBtn_ErrorOrder
        Me.HelpBtn_ErrorOrder.Image = CType(resources.GetObject("HelpBtn_ErrorOrder.Image"), System.Drawing.Image)
        Me.HelpBtn_ErrorOrder.ImageRotate = 0!
        Me.HelpBtn_ErrorOrder.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_ErrorOrder.Location = New System.Drawing.Point(411, 4)
        Me.HelpBtn_ErrorOrder.Name = "HelpBtn_ErrorOrder"
        Me.HelpBtn_ErrorOrder.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_ErrorOrder.PressedState.Parent = Me.HelpBtn_ErrorOrder
        Me.HelpBtn_ErrorOrder.Size = New System.Drawing.Size(26, 26)
        Me.HelpBtn_ErrorOrder.TabIndex = 382
        Me.Guna2HtmlToolTip1.SetToolTip(Me.HelpBtn_ErrorOrder, "說明")
        '
        'Label_ErrorOrder
        '
        Me.Label_ErrorOrder.AutoSize = False
        Me.Label_ErrorOrder.BackColor = System.Drawing.Color.Transparent
        Me.Label_ErrorOrder.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ErrorOrder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label_ErrorOrder.IsSelectionEnabled = False
        Me.Label_ErrorOrder.Location = New System.Drawing.Point(333, 10)
        Me.Label_ErrorOrder.Name = "Label_ErrorOrder"
        Me.Label_ErrorOrder.Size = New System.Drawing.Size(40, 17)
        Me.Label_ErrorOrder.TabIndex = 381
        Me.Label_ErrorOrder.Text = "30筆"
        Me.Label_ErrorOrder.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Switch_ErrorOrder
        '
        Me.Switch_ErrorOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_ErrorOrder.Animated = True
        Me.Switch_ErrorOrder.BackColor = System.Drawing.Color.Transparent
        Me.Switch_ErrorOrder.Checked = True
        Me.Switch_ErrorOrder.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_ErrorOrder.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_ErrorOrder.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_ErrorOrder.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_ErrorOrder.CheckedState.Parent = Me.Switch_ErrorOrder
        Me.Switch_ErrorOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_ErrorOrder.Location = New System.Drawing.Point(374, 7)
        Me.Switch_ErrorOrder.Name = "Switch_ErrorOrder"
        Me.Switch_ErrorOrder.ShadowDecoration.Parent = Me.Switch_ErrorOrder
        Me.Switch_ErrorOrder.Size = New System.Drawing.Size(35, 20)
        Me.Switch_ErrorOrder.TabIndex = 376
        Me.Switch_ErrorOrder.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_ErrorOrder.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_ErrorOrder.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_ErrorOrder.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_ErrorOrder.UncheckedState.Parent = Me.Switch_ErrorOrder
        Me.Switch_ErrorOrder.UseTransparentBackground = True
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2HtmlLabel3.Enabled = False
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2HtmlLabel3.IsSelectionEnabled = False
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(9, 8)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(55, 19)
        Me.Guna2HtmlLabel3.TabIndex = 13
        Me.Guna2HtmlLabel3.Text = "異常下單"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel1.BorderRadius = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Track_Continuous)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.HelpBtn_Continuous)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Label_Continuous)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Switch_Continuous)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(69, 75)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Enabled = True
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel1
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(441, 37)
        Me.Guna2CustomGradientPanel1.TabIndex = 378
        '
        'Track_Continuous
        '
        Me.Track_Continuous.FillColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Track_Continuous.HoverState.Parent = Me.Track_Continuous
        Me.Track_Continuous.IndicateFocus = False
        Me.Track_Continuous.Location = New System.Drawing.Point(73, 6)
        Me.Track_Continuous.Maximum = 12
        Me.Track_Continuous.Minimum = 1
        Me.Track_Continuous.Name = "Track_Continuous"
        Me.Track_Continuous.Size = New System.Drawing.Size(254, 23)
        Me.Track_Continuous.TabIndex = 381
        Me.Track_Continuous.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Track_Continuous.Value = 6
        '
        'HelpBtn_Continuous
        '
        Me.HelpBtn_Continuous.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpBtn_Continuous.BackColor = System.Drawing.Color.Transparent
        Me.HelpBtn_Continuous.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_Continuous.CheckedState.Parent = Me.HelpBtn_Continuous
        Me.HelpBtn_Continuous.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpBtn_Continuous.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_Continuous.HoverState.Parent = Me.HelpBtn_Continuous
        Me.HelpBtn_Continuous.Image = CType(resources.GetObject("HelpBtn_Continuous.Image"), System.Drawing.Image)
        Me.HelpBtn_Continuous.ImageRotate = 0!
        Me.HelpBtn_Continuous.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_Continuous.Location = New System.Drawing.Point(411, 4)
        Me.HelpBtn_Continuous.Name = "HelpBtn_Continuous"
        Me.HelpBtn_Continuous.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_Continuous.PressedState.Parent = Me.HelpBtn_Continuous
        Me.HelpBtn_Continuous.Size = New System.Drawing.Size(26, 26)
        Me.HelpBtn_Continuous.TabIndex = 381
        Me.Guna2HtmlToolTip1.SetToolTip(Me.HelpBtn_Continuous, "說明")
        '
        'Label_Continuous
        '
        Me.Label_Continuous.AutoSize = False
        Me.Label_Continuous.BackColor = System.Drawing.Color.Transparent
        Me.Label_Continuous.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Continuous.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label_Continuous.IsSelectionEnabled = False
        Me.Label_Continuous.Location = New System.Drawing.Point(333, 10)
        Me.Label_Continuous.Name = "Label_Continuous"
        Me.Label_Continuous.Size = New System.Drawing.Size(40, 17)
        Me.Label_Continuous.TabIndex = 380
        Me.Label_Continuous.Text = "6秒"
        Me.Label_Continuous.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Switch_Continuous
        '
        Me.Switch_Continuous.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_Continuous.Animated = True
        Me.Switch_Continuous.BackColor = System.Drawing.Color.Transparent
        Me.Switch_Continuous.Checked = True
        Me.Switch_Continuous.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Switch_Continuous.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_Continuous.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_Continuous.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_Continuous.CheckedState.Parent = Me.Switch_Continuous
        Me.Switch_Continuous.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_Continuous.Location = New System.Drawing.Point(374, 7)
        Me.Switch_Continuous.Name = "Switch_Continuous"
        Me.Switch_Continuous.ShadowDecoration.Parent = Me.Switch_Continuous
        Me.Switch_Continuous.Size = New System.Drawing.Size(35, 20)
        Me.Switch_Continuous.TabIndex = 376
        Me.Switch_Continuous.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_Continuous.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_Continuous.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_Continuous.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_Continuous.UncheckedState.Parent = Me.Switch_Continuous
        Me.Switch_Continuous.UseTransparentBackground = True
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2HtmlLabel2.Enabled = False
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2HtmlLabel2.IsSelectionEnabled = False
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(9, 8)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(55, 19)
        Me.Guna2HtmlLabel2.TabIndex = 13
        Me.Guna2HtmlLabel2.Text = "連續下單"
        '
        'Guna2HtmlToolTip1
        '
        Me.Guna2HtmlToolTip1.AllowLinksHandling = True
        Me.Guna2HtmlToolTip1.IsBalloon = True
        Me.Guna2HtmlToolTip1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.Guna2HtmlToolTip1.ShowAlways = True
        '
        'HelpBtn_LimitOrder
        '
        Me.HelpBtn_LimitOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpBtn_LimitOrder.BackColor = System.Drawing.Color.Transparent
        Me.HelpBtn_LimitOrder.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_LimitOrder.CheckedState.Parent = Me.HelpBtn_LimitOrder
        Me.HelpBtn_LimitOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpBtn_LimitOrder.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_LimitOrder.HoverState.Parent = Me.HelpBtn_LimitOrder
        Me.HelpBtn_LimitOrder.Image = CType(resources.GetObject("HelpBtn_LimitOrder.Image"), System.Drawing.Image)
        Me.HelpBtn_LimitOrder.ImageRotate = 0!
        Me.HelpBtn_LimitOrder.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_LimitOrder.Location = New System.Drawing.Point(411, 4)
        Me.HelpBtn_LimitOrder.Name = "HelpBtn_LimitOrder"
        Me.HelpBtn_LimitOrder.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_LimitOrder.PressedState.Parent = Me.HelpBtn_LimitOrder
        Me.HelpBtn_LimitOrder.Size = New System.Drawing.Size(26, 26)
        Me.HelpBtn_LimitOrder.TabIndex = 382
        Me.Guna2HtmlToolTip1.SetToolTip(Me.HelpBtn_LimitOrder, "說明")
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderRadius = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Track_LimitOrder)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.HelpBtn_LimitOrder)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Label_LimitOrder)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Switch_LimitOrder)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2CustomGradientPanel3.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(69, 211)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Guna2CustomGradientPanel3.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel3
        Me.Guna2CustomGradientPanel3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(441, 37)
        Me.Guna2CustomGradientPanel3.TabIndex = 380
        '
        'Track_LimitOrder
        '
        Me.Track_LimitOrder.BackColor = System.Drawing.Color.Transparent
        Me.Track_LimitOrder.FillColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Track_LimitOrder.HoverState.Parent = Me.Track_LimitOrder
        Me.Track_LimitOrder.IndicateFocus = False
        Me.Track_LimitOrder.Location = New System.Drawing.Point(73, 6)
        Me.Track_LimitOrder.Maximum = 600
        Me.Track_LimitOrder.Minimum = 2
        Me.Track_LimitOrder.Name = "Track_LimitOrder"
        Me.Track_LimitOrder.Size = New System.Drawing.Size(254, 23)
        Me.Track_LimitOrder.TabIndex = 383
        Me.Track_LimitOrder.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Track_LimitOrder.Value = 100
        '
        'Label_LimitOrder
        '
        Me.Label_LimitOrder.AutoSize = False
        Me.Label_LimitOrder.BackColor = System.Drawing.Color.Transparent
        Me.Label_LimitOrder.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LimitOrder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label_LimitOrder.IsSelectionEnabled = False
        Me.Label_LimitOrder.Location = New System.Drawing.Point(333, 10)
        Me.Label_LimitOrder.Name = "Label_LimitOrder"
        Me.Label_LimitOrder.Size = New System.Drawing.Size(40, 17)
        Me.Label_LimitOrder.TabIndex = 381
        Me.Label_LimitOrder.Text = "100口"
        Me.Label_LimitOrder.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Switch_LimitOrder
        '
        Me.Switch_LimitOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_LimitOrder.Animated = True
        Me.Switch_LimitOrder.BackColor = System.Drawing.Color.Transparent
        Me.Switch_LimitOrder.Checked = True
        Me.Switch_LimitOrder.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_LimitOrder.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_LimitOrder.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_LimitOrder.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_LimitOrder.CheckedState.Parent = Me.Switch_LimitOrder
        Me.Switch_LimitOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_LimitOrder.Location = New System.Drawing.Point(374, 7)
        Me.Switch_LimitOrder.Name = "Switch_LimitOrder"
        Me.Switch_LimitOrder.ShadowDecoration.Parent = Me.Switch_LimitOrder
        Me.Switch_LimitOrder.Size = New System.Drawing.Size(35, 20)
        Me.Switch_LimitOrder.TabIndex = 376
        Me.Switch_LimitOrder.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_LimitOrder.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_LimitOrder.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_LimitOrder.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_LimitOrder.UncheckedState.Parent = Me.Switch_LimitOrder
        Me.Switch_LimitOrder.UseTransparentBackground = True
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2HtmlLabel5.Enabled = False
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2HtmlLabel5.IsSelectionEnabled = False
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(9, 8)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(55, 19)
        Me.Guna2HtmlLabel5.TabIndex = 13
        Me.Guna2HtmlLabel5.Text = "口數上限"
        '
        'UserControlRisk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Name = "UserControlRisk"
        Me.Size = New System.Drawing.Size(576, 275)
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Switch_ErrorOrder As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Switch_Continuous As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_ErrorOrder As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_Continuous As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents HelpBtn_ErrorOrder As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents HelpBtn_Continuous As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlToolTip1 As Guna.UI2.WinForms.Guna2HtmlToolTip
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents HelpBtn_LimitOrder As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Label_LimitOrder As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_LimitOrder As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Track_Continuous As Guna.UI2.WinForms.Guna2TrackBar
    Friend WithEvents Track_ErrorOrder As Guna.UI2.WinForms.Guna2TrackBar
    Friend WithEvents Track_LimitOrder As Guna.UI2.WinForms.Guna2TrackBar
End Class
