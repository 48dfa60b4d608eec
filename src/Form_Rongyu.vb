' Shows and edits a device's redundancy settings, held as a 211-byte record. The Load handler
' fills the combo boxes, and the read and write buttons only queue a command code in g_CommVar.
' OnReadRongyu decodes a received record into the controls, and WriteRongyu encodes the controls
' back and sends bytes 3–210. Both use one layout: bytes 3–6 hold enable, type, role and priority,
' bytes 7 and 11 start two 4-byte keep-area masks, and 16 sub-bus blocks of 12 bytes start at byte
' 19. Form1.optComm(0) chooses between two buffer pairs, and errors in either routine are appended
' to a log file.
Option Strict Off
Option Explicit On
Partial Friend Class Form_Rongyu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each combo's selected index is stored directly as a record byte, so the item order must stay
    ''' matched to the numbering used in the record.
    ''' </summary>
    Public WithEvents ck_rongyu As System.Windows.Forms.CheckBox
    Public WithEvents cb_rongyuLevel As System.Windows.Forms.ComboBox
    Public WithEvents cb_rongyuRole As System.Windows.Forms.ComboBox
    Public WithEvents cb_rongyuType As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Index 0 is selected in every combo, so a fresh form written unchanged produces zero fields
    ''' and cleared flag bits.
    ''' </summary>
    Private Sub Form_Rongyu_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim I As Short

        cb_rongyuType.Items.Clear()
        cb_rongyuType.Items.Add("未定义")
        cb_rongyuType.Items.Add("串口冗余系统")
        cb_rongyuType.Items.Add("以太网冗余系统")
        cb_rongyuType.SelectedIndex = 0

        cb_rongyuRole.Items.Clear()
        cb_rongyuRole.Items.Add("未定义")
        cb_rongyuRole.Items.Add("活动设备")
        cb_rongyuRole.Items.Add("备份设备")
        cb_rongyuRole.SelectedIndex = 0

        cb_rongyuLevel.Items.Clear()
        cb_rongyuLevel.Items.Add("0")
        cb_rongyuLevel.Items.Add("1")
        cb_rongyuLevel.Items.Add("2")
        cb_rongyuLevel.Items.Add("3")
        cb_rongyuLevel.SelectedIndex = 0
        ' Sixteen rows, one per 12-byte sub-bus block; in the aliveS and deadS combos index 0
        ' leaves the port flag clear, while items 1 and 2 decide whether WriteRongyu also sets a
        ' port bit.
        For I = 0 To 15
            cb_enabled(I).Items.Clear()
            cb_enabled(I).Items.Add("不使能")
            cb_enabled(I).Items.Add("使能")
            cb_enabled(I).SelectedIndex = 0
            cb_aliveS(I).Items.Clear()
            cb_aliveS(I).Items.Add("不使能")
            cb_aliveS(I).Items.Add("COM1")
            cb_aliveS(I).Items.Add("COM2")
            cb_aliveS(I).SelectedIndex = 0
            cb_aliveZ(I).Items.Clear()
            cb_aliveZ(I).Items.Add("不使能")
            cb_aliveZ(I).Items.Add("使能")
            cb_aliveZ(I).SelectedIndex = 0
            cb_deadS(I).Items.Clear()
            cb_deadS(I).Items.Add("不使能")
            cb_deadS(I).Items.Add("COM1")
            cb_deadS(I).Items.Add("COM2")
            cb_deadS(I).SelectedIndex = 0
            cb_deadZ(I).Items.Clear()
            cb_deadZ(I).Items.Add("不使能")
            cb_deadZ(I).Items.Add("使能")
            cb_deadZ(I).SelectedIndex = 0
        Next I

        ' An unchecked box is written as a 1 bit ("keep same"), so the loaded default is every
        ' mask bit set.
        For I = 0 To 22
            ch_keepArea0(I).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next I

        For I = 0 To 14
            ch_keepArea1(I).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next I

    End Sub

    ''' <summary>
    ''' Unchecks all 38 keep-area boxes, which sets every mask bit on the next write.
    ''' </summary>
    Private Sub bt_selNone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_selNone.Click
        Dim I As Short

        For I = 0 To 22
            ch_keepArea0(I).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next I

        For I = 0 To 14
            ch_keepArea1(I).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next I

    End Sub

    ''' <summary>
    ''' Checks all boxes, which clears every mask bit (synchronised) on the next write.
    ''' </summary>
    Private Sub by_selAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles by_selAll.Click
        Dim I As Short

        For I = 0 To 22
            ch_keepArea0(I).CheckState = System.Windows.Forms.CheckState.Checked
        Next I

        For I = 0 To 14
            ch_keepArea1(I).CheckState = System.Windows.Forms.CheckState.Checked
        Next I

    End Sub

    ''' <summary>
    ''' Only queues command code &amp;H49 by incrementing g_CommVar.ControlVar and storing the code
    ''' at that new index; both branches do the same, and if neither option is checked nothing is
    ''' queued.
    ''' </summary>
    Public Sub bt_readRongyu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_readRongyu.Click
        '冗余设置
        '发送读指令
        If Form1.optComm(0).Checked Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = &H49
        ElseIf Form1.optComm(1).Checked Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = &H49
        End If
    End Sub

    ''' <summary>
    ''' Queues code &amp;H4A the same way; the record itself is built and sent by WriteRongyu.
    ''' </summary>
    Private Sub bt_writeRongyu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_writeRongyu.Click
        '发送冗余设置指令
        If Form1.optComm(0).Checked Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = &H4A
        ElseIf Form1.optComm(1).Checked Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = &H4A
        End If
    End Sub

    ''' <summary>
    ''' Decodes the record field by field; a byte outside a combo's range (for example type 3 with
    ''' only three items) throws on the SelectedIndex assignment, jumps to ErrHandler and leaves the
    ''' later controls unchanged.
    ''' </summary>
    Public Sub OnReadRongyu()

        Dim i As Integer, tmp1 As Short, tmp2 As Short
        Dim tmp_replace(210) As Byte
        Dim tmp As Byte

        On Error GoTo ErrHandler

        '拷贝帧数据到缓存
        If Form1.optComm(0).Checked Then
            ' Serial data is read from StrBuf index 0, while the other path starts 9 bytes into
            ' g_ReceiveData; 211 bytes are copied from that offset in both cases.
            CopyMemoryByte(tmp_replace(0), g_CrcData.StrBuf(0), 211)
        Else
            CopyMemoryByte(tmp_replace(0), g_ReceiveData(9), 211)
        End If

        ' The raw byte is used as a CheckState, so 0, 1 and 2 map to unchecked, checked and
        ' indeterminate.
        ck_rongyu.CheckState = tmp_replace(3)             '冗余功能使能

        cb_rongyuType.SelectedIndex = tmp_replace(4)      '冗余方式

        cb_rongyuRole.SelectedIndex = tmp_replace(5)      '冗余角色

        cb_rongyuLevel.SelectedIndex = tmp_replace(6)     '冗余优先级

        ' Bytes 7–10 form one 32-bit mask in which a set bit shows as unchecked; mask 5 unchecks
        ' boxes 0 and 2 and checks the rest, and bits above 22 are ignored.
        CopyMemoryInt(i, tmp_replace(7), 4)

        For tmp1 = 0 To 22                                '0区 CPU
            If i And (2 ^ tmp1) Then
                ch_keepArea0(tmp1).CheckState = System.Windows.Forms.CheckState.Unchecked     '0区遥控操作 保持相同
            Else
                ch_keepArea0(tmp1).CheckState = System.Windows.Forms.CheckState.Checked       '0区遥控操作 同步
            End If
        Next tmp1

        ' Bytes 11–14 are decoded the same way for the 15 area-1 boxes; bits above 14 are ignored.
        CopyMemoryInt(i, tmp_replace(11), 4)

        For tmp1 = 0 To 14                                '1区 DSP
            If i And (2 ^ tmp1) Then
                ch_keepArea1(tmp1).CheckState = System.Windows.Forms.CheckState.Unchecked     '1区遥控操作 保持相同
            Else
                ch_keepArea1(tmp1).CheckState = System.Windows.Forms.CheckState.Checked       '1区遥控操作 同步
            End If
        Next tmp1

        ' Block k spans bytes 19+12k to 30+12k: a flag byte, a port byte, then three 16-bit
        ' values; for k=2 the flags are at byte 43 and the address at bytes 49–50.
        For tmp1 = 0 To 15

            If tmp_replace(19 + tmp1 * 12) And &H1 Then
                cb_enabled(tmp1).SelectedIndex = 1              '使能
            Else
                cb_enabled(tmp1).SelectedIndex = 0              '不使能
            End If

            ' The port byte is read only when flag &H2 is set; port bit &H1 selects item 2, and
            ' its absence selects item 1.
            If tmp_replace(19 + tmp1 * 12) And &H2 Then         '活动口
                tmp = tmp_replace(20 + tmp1 * 12)
                If tmp And &H1 Then                             '活动口 冗余口是COM1
                    cb_aliveS(tmp1).SelectedIndex = 2
                Else                                            '活动口 冗余口是COM0
                    cb_aliveS(tmp1).SelectedIndex = 1
                End If
            Else
                cb_aliveS(tmp1).SelectedIndex = 0
            End If

            If tmp_replace(19 + tmp1 * 12) And &H4 Then
                cb_aliveZ(tmp1).SelectedIndex = 1               '活动子总 使能
            Else
                cb_aliveZ(tmp1).SelectedIndex = 0               '活动子总 不使能
            End If

            ' The standby port follows the same scheme, using flag &H8 and port bit &H10.
            If tmp_replace(19 + tmp1 * 12) And &H8 Then         '备用口
                tmp = tmp_replace(20 + tmp1 * 12)
                If tmp And &H10 Then                            '备用口 冗余口是COM1
                    cb_deadS(tmp1).SelectedIndex = 2
                Else                                            '备用口 冗余口是COM0
                    cb_deadS(tmp1).SelectedIndex = 1
                End If
            Else
                cb_deadS(tmp1).SelectedIndex = 0
            End If

            If tmp_replace(19 + tmp1 * 12) And &H10 Then
                cb_deadZ(tmp1).SelectedIndex = 1                '备用子总 使能
            Else
                cb_deadZ(tmp1).SelectedIndex = 0                '备用子总 不使能
            End If

            ' The three shorts are shown as signed decimal text; Trim$ removes the leading space
            ' that Str$ adds to non-negative numbers.
            CopyMemoryShort(tmp2, tmp_replace(21 + tmp1 * 12), 2)
            txt_maxError(tmp1).Text = Trim$(Str$(tmp2))         '最大数据误码率

            CopyMemoryShort(tmp2, tmp_replace(23 + tmp1 * 12), 2)
            txt_switchTime(tmp1).Text = Trim$(Str$(tmp2))       '最大通讯中断错误

            CopyMemoryShort(tmp2, tmp_replace(25 + tmp1 * 12), 2)
            txt_rongyuAddr(tmp1).Text = Trim$(Str$(tmp2))       '冗余目标单元地址

        Next tmp1

Exit Sub

' Appends one line of quoted fields holding a timestamp, a fixed label, the error text, a fixed
' tag and the application title; the read path shows no message.
ErrHandler:  '  错误处理
        Dim nFileNum As Short
        nFileNum = FreeFile()
        FileOpen(nFileNum, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(nFileNum, Chr(34) & Microsoft.VisualBasic.Compatibility.VB6.Support.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "DistributeVoltMeas(Form1)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(nFileNum)

    End Sub

    ''' <summary>
    ''' Builds the record in the same layout OnReadRongyu decodes, then sends bytes 3–210; a
    ''' conversion error while building aborts before anything is sent.
    ''' </summary>
    Sub WriteRongyu()

        Dim tmp1 As Short, tmp2 As Integer, tmp3 As Short
        Dim tmp_replace(210) As Byte

        On Error GoTo ErrHandler

        ' Each check state or selected index is stored as its raw numeric value, the inverse of
        ' the read path.
        tmp_replace(3) = ck_rongyu.CheckState                               '冗余功能使能控制

        tmp_replace(4) = cb_rongyuType.SelectedIndex                        '冗余方式设置

        tmp_replace(5) = cb_rongyuRole.SelectedIndex                        '冗余角色设置

        tmp_replace(6) = cb_rongyuLevel.SelectedIndex                       '冗余优先级设置

        tmp2 = 0
        ' 2 ^ tmp1 yields a Double that Option Strict Off converts back into the Integer; with
        ' boxes 1 and 3 unchecked the mask is 2 + 8 = 10.
        For tmp1 = 0 To 22                                                  '0区设置 冗余时保持相同的遥控操作选择 1 保持相同 0 同步操作
            If ch_keepArea0(tmp1).CheckState = System.Windows.Forms.CheckState.Unchecked Then
                tmp2 = tmp2 + 2 ^ tmp1
            End If
        Next tmp1
        CopyMemoryIntToByte(tmp_replace(7), tmp2, 4)

        tmp2 = 0

        For tmp1 = 0 To 14                                                  '1区设置 冗余时保持相同的遥控操作选择 1 保持相同 0 同步操作
            If ch_keepArea1(tmp1).CheckState = System.Windows.Forms.CheckState.Unchecked Then
                tmp2 = tmp2 + 2 ^ tmp1
            End If
        Next tmp1
        CopyMemoryIntToByte(tmp_replace(11), tmp2, 4)

        tmp2 = 0
        tmp3 = 0

        For tmp1 = 0 To 15                                                  '子总设置

            ' Both bytes are zeroed before flags are added, so each block is rebuilt from the
            ' controls alone; adding works because each bit is added at most once.
            tmp_replace(19 + tmp1 * 12) = 0

            tmp_replace(20 + tmp1 * 12) = 0

            If cb_enabled(tmp1).SelectedIndex = 1 Then                                     '子总使能
                tmp_replace(19 + tmp1 * 12) = tmp_replace(19 + tmp1 * 12) + &H1
            End If

            ' Item 1 sets only flag &H2, while item 2 also sets port bit &H1, matching the read
            ' decoding.
            If cb_aliveS(tmp1).SelectedIndex = 1 Then                                      '活动子总 冗余口是COM0
                tmp_replace(19 + tmp1 * 12) = tmp_replace(19 + tmp1 * 12) + &H2
            ElseIf cb_aliveS(tmp1).SelectedIndex = 2 Then                                  '活动子总 冗余口是COM1
                tmp_replace(19 + tmp1 * 12) = tmp_replace(19 + tmp1 * 12) + &H2
                tmp_replace(20 + tmp1 * 12) = tmp_replace(20 + tmp1 * 12) + &H1
            End If

            If cb_aliveZ(tmp1).SelectedIndex = 1 Then                                      '活动子总通信总线
                tmp_replace(19 + tmp1 * 12) = tmp_replace(19 + tmp1 * 12) + &H4
            End If

            ' Same scheme for the standby port, using flag &H8 and port bit &H10.
            If cb_deadS(tmp1).SelectedIndex = 1 Then                                       '备用子总 冗余口是COM0
                tmp_replace(19 + tmp1 * 12) = tmp_replace(19 + tmp1 * 12) + &H8
            ElseIf cb_deadS(tmp1).SelectedIndex = 2 Then                                   '备用子总 冗余口是COM1
                tmp_replace(19 + tmp1 * 12) = tmp_replace(19 + tmp1 * 12) + &H8
                tmp_replace(20 + tmp1 * 12) = tmp_replace(20 + tmp1 * 12) + &H10
            End If

            If cb_deadZ(tmp1).SelectedIndex = 1 Then                                       '备用子总通信总线
                tmp_replace(19 + tmp1 * 12) = tmp_replace(19 + tmp1 * 12) + &H10
            End If

            ' The implicit text-to-Short conversion throws on empty or non-numeric text, or on
            ' values outside -32768 to 32767, sending control to ErrHandler before anything is
            ' sent.
            tmp3 = txt_maxError(tmp1).Text
            CopyMemoryToByte(tmp_replace(21 + tmp1 * 12), tmp3, 2)

            tmp3 = txt_switchTime(tmp1).Text
            CopyMemoryToByte(tmp_replace(23 + tmp1 * 12), tmp3, 2)

            tmp3 = txt_rongyuAddr(tmp1).Text
            CopyMemoryToByte(tmp_replace(25 + tmp1 * 12), tmp3, 2)

        Next tmp1

        '发送设置冗余指令
        If Form1.optComm(0).Checked Then
            ' This builds a 215-byte serial frame in which byte 2 carries &H47 and bytes 3–210 the
            ' payload; ReceiveStrLen is set to 7 before SendCommand runs.
            g_CommVar.TrsCmdLen = &HD7
            g_CommVar.ReceiveStrLen = 7

            ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
            g_CrcData.StrBuf(2) = &H47
            CopyMemoryByte(g_CrcData.StrBuf(3), tmp_replace(3), 208)

            Call Form1.SendCommand()
        Else
            ' The other path passes the same 208 payload bytes through g_WriteData, starting at
            ' index 0, to Form1.WriteCmd.
            ReDim g_WriteData(207)
            CopyMemoryByte(g_WriteData(0), tmp_replace(3), 208)
            Form1.WriteCmd()
        End If

        Exit Sub

' Logs like the read handler, then also tells the user the write failed, with the error text.
ErrHandler:  '  错误处理
        Dim nFileNum As Short
        nFileNum = FreeFile()
        FileOpen(nFileNum, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(nFileNum, Chr(34) & Microsoft.VisualBasic.Compatibility.VB6.Support.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "DistributeVoltMeas(Form1)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(nFileNum)
        MsgBox("冗余设置写入失败：" & Err.Description, MsgBoxStyle.Exclamation)

    End Sub

End Class
