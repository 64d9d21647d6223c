''' <summary>
''' Drives trading through the main window against the in-process FuturesBroker and the Strategy.txt
''' file that StrategySignal reads: login by its timer, manual sync and close-all orders through
''' CTManualOrder, and automatic orders placed by the strategy timer. ReadStrategy is the common
''' step. It rewrites the file, runs the strategy tick twice and reads back the account's lots, so
''' each assertion on its result tells whether an order went out. Dispose deletes the file after
''' each test, so a test that writes none starts with no strategy position.
''' </summary>
Public Class TradingTests
    Implements IDisposable
    Private ReadOnly Main As ValreRixSys = NewMain()
    Private ReadOnly StrategyFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Strategy.txt")

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Without the file, GetLots gives 0 for every symbol in the next test.
        File.Delete(StrategyFile)
    End Sub

    Private Sub Login(UserName As String)
        Main.TB_UserName.Text = UserName
        Raise(Main.Timer_BrokerLogin, "OnTick")
    End Sub

    ''' <summary>Writes the strategy's lots, lets the timer read them twice, and returns the account's lots shown then.</summary>
    Private Function ReadStrategy(Lots As Integer) As Integer
        ' The MXF line checks that only the line for TXF, the symbol in TB_SymbCode, is used.
        File.WriteAllText(StrategyFile, "MXF,9" & vbLf & "TXF," & Lots & vbLf)
        Raise(Main.Timer_GetStrategyMsg, "OnTick")
        ' ShowLots fills the account grid before that tick sends its order. After one tick with
        ' strategy 3 and account 0, the grid still shows 0; the second tick shows the 3 that the
        ' order made.
        Raise(Main.Timer_GetStrategyMsg, "OnTick")
        Return CInt(Main.DataGridView_Account.Rows(0).Cells(0).Value)
    End Function

    Private Function OpenManualOrder(Button As Button) As CTManualOrder
        Raise(Button, "OnClick")
        Return Forms.CTManualOrder
    End Function

    <Fact>
    Public Sub SyncOrderSendsTheDifference()
        Login("tester")
        Assert.Equal("登入成功", Main.TB_LoginStatus.Text)
        ReadStrategy(3)
        Dim Order As CTManualOrder = OpenManualOrder(Main.Btn_SyncOrder)
        Assert.Equal({"同步補單", "TXF", "3", "0"}, {Order.Btn_OK.Text, Order.TB_SymbCode.Text, Order.TB_SQty.Text, Order.TB_AQty.Text})
        Raise(Order.Btn_OK, "OnClick")
        Assert.Equal(3, ReadStrategy(3))
        Assert.Contains("買進 TXF 3口 範圍市價 成交", Logs(Main))
        Assert.False(Order.Visible Or Forms.CTOpacityScreen.Visible)
    End Sub

    <Fact>
    Public Sub CloseAllSellsTheWholePosition()
        Login("tester")
        ' Strategy 0 and account -2 give 0 - (-2) = 2, a buy of 2 lots, so the broker now holds +2
        ' for close-all to sell.
        Main.ReSendOrder(0, -2, "TXF", "市價")
        Dim Order As CTManualOrder = OpenManualOrder(Main.Btn_CloseOrder)
        Assert.Equal({"全部清倉", "2"}, {Order.Btn_OK.Text, Order.TB_AQty.Text})
        Raise(Order.Btn_OK, "OnClick")
        ' Automatic trading is off, so the strategy's 5 lots send nothing and the account stays at
        ' the 0 that close-all left.
        Assert.Equal(0, ReadStrategy(5))
        Assert.Contains("賣出 TXF 2口 範圍市價 成交", Logs(Main))
    End Sub

    <Fact>
    Public Sub OrderWithoutLoginIsRefused()
        Login("")
        Assert.NotEqual("登入成功", Main.TB_LoginStatus.Text)
        ReadStrategy(1)
        Raise(OpenManualOrder(Main.Btn_SyncOrder).Btn_OK, "OnClick")
        ' A refused manual order logs the login status it found, followed by 無法補單.
        Assert.Contains(Main.TB_LoginStatus.Text & " 無法補單", Logs(Main))
        Assert.Equal(0, ReadStrategy(1))
    End Sub

    <Fact>
    Public Sub BadQuantityIsLoggedAndTheOrderDialogStays()
        Login("tester")
        Dim Order As CTManualOrder = OpenManualOrder(Main.Btn_SyncOrder)
        Order.TB_SQty.Text = "three"
        Raise(Order.Btn_OK, "OnClick")
        Assert.Contains("手動下單程序，", Logs(Main))
        ' A quantity that can't be parsed is logged, and the dialog stays open for the user to
        ' correct it.
        Assert.True(Order.Visible)
        Assert.Equal(0, ReadStrategy(0))
    End Sub

    <Fact>
    Public Sub AutoTradingFollowsTheStrategyOnlyAfterTheWarningIsAgreed()
        Login("tester")
        Assert.Equal(0, ReadStrategy(2))
        Raise(Main.Btn_Start, "OnClick")
        Assert.True(Forms.CTWarning.Visible And Forms.CTOpacityScreen.Visible)
        Raise(Forms.CTWarning.Btn_OK, "OnClick")
        Assert.True(Main.Btn_Start.Checked)
        Assert.Equal(2, ReadStrategy(2))
        ' With trading on, going from 2 to -1 sells 3 lots in one order.
        Assert.Equal(-1, ReadStrategy(-1))
        Raise(Main.Btn_Stop, "OnClick")
        ' After Stop, the strategy's 4 lots are ignored and the account keeps -1.
        Assert.Equal(-1, ReadStrategy(4))
    End Sub

    <Fact>
    Public Sub FourOrdersWithinTheContinuousSecondsStopAutoTrading()
        Login("tester")
        Main.OpenTrading()
        For Lots As Integer = 1 To 3
            Assert.Equal(Lots, ReadStrategy(Lots))
        Next
        ' Three orders have gone out within the default 6 seconds, so 3 + 1 = 4 meets the limit of
        ' four. 連續下單 stops trading before the fourth order, leaving 3 lots.
        Assert.Equal(3, ReadStrategy(4))
        Assert.False(Main.Btn_Start.Checked)
        Assert.Contains("【連續下單】", Logs(Main))
    End Sub

    <Fact>
    Public Sub OrdersWithinOneSecondPastTheSetCountStopAutoTrading()
        Login("tester")
        ' With the count at 2, the first order passes (0 + 1 < 2). The second comes within one
        ' second of it, so 1 + 1 = 2 trips 異常下單, and the account stays at 1.
        Forms.CTSetup.UserControlRisk1.Track_ErrorOrder.Value = 2
        Main.OpenTrading()
        Assert.Equal(1, ReadStrategy(1))
        Assert.Equal(1, ReadStrategy(2))
        Assert.False(Main.Btn_Start.Checked)
        Assert.Contains("【異常下單】", Logs(Main))
    End Sub
End Class
