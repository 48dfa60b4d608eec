''' <summary>Form1 opens each window and its Load runs.</summary>
<Collection("App")>
Public Class WindowTests
    <Fact>
    Public Sub EachWindowOpensFromForm1WithoutLoggedError()
        ' The log line count is compared at the end: opening all the windows must log nothing.
        Dim before = LogLines().Length
        Ui(Sub() MainForm.cmdCtrl.PerformClick())
        ' Each check reads an item or label that the window's Load fills, showing Load ran. For
        ' example, the Form_SM labels run from SMD256 at index 0 to SMD510 at index 127, two
        ' apart.
        Assert.Equal("停止", Ui(Function() Forms.Form_Ctrl.cb_Run.Items(0)))
        Assert.Equal(3, Ui(Function() Forms.Form_Ctrl.cb_writeFBD.Items.Count))
        Ui(Sub() MainForm.cmdSM.PerformClick())
        Assert.Equal("SMD256", Ui(Function() Forms.Form_SM.lb_sm(0).Text))
        Assert.Equal("SMD510", Ui(Function() Forms.Form_SM.lb_sm(127).Text))
        Ui(Sub() MainForm.cmdRongyu.PerformClick())
        Assert.Equal("COM2", Ui(Function() Forms.Form_Rongyu.cb_aliveS(15).Items(2)))
        Ui(Sub() MainForm.cmdResend.PerformClick())
        Assert.Equal(21, Ui(Function() Forms.Form_Resend.cb_resendCount.Items.Count))
        Ui(Sub() MainForm.cmdZigBee.PerformClick())
        Assert.Equal("端点设备", Ui(Function() Forms.Form_ZigBee.Combo_zlogic.Items(2)))
        Ui(Sub() MainForm.cmdHighInOut.PerformClick())
        Assert.True(Ui(Function() Forms.Form_HighInOut.Visible))
        Ui(Sub() MainForm.cmdResume.PerformClick())
        Assert.True(Ui(Function() Forms.Form_Resume.Visible))
        ' optComm(1) is checked before Form_AutoCheck opens. The asserts after it expect g_bCOM
        ' False and g_bFromAQ True.
        Ui(Sub() MainForm.optComm(1).Checked = True)
        Ui(Sub() MainForm.cmdAutoCheck.PerformClick())
        Assert.Equal("电流输出", Ui(Function() Forms.Form_AutoCheck.cbAQType(0).Items(1)))
        Assert.False(Ui(Function() g_bCOM))
        Assert.True(Ui(Function() g_bFromAQ))
        WaitIdle()
        Ui(Sub() Forms.Form_AutoCheck.Close())
        Ui(Sub() MainForm.cmdSlaveInfo.PerformClick())
        Assert.Equal("PEC7000", Ui(Function() Forms.SlaveInfoForm.ComboSlave(3).Items(7)))
        ' SlaveInfoForm keeps Form1 disabled until Command2 closes it.
        Assert.False(Ui(Function() MainForm.Enabled))
        Ui(Sub() Forms.SlaveInfoForm.Command2.PerformClick())
        Assert.True(Ui(Function() MainForm.Enabled))
        Assert.Equal(before, LogLines().Length)
        WaitIdle(10)
    End Sub
End Class
