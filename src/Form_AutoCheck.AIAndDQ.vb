' Builds binary read and write request frames for a networked device and sends them, then turns
' the two-channel readings in each reply into formatted values on the form's check and adjust
' fields. AQ_ReadAI fills a 16-byte read frame from the shared g_AppId, g_ObjId and g_SubIndex and
' sends it on a socket chosen by g_SetWhichType. ReadAIComplete later decodes g_ReceiveData and
' routes the values by the mode flags (auto check, manual check, auto adjust, manual adjust) and
' by the step counters. AQ_WriteDQ sets g_DOState and passes it to Form1.SendCommand, while
' AQ_WriteAQtoDQ sends that state either the same way or wrapped in a write frame built by
' AQ_WriteCmd. Read and write frames use separate message counters, and each routine logs an error
' by appending one quoted line to DUT7000ErrorLog.ini.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form_AutoCheck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The frame layout is fixed, so the length field is always 16 and nothing follows the subindex
    ''' bytes.
    ''' </summary>
    Public Sub AQ_ReadAI() '自动发送指令
        On Error GoTo L0
        Dim Len2Msg As Short
        Dim i As Short
        Dim dataHex As String
        Dim t_temp As Byte
        Dim t_data(1) As Byte
        Dim t_lpData() As Byte

        Len2Msg = 16 '计算报文长度

        ReDim t_lpData(15)
        t_lpData(0) = &HC
        t_lpData(1) = 0
        t_lpData(2) = 0
        t_lpData(3) = 0

        ' Splits the length into a low byte (16 Mod 256 = 16) and a high byte (Fix(16 / 256) = 0),
        ' and ChangeDataOrder then sets the order of the pair in the frame.
        t_temp = Len2Msg Mod 256
        t_data(0) = CByte(t_temp)
        t_temp = Fix(Len2Msg / 256)
        t_data(1) = CByte(t_temp)

        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(4) = t_data(0)
        t_lpData(5) = t_data(1) '报文长度

        ' The read counter runs 0, 1, …, 32767 and then restarts at 0, so consecutive requests
        ' carry distinct IDs until the wrap. It is independent of g_WriteMessageID, which
        ' AQ_WriteCmd uses.
        If g_ReadMessageID = 32767 Then g_ReadMessageID = 0 Else g_ReadMessageID = CShort(g_ReadMessageID + 1)
        If g_ReadMessageID > 65535 Then g_ReadMessageID = 0
        ' Padding to four hex digits lets Mid split the value. For ID &H012C, dataHex is "012C",
        ' so i=0 puts Mid(…,3,2)="2C" in t_data(0) and i=1 puts Mid(…,1,2)="01" in t_data(1), low
        ' byte first before ChangeDataOrder. The ID blocks below use the same pattern.
        dataHex = VB.Right("0000" & Hex(g_ReadMessageID), 4)
        For i = 0 To 1
            t_data(i) = CByte("&H" & Mid(dataHex, 4 - i * 2 - 1, 2))
        Next i
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(6) = t_data(0)
        t_lpData(7) = t_data(1) '报文序列ID

        t_lpData(8) = 0
        t_lpData(9) = 0 '读取结果码

        dataHex = VB.Right("0000" & Hex(g_AppId), 4)
        For i = 0 To 1
            t_data(i) = CByte("&H" & Mid(dataHex, 4 - i * 2 - 1, 2))
        Next i
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(10) = t_data(0)
        t_lpData(11) = t_data(1) '对象ID的应用编号
        dataHex = VB.Right("0000" & Hex(g_ObjId), 4)
        For i = 0 To 1
            t_data(i) = CByte("&H" & Mid(dataHex, 4 - i * 2 - 1, 2))
        Next i
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(12) = t_data(0)
        t_lpData(13) = t_data(1) '对象ID的对象编号
        dataHex = VB.Right("0000" & Hex(g_SubIndex), 4)
        For i = 0 To 1
            t_data(i) = CByte("&H" & Mid(dataHex, 4 - i * 2 - 1, 2))
        Next i
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(14) = t_data(0)
        t_lpData(15) = t_data(1) '对象ID的子索引
        ' The socket depends on g_SetWhichType together with the matching check or adjust type: 1
        ' goes out on SocketM, and 2 or 3 go out on SocketV. Any other combination sends nothing,
        ' although the hex dump below is still built.
        If g_SetWhichType = 1 And (g_CheckType = 1 Or g_AdjustType = 1) Then
            Form1.SocketM.SendData(t_lpData) '发送请求报文
        ElseIf g_SetWhichType = 2 And (g_CheckType = 2 Or g_AdjustType = 2) Then
            Form1.SocketV.SendData(t_lpData) '发送请求报文
        ElseIf g_SetWhichType = 3 And g_CheckType = 3 Then
            Form1.SocketV.SendData(t_lpData) '发送请求报文
        End If
        ' Rebuilds g_DebugPrint as space-separated two-digit hex bytes of the whole frame,
        ' starting "0C 00 00 00 ".
        g_DebugPrint = ""
        For i = 0 To Len2Msg - 1
            g_DebugPrint = g_DebugPrint & VB.Right("00" & Hex(t_lpData(i)), 2) & " "
        Next i
        g_PrintInfo = ""
        Exit Sub
