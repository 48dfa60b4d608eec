''' <summary>SlaveInfoForm: Form1 reads the slave table into it and writes the rows edited.</summary>
<Collection("App")>
Public Class SlaveInfoTests
    <Fact>
    Public Sub EditedRowIsWrittenAndComesBackOnTheRefill()
        UseLink(1)
        Dim form = Ui(Function() Forms.SlaveInfoForm)
        Ui(Sub() MainForm.cmdSlaveInfo.PerformClick())
        ' After the refill, CheckTimer and Command1 are expected off, since nothing has been
        ' changed yet.
        WaitIdle()
        Assert.False(Ui(Function() form.CheckTimer.Enabled Or form.Command1.Enabled))
        Ui(Sub()
               form.txtAddr(3).Text = "17"
               form.ComboSlave(3).SelectedIndex = 7
               form.ComboCommType(3).SelectedIndex = 1
               form.txtScanTime(3).Text = "250"
               form.txtScanNo(3).Text = "4"
           End Sub)
        ' Editing row 3 must flag only that row in g_Change and enable Command1.
        Assert.True(Ui(Function() g_Change(3) And Not g_Change(2) And form.Command1.Enabled))
        Run(form.Command1)
        ' The form is re-enabled once the write and the refill finish. Row 3 then shows the
        ' written values, with indices 7 and 1 appearing as their item texts, and row 4 still
        ' reads 0.
        Assert.True(WaitFor(Function() form.Enabled))
        Assert.Equal({"17", "PEC7000", "ModbusASCII", "250", "4", "0"}, Ui(Function() New String() {form.txtAddr(3).Text, form.ComboSlave(3).Text, form.ComboCommType(3).Text, form.txtScanTime(3).Text, form.txtScanNo(3).Text, form.txtAddr(4).Text}))
        Assert.False(Ui(Function() g_Change(3) Or form.Command1.Enabled))
        Ui(Sub() form.Command2.PerformClick())
        Assert.True(Ui(Function() MainForm.Enabled))
    End Sub

    <Fact>
    Public Sub ReadWithoutDeviceReportsFailureAndGivesForm1Back()
        UseLink(1)
        StopDevice()
        Try
            Ui(Sub() MainForm.cmdSlaveInfo.PerformClick())
            ' Form1 is disabled while the read runs. Without a device, a failure message must
            ' appear within the wait, after which Form1 is enabled again and SlaveInfoForm is
            ' hidden.
            Assert.False(Ui(Function() MainForm.Enabled))
            Assert.True(WaitFor(Function() Messages.Contains("读取从设备信息失败"), 10))
            Assert.True(WaitFor(Function() MainForm.Enabled And Not Forms.SlaveInfoForm.Visible))
            WaitIdle()
        Finally
            StartDevice()
        End Try
    End Sub
End Class
