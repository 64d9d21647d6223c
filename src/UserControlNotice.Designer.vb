<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControlNotice
    Inherits System.Windows.Forms.UserControl

    '注意: 以下為 Windows Form 設計工具所需的程序
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label_Notice = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.SuspendLayout()
        '
        'Label_Notice
        '
        Me.Label_Notice.BackColor = System.Drawing.Color.Transparent
        Me.Label_Notice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Notice.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label_Notice.Name = "Label_Notice"
        Me.Label_Notice.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UserControlNotice
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Controls.Add(Me.Label_Notice)
        Me.Name = "UserControlNotice"
        Me.Size = New System.Drawing.Size(576, 30)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Notice As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
