''' <summary>Form_ZigBee, Form_Resume and Form_HighInOut reach the device through Form1.</summary>
<Collection("App")>
Public Class ZigBeeResumeHighSpeedTests
    ''' <summary>
    ''' Joins every field the window shows into one space-separated string. The 16 check boxes add
    ''' one state digit each, and the eight AC/EXPAN pairs are joined as A/B.
    ''' </summary>
    Private Shared Function Shown(ByVal form As Form_ZigBee) As String
        Return String.Join(" ", form.Combo_zlogic.SelectedIndex, form.Combo_Nettype.SelectedIndex, form.Text_DNO.Text, form.Zigbee_Enable.CheckState, form.Text_ChainAddr.Text,
            String.Join("", Enumerable.Range(0, 16).Select(Function(i) form.Check1(i).CheckState)),
            String.Join(",", Enumerable.Range(0, 8).Select(Function(i) form.txt_AC(i).Text & "/" & form.txt_EXPAN(i).Text)))
    End Function

    <Theory, InlineData(0), InlineData(1)>
    Public Sub ZigBeeValuesWrittenAreReadBackIntoTheWindow(ByVal link As Integer)
        UseLink(link)
        Dim form = Ui(Function() Forms.Form_ZigBee)
        Run(MainForm.cmdZigBee)
        Assert.True(Ui(Function() form.Cmd_WritezParam.Enabled))
        Ui(Sub()
               form.Combo_zlogic.SelectedIndex = 2
               ' 4 + link makes the network type differ between the two cases.
               form.Combo_Nettype.SelectedIndex = 4 + link
               form.Text_DNO.Text = "60000"
               form.Zigbee_Enable.Checked = True
               form.Text_ChainAddr.Text = "200"
               form.Check1(0).Checked = True
               form.Check1(15).Checked = True
               For i = 0 To 7
                   ' Gives hex strings A0, A3, ... B5 on link 0 and one higher on link 1. All are
                   ' nonzero valid hex, so the MAC checks on writing pass.
                   form.txt_AC(i).Text = Hex(&HA0 + i * 3 + link)
                   form.txt_EXPAN(i).Text = Hex(&H10 + i)
               Next
           End Sub)
        Dim written = Ui(Function() Shown(form))
        Run(form.Cmd_WritezParam)
        ' The window is closed and reopened through cmdZigBee. Equality with the snapshot then
        ' shows the values were restored.
        Ui(Sub() form.Close())
        Run(MainForm.cmdZigBee)
        form = Ui(Function() Forms.Form_ZigBee)
        Assert.Equal(written, Ui(Function() Shown(form)))
    End Sub

    <Fact>
    Public Sub AdvancedParametersAcceptedAreWritten()
        UseLink(1)
        Dim form = Ui(Function() Forms.Form_ZigBee)
        Run(MainForm.cmdZigBee)
        Ui(Sub()
               For i = 0 To 7
                   form.txt_AC(i).Text = "1"
                   form.txt_EXPAN(i).Text = "2"
               Next
           End Sub)
        ' Clicked without waiting for it to finish. The dialog is then awaited, filled and
        ' confirmed with cmdOK.
        UiAsync(Sub() form.Cmd_Advance.PerformClick())
        Assert.True(WaitFor(Function() Forms.ZigbeeAdvanceParam.Visible))
        Ui(Sub()
               Dim dialog = Forms.ZigbeeAdvanceParam
               dialog.Text1.Text = "40000"
               dialog.Text2.Text = "2"
               dialog.Text3.Text = "3"
               dialog.Text4.Text = "4"
               dialog.cmdOK.PerformClick()
           End Sub)
        WaitIdle()
        ' Zeroing uReadDevice first means the 40000 checked below can only come from the read.
        Ui(Sub() uReadDevice = 0)
        Run(form.Cmd_ReadzParam)
        ' 40000 is above 32767, and uReadDevice is passed through GetUintVal before the
        ' comparison.
        Assert.Equal({40000, 2, 3, 4}, Ui(Function() New Integer() {GetUintVal(uReadDevice), uWriteDevice, uMaxWaitTime, uCheckTime}))
    End Sub

    <Fact>
    Public Sub ZigBeeWriteRefusesZeroMacAndNonHexWithoutQueuing()
        UseLink(1)
        Dim form = Ui(Function() Forms.Form_ZigBee)
        Run(MainForm.cmdZigBee)
        Ui(Sub()
               ' All eight AC boxes hold 0 and all EXPAN boxes hold 1. Each pass then puts a bad
               ' value in txt_AC(0): 0 keeps the address all zero, and G1 is not hex.
               form.Text_DNO.Text = "1"
               For i = 0 To 7
                   form.txt_AC(i).Text = "0"
                   form.txt_EXPAN(i).Text = "1"
               Next
           End Sub)
        WaitIdle()
        For Each bad In {"0", "G1"}
            Ui(Sub() form.txt_AC(0).Text = bad)
            UiAsync(Sub() form.Cmd_WritezParam.PerformClick())
            Assert.True(WaitFor(Function() Messages.Count > 0 AndAlso Messages.Last().Contains(If(bad = "0", "MAC地址不能全为零", "号Mac地址书写错误"))))
            ' ControlVar must stay 0 after each refusal.
            Assert.Equal(0, Ui(Function() g_CommVar.ControlVar))
        Next
    End Sub

    <Fact>
    Public Sub ZigBeeTestIsSentOnTheSerialLink()
        UseLink(0)
        Dim sent = DeviceLines.Count
        Run(MainForm.cmdZigBee)
        Run(Ui(Function() Forms.Form_ZigBee.Cmd_TestZigbee))
        ' This exact line must appear among those the device logged after the count taken above.
        Assert.Contains("write 10002/11: 00", DeviceLines.Skip(sent))
        Assert.Equal("通讯成功", Ui(Function() MainForm.lblStatus.Text))
    End Sub

    <Theory, InlineData(0), InlineData(1)>
    Public Sub ResumeOfControlParametersReadsBackZeros(ByVal link As Integer)
        UseLink(link)
        Dim ctrl = Ui(Function() Forms.Form_Ctrl)
        Dim resumeForm = Ui(Function() Forms.Form_Resume)
        Ui(Sub()
               ctrl.Show()
               TextBoxes(ctrl).ForEach(Sub(b) b.Text = "7")
               resumeForm.Show()
               For i = 0 To 7
                   ' Only Check_SysParam(0) is selected. The test expects that resume to zero
                   ' txt_delayTime and txt_rySlave, which were written as 7 above.
                   resumeForm.Check_SysParam(i).Checked = i = 0
               Next
           End Sub)
        Run(ctrl.bt_writeCtrl)
        Run(ctrl.bt_readCtrl)
        ' Reading 7 first shows the write reached the device, so the later zeros come from the
        ' resume and not from a failed write.
        Assert.Equal("7", Ui(Function() ctrl.txt_delayTime.Text))
        Run(resumeForm.Cmd_ResumeSelect)
        Assert.Equal(1, Ui(Function() g_bParamResume))
        Run(ctrl.bt_readCtrl)
        Assert.Equal({"0", "0"}, Ui(Function() New String() {ctrl.txt_delayTime.Text, ctrl.txt_rySlave.Text}))
    End Sub

    <Fact>
    Public Sub HighSpeedSwitchAndFrequenciesReachTheDevice()
        UseLink(0)
        Dim form = Ui(Function() Forms.Form_HighInOut)
        Dim sent = DeviceLines.Count
        Ui(Sub()
               form.Show()
               form.Ckeck_InAndOut(2).CheckState = CheckState.Checked
           End Sub)
        WaitIdle()
        Assert.Equal("停止DQ6高速输出", Ui(Function() form.Ckeck_InAndOut(2).Text))
        Ui(Sub()
               For i = 0 To 5
                   form.Text5(i).Text = CStr(i * 1000 + 1)
               Next
           End Sub)
        Run(form.Cmd_WriteFre)
        Dim lines = DeviceLines.Skip(sent).ToList()
        ' Six switch bytes, with index 2 set to 01 after Ckeck_InAndOut(2) was checked.
        Assert.Contains("write 10002/8: 00-00-01-00-00-00", lines)
        ' The frequencies 1, 1001, 2001, 3001, 4001 and 5001 are sent as four little-endian bytes
        ' each. For example, 1001 is 0x3E9, giving E9-03-00-00, and 5001 is 0x1389, giving
        ' 89-13-00-00.
        Assert.Contains("write 10002/9: 01-00-00-00-E9-03-00-00-D1-07-00-00-B9-0B-00-00-A1-0F-00-00-89-13-00-00", lines)
    End Sub
End Class
