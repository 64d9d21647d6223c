<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ValreRixSys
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

    'Lays out the controls that the program's jobs use; the other declared controls are not placed.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_UserName = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_LoginStatus = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ImgBtn_Setup = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_SymbCode = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Start = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Stop = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_SyncOrder = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_CloseOrder = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.DataGridView_Strategy = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_Account = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_Logs = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer_BrokerLogin = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_GetStrategyMsg = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2CirclePictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(90, 16)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(44, 20)
        Me.Guna2HtmlLabel1.Text = "帳號"
        '
        'TB_UserName
        '
        Me.TB_UserName.Location = New System.Drawing.Point(140, 12)
        Me.TB_UserName.Name = "TB_UserName"
        Me.TB_UserName.Size = New System.Drawing.Size(150, 24)
        '
        'TB_LoginStatus
        '
        Me.TB_LoginStatus.DefaultText = "未登入"
        Me.TB_LoginStatus.Location = New System.Drawing.Point(300, 12)
        Me.TB_LoginStatus.Name = "TB_LoginStatus"
        Me.TB_LoginStatus.ReadOnly = True
        Me.TB_LoginStatus.Size = New System.Drawing.Size(150, 24)
        '
        'ImgBtn_Setup
        '
        Me.ImgBtn_Setup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Setup.ForeColor = System.Drawing.Color.White
        Me.ImgBtn_Setup.Location = New System.Drawing.Point(800, 10)
        Me.ImgBtn_Setup.Name = "ImgBtn_Setup"
        Me.ImgBtn_Setup.Size = New System.Drawing.Size(88, 30)
        Me.ImgBtn_Setup.Text = "設定"
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(90, 52)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(44, 20)
        Me.Guna2HtmlLabel2.Text = "商品"
        '
        'TB_SymbCode
        '
        Me.TB_SymbCode.DefaultText = "TXF"
        Me.TB_SymbCode.Location = New System.Drawing.Point(140, 48)
        Me.TB_SymbCode.Name = "TB_SymbCode"
        Me.TB_SymbCode.Size = New System.Drawing.Size(150, 24)
        '
        'Btn_Start
        '
        Me.Btn_Start.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Start.ForeColor = System.Drawing.Color.White
        Me.Btn_Start.Location = New System.Drawing.Point(300, 46)
        Me.Btn_Start.Name = "Btn_Start"
        Me.Btn_Start.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Start.Text = "啟動"
        '
        'Btn_Stop
        '
        Me.Btn_Stop.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Stop.ForeColor = System.Drawing.Color.White
        Me.Btn_Stop.Location = New System.Drawing.Point(400, 46)
        Me.Btn_Stop.Name = "Btn_Stop"
        Me.Btn_Stop.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Stop.Text = "停止"
        '
        'Btn_SyncOrder
        '
        Me.Btn_SyncOrder.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_SyncOrder.ForeColor = System.Drawing.Color.White
        Me.Btn_SyncOrder.Location = New System.Drawing.Point(500, 46)
        Me.Btn_SyncOrder.Name = "Btn_SyncOrder"
        Me.Btn_SyncOrder.Size = New System.Drawing.Size(90, 30)
        Me.Btn_SyncOrder.Text = "同步補單"
        '
        'Btn_CloseOrder
        '
        Me.Btn_CloseOrder.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_CloseOrder.ForeColor = System.Drawing.Color.White
        Me.Btn_CloseOrder.Location = New System.Drawing.Point(600, 46)
        Me.Btn_CloseOrder.Name = "Btn_CloseOrder"
        Me.Btn_CloseOrder.Size = New System.Drawing.Size(90, 30)
        Me.Btn_CloseOrder.Text = "全部清倉"
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel3.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(90, 84)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(798, 20)
        '
        'DataGridView_Strategy
        '
        Me.DataGridView_Strategy.AllowUserToAddRows = False
        Me.DataGridView_Strategy.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_Strategy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.DataGridView_Strategy.Location = New System.Drawing.Point(12, 112)
        Me.DataGridView_Strategy.Name = "DataGridView_Strategy"
        Me.DataGridView_Strategy.ReadOnly = True
        Me.DataGridView_Strategy.RowHeadersVisible = False
        Me.DataGridView_Strategy.Size = New System.Drawing.Size(430, 70)
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "策略口數"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridView_Account
        '
        Me.DataGridView_Account.AllowUserToAddRows = False
        Me.DataGridView_Account.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Account.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_Account.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4})
        Me.DataGridView_Account.Location = New System.Drawing.Point(458, 112)
        Me.DataGridView_Account.Name = "DataGridView_Account"
        Me.DataGridView_Account.ReadOnly = True
        Me.DataGridView_Account.RowHeadersVisible = False
        Me.DataGridView_Account.Size = New System.Drawing.Size(430, 70)
        '
        'Column4
        '
        Me.Column4.HeaderText = "帳戶部位"
        Me.Column4.Name = "Column4"
        '
        'DataGridView_Logs
        '
        Me.DataGridView_Logs.AllowUserToAddRows = False
        Me.DataGridView_Logs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Logs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_Logs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.DataGridView_Logs.Location = New System.Drawing.Point(12, 194)
        Me.DataGridView_Logs.Name = "DataGridView_Logs"
        Me.DataGridView_Logs.ReadOnly = True
        Me.DataGridView_Logs.RowHeadersVisible = False
        Me.DataGridView_Logs.Size = New System.Drawing.Size(876, 394)
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "時間"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "訊息"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Timer_BrokerLogin
        '
        Me.Timer_BrokerLogin.Enabled = True
        Me.Timer_BrokerLogin.Interval = 3000
        '
        'Timer_GetStrategyMsg
        '
        Me.Timer_GetStrategyMsg.Enabled = True
        Me.Timer_GetStrategyMsg.Interval = 1000
        '
        'ValreRixSys
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Controls.Add(Me.TB_UserName)
        Me.Controls.Add(Me.TB_LoginStatus)
        Me.Controls.Add(Me.ImgBtn_Setup)
        Me.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Controls.Add(Me.TB_SymbCode)
        Me.Controls.Add(Me.Btn_Start)
        Me.Controls.Add(Me.Btn_Stop)
        Me.Controls.Add(Me.Btn_SyncOrder)
        Me.Controls.Add(Me.Btn_CloseOrder)
        Me.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Controls.Add(Me.DataGridView_Strategy)
        Me.Controls.Add(Me.DataGridView_Account)
        Me.Controls.Add(Me.DataGridView_Logs)
        Me.Name = "ValreRixSys"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ValreRix"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox

    Friend WithEvents Guna2Transition1 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2NotificationPaint1 As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents ImgBtn_NoticeBells As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents TB_SymbCode As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents pnSwitch As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Stop As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Start As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox2 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_Version As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Setup As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Cmb_AccountNo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_LoginStatus As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label_AccountMoney As Bunifu.UI.WinForms.BunifuLabel
    Friend WithEvents TB_UserName As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2NotificationPaint2 As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents pnTop As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents CartesianChart1 As LiveCharts.WinForms.CartesianChart
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2VScrollBar1 As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents DataGridView_Logs As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Guna2CustomGradientPanel7 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents DataGridView_Strategy As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents DataGridView_Account As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents DPk_SearchDate As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2ImageButton1 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Timer_BrokerLogin As System.Windows.Forms.Timer
    Friend WithEvents Guna2ResizeBox1 As Guna.UI2.WinForms.Guna2ResizeBox
    Friend WithEvents Label_ProfitMoney As Bunifu.UI.WinForms.BunifuLabel
    Friend WithEvents Label_OrderQty As Bunifu.UI.WinForms.BunifuLabel
    Friend WithEvents TB_SymbDate As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Timer_SettlementDay As System.Windows.Forms.Timer
    Friend WithEvents Timer_Disconnect As System.Windows.Forms.Timer
    Friend WithEvents Timer_GetStrategyMsg As System.Windows.Forms.Timer
    Friend WithEvents Timer_DoubleCheckContracts As System.Windows.Forms.Timer
    Friend WithEvents Timer_GetVersion As System.Windows.Forms.Timer
    Friend WithEvents Guna2HtmlToolTip1 As Guna.UI2.WinForms.Guna2HtmlToolTip
    Friend WithEvents Control1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Control2 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Control3 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Control4 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Control5 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Btn_CloseOrder As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_SyncOrder As Guna.UI2.WinForms.Guna2Button
End Class
