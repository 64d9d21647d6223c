Public Class ValreRixSys
    Private ReadOnly Broker As New FuturesBroker
    Private ReadOnly Strategy As New StrategySignal
    ' 連續下單: four automatic orders within this many seconds stop auto trading.
    Private ContinuousSecond As Integer = 6
    ' 異常下單: this many automatic orders within one second stop auto trading.
    Private ErrorOrderCount As Integer = 30
    Private ReadOnly AutoOrderTimes As New List(Of Date)
    Private IsClosing As Boolean

#Region "UI"
    Private Sub ValreRixSys_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The account image chosen in CTImage lasts across starts while its file is there.
        If My.Settings.ImagePath <> "" AndAlso My.Computer.FileSystem.FileExists(My.Settings.ImagePath) Then
            Guna2CirclePictureBox1.Image = Image.FromStream(New IO.MemoryStream(My.Computer.FileSystem.ReadAllBytes(My.Settings.ImagePath)))
        Else
            Guna2CirclePictureBox1.Image = My.Resources.AccImg
        End If
    End Sub

    ''' <summary>
    ''' Shows the dim overlay over this window, then the dialog above it. Each dialog hides the overlay itself.
    ''' </summary>
    Friend Sub ShowOverScreen(Dialog As Form)
        CTOpacityScreen.Owner = Me
        CTOpacityScreen.Show()
        Dialog.Owner = Me
        Dialog.StartPosition = FormStartPosition.Manual
        Dialog.Location = New Point(Left + (Width - Dialog.Width) \ 2, Top + (Height - Dialog.Height) \ 2)
        Dialog.Show()
    End Sub

    Private Sub ValreRixSys_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing asks first; CTExit's OK closes through CloseForm.
        If Not IsClosing Then
            e.Cancel = True
            ShowOverScreen(CTExit)
        End If
    End Sub

    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        ShowOverScreen(CTImage)
    End Sub

    Private Sub ImgBtn_Setup_Click(sender As Object, e As EventArgs) Handles ImgBtn_Setup.Click
        ShowOverScreen(CTSetup)
    End Sub

    Private Sub Btn_Start_Click(sender As Object, e As EventArgs) Handles Btn_Start.Click
        ShowOverScreen(CTWarning)
    End Sub

    ''' <summary>The button's own text, 同步補單 or 全部清倉, picks the manual order's action.</summary>
    Private Sub Btn_SyncOrder_Click(sender As Object, e As EventArgs) Handles Btn_SyncOrder.Click, Btn_CloseOrder.Click
        With CTManualOrder
            .Btn_OK.Text = CType(sender, Button).Text
            .TB_SymbCode.Text = TB_SymbCode.Text
            .TB_SQty.Text = CStr(Strategy.GetLots(TB_SymbCode.Text))
            .TB_AQty.Text = CStr(Broker.GetPosition(TB_SymbCode.Text))
        End With
        ShowOverScreen(CTManualOrder)
    End Sub

    Public Sub SaveLogs(Message As String)
        DataGridView_Logs.Rows.Insert(0, Date.Now.ToString("yyyy/MM/dd HH:mm:ss"), Message)
    End Sub

    Public Sub SetShowMsg(Success As Boolean, Message As String)
        Guna2HtmlLabel3.ForeColor = If(Success, Color.LimeGreen, Color.OrangeRed)
        Guna2HtmlLabel3.Text = Message
    End Sub

    ''' <summary>Saves the settings and ends the program: the application ends with its main form.</summary>
    Public Sub CloseForm()
        My.Settings.Save()
        IsClosing = True
        Close()
    End Sub
#End Region

#Region "Trading"
    Private Sub Timer_BrokerLogin_Tick(sender As Object, e As EventArgs) Handles Timer_BrokerLogin.Tick
        ' Tries again at each tick until the broker accepts the user name.
        If Broker.Login(TB_UserName.Text) Then
            TB_LoginStatus.Text = "登入成功"
            Timer_BrokerLogin.Stop()
            SaveLogs("登入成功 " & TB_UserName.Text)
        Else
            TB_LoginStatus.Text = "登入失敗，請輸入帳號"
        End If
    End Sub

    Private Sub Timer_GetStrategyMsg_Tick(sender As Object, e As EventArgs) Handles Timer_GetStrategyMsg.Tick
        Try
            Dim StrategyQty As Integer = Strategy.GetLots(TB_SymbCode.Text)
            Dim AccountQty As Integer = Broker.GetPosition(TB_SymbCode.Text)
            ShowLots(DataGridView_Strategy, StrategyQty)
            ShowLots(DataGridView_Account, AccountQty)
            If Btn_Start.Checked AndAlso TB_LoginStatus.Text = "登入成功" AndAlso StrategyQty <> AccountQty Then
                Dim Rule As String = BrokenRiskRule()
                If Rule Is Nothing Then
                    AutoOrderTimes.Add(Date.Now)
                    ReSendOrder(CShort(StrategyQty), CShort(AccountQty), TB_SymbCode.Text, "範圍市價")
                Else
                    SaveLogs("【" & Rule & "】風控觸發，未下單")
                    Btn_Stop_Click(Btn_Stop, EventArgs.Empty)
                End If
            End If
        Catch ex As Exception
            SaveLogs("策略訊號程序，" & ex.Message)
        End Try
    End Sub

    Private Sub ShowLots(Grid As DataGridView, Lots As Integer)
        If Grid.Rows.Count = 0 Then Grid.Rows.Add()
        Grid.Rows(0).Cells(0).Value = Lots
    End Sub

    ''' <summary>The risk rule that one more automatic order would break now, or Nothing.</summary>
    Private Function BrokenRiskRule() As String
        Dim Moment As Date = Date.Now
        If AutoOrderTimes.Where(Function(t) (Moment - t).TotalSeconds < 1).Count() + 1 >= ErrorOrderCount Then Return "異常下單"
        If AutoOrderTimes.Where(Function(t) (Moment - t).TotalSeconds < ContinuousSecond).Count() + 1 >= 4 Then Return "連續下單"
        Return Nothing
    End Function

    ''' <summary>Sends the difference, strategy less account, as one buy or sell order; nothing when they are equal.</summary>
    Public Sub ReSendOrder(StrategyQty As Short, AccountQty As Short, Symbol As String, OrderType As String)
        Dim Qty As Integer = CInt(StrategyQty) - AccountQty
        If Qty = 0 Then Return
        Broker.SendOrder(Symbol, Qty > 0, Math.Abs(Qty), OrderType)
        SaveLogs(If(Qty > 0, "買進 ", "賣出 ") & Symbol & " " & Math.Abs(Qty) & "口 " & OrderType & " 成交")
        CTSetup.UserControlRing1.SetRingSound("Deal")
    End Sub

    Public Sub OpenTrading()
        Btn_Start.Checked = True
        SaveLogs("啟動自動交易")
    End Sub

    Private Sub Btn_Stop_Click(sender As Object, e As EventArgs) Handles Btn_Stop.Click
        Btn_Start.Checked = False
        SaveLogs("停止自動交易")
    End Sub

    Public Sub SetContinuousSecond(Second As Integer)
        ContinuousSecond = Second
    End Sub

    Public Sub SetErrorOrderCount(Count As Integer)
        ErrorOrderCount = Count
    End Sub
#End Region

#Region "Update"
    ''' <summary>
    ''' Reads version.txt at the update address (My.Settings.UpdateUrl, taken relative to the program's folder), and
    ''' when it names a newer version, downloads the program file ValreRix.exe beside this one, starts it and ends.
    ''' </summary>
    Public Sub UpdateOnline()
        Try
            Dim Server As New Uri(New Uri(AppDomain.CurrentDomain.BaseDirectory), My.Settings.UpdateUrl)
            Using Client As New System.Net.WebClient
                Dim Newest As New Version(Client.DownloadString(New Uri(Server, "version.txt")).Trim())
                Dim Running As Version = GetType(ValreRixSys).Assembly.GetName().Version
                If Newest > Running Then
                    Dim NewProgram As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ValreRix_" & Newest.ToString() & ".exe")
                    Client.DownloadFile(New Uri(Server, "ValreRix.exe"), NewProgram)
                    Process.Start(NewProgram)
                    CloseForm()
                Else
                    SetShowMsg(True, "目前已是最新版本 " & Running.ToString())
                End If
            End Using
        Catch ex As Exception
            SaveLogs("線上更新程序，" & ex.Message)
        End Try
    End Sub
#End Region
End Class
