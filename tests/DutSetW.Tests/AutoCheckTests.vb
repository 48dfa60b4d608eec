''' <summary>
''' Form_AutoCheck: setting the output type, auto and manual checks, auto and manual adjust, run
''' through Form1 against the device stand-in, whose master station and bench read back what the
''' outputs put out.
''' </summary>
<Collection("App")>
Public Class AutoCheckTests
    ''' <summary>
    ''' This is set anew by every Open, so each test works on the window that its own click opened.
    ''' </summary>
    Private Form As Form_AutoCheck

    ''' <summary>Opens the window from Form1 on a link, optionally in manual mode.</summary>
    Private Sub Open(ByVal link As Integer, Optional ByVal manual As Boolean = False)
        UseLink(link)
        Ui(Sub()
               ' Any window still shown from an earlier test is closed first, so the click opens
               ' it again in its starting state.
               If Forms.Form_AutoCheck.Visible Then Forms.Form_AutoCheck.Close()
               MainForm.cmdAutoCheck.PerformClick()
               Form = Forms.Form_AutoCheck
               ' Index 0 selects auto mode and index 1 selects manual mode; see
               ' AutoManualSwitchEnablesOneSetOfButtons.
               Form.AutoManual(If(manual, 1, 0)).Checked = True
           End Sub)
        WaitIdle()
    End Sub

    ''' <summary>Clicks a button that asks Yes/No first (answered Yes) and waits for the queue.</summary>
    Private Sub Confirm(ByVal button As Func(Of Button))
        ' The count is taken before the click, so only a message box raised by this click can
        ' satisfy the wait. BeginInvoke is used so the test thread is not held while the modal
        ' Yes/No box is open.
        Dim answered = Messages.Count
        UiAsync(Sub() button().PerformClick())
        Assert.True(WaitFor(Function() Messages.Count > answered))
        ' The queue wait gets 20 seconds here instead of the default 15.
        WaitIdle(20)
    End Sub

    Private Function Column(ByVal boxes As Func(Of Form_AutoCheck, Object)) As String
        Return Ui(Function()
                      Dim array = boxes(Form)
                      ' The result is channel 0's box and then channel 1's, joined by one space,
                      ' for example "0.000 0.000".
                      Return array(0).Text & " " & array(1).Text
                  End Function)
    End Function

    ''' <summary>True when both boxes of every column are white, that is in range.</summary>
    Private Function White(ByVal ParamArray columns() As Func(Of Form_AutoCheck, Object)) As Boolean
        ' Colours are compared by ToArgb because Color equality also compares the colour's name,
        ' so Color.White and an equal colour made from ARGB values would not count as the same.
        Return Ui(Function() columns.All(Function(c) c(Form)(0).BackColor.ToArgb() = Drawing.Color.White.ToArgb() And c(Form)(1).BackColor.ToArgb() = Drawing.Color.White.ToArgb()))
    End Function

    <Theory, InlineData(0), InlineData(1)>
    Public Sub SettingCurrentTypeWritesAndReadsItBack(ByVal link As Integer)
        Open(link)
        Confirm(Function() Form.SetMA)
        ' After SetMA, both channels' type lists show index 1.
        Assert.Equal({1, 1}, Ui(Function() New Integer() {Form.cbAQType(0).SelectedIndex, Form.cbAQType(1).SelectedIndex}))
        Assert.Equal("读AQ零点满度成功", Ui(Function() Form.Text1.Text))
        Assert.Equal(1, Ui(Function() g_SetWhichType))
    End Sub

    <Fact>
    Public Sub SettingVoltageAndDQTypeWritesAndReadsItBack()
        Open(1)
        Confirm(Function() Form.SetVStyle)
        ' After SetVStyle, channel 1 shows index 0.
        Assert.Equal(0, Ui(Function() Form.cbAQType(1).SelectedIndex))
        Confirm(Function() Form.SetDQStyle)
        ' After SetDQStyle, channel 0 shows index 2.
        Assert.Equal(2, Ui(Function() Form.cbAQType(0).SelectedIndex))
        Assert.Equal("读AQ通道类型成功", Ui(Function() Form.Text1.Text))
    End Sub

    <Theory, InlineData(0), InlineData(1)>
    Public Sub AutoCheckOfCurrentFillsTheThreePoints(ByVal link As Integer)
        Open(link)
        Confirm(Function() Form.SetMA)
        ' The message IDs go on past 32767 as a long session takes them.
        g_ReadMessageID = 32767
        g_WriteMessageID = 32767
        Run(Form.AutoCheck)
        Assert.Equal("自动验证成功", Ui(Function() Form.Text1.Text))
        Assert.Equal({"0.000 0.000", "10.000 10.000", "20.000 20.000"}, {Column(Function(f) f.AQ_M_0), Column(Function(f) f.AQ_M_10), Column(Function(f) f.AQ_M_20)})
        Assert.True(Ui(Function() Form.AutoCheck.Enabled))
    End Sub

    <Theory, InlineData(0), InlineData(1)>
    Public Sub AutoCheckOfVoltageFillsTheThreePoints(ByVal link As Integer)
        Open(link)
        Confirm(Function() Form.SetVStyle)
        Run(Form.SetVAutoCheck)
        Assert.Equal("自动验证成功", Ui(Function() Form.Text1.Text))
        Assert.Equal({"0.000 0.000", "10.000 10.000", "20.000 20.000"}, {Column(Function(f) f.AQ_V_0), Column(Function(f) f.AQ_V_10), Column(Function(f) f.AQ_V_20)})
    End Sub

    <Theory, InlineData(0), InlineData(1)>
    Public Sub DQAutoCheckReadsTheOnAndOffState(ByVal link As Integer)
        Open(link)
        Confirm(Function() Form.SetDQStyle)
        UiAsync(Sub() Form.DQAutoCheck.PerformClick())
        ' This click goes through UiAsync, and the wait is on the status text for up to 30 seconds
        ' rather than on the queue.
        Assert.True(WaitFor(Function() Form.Text1.Text = "自动验证成功", 30))
        Assert.Equal({"20.000 20.000", "0.000 0.000"}, {Column(Function(f) f.AQ_F_0), Column(Function(f) f.AQ_T_0)})
        Assert.True(White(Function(f) f.AQ_F_0, Function(f) f.AQ_T_0))
    End Sub

    <Theory, InlineData(0), InlineData(1)>
    Public Sub AutoAdjustRecordsAndWritesZeroAndFull(ByVal link As Integer)
        Open(link)
        Confirm(Function() Form.SetMA)
        Run(Form.AutoAdjustM)
        Assert.Equal("自动校准完成", Ui(Function() Form.Text1.Text))
        Assert.Equal({"5.000 5.000", "15.000 15.000"}, {Column(Function(f) f.AQZ_M), Column(Function(f) f.AQF_M)})
        Assert.True(White(Function(f) f.AQZ_M, Function(f) f.AQF_M))
        Confirm(Function() Form.SetVStyle)
        Run(Form.AutoAdjustV)
        Assert.Equal("自动校准完成", Ui(Function() Form.Text1.Text))
        Assert.Equal({"6.000 6.000", "17.000 17.000"}, {Column(Function(f) f.AQZ_V), Column(Function(f) f.AQF_V)})
        ' The coefficients written are what a later read of zero/full shows.
        Ui(Sub() Form.AQZ_V(0).Text = "")
        Confirm(Function() Form.SetVStyle)
        Assert.Equal("6.000", Ui(Function() Form.AQZ_V(0).Text))
    End Sub

    <Fact>
    Public Sub ManualCheckStartsAndStopsReading()
        Open(1, manual:=True)
        Confirm(Function() Form.SetMA)
        Ui(Sub() Form.ManualCheck20mA.PerformClick())
        ' While a manual check is running, the button shows 停止; a second click stops the check and
        ' restores 验证20.
        Assert.Equal("停止", Ui(Function() Form.ManualCheck20mA.Text))
        Assert.True(WaitFor(Function() Form.AQ_M_20(1).Text = "20.000"))
        Assert.Equal("20 20", Column(Function(f) f.txt_AQOut))
        Ui(Sub() Form.ManualCheck20mA.PerformClick())
        Assert.Equal("验证20", Ui(Function() Form.ManualCheck20mA.Text))
        WaitIdle()
        ' Reads are counted once the queue is idle and again 300 ms later. An unchanged count
        ' shows that the stopped check no longer polls the AI (AppId 110).
        Dim reads = DeviceLines.Where(Function(l) l = "read 110/1").Count()
        Thread.Sleep(300)
        Assert.Equal(reads, DeviceLines.Where(Function(l) l = "read 110/1").Count())
    End Sub

    <Fact>
    Public Sub ManualAdjustReadsZeroAndFullPoints()
        Open(0, manual:=True)
        Confirm(Function() Form.SetMA)
        Ui(Sub() Form.ManualAdjustM.PerformClick())
        Assert.True(WaitFor(Function() Form.AQZ_M(0).Text = "5.000" And Form.AQZ_M(1).Text = "5.000"))
        Ui(Sub() Form.ManualAdjustM.PerformClick())
        Assert.Equal("校准零点", Ui(Function() Form.ManualAdjustM.Text))
        WaitIdle()
        Ui(Sub() Form.ManualAdjustMF.PerformClick())
        Assert.True(WaitFor(Function() Form.AQF_M(1).Text = "15.000"))
        Ui(Sub() Form.ManualAdjustMF.PerformClick())
        WaitIdle()
    End Sub

    <Fact>
    Public Sub WriteTFSendsTheTypedZeroAndFull()
        Open(1, manual:=True)
        Confirm(Function() Form.SetMA)
        Dim sent = DeviceLines.Count
        Ui(Sub()
               Form.AQF_M(0).Text = "15.5"
               Form.AQF_M(1).Text = "16"
               Form.AQZ_M(0).Text = "5"
               Form.AQZ_M(1).Text = "4.5"
           End Sub)
        Run(Form.WriteTFM)
        ' The prefix "write 10003/18: " is 16 characters long, so Substring(16, 8) keeps the
        ' sub-command byte and the two coefficient bytes.
        Dim lines = DeviceLines.Skip(sent).Where(Function(l) l.StartsWith("write 10003/18")).Select(Function(l) l.Substring(16, 8)).ToArray()
        ' Sub-commands 1, 3, 0 and 2 are full 0, full 1, zero 0 and zero 1. The bytes are read low
        ' byte first, for example 23-0F = 0x0F23 = 3875 = 15.5 × 250 and 65-04 = 1125 = 4.5 × 250,
        ' so the current coefficients count 250 per mA.
        Assert.Equal({"01-23-0F", "03-A0-0F", "00-E2-04", "02-65-04"}, lines)
        Confirm(Function() Form.SetVStyle)
        sent = DeviceLines.Count
        Ui(Sub()
               Form.AQF_V(0).Text = "17"
               Form.AQF_V(1).Text = "17.5"
               Form.AQZ_V(0).Text = "6"
               Form.AQZ_V(1).Text = "6"
           End Sub)
        Run(Form.WriteTFV)
        lines = DeviceLines.Skip(sent).Where(Function(l) l.StartsWith("write 10003/18")).Select(Function(l) l.Substring(16, 8)).ToArray()
        ' The voltage coefficients count 1000 per V, for example 68-42 = 0x4268 = 17000 for 17 and
        ' 70-17 = 6000 for 6.
        Assert.Equal({"01-68-42", "03-5C-44", "00-70-17", "02-70-17"}, lines)
    End Sub

    <Fact>
    Public Sub AutoManualSwitchEnablesOneSetOfButtons()
        Open(1)
        ' The three values are, in order, the auto check, the manual check and the write of
        ' voltage zero/full; auto mode enables only the first.
        Assert.Equal({True, False, False}, Ui(Function() New Boolean() {Form.AutoCheck.Enabled, Form.ManualCheckM.Enabled, Form.WriteTFV.Enabled}))
        Ui(Sub() Form.AutoManual(1).Checked = True)
        Assert.Equal({False, True, True}, Ui(Function() New Boolean() {Form.AutoCheck.Enabled, Form.ManualCheckM.Enabled, Form.WriteTFV.Enabled}))
        Assert.True(Ui(Function() g_ManualCheck And Not g_AutoCheck))
    End Sub

    <Fact>
    Public Sub AutoCheckRefusedUntilCurrentTypeIsSet()
        Open(1)
        Confirm(Function() Form.SetVStyle)
        ' Messages is cleared so that Contains can match only the refusal raised by this click.
        Messages.Clear()
        UiAsync(Sub() Form.AutoCheck.PerformClick())
        Assert.True(WaitFor(Function() Messages.Contains("请先设置电流型!")))
        ' ControlVar 0 means the queue is empty, so the refused click queued no command.
        Assert.Equal(0, Ui(Function() g_CommVar.ControlVar))
    End Sub
End Class
