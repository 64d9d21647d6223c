<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CTManualOrder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTManualOrder))
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.pnMsgbox = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Cmb_OrderType = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2Separator1 = New Guna.UI2.WinForms.Guna2Separator()
        Me.TB_AQty = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_SQty = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_SymbCode = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Close = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Btn_OK = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.pnMsgbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2AnimateWindow1
        '
        Me.Guna2AnimateWindow1.AnimationType = Guna.UI2.WinForms.Guna2AnimateWindow.AnimateWindowType.AW_BLEND
        Me.Guna2AnimateWindow1.Interval = 1500
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.TargetControl = Me.pnMsgbox
        '
        'pnMsgbox
        '
        Me.pnMsgbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pnMsgbox.BorderRadius = 12
        Me.pnMsgbox.BorderThickness = 2
        Me.pnMsgbox.Controls.Add(Me.Label5)
        Me.pnMsgbox.Controls.Add(Me.Cmb_OrderType)
        Me.pnMsgbox.Controls.Add(Me.Guna2Separator1)
        Me.pnMsgbox.Controls.Add(Me.TB_AQty)
        Me.pnMsgbox.Controls.Add(Me.TB_SQty)
        Me.pnMsgbox.Controls.Add(Me.TB_SymbCode)
        Me.pnMsgbox.Controls.Add(Me.Label4)
        Me.pnMsgbox.Controls.Add(Me.Label3)
        Me.pnMsgbox.Controls.Add(Me.Label2)
        Me.pnMsgbox.Controls.Add(Me.Label1)
        Me.pnMsgbox.Controls.Add(Me.Btn_Close)
        Me.pnMsgbox.Controls.Add(Me.Btn_OK)
        Me.pnMsgbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMsgbox.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.Location = New System.Drawing.Point(0, 0)
        Me.pnMsgbox.Name = "pnMsgbox"
        Me.pnMsgbox.ShadowDecoration.Parent = Me.pnMsgbox
        Me.pnMsgbox.Size = New System.Drawing.Size(392, 262)
        Me.pnMsgbox.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(21, 218)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 704
        Me.Label5.Text = "下單方式"
        '
        'Cmb_OrderType
        '
        Me.Cmb_OrderType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_OrderType.Animated = True
        Me.Cmb_OrderType.BackColor = System.Drawing.Color.Transparent
        Me.Cmb_OrderType.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Cmb_OrderType.BorderRadius = 6
        Me.Cmb_OrderType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_OrderType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_OrderType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_OrderType.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Cmb_OrderType.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Cmb_OrderType.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Cmb_OrderType.FocusedState.Parent = Me.Cmb_OrderType
        Me.Cmb_OrderType.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Cmb_OrderType.ForeColor = System.Drawing.Color.White
        Me.Cmb_OrderType.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Cmb_OrderType.HoverState.ForeColor = System.Drawing.Color.Black
        Me.Cmb_OrderType.HoverState.Parent = Me.Cmb_OrderType
        Me.Cmb_OrderType.ItemHeight = 30
        Me.Cmb_OrderType.Items.AddRange(New Object() {"範圍市價", "市價"})
        Me.Cmb_OrderType.ItemsAppearance.Parent = Me.Cmb_OrderType
        Me.Cmb_OrderType.ItemsAppearance.SelectedForeColor = System.Drawing.Color.Black
        Me.Cmb_OrderType.Location = New System.Drawing.Point(90, 207)
        Me.Cmb_OrderType.Name = "Cmb_OrderType"
        Me.Cmb_OrderType.ShadowDecoration.Parent = Me.Cmb_OrderType
        Me.Cmb_OrderType.Size = New System.Drawing.Size(132, 36)
        Me.Cmb_OrderType.TabIndex = 703
        '
        'Guna2Separator1
        '
        Me.Guna2Separator1.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2Separator1.Location = New System.Drawing.Point(3, 185)
        Me.Guna2Separator1.Name = "Guna2Separator1"
        Me.Guna2Separator1.Size = New System.Drawing.Size(386, 10)
        Me.Guna2Separator1.TabIndex = 702
        '
        'TB_AQty
        '
        Me.TB_AQty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_AQty.Animated = True
        Me.TB_AQty.BackColor = System.Drawing.Color.Transparent
        Me.TB_AQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.TB_AQty.BorderRadius = 6
        Me.TB_AQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_AQty.DefaultText = "0"
        Me.TB_AQty.DisabledState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_AQty.DisabledState.FillColor = System.Drawing.Color.Transparent
        Me.TB_AQty.DisabledState.ForeColor = System.Drawing.Color.Transparent
        Me.TB_AQty.DisabledState.Parent = Me.TB_AQty
        Me.TB_AQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.Transparent
        Me.TB_AQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_AQty.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_AQty.FocusedState.Parent = Me.TB_AQty
        Me.TB_AQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_AQty.ForeColor = System.Drawing.Color.White
        Me.TB_AQty.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_AQty.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.TB_AQty.HoverState.Parent = Me.TB_AQty
        Me.TB_AQty.Location = New System.Drawing.Point(90, 137)
        Me.TB_AQty.Name = "TB_AQty"
        Me.TB_AQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_AQty.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.TB_AQty.PlaceholderText = ""
        Me.TB_AQty.ReadOnly = True
        Me.TB_AQty.SelectedText = ""
        Me.TB_AQty.SelectionStart = 1
        Me.TB_AQty.ShadowDecoration.Parent = Me.TB_AQty
        Me.TB_AQty.Size = New System.Drawing.Size(270, 37)
        Me.TB_AQty.TabIndex = 701
        Me.TB_AQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_SQty
        '
        Me.TB_SQty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_SQty.Animated = True
        Me.TB_SQty.BackColor = System.Drawing.Color.Transparent
        Me.TB_SQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.TB_SQty.BorderRadius = 6
        Me.TB_SQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SQty.DefaultText = "0"
        Me.TB_SQty.DisabledState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_SQty.DisabledState.FillColor = System.Drawing.Color.Transparent
        Me.TB_SQty.DisabledState.ForeColor = System.Drawing.Color.Transparent
        Me.TB_SQty.DisabledState.Parent = Me.TB_SQty
        Me.TB_SQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.Transparent
        Me.TB_SQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_SQty.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_SQty.FocusedState.Parent = Me.TB_SQty
        Me.TB_SQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_SQty.ForeColor = System.Drawing.Color.White
        Me.TB_SQty.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_SQty.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.TB_SQty.HoverState.Parent = Me.TB_SQty
        Me.TB_SQty.Location = New System.Drawing.Point(90, 89)
        Me.TB_SQty.Name = "TB_SQty"
        Me.TB_SQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_SQty.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.TB_SQty.PlaceholderText = ""
        Me.TB_SQty.ReadOnly = True
        Me.TB_SQty.SelectedText = ""
        Me.TB_SQty.SelectionStart = 1
        Me.TB_SQty.ShadowDecoration.Parent = Me.TB_SQty
        Me.TB_SQty.Size = New System.Drawing.Size(270, 37)
        Me.TB_SQty.TabIndex = 700
        Me.TB_SQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_SymbCode
        '
        Me.TB_SymbCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_SymbCode.Animated = True
        Me.TB_SymbCode.BackColor = System.Drawing.Color.Transparent
        Me.TB_SymbCode.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.TB_SymbCode.BorderRadius = 6
        Me.TB_SymbCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SymbCode.DefaultText = ""
        Me.TB_SymbCode.DisabledState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_SymbCode.DisabledState.FillColor = System.Drawing.Color.Transparent
        Me.TB_SymbCode.DisabledState.ForeColor = System.Drawing.Color.Transparent
        Me.TB_SymbCode.DisabledState.Parent = Me.TB_SymbCode
        Me.TB_SymbCode.DisabledState.PlaceholderForeColor = System.Drawing.Color.Transparent
        Me.TB_SymbCode.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_SymbCode.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_SymbCode.FocusedState.Parent = Me.TB_SymbCode
        Me.TB_SymbCode.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_SymbCode.ForeColor = System.Drawing.Color.White
        Me.TB_SymbCode.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_SymbCode.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.TB_SymbCode.HoverState.Parent = Me.TB_SymbCode
        Me.TB_SymbCode.Location = New System.Drawing.Point(90, 41)
        Me.TB_SymbCode.Name = "TB_SymbCode"
        Me.TB_SymbCode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_SymbCode.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.TB_SymbCode.PlaceholderText = ""
        Me.TB_SymbCode.ReadOnly = True
        Me.TB_SymbCode.SelectedText = ""
        Me.TB_SymbCode.ShadowDecoration.Parent = Me.TB_SymbCode
        Me.TB_SymbCode.Size = New System.Drawing.Size(270, 37)
        Me.TB_SymbCode.TabIndex = 699
        Me.TB_SymbCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(21, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 698
        Me.Label4.Text = "帳戶部位"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(21, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 697
        Me.Label3.Text = "策略口數"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(21, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 696
        Me.Label2.Text = "商品代碼"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 24)
        Me.Label1.TabIndex = 695
        Me.Label1.Text = "下單匣"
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
        Me.Btn_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_OK.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Btn_OK.HoverState.Parent = Me.Btn_OK
        Me.Btn_OK.Location = New System.Drawing.Point(228, 207)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.ShadowDecoration.Parent = Me.Btn_OK
        Me.Btn_OK.Size = New System.Drawing.Size(132, 36)
        Me.Btn_OK.TabIndex = 693
        Me.Btn_OK.Text = "同步補單"
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 22
        Me.Guna2Elipse1.TargetControl = Me
        '
        'CTManualOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(392, 262)
        Me.Controls.Add(Me.pnMsgbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CTManualOrder"
        Me.Opacity = 0.98R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "下單匣"
        Me.TopMost = True
        Me.pnMsgbox.ResumeLayout(False)
        Me.pnMsgbox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents pnMsgbox As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Btn_OK As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents TB_SymbCode As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Separator1 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents TB_AQty As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_SQty As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Cmb_OrderType As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
End Class
