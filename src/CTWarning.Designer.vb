<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CTWarning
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTWarning))
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.pnMsgbox = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Btn_Cancel = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.TB_Msgbox = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_OK = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.ImgBtn_Msgbox = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.pnMsgbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        '
        'pnMsgbox
        '
        Me.pnMsgbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pnMsgbox.BorderRadius = 12
        Me.pnMsgbox.BorderThickness = 2
        Me.pnMsgbox.Controls.Add(Me.Btn_Cancel)
        Me.pnMsgbox.Controls.Add(Me.TB_Msgbox)
        Me.pnMsgbox.Controls.Add(Me.ImgBtn_Msgbox)
        Me.pnMsgbox.Controls.Add(Me.Btn_OK)
        Me.pnMsgbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMsgbox.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.Location = New System.Drawing.Point(0, 0)
        Me.pnMsgbox.Name = "pnMsgbox"
        Me.pnMsgbox.ShadowDecoration.Parent = Me.pnMsgbox
        Me.pnMsgbox.Size = New System.Drawing.Size(486, 294)
        Me.pnMsgbox.TabIndex = 3
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Cancel.Animated = True
        Me.Btn_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Cancel.BorderRadius = 6
        Me.Btn_Cancel.BorderThickness = 1
        Me.Btn_Cancel.CheckedState.Parent = Me.Btn_Cancel
        Me.Btn_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancel.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Cancel.CustomImages.Parent = Me.Btn_Cancel
        Me.Btn_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Cancel.FillColor2 = System.Drawing.Color.Transparent
        Me.Btn_Cancel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Cancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Btn_Cancel.HoverState.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancel.HoverState.Parent = Me.Btn_Cancel
        Me.Btn_Cancel.Location = New System.Drawing.Point(234, 236)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.ShadowDecoration.Parent = Me.Btn_Cancel
        Me.Btn_Cancel.Size = New System.Drawing.Size(220, 39)
        Me.Btn_Cancel.TabIndex = 730
        Me.Btn_Cancel.Text = "取消"
        '
        'TB_Msgbox
        '
        Me.TB_Msgbox.AutoSize = False
        Me.TB_Msgbox.BackColor = System.Drawing.Color.Transparent
        Me.TB_Msgbox.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_Msgbox.ForeColor = System.Drawing.Color.White
        Me.TB_Msgbox.IsSelectionEnabled = False
        Me.TB_Msgbox.Location = New System.Drawing.Point(28, 64)
        Me.TB_Msgbox.Name = "TB_Msgbox"
        Me.TB_Msgbox.Size = New System.Drawing.Size(446, 166)
        Me.TB_Msgbox.TabIndex = 729
        Me.TB_Msgbox.Text = resources.GetString("TB_Msgbox.Text")
        '
        'Btn_OK
        '
        Me.Btn_OK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OK.Animated = True
        Me.Btn_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_OK.BorderRadius = 6
        Me.Btn_OK.BorderThickness = 1
        Me.Btn_OK.CheckedState.Parent = Me.Btn_OK
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_OK.CustomImages.Parent = Me.Btn_OK
        Me.Btn_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_OK.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_OK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_OK.HoverState.Parent = Me.Btn_OK
        Me.Btn_OK.Location = New System.Drawing.Point(28, 236)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_OK.ShadowDecoration.Depth = 3
        Me.Btn_OK.ShadowDecoration.Enabled = True
        Me.Btn_OK.ShadowDecoration.Parent = Me.Btn_OK
        Me.Btn_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(4, 4, 8, 8)
        Me.Btn_OK.Size = New System.Drawing.Size(200, 39)
        Me.Btn_OK.TabIndex = 727
        Me.Btn_OK.Text = "同意"
        '
        'Guna2AnimateWindow1
        '
        Me.Guna2AnimateWindow1.AnimationType = Guna.UI2.WinForms.Guna2AnimateWindow.AnimateWindowType.AW_BLEND
        Me.Guna2AnimateWindow1.Interval = 1500
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 22
        Me.Guna2Elipse1.TargetControl = Me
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
        Me.ImgBtn_Msgbox.Image = My.Resources.Resources.warning_shield
        Me.ImgBtn_Msgbox.ImageRotate = 0.0!
        Me.ImgBtn_Msgbox.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.Location = New System.Drawing.Point(212, 3)
        Me.ImgBtn_Msgbox.Name = "ImgBtn_Msgbox"
        Me.ImgBtn_Msgbox.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.ImgBtn_Msgbox.PressedState.ImageRotate = 22.0!
        Me.ImgBtn_Msgbox.PressedState.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.PressedState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Size = New System.Drawing.Size(55, 55)
        Me.ImgBtn_Msgbox.TabIndex = 728
        Me.ImgBtn_Msgbox.UseTransparentBackground = True
        '
        'CTWarning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(486, 294)
        Me.Controls.Add(Me.pnMsgbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CTWarning"
        Me.Opacity = 0.98R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "風險預告"
        Me.TopMost = True
        Me.pnMsgbox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents pnMsgbox As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents TB_Msgbox As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Msgbox As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_OK As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_Cancel As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
End Class
