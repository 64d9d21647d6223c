<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CTImage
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
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.pnMsgbox = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Btn_Close = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Btn_Preset = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_Change = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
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
        Me.pnMsgbox.Controls.Add(Me.Btn_Close)
        Me.pnMsgbox.Controls.Add(Me.Label4)
        Me.pnMsgbox.Controls.Add(Me.Btn_Preset)
        Me.pnMsgbox.Controls.Add(Me.Btn_Change)
        Me.pnMsgbox.Cursor = System.Windows.Forms.Cursors.Default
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
        'Btn_Close
        '
        Me.Btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Close.ControlBoxStyle = Guna.UI2.WinForms.Enums.ControlBoxStyle.Close
        Me.Btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Close.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.HoverState.IconColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.Btn_Close.HoverState.Parent = Me.Btn_Close
        Me.Btn_Close.IconColor = System.Drawing.Color.White
        Me.Btn_Close.Location = New System.Drawing.Point(346, 1)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Close.ShadowDecoration.Parent = Me.Btn_Close
        Me.Btn_Close.Size = New System.Drawing.Size(45, 32)
        Me.Btn_Close.TabIndex = 730
        Me.Btn_Close.UseTransparentBackground = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(106, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 13)
        Me.Label4.TabIndex = 729
        Me.Label4.Text = "Copyright @ PriroLio | JalnoBex"
        '
        'Btn_Preset
        '
        Me.Btn_Preset.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Preset.Animated = True
        Me.Btn_Preset.AutoRoundedCorners = True
        Me.Btn_Preset.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Preset.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Preset.BorderRadius = 18
        Me.Btn_Preset.BorderThickness = 1
        Me.Btn_Preset.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Preset.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Preset.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Preset.CheckedState.Parent = Me.Btn_Preset
        Me.Btn_Preset.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Preset.CustomImages.Parent = Me.Btn_Preset
        Me.Btn_Preset.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Preset.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Preset.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Preset.ForeColor = System.Drawing.Color.White
        Me.Btn_Preset.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Preset.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Btn_Preset.HoverState.Parent = Me.Btn_Preset
        Me.Btn_Preset.Location = New System.Drawing.Point(109, 151)
        Me.Btn_Preset.Name = "Btn_Preset"
        Me.Btn_Preset.ShadowDecoration.Parent = Me.Btn_Preset
        Me.Btn_Preset.Size = New System.Drawing.Size(177, 39)
        Me.Btn_Preset.TabIndex = 728
        Me.Btn_Preset.Text = "預設帳戶圖示"
        '
        'Btn_Change
        '
        Me.Btn_Change.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Change.Animated = True
        Me.Btn_Change.AutoRoundedCorners = True
        Me.Btn_Change.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Change.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Change.BorderRadius = 18
        Me.Btn_Change.BorderThickness = 1
        Me.Btn_Change.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Change.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Change.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Change.CheckedState.Parent = Me.Btn_Change
        Me.Btn_Change.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Change.CustomImages.Parent = Me.Btn_Change
        Me.Btn_Change.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Change.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Change.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Change.ForeColor = System.Drawing.Color.White
        Me.Btn_Change.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Change.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Btn_Change.HoverState.Parent = Me.Btn_Change
        Me.Btn_Change.Location = New System.Drawing.Point(109, 70)
        Me.Btn_Change.Name = "Btn_Change"
        Me.Btn_Change.ShadowDecoration.Parent = Me.Btn_Change
        Me.Btn_Change.Size = New System.Drawing.Size(177, 39)
        Me.Btn_Change.TabIndex = 727
        Me.Btn_Change.Text = "變更帳戶圖示"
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
        'CTImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(392, 262)
        Me.Controls.Add(Me.pnMsgbox)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTImage"
        Me.Opacity = 0.98R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "帳戶圖示變更"
        Me.TopMost = True
        Me.pnMsgbox.ResumeLayout(False)
        Me.pnMsgbox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents pnMsgbox As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents Btn_Preset As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_Change As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
End Class
