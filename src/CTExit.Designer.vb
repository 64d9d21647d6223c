<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CTExit
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTExit))
        Me.pnMsgbox = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2GradientButton1 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.ImgBtn_Msgbox = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.TB_Msgbox = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_OK = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_Close = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.pnMsgbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnMsgbox
        '
        Me.pnMsgbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pnMsgbox.BorderRadius = 12
        Me.pnMsgbox.BorderThickness = 2
        Me.pnMsgbox.Controls.Add(Me.Guna2GradientButton1)
        Me.pnMsgbox.Controls.Add(Me.ImgBtn_Msgbox)
        Me.pnMsgbox.Controls.Add(Me.TB_Msgbox)
        Me.pnMsgbox.Controls.Add(Me.Btn_OK)
        Me.pnMsgbox.Controls.Add(Me.Btn_Close)
        Me.pnMsgbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMsgbox.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.Location = New System.Drawing.Point(0, 0)
        Me.pnMsgbox.Name = "pnMsgbox"
        Me.pnMsgbox.ShadowDecoration.Parent = Me.pnMsgbox
        Me.pnMsgbox.Size = New System.Drawing.Size(392, 262)
        Me.pnMsgbox.TabIndex = 4
        '
        'Guna2GradientButton1
        '
        Me.Guna2GradientButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2GradientButton1.Animated = True
        Me.Guna2GradientButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2GradientButton1.BorderRadius = 6
        Me.Guna2GradientButton1.BorderThickness = 1
        Me.Guna2GradientButton1.CheckedState.Parent = Me.Guna2GradientButton1
        Me.Guna2GradientButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2GradientButton1.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2GradientButton1.CustomImages.Parent = Me.Guna2GradientButton1
        Me.Guna2GradientButton1.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Guna2GradientButton1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Guna2GradientButton1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GradientButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2GradientButton1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Guna2GradientButton1.HoverState.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton1.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Guna2GradientButton1.HoverState.Parent = Me.Guna2GradientButton1
        Me.Guna2GradientButton1.Location = New System.Drawing.Point(204, 193)
        Me.Guna2GradientButton1.Name = "Guna2GradientButton1"
        Me.Guna2GradientButton1.ShadowDecoration.Parent = Me.Guna2GradientButton1
        Me.Guna2GradientButton1.Size = New System.Drawing.Size(136, 39)
        Me.Guna2GradientButton1.TabIndex = 699
        Me.Guna2GradientButton1.Text = "取消"
        '
        'ImgBtn_Msgbox
        '
        Me.ImgBtn_Msgbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Msgbox.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Msgbox.CheckedState.ImageSize = New System.Drawing.Size(42, 42)
        Me.ImgBtn_Msgbox.CheckedState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImgBtn_Msgbox.HoverState.ImageSize = New System.Drawing.Size(42, 42)
        Me.ImgBtn_Msgbox.HoverState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Image = CType(resources.GetObject("ImgBtn_Msgbox.Image"), System.Drawing.Image)
        Me.ImgBtn_Msgbox.ImageRotate = 0!
        Me.ImgBtn_Msgbox.ImageSize = New System.Drawing.Size(42, 42)
        Me.ImgBtn_Msgbox.Location = New System.Drawing.Point(172, 36)
        Me.ImgBtn_Msgbox.Name = "ImgBtn_Msgbox"
        Me.ImgBtn_Msgbox.PressedState.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.PressedState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Size = New System.Drawing.Size(55, 55)
        Me.ImgBtn_Msgbox.TabIndex = 696
        Me.ImgBtn_Msgbox.UseTransparentBackground = True
        '
        'TB_Msgbox
        '
        Me.TB_Msgbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TB_Msgbox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Msgbox.DefaultText = "確定關閉主程式 ? "
        Me.TB_Msgbox.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_Msgbox.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_Msgbox.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_Msgbox.DisabledState.Parent = Me.TB_Msgbox
        Me.TB_Msgbox.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_Msgbox.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TB_Msgbox.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_Msgbox.FocusedState.Parent = Me.TB_Msgbox
        Me.TB_Msgbox.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Msgbox.ForeColor = System.Drawing.Color.White
        Me.TB_Msgbox.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_Msgbox.HoverState.Parent = Me.TB_Msgbox
        Me.TB_Msgbox.Location = New System.Drawing.Point(31, 113)
        Me.TB_Msgbox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TB_Msgbox.Multiline = True
        Me.TB_Msgbox.Name = "TB_Msgbox"
        Me.TB_Msgbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_Msgbox.PlaceholderText = ""
        Me.TB_Msgbox.ReadOnly = True
        Me.TB_Msgbox.SelectedText = ""
        Me.TB_Msgbox.SelectionStart = 10
        Me.TB_Msgbox.ShadowDecoration.Parent = Me.TB_Msgbox
        Me.TB_Msgbox.Size = New System.Drawing.Size(335, 41)
        Me.TB_Msgbox.TabIndex = 695
        Me.TB_Msgbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Btn_OK.Location = New System.Drawing.Point(54, 193)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_OK.ShadowDecoration.Depth = 3
        Me.Btn_OK.ShadowDecoration.Parent = Me.Btn_OK
        Me.Btn_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(4, 4, 8, 8)
        Me.Btn_OK.Size = New System.Drawing.Size(136, 39)
        Me.Btn_OK.TabIndex = 693
        Me.Btn_OK.Text = "確定"
        '
        'Btn_Close
        '
        Me.Btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Close.CheckedState.Parent = Me.Btn_Close
        Me.Btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Close.CustomImages.Parent = Me.Btn_Close
        Me.Btn_Close.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Close.ForeColor = System.Drawing.Color.White
        Me.Btn_Close.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.HoverState.Image = CType(resources.GetObject("Btn_Close.HoverState.Image"), System.Drawing.Image)
        Me.Btn_Close.HoverState.Parent = Me.Btn_Close
        Me.Btn_Close.Image = CType(resources.GetObject("Btn_Close.Image"), System.Drawing.Image)
        Me.Btn_Close.Location = New System.Drawing.Point(346, 2)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Close.ShadowDecoration.Parent = Me.Btn_Close
        Me.Btn_Close.Size = New System.Drawing.Size(45, 32)
        Me.Btn_Close.TabIndex = 722
        Me.Btn_Close.UseTransparentBackground = True
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.TargetControl = Me.pnMsgbox
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 22
        Me.Guna2Elipse1.TargetControl = Me
        '
        'CTExit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(392, 262)
        Me.Controls.Add(Me.pnMsgbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CTExit"
        Me.Opacity = 0.96R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "關閉程式"
        Me.pnMsgbox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnMsgbox As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2GradientButton1 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents ImgBtn_Msgbox As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents TB_Msgbox As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_OK As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
End Class
