<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CTSetup
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.UserControlRisk1 = New ValreRix.UserControlRisk()
        Me.UserControlRing1 = New ValreRix.UserControlRing()
        Me.UserControlNotice1 = New ValreRix.UserControlNotice()
        Me.Btn_Update = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Close = New Guna.UI2.WinForms.Guna2Button()
        Me.SuspendLayout()
        '
        'UserControlRisk1
        '
        Me.UserControlRisk1.Location = New System.Drawing.Point(0, 0)
        Me.UserControlRisk1.Name = "UserControlRisk1"
        Me.UserControlRisk1.Size = New System.Drawing.Size(576, 275)
        '
        'UserControlRing1
        '
        Me.UserControlRing1.Location = New System.Drawing.Point(0, 275)
        Me.UserControlRing1.Name = "UserControlRing1"
        Me.UserControlRing1.Size = New System.Drawing.Size(576, 275)
        '
        'UserControlNotice1
        '
        Me.UserControlNotice1.Location = New System.Drawing.Point(0, 550)
        Me.UserControlNotice1.Name = "UserControlNotice1"
        Me.UserControlNotice1.Size = New System.Drawing.Size(576, 30)
        '
        'Btn_Update
        '
        Me.Btn_Update.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Update.ForeColor = System.Drawing.Color.White
        Me.Btn_Update.Location = New System.Drawing.Point(150, 590)
        Me.Btn_Update.Name = "Btn_Update"
        Me.Btn_Update.Size = New System.Drawing.Size(130, 36)
        Me.Btn_Update.Text = "線上更新"
        '
        'Btn_Close
        '
        Me.Btn_Close.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Close.ForeColor = System.Drawing.Color.White
        Me.Btn_Close.Location = New System.Drawing.Point(296, 590)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Size = New System.Drawing.Size(130, 36)
        Me.Btn_Close.Text = "關閉"
        '
        'CTSetup
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 640)
        Me.Controls.Add(Me.UserControlRisk1)
        Me.Controls.Add(Me.UserControlRing1)
        Me.Controls.Add(Me.UserControlNotice1)
        Me.Controls.Add(Me.Btn_Update)
        Me.Controls.Add(Me.Btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTSetup"
        Me.ShowInTaskbar = False
        Me.Text = "設定"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UserControlRisk1 As ValreRix.UserControlRisk
    Friend WithEvents UserControlRing1 As ValreRix.UserControlRing
    Friend WithEvents UserControlNotice1 As ValreRix.UserControlNotice
    Friend WithEvents Btn_Update As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2Button
End Class
