''' <summary>
''' Form1 sends what the settings windows queue and hands the reply back: values written, cleared
''' and read again come back equal, on the serial and the Ethernet link.
''' </summary>
<Collection("App")>
Public Class LinkTests
    <Theory, InlineData(0), InlineData(1)>
    Public Sub ControlParametersWrittenAreReadBack(ByVal link As Integer)
        ' Both cases run the same steps and assertions; only the link chosen here differs.
        UseLink(link)
        Dim form = Ui(Function() Forms.Form_Ctrl)
        Ui(Sub() form.Show())
        ' txt_fbdCheck and txt_QAQ only show bytes kept from the last read.
        Dim boxes = Ui(Function() TextBoxes(form).Where(Function(b) b.Name <> "txt_fbdCheck" And b.Name <> "txt_QAQ").ToList())
        Ui(Sub()
               For i = 0 To boxes.Count - 1
                   ' Values depend on the link, so the two cases write different numbers: link 0
                   ' gives 1, 2, 3, ... and link 1 gives 51, 52, 53, ... A read that returned the
                   ' other case's data would fail.
                   boxes(i).Text = CStr(link * 50 + i + 1)
               Next
               ' Every combo is moved off index 0 and two check boxes are set. Resetting them
               ' below then leaves the read as the only way back to these values.
               form.cb_Run.SelectedIndex = 1
               form.cb_bandWidth.SelectedIndex = 2
               form.cb_workType.SelectedIndex = 1
               form.ck_dq(13).Checked = True
               form.ck_zigbee(4).Checked = True
           End Sub)
        ' Captured before the write. The boxes are emptied afterwards, so equality later can only
        ' come from the read.
        Dim written = Texts(boxes)
        Run(form.bt_writeCtrl)
        Ui(Sub()
               boxes.ForEach(Sub(b) b.Text = "")
               form.cb_Run.SelectedIndex = 0
               form.cb_bandWidth.SelectedIndex = 0
               form.cb_workType.SelectedIndex = 0
               form.ck_dq(13).Checked = False
               form.ck_zigbee(4).Checked = False
           End Sub)
        Run(form.bt_readCtrl)
        Assert.Equal(written, Texts(boxes))
        Assert.Equal({1, 2, 1}, Ui(Function() New Integer() {form.cb_Run.SelectedIndex, form.cb_bandWidth.SelectedIndex, form.cb_workType.SelectedIndex}))
        ' ck_dq(12) is never checked and must stay off, so a bit landing one position away from
        ' ck_dq(13) would be caught.
        Assert.True(Ui(Function() form.ck_dq(13).Checked And form.ck_zigbee(4).Checked And Not form.ck_dq(12).Checked))
    End Sub

    <Theory, InlineData(0), InlineData(1)>
    Public Sub SMRegistersWrittenAreReadBack(ByVal link As Integer)
        UseLink(link)
        Dim form = Ui(Function() Forms.Form_SM)
        Ui(Sub()
               form.Show()
               For i = 0 To 127
                   ' Values run from -16000000 at i=0 to 15750000 at i=127 in steps of 250000,
                   ' covering negative and large positive numbers. The link is added to the last
                   ' digit so the two cases differ.
                   form.txt_sm(i).Text = CStr(i * 250000 - 16000000 + link)
               Next
           End Sub)
        Run(form.bt_writeSM)
        ' Button1 is expected to reset the boxes. Checking that box 127 shows 0 makes sure the
        ' boxes no longer hold the written values before the read.
        Ui(Sub() form.Button1.PerformClick())
        Assert.Equal("0", Ui(Function() form.txt_sm(127).Text))
        Run(form.bt_readSM)
        For i = 0 To 127
            Assert.Equal(CStr(i * 250000 - 16000000 + link), Ui(Function() form.txt_sm(i).Text))
        Next
    End Sub

    <Theory, InlineData(0), InlineData(1)>
    Public Sub RedundancyWrittenIsReadBack(ByVal link As Integer)
        UseLink(link)
        Dim form = Ui(Function() Forms.Form_Rongyu)
        ' Folds every setting in the window into one comma-separated string: check states, combo
        ' indices and the 16 rows of texts. A single comparison then covers them all.
        Dim state As Func(Of String) = Function() String.Join(",", form.ck_rongyu.CheckState, form.cb_rongyuType.SelectedIndex, form.cb_rongyuRole.SelectedIndex, form.cb_rongyuLevel.SelectedIndex,
                String.Join("", Enumerable.Range(0, 23).Select(Function(i) form.ch_keepArea0(i).CheckState)), String.Join("", Enumerable.Range(0, 15).Select(Function(i) form.ch_keepArea1(i).CheckState)),
                String.Join(";", Enumerable.Range(0, 16).Select(Function(i) String.Join(" ", form.cb_enabled(i).SelectedIndex, form.cb_aliveS(i).SelectedIndex, form.cb_aliveZ(i).SelectedIndex, form.cb_deadS(i).SelectedIndex, form.cb_deadZ(i).SelectedIndex, form.txt_maxError(i).Text, form.txt_switchTime(i).Text, form.txt_rongyuAddr(i).Text))))
        Ui(Sub()
               form.Show()
               form.ck_rongyu.Checked = True
               form.cb_rongyuType.SelectedIndex = 2
               form.cb_rongyuRole.SelectedIndex = 1
               form.cb_rongyuLevel.SelectedIndex = 3
               form.ch_keepArea0(22).Checked = True
               form.ch_keepArea1(3).Checked = True
               For i = 0 To 15
                   form.cb_enabled(i).SelectedIndex = i Mod 2
                   form.cb_aliveS(i).SelectedIndex = i Mod 3
                   ' The column patterns differ: (i\2) Mod 2 gives 0,0,1,1,0,... and (i\4) Mod 2
                   ' gives 0,0,0,0,1,.... Swapping two columns in the transfer would therefore
                   ' change the string.
                   form.cb_aliveZ(i).SelectedIndex = (i \ 2) Mod 2
                   form.cb_deadS(i).SelectedIndex = (i + 1) Mod 3
                   form.cb_deadZ(i).SelectedIndex = (i \ 4) Mod 2
                   form.txt_maxError(i).Text = CStr(i + link)
                   ' Switch times are 0, -1, ... -15, so negative values are written too.
                   form.txt_switchTime(i).Text = CStr(-i)
                   form.txt_rongyuAddr(i).Text = CStr(i * 1000)
               Next
           End Sub)
        Dim written = Ui(state)
        Run(form.bt_writeRongyu)
        Ui(Sub()
               ' Form_Rongyu is closed and fetched again. The result is checked to differ from the
               ' written state before the read, so the read alone must restore it.
               form.Close()
               form = Forms.Form_Rongyu
               form.Show()
           End Sub)
        Assert.NotEqual(written, Ui(state))
        Run(form.bt_readRongyu)
        Assert.Equal(written, Ui(state))
    End Sub

    <Theory, InlineData(0), InlineData(1)>
    Public Sub ResendSlaveTableWrittenIsReadBack(ByVal link As Integer)
        UseLink(link)
        Dim form = Ui(Function() Forms.Form_Resend_Slave)
        Ui(Sub()
               form.Show()
               For i = 0 To 15
                   form.txt_start(i).Text = CStr(i * 100 + link)
                   form.txt_end(i).Text = CStr(i * 100 + 99)
               Next
           End Sub)
        Dim boxes = Ui(Function() TextBoxes(form))
        Dim written = Texts(boxes)
        Run(form.bt_writeSlave)
        Ui(Sub() boxes.ForEach(Sub(b) b.Text = ""))
        Run(form.bt_readSlave)
        Assert.Equal(written, Texts(boxes))
    End Sub

    <Fact>
    Public Sub EmptyControlFieldAbortsTheWriteLogsAndTellsTheUser()
        UseLink(1)
        Dim form = Ui(Function() Forms.Form_Ctrl)
        Ui(Sub()
               form.Show()
               TextBoxes(form).ForEach(Sub(b) b.Text = "1")
               form.txt_rySlave.Text = ""
           End Sub)
        ' Counts are taken before the click. The write must add exactly one log line naming
        ' WriteClock_S(Form1), show one message and send nothing to the device.
        Dim logged = LogLines().Length
        Dim sent = DeviceLines.Count
        Messages.Clear()
        Run(form.bt_writeCtrl)
        Assert.Equal(logged + 1, LogLines().Length)
        Assert.Contains("WriteClock_S(Form1)", LogLines().Last())
        Assert.Equal(1, Messages.Count)
        Assert.Equal(sent, DeviceLines.Count)
    End Sub

    <Fact>
    Public Sub ReadWithoutDeviceReportsTimeoutAndGoesOn()
        UseLink(1)
        StopDevice()
        ' Finally restarts the device even when an assertion fails, so later tests in the App
        ' collection still reach it. The read after it shows the link recovers from the timeout.
        Try
            Run(Ui(Function() Forms.Form_SM.bt_readSM))
            Assert.Equal("通讯超时", Ui(Function() MainForm.lblStatus.Text))
        Finally
            StartDevice()
        End Try
        Run(Ui(Function() Forms.Form_SM.bt_readSM))
        Assert.Equal("通讯成功", Ui(Function() MainForm.lblStatus.Text))
    End Sub
End Class
