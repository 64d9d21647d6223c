<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControlRing
    Inherits System.Windows.Forms.UserControl

    'UserControl 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlRing))
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Switch_Deal = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.ImgBtn_Deal = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Switch_Error = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.ImgBtn_Error = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Switch_System = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.ImgBtn_System = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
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
        Me.Guna2HtmlLabel1.TabIndex = 9
        Me.Guna2HtmlLabel1.Text = "鈴聲警示"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BorderRadius = 2
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Switch_Deal)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.ImgBtn_Deal)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(131, 75)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel1
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(320, 37)
        Me.Guna2CustomGradientPanel1.TabIndex = 14
        '
        'Switch_Deal
        '
        Me.Switch_Deal.Animated = True
        Me.Switch_Deal.BackColor = System.Drawing.Color.Transparent
        Me.Switch_Deal.Checked = True
        Me.Switch_Deal.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Switch_Deal.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_Deal.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_Deal.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_Deal.CheckedState.Parent = Me.Switch_Deal
        Me.Switch_Deal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_Deal.Location = New System.Drawing.Point(275, 7)
        Me.Switch_Deal.Name = "Switch_Deal"
        Me.Switch_Deal.ShadowDecoration.Parent = Me.Switch_Deal
        Me.Switch_Deal.Size = New System.Drawing.Size(35, 20)
        Me.Switch_Deal.TabIndex = 376
        Me.Switch_Deal.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_Deal.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_Deal.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_Deal.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_Deal.UncheckedState.Parent = Me.Switch_Deal
        Me.Switch_Deal.UseTransparentBackground = True
        '
        'ImgBtn_Deal
        '
        Me.ImgBtn_Deal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Deal.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Deal.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImgBtn_Deal.CheckedState.Parent = Me.ImgBtn_Deal
        Me.ImgBtn_Deal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Deal.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Me.ImgBtn_Deal.HoverState.ImageRotate = 4.0!
        Me.ImgBtn_Deal.HoverState.ImageSize = New System.Drawing.Size(22, 22)
        Me.ImgBtn_Deal.HoverState.Parent = Me.ImgBtn_Deal
        Me.ImgBtn_Deal.Image = CType(resources.GetObject("ImgBtn_Deal.Image"), System.Drawing.Image)
        Me.ImgBtn_Deal.ImageRotate = 0!
        Me.ImgBtn_Deal.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Deal.Location = New System.Drawing.Point(240, 5)
        Me.ImgBtn_Deal.Name = "ImgBtn_Deal"
        Me.ImgBtn_Deal.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.ImgBtn_Deal.PressedState.ImageRotate = 22.0!
        Me.ImgBtn_Deal.PressedState.ImageSize = New System.Drawing.Size(22, 22)
        Me.ImgBtn_Deal.PressedState.Parent = Me.ImgBtn_Deal
        Me.ImgBtn_Deal.Size = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Deal.TabIndex = 375
        Me.ImgBtn_Deal.UseTransparentBackground = True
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
        Me.Guna2HtmlLabel2.Text = "成交回報"
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.BorderRadius = 2
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Switch_Error)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.ImgBtn_Error)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(131, 134)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel2
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(320, 37)
        Me.Guna2CustomGradientPanel2.TabIndex = 377
        '
        'Switch_Error
        '
        Me.Switch_Error.Animated = True
        Me.Switch_Error.BackColor = System.Drawing.Color.Transparent
        Me.Switch_Error.Checked = True
        Me.Switch_Error.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_Error.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_Error.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_Error.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_Error.CheckedState.Parent = Me.Switch_Error
        Me.Switch_Error.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_Error.Location = New System.Drawing.Point(275, 7)
        Me.Switch_Error.Name = "Switch_Error"
        Me.Switch_Error.ShadowDecoration.Parent = Me.Switch_Error
        Me.Switch_Error.Size = New System.Drawing.Size(35, 20)
        Me.Switch_Error.TabIndex = 376
        Me.Switch_Error.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_Error.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_Error.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_Error.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_Error.UncheckedState.Parent = Me.Switch_Error
        Me.Switch_Error.UseTransparentBackground = True
        '
        'ImgBtn_Error
        '
        Me.ImgBtn_Error.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Error.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Error.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImgBtn_Error.CheckedState.Parent = Me.ImgBtn_Error
        Me.ImgBtn_Error.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Error.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Me.ImgBtn_Error.HoverState.ImageRotate = 4.0!
        Me.ImgBtn_Error.HoverState.ImageSize = New System.Drawing.Size(22, 22)
        Me.ImgBtn_Error.HoverState.Parent = Me.ImgBtn_Error
        Me.ImgBtn_Error.Image = CType(resources.GetObject("ImgBtn_Error.Image"), System.Drawing.Image)
        Me.ImgBtn_Error.ImageRotate = 0!
        Me.ImgBtn_Error.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Error.Location = New System.Drawing.Point(240, 5)
        Me.ImgBtn_Error.Name = "ImgBtn_Error"
        Me.ImgBtn_Error.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.ImgBtn_Error.PressedState.ImageRotate = 22.0!
        Me.ImgBtn_Error.PressedState.ImageSize = New System.Drawing.Size(22, 22)
        Me.ImgBtn_Error.PressedState.Parent = Me.ImgBtn_Error
        Me.ImgBtn_Error.Size = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Error.TabIndex = 375
        Me.ImgBtn_Error.UseTransparentBackground = True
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
        Me.Guna2HtmlLabel3.Text = "部位異常"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderRadius = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Switch_System)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.ImgBtn_System)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel3.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(131, 193)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel3
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(320, 37)
        Me.Guna2CustomGradientPanel3.TabIndex = 378
        '
        'Switch_System
        '
        Me.Switch_System.Animated = True
        Me.Switch_System.BackColor = System.Drawing.Color.Transparent
        Me.Switch_System.Checked = True
        Me.Switch_System.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_System.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_System.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_System.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_System.CheckedState.Parent = Me.Switch_System
        Me.Switch_System.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_System.Location = New System.Drawing.Point(275, 7)
        Me.Switch_System.Name = "Switch_System"
        Me.Switch_System.ShadowDecoration.Parent = Me.Switch_System
        Me.Switch_System.Size = New System.Drawing.Size(35, 20)
        Me.Switch_System.TabIndex = 376
        Me.Switch_System.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_System.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_System.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_System.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_System.UncheckedState.Parent = Me.Switch_System
        Me.Switch_System.UseTransparentBackground = True
        '
        'ImgBtn_System
        '
        Me.ImgBtn_System.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_System.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_System.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImgBtn_System.CheckedState.Parent = Me.ImgBtn_System
        Me.ImgBtn_System.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_System.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Me.ImgBtn_System.HoverState.ImageRotate = 4.0!
        Me.ImgBtn_System.HoverState.ImageSize = New System.Drawing.Size(22, 22)
        Me.ImgBtn_System.HoverState.Parent = Me.ImgBtn_System
        Me.ImgBtn_System.Image = CType(resources.GetObject("ImgBtn_System.Image"), System.Drawing.Image)
        Me.ImgBtn_System.ImageRotate = 0!
        Me.ImgBtn_System.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_System.Location = New System.Drawing.Point(240, 5)
        Me.ImgBtn_System.Name = "ImgBtn_System"
        Me.ImgBtn_System.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.ImgBtn_System.PressedState.ImageRotate = 22.0!
        Me.ImgBtn_System.PressedState.ImageSize = New System.Drawing.Size(22, 22)
        Me.ImgBtn_System.PressedState.Parent = Me.ImgBtn_System
        Me.ImgBtn_System.Size = New System.Drawing.Size(26, 26)
        Me.ImgBtn_System.TabIndex = 375
        Me.ImgBtn_System.UseTransparentBackground = True
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2HtmlLabel4.Enabled = False
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2HtmlLabel4.IsSelectionEnabled = False
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(9, 8)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(55, 19)
        Me.Guna2HtmlLabel4.TabIndex = 13
        Me.Guna2HtmlLabel4.Text = "系統回報"
        '
        'UserControlRing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Name = "UserControlRing"
        Me.Size = New System.Drawing.Size(576, 275)
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Deal As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents ImgBtn_Deal As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Switch_Error As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents ImgBtn_Error As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Switch_System As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents ImgBtn_System As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