' Any failure above lands here, such as CByte on a bad hex pair or the socket send. It appends a
' timestamp, the error text, the routine name and the application title, then exits without
' retrying.
L0:
        Dim ErrFN As Short
        ErrFN = FreeFile()
        FileOpen(ErrFN, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrFN, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """ReadAI(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(ErrFN)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Only the first mode flag that matches is handled, and the branches differ in where the
    ''' values go and whether AQ_AI_R is queued.
    ''' </summary>
    Private Sub ReadAIComplete() '判断是否发送读取A1的命令
        On Error GoTo L3
        Dim t_ReceiveData(15) As Byte
        Dim AQDataHy As Short

        Dim t_index, t_cnt As Short, t_value As Double
        ' Returns before reading g_ReceiveData, so neither the displays nor CheckMVDQ are updated
        ' while reading is stopped.
        If g_StopReadAI Then Exit Sub
        ' Copies the 16 bytes that start at offset 12 of the reply. Channel 0 is the 16-bit value
        ' at bytes 0–1 and channel 1 the value at bytes 2–3, which is why t_index is t_cnt * 2.
        Call CopyMemoryByte(t_ReceiveData(0), g_ReceiveData(12), 16)

        If g_AutoCheck And g_AutoAdjust = False Then
            For t_cnt = 0 To 1
                ' Shows the current step times 10, e.g. step 2 shows 20.
                txt_AQOut(t_cnt).Text = g_RecordTimes * 10
                t_index = t_cnt * 2
                Call CopyMemoryShort(AQDataHy, t_ReceiveData(t_index), 2)
                t_value = AQDataHy
                ' Scales the signed raw count by 2/1000, e.g. raw 5000 gives 10.000 and raw -50
                ' gives -0.100, shown to three decimals.
                t_value = ((t_value) * 2) / 1000
                If g_CheckType = 1 Then '如果工作类型为模拟量
                    ' Steps 0, 1 and 2 fill the 0, 10 and 20 fields and their global strings. Any
                    ' other step leaves them unchanged.
                    Select Case g_RecordTimes
                        Case 0
                            AQ_M_0(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_M_0_str(t_cnt) = AQ_M_0(t_cnt).Text
                        Case 1
                            AQ_M_10(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_M_10_str(t_cnt) = AQ_M_10(t_cnt).Text
                        Case 2
                            AQ_M_20(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_M_20_str(t_cnt) = AQ_M_20(t_cnt).Text
                    End Select
                ElseIf g_CheckType = 2 Then
                    Select Case g_RecordTimes
                        Case 0
                            AQ_V_0(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_V_0_str(t_cnt) = AQ_V_0(t_cnt).Text
                        Case 1
                            AQ_V_10(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_V_10_str(t_cnt) = AQ_V_10(t_cnt).Text
                        Case 2
                            AQ_V_20(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_V_20_str(t_cnt) = AQ_V_20(t_cnt).Text
                    End Select
                ElseIf g_CheckType = 3 Then
                    ' For check type 3, only steps 0 and 1 are recorded, into the T and F fields.
                    Select Case g_RecordTimes
                        Case 0
                            AQ_T_0(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_T_0_str(t_cnt) = AQ_T_0(t_cnt).Text
                        Case 1
                            AQ_F_0(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_F_0_str(t_cnt) = AQ_F_0(t_cnt).Text
                    End Select
                End If
            Next t_cnt
            ' Only a step-0 reading with the repeat counter below 1 re-enables the three buttons
            ' and reports success. CheckMVDQ runs here and again at the end of the routine.
            If g_RecordTimes = 0 And g_ReadAIWTimes < 1 Then '当采集到为零时停止循环输出，即读到零下电压0.1V，输出10下时，停止递减
                If g_CheckType = 1 Then '电流值变化
                ElseIf g_CheckType = 2 Then
                ElseIf g_CheckType = 3 Then
                End If
                AutoCheck.Enabled = True
                SetVAutoCheck.Enabled = True '自动调整 0.1V 实测 10V 再次可以用：2010.08.06
                DQAutoCheck.Enabled = True
                Text1.Text = "自动验证成功"
                CheckMVDQ() '判断电压输出值是否为零
            End If
            ' Each step-0 reading uses up one repeat. The check below resets g_ReadAIWTimes to 0
            ' once it goes negative or above g_ReadATimes + 1, e.g. when 0 becomes -1.
            If g_RecordTimes = 0 Then '连续读取字数
                g_ReadAIWTimes = g_ReadAIWTimes - 1
            End If
            If g_ReadAIWTimes < 0 Or g_ReadAIWTimes > g_ReadATimes + 1 Then g_ReadAIWTimes = 0 '参数错误
        ElseIf g_ManualCheck And g_AutoAdjust = False And g_ManualAdjust = False Then
            For t_cnt = 0 To 1
                ' The reading is stored under the column with the same index as the counter.
                txt_AQOut(t_cnt).Text = g_RecordManualTimes * 10
                t_index = t_cnt * 2
                Call CopyMemoryShort(AQDataHy, t_ReceiveData(t_index), 2)
                t_value = AQDataHy
                t_value = ((t_value) * 2) / 1000
                If g_CheckType = 1 Then '工作类型为模拟量
                    Select Case g_RecordManualTimes
                        Case 0
                            AQ_M_0(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_M_0_str(t_cnt) = AQ_M_0(t_cnt).Text
                        Case 1
                            AQ_M_10(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_M_10_str(t_cnt) = AQ_M_10(t_cnt).Text
                        Case 2
                            AQ_M_20(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_M_20_str(t_cnt) = AQ_M_20(t_cnt).Text
                    End Select
                ElseIf g_CheckType = 2 Then
                    Select Case g_RecordManualTimes
                        Case 0
                            AQ_V_0(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_V_0_str(t_cnt) = AQ_V_0(t_cnt).Text
                        Case 1
                            AQ_V_10(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_V_10_str(t_cnt) = AQ_V_10(t_cnt).Text
                        Case 2
                            AQ_V_20(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_V_20_str(t_cnt) = AQ_V_20(t_cnt).Text
                    End Select
                ElseIf g_CheckType = 3 Then
                    Select Case g_RecordManualTimes
                        Case 1
                            AQ_F_0(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_F_0_str(t_cnt) = AQ_F_0(t_cnt).Text
                        Case 0
                            AQ_T_0(t_cnt).Text = VB6.Format(t_value, "#0.000")
                            g_AQ_T_0_str(t_cnt) = AQ_T_0(t_cnt).Text
                    End Select
                End If
            Next t_cnt
            ' Advances ControlVar first and then stores AQ_AI_R in that slot of ControlNumber. The
            ' auto-check and auto-adjust branches queue nothing.
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
        ElseIf g_AutoAdjust Then
            For t_cnt = 0 To 1
                t_index = t_cnt * 2
                Call CopyMemoryShort(AQDataHy, t_ReceiveData(t_index), 2)
                t_value = AQDataHy
                t_value = ((t_value) * 2) / 1000
                ' Auto adjust keeps readings only at steps 3 and 5, in g_RecordFstr and
                ' g_RecordTstr, and updates no display.
                If g_AdjustSteps = 3 Then '调整范围的步骤
                    g_RecordFstr(t_cnt) = VB6.Format(t_value, "#0.000")
                End If
                If g_AdjustSteps = 5 Then '调整范围的步骤
                    g_RecordTstr(t_cnt) = VB6.Format(t_value, "#0.000")
                End If
            Next t_cnt
        ElseIf g_ManualAdjust Then
            For t_cnt = 0 To 1
                t_index = t_cnt * 2
                Call CopyMemoryShort(AQDataHy, t_ReceiveData(t_index), 2)
                t_value = AQDataHy
                t_value = ((t_value) * 2) / 1000
                ' Writes to the M or V zero or range field chosen by g_ManualType. An adjust type
                ' other than 1 or 2, or a manual type other than 1 or 2, shows nothing.
                If g_AdjustType = 1 Then '如果工作类型为模拟量
                    If g_ManualType = 1 Then '调零
                        AQZ_M(t_cnt).Text = VB6.Format(t_value, "#0.000")
                    ElseIf g_ManualType = 2 Then '调范围
                        AQF_M(t_cnt).Text = VB6.Format(t_value, "#0.000")
                    End If
                ElseIf g_AdjustType = 2 Then
                    If g_ManualType = 1 Then '调零
                        AQZ_V(t_cnt).Text = VB6.Format(t_value, "#0.000")
                    ElseIf g_ManualType = 2 Then '调范围
                        AQF_V(t_cnt).Text = VB6.Format(t_value, "#0.000")
                    End If
                End If
            Next t_cnt
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
        End If
        ' Runs after every mode branch, and also when no mode flag matched.
        Call CheckMVDQ() '判断电压或者电流输出值是否为零
        Exit Sub
L3:
        Dim ErrFN As Short
        ErrFN = FreeFile()
        FileOpen(ErrFN, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrFN, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """ReadAIComplete(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(ErrFN)
        Exit Sub
    End Sub

    Public Sub AQ_WriteDQ()
        On Error GoTo L0
        Dim i_Var As Byte
        ' Step 1 gives 255 and step 0 gives 0. Any other step leaves i_Var at its default of 0, so
        ' the stored state is 0 as well.
        If (g_AutoCheck And g_RecordTimes = 1) Or (g_ManualCheck And g_RecordManualTimes = 1) Then '自动或者手动开关量IX5为ON
            i_Var = 255
        ElseIf (g_AutoCheck And g_RecordTimes = 0) Or (g_ManualCheck And g_RecordManualTimes = 0) Then '自动或者手动开关量IX5为OFF
            i_Var = 0
        End If
        g_DOState = i_Var
        ' Only bytes 2 (14) and 3 (the state) are set here. The other six bytes of StrBuf stay
        ' zero when Form1.SendCommand is called.
        g_CommVar.TrsCmdLen = 8
        g_CommVar.ReceiveStrLen = 8
        ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
        g_CrcData.StrBuf(2) = 14
        g_CrcData.StrBuf(3) = g_DOState
        Form1.SendCommand()

        Exit Sub
L0:
        Dim ErrFN As Short
        ErrFN = FreeFile()
        FileOpen(ErrFN, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrFN, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """AQ_WriteDQ(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(ErrFN)
        Exit Sub

    End Sub

    Public Sub AQ_WriteAQtoDQ() '通过DI1输出0或者1 到量
        On Error GoTo L0
        ' Uses function byte &H29 when g_bCOM is set and g_SetType is not. Otherwise, when g_bCOM
        ' is off or the check type is 2 or 3, the state goes out as a one-byte write frame. With
        ' g_bCOM and g_SetType both set and check type 1, nothing is sent.
        If g_bCOM And g_SetType = False Then
            g_CommVar.TrsCmdLen = 8
            g_CommVar.ReceiveStrLen = 8
            ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
            g_CrcData.StrBuf(2) = &H29
            g_CrcData.StrBuf(3) = g_DOState
            Form1.SendCommand()
        ElseIf g_bCOM = False Or g_CheckType = 2 Or g_CheckType = 3 Then
            ' g_WriteData must hold the payload before AQ_WriteCmd runs, because its size sets the
            ' frame length.
            ReDim g_WriteData(0)
            g_WriteData(0) = g_DOState
            AQ_WriteCmd()
        End If
        Exit Sub
L0:
        Dim ErrFN As Short
        ErrFN = FreeFile()
        FileOpen(ErrFN, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrFN, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """WriteAQtoDQ(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(ErrFN)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Builds a write frame: an 18-byte header like the read frame plus two zero data-type bytes,
    ''' followed by g_WriteData.
    ''' </summary>
    Public Sub AQ_WriteCmd() '自动发送指令
        On Error GoTo L0
        Dim Len2Msg As Short
        Dim i As Short, t_DataLen As Short
        Dim dataHex As String
        Dim t_temp As Byte
        Dim t_data(1) As Byte
        Dim t_lpData() As Byte
        t_DataLen = 18
        ReDim t_lpData(17)
        t_lpData(0) = &HD
        t_lpData(1) = 0
        t_lpData(2) = 0
        t_lpData(3) = 0
        ' Uses the same wrap rule as the read counter (restart at 0 after 32767), but on its own
        ' counter.
        If g_WriteMessageID = 32767 Then g_WriteMessageID = 0 Else g_WriteMessageID = CShort(g_WriteMessageID + 1)
        If g_WriteMessageID > 65535 Then g_WriteMessageID = 0
        dataHex = VB.Right("0000" & Hex(g_WriteMessageID), 4)
        For i = 0 To 1
            t_data(i) = CByte("&H" & Mid(dataHex, 4 - i * 2 - 1, 2))
        Next i
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(6) = t_data(0)
        t_lpData(7) = t_data(1) '报文序列ID
        t_lpData(8) = 0
        t_lpData(9) = 0
        dataHex = VB.Right("0000" & Hex(g_AppId), 4)
        For i = 0 To 1
            t_data(i) = CByte("&H" & Mid(dataHex, 4 - i * 2 - 1, 2))
        Next i
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(10) = t_data(0)
        t_lpData(11) = t_data(1) '对象ID的应用编号
        dataHex = VB.Right("0000" & Hex(g_ObjId), 4)
        For i = 0 To 1
            t_data(i) = CByte("&H" & Mid(dataHex, 4 - i * 2 - 1, 2))
        Next i
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(12) = t_data(0)
        t_lpData(13) = t_data(1) '对象ID的对象编号
        dataHex = VB.Right("0000" & Hex(g_SubIndex), 4)
        For i = 0 To 1
            t_data(i) = CByte("&H" & Mid(dataHex, 4 - i * 2 - 1, 2))
        Next i
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(14) = t_data(0)
        t_lpData(15) = t_data(1) '对象ID的子索引
        t_lpData(16) = 0
        t_lpData(17) = 0 '数据类型
        ' The length is the 18 header bytes plus every element of g_WriteData. For example, one
        ' state byte gives 19, split into a low byte of 19 and a high byte of 0. It is written
        ' only after the header, once the payload size is known.
        Len2Msg = t_DataLen + UBound(g_WriteData) + 1
        t_temp = Len2Msg Mod 256
        t_data(0) = CByte(t_temp)
        t_temp = Fix(Len2Msg / 256)
        t_data(1) = CByte(t_temp)
        t_data = ChangeDataOrder(t_data) '转换数据顺序
        t_lpData(4) = t_data(0)
        t_lpData(5) = t_data(1) '报文总长度
        ' Grows the frame to its full length while keeping the header, then copies the payload in
        ' from offset 18.
        ReDim Preserve t_lpData(Len2Msg - 1)
        Call CopyMemoryByte(t_lpData(t_DataLen), g_WriteData(0), UBound(g_WriteData) + 1) '设置数据
        ' g_SetType sends one frame on SocketV and is cleared after the send, so the next call
        ' uses wsckR_W unless the flag is set again. If the send raises an error, the jump to L0
        ' skips the reset and the flag stays set.
        If g_SetType = True Then
            Form1.SocketV.SendData(t_lpData) '发送请求报文
            g_SetType = False
        Else
            Form1.wsckR_W.SendData(t_lpData) '发送请求报文
        End If
        ' Rebuilds the same kind of hex dump as AQ_ReadAI, this time over the full frame, payload
        ' included.
        g_DebugPrint = ""
        For i = 0 To Len2Msg - 1
            g_DebugPrint = g_DebugPrint & VB.Right("00" & Hex(t_lpData(i)), 2) & " "
        Next i
        g_PrintInfo = ""
        Exit Sub
L0:
        Dim ErrFN As Short
        ErrFN = FreeFile()
        FileOpen(ErrFN, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrFN, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """WriteCmd(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(ErrFN)
        Exit Sub
    End Sub
End Class
