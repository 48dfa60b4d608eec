''' <summary>Form_Resend: the 20 resend groups reach the device and come back.</summary>
<Collection("App")>
Public Class ResendTests
    <Fact>
    Public Sub TableWrittenInAllGroupsIsReadBack()
        UseLink(1)
        Dim form = Ui(Function() Forms.Form_Resend)
        ' Builds one string from the resend count and the twelve fields of all 20 groups, so one
        ' comparison covers the whole table.
        Dim state As Func(Of String) = Function() form.cb_resendCount.SelectedIndex & ":" & String.Join(";", Enumerable.Range(0, 20).Select(Function(i) String.Join(" ",
                form.cb_protocolS(i).SelectedIndex, form.cb_infS(i).SelectedIndex, form.cb_protocolD(i).SelectedIndex, form.cb_infD(i).SelectedIndex,
                form.txt_serialS(i).Text, form.txt_ipS0(i).Text, form.txt_ipS3(i).Text, form.txt_portS(i).Text,
                form.txt_serialD(i).Text, form.txt_ipD1(i).Text, form.txt_ipD2(i).Text, form.txt_portD(i).Text)))
        Ui(Sub()
               form.Show()
               ' Index 20 is the last of the combo's 21 items.
               form.cb_resendCount.SelectedIndex = 20
               For i = 0 To 19
                   ' i, i+1 and i+2 Mod 3 give protocolS, infS and protocolD three different
                   ' indices in each group. A swap between them in the transfer would show.
                   form.cb_protocolS(i).SelectedIndex = i Mod 3
                   form.cb_infS(i).SelectedIndex = (i + 1) Mod 3
                   form.cb_protocolD(i).SelectedIndex = (i + 2) Mod 3
                   form.cb_infD(i).SelectedIndex = i Mod 3
                   form.txt_serialS(i).Text = CStr(i + 1)
                   form.txt_ipS0(i).Text = "192"
                   form.txt_ipS3(i).Text = CStr(i + 10)
                   form.txt_portS(i).Text = CStr(50000 + i)
                   ' Serial addresses run 0, -1, ..., -19 and txt_ipD2 runs 255 down to 236, so
                   ' zero, negative and top values are all sent.
                   form.txt_serialD(i).Text = CStr(-i)
                   form.txt_ipD1(i).Text = "168"
                   form.txt_ipD2(i).Text = CStr(255 - i)
                   form.txt_portD(i).Text = CStr(502 + i)
               Next
           End Sub)
        Dim written = Ui(state)
        Run(form.bt_writeResend)
        Ui(Sub()
               ' The window is closed and fetched again and must differ from the written state
               ' before the read, so the read alone has to restore it.
               form.Close()
               form = Forms.Form_Resend
               form.Show()
           End Sub)
        Assert.NotEqual(written, Ui(state))
        Run(form.bt_readResend)
        Assert.Equal(written, Ui(state))
    End Sub

    <Fact>
    Public Sub InterfaceListShowsAddressOrIPBoxesAndSlaveButtonOpensTable()
        Dim form = Ui(Function() Forms.Form_Resend)
        Ui(Sub()
               form.Show()
               ' Index 2 on cb_infD(7) is expected to show the IP and port boxes and hide the
               ' serial box. Index 1 on cb_infS(7) shows its serial box instead of the IP boxes.
               ' Group 6 is left untouched and keeps its serial box.
               form.cb_infD(7).SelectedIndex = 2
               form.cb_infS(7).SelectedIndex = 1
           End Sub)
        Assert.Equal({True, True, False, False, True, True}, Ui(Function() New Boolean() {form.txt_ipD0(7).Visible, form.txt_portD(7).Visible, form.txt_serialD(7).Visible, form.txt_ipS2(7).Visible, form.txt_serialS(7).Visible, form.txt_serialD(6).Visible}))
        Ui(Sub() form.cb_infD(7).SelectedIndex = 0)
        Assert.Equal({False, False, True}, Ui(Function() New Boolean() {form.txt_ipD3(7).Visible, form.txt_portD(7).Visible, form.txt_serialD(7).Visible}))
        Ui(Sub() form.bt_resendSlave.PerformClick())
        Assert.True(Ui(Function() Forms.Form_Resend_Slave.Visible))
    End Sub
End Class
