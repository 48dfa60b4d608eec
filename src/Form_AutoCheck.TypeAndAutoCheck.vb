' Drives the checking of an analog-output module's current and voltage modes by appending command
' codes to the shared queue g_CommVar.ControlNumber. g_CommVar.ControlVar is the index of the last
' queued entry. The type must be set first: SetMA_Click or SetVStyle_Click records the mode in
' g_SetWhichType (1 for current, 2 for voltage), and AutoCheck_Click and SetVAutoCheck_Click
' refuse to run unless it matches. The two socket handlers parse reply frames from g_ReceiveData
' and match them against the expected message IDs. On a successful match or a failed reply they
' switch Form1.Timer2 off and Form1.Timer1 on. Most handlers append any runtime error as one
' quoted, comma-separated line to a log file.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form_AutoCheck
	Inherits System.Windows.Forms.Form

	Private Sub SetMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SetMA.Click
		
		' Any runtime error jumps to ErrHand, which logs it and ends the handler without
		' rethrowing.
		On Error GoTo ErrHand
		
		' This runs before the confirmation prompt, so answering No still leaves g_AQTypeData
		' reset to a single zeroed element.
		ReDim g_AQTypeData(0)
		' The prompt asks the operator to confirm that the jumper caps have been moved to current
		' mode. Any answer other than Yes returns before anything is queued or any flag changes.
		If MsgBox("确定跳线帽已换为电流型？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
		Else
			Exit Sub
		End If
		' Both channels' type combo boxes, indices 0 and 1, are re-enabled once the mode is
		' confirmed.
		cbAQType(0).Enabled = True
		cbAQType(1).Enabled = True
		'a5-电流(跳线zhi±)
		g_AQTypeData(0) = 51 - 48
		
		' Both branches queue the same four commands in the same order. Each push increments
		' ControlVar and then stores into that slot, so ControlVar always points at the newest
		' entry. For example, with ControlVar at 0, the entries land in slots 1 to 4 and
		' ControlVar ends at 4.
		If (g_bCOM) Then


            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_MVZF_R
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_R
			
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_W
			' Current mode stores 1 in g_DOState just before the DQ write is queued; the voltage
			' handler stores 0 at the same point.
			g_DOState = 1
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
		Else
           g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_MVZF_R
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_R
			
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_W
			g_DOState = 1
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
		End If
		
		' Clears both record counters so that results from an earlier mode are not carried into
		' the new one.
		g_RecordTimes = 0
		g_RecordManualTimes = 0
		
		' AutoCheck_Click checks this value and refuses to run unless it is 1.
		g_SetWhichType = 1
		g_SetType = True
		g_CheckType = 1
		g_AdjustType = 1
		Exit Sub
' Each log line holds five quoted fields: a timestamp, a fixed info tag, the error text, the
' handler name and the application title.
ErrHand: 
        Dim fn As Short
        fn = FreeFile()
        FileOpen(fn, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(fn, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """SetMA_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(fn)
	End Sub
	
	Private Sub AutoCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AutoCheck.Click
        Dim i As Short
        Dim k As Short
        Dim fn As Short
		On Error GoTo ErrHand
		
		
		' Guard: the current-mode check only runs after SetMA_Click has recorded mode 1.
		If g_SetWhichType <> 1 Then
			MsgBox("请先设置电流型!")
			Exit Sub
		End If
		g_StopReadAI = False
		' The inner loop runs from 0 to g_ReadAIWTimes inclusive, so each pass queues
		' g_ReadAIWTimes + 1 AI reads and then one output write. For example, if g_ReadATimes is
		' 4, each pass queues 5 reads plus 1 write, and the three passes queue 18 entries in
		' total.
		g_ReadAIWTimes = g_ReadATimes
		For i = 0 To 2
             For k = 0 To g_ReadAIWTimes
                 g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                 g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
             Next k
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
             g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W
        Next i
		
		g_CheckType = 1
		' g_RecordTimes is set to 3, the same as the number of outer passes just queued.
		g_RecordTimes = 3
		
		' While these buttons are disabled, no second batch can be queued from them.
		AutoCheck.Enabled = False
		SetVAutoCheck.Enabled = False
		DQAutoCheck.Enabled = False
		' Enabling Timer1 starts Form1's periodic work after the batch has been queued.
		Form1.Timer1.Enabled = True
		Exit Sub
ErrHand: 
		fn = FreeFile()
		FileOpen(fn, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(fn, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """AutoCheck_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(fn)
	End Sub

    Private Sub Form_AutoCheck_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        On Error GoTo ErrHand

        ' Copies the module IP values into their text boxes and syncs the auto and manual flags
        ' from the two radio buttons.
        txtIpM.Text = MIP
        txtIpV.Text = VIP
        g_AutoCheck = AutoManual(0).Checked
        g_ManualCheck = AutoManual(1).Checked
        ' In auto mode, every manual check, adjust and write control is disabled and the auto
        ' controls are enabled. Nothing is changed when auto mode is not selected.
        If g_AutoCheck = True Then
            ManualCheckM.Enabled = False
            ManualCheck10mA.Enabled = False
            ManualCheck20mA.Enabled = False
            ManualCheckV.Enabled = False
            ManualCheck10V.Enabled = False
            ManualCheck20V.Enabled = False
            ManualCheckDQ.Enabled = False
            ManualCheckDQF.Enabled = False
            ManualAdjustM.Enabled = False
            ManualAdjustV.Enabled = False
            ManualAdjustMF.Enabled = False
            ManualAdjustVF.Enabled = False
            WriteTFM.Enabled = False
            WriteTFV.Enabled = False

            AutoCheck.Enabled = True
            SetVAutoCheck.Enabled = True
            DQAutoCheck.Enabled = True
            AutoAdjustM.Enabled = True
            AutoAdjustV.Enabled = True
        End If
        ' Both channels get the same three entries, at indices 0 to 2: voltage output, current
        ' output and switching output.
        For i = 0 To 1
            VB6.SetItemString(cbAQType(i), 0, "电压输出")
            VB6.SetItemString(cbAQType(i), 1, "电流输出")
            VB6.SetItemString(cbAQType(i), 2, "开关量输出")
            ' Imported strings overwrite a text box only when they are non-empty; empty ones keep
            ' whatever the box already shows.
            If g_bImport = True Then
                If g_AQ_M_0_str(i) <> "" Then AQ_M_0(i).Text = g_AQ_M_0_str(i)
                If g_AQ_M_10_str(i) <> "" Then AQ_M_10(i).Text = g_AQ_M_10_str(i)
                If g_AQ_M_20_str(i) <> "" Then AQ_M_20(i).Text = g_AQ_M_20_str(i)
                If g_AQ_V_0_str(i) <> "" Then AQ_V_0(i).Text = g_AQ_V_0_str(i)
                If g_AQ_V_10_str(i) <> "" Then AQ_V_10(i).Text = g_AQ_V_10_str(i)
                If g_AQ_V_20_str(i) <> "" Then AQ_V_20(i).Text = g_AQ_V_20_str(i)
                If g_AQ_T_0_str(i) <> "" Then AQ_T_0(i).Text = g_AQ_T_0_str(i)
                If g_AQ_F_0_str(i) <> "" Then AQ_F_0(i).Text = g_AQ_F_0_str(i)
            End If
        Next i
        ' The import flag is cleared so that a later load of this form does not apply the same
        ' imported values again.
        g_bImport = False

        ' Either way, a single type read is queued so the combos can reflect the module's current
        ' setting.
        If (g_bCOM) Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_R
        Else
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_R
        End If


        Exit Sub
' Errors raised during load are swallowed without logging.
ErrHand:
    End Sub

    Private Sub Form_AutoCheck_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        On Error GoTo ErrHand

        ' Closing the form discards all pending queue entries by resetting the index to 0, and
        ' writes 8 into slot 0.
        g_CommVar.ControlVar = 0
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = 8

        g_bFromAQ = False
        Exit Sub
ErrHand:
    End Sub

    Public Sub AQ_ReadAQZeroFull()
        On Error GoTo ErrHand
        ' The command is 7 bytes long and the expected reply is 15 bytes. StrBuf is resized to
        ' indices 0 to 6, and only byte 2 is set explicitly before Form1.SendCommand transmits it.
        g_CommVar.TrsCmdLen = 7
        g_CommVar.ReceiveStrLen = 15
        ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
        '模拟量标定相关命令
        '输出安全状态数据区模拟量缺省置零值
        g_CrcData.StrBuf(2) = 35
        Form1.SendCommand()
        Exit Sub
ErrHand:
        Dim fn As Short
        fn = FreeFile()
        FileOpen(fn, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(fn, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """ReadAQZeroFull(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(fn)
    End Sub
    Private Sub SetVAutoCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SetVAutoCheck.Click
        Dim i As Short
        Dim k As Short
        Dim fn As Short
        On Error GoTo ErrHand


        ' Guard: the voltage-mode check only runs after SetVStyle_Click has recorded mode 2.
        If g_SetWhichType <> 2 Then
            MsgBox("请先设置电压型!")
            Exit Sub
        End If
        g_StopReadAI = False
        g_ReadAIWTimes = g_ReadATimes
        ' Same batch shape as AutoCheck_Click: three passes, each with g_ReadAIWTimes + 1 AI reads
        ' followed by one output write.
        For i = 0 To 2
            For k = 0 To g_ReadAIWTimes
                g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
            Next k
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W
        Next i

        g_CheckType = 2
        g_RecordTimes = 3

        AutoCheck.Enabled = False
        SetVAutoCheck.Enabled = False
        DQAutoCheck.Enabled = False
        Exit Sub
ErrHand:
        fn = FreeFile()
        FileOpen(fn, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(fn, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """SetVAutoCheck_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(fn)
    End Sub

    Private Sub SetVStyle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SetVStyle.Click
        On Error GoTo ErrHand


        ' Voltage mode sizes g_AQTypeData to two elements, indices 0 and 1, but only index 0 is
        ' assigned below.
        ReDim g_AQTypeData(1)
        If MsgBox("确定跳线帽已换为电压型？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
        Else
            Exit Sub
        End If
        cbAQType(0).Enabled = True
        cbAQType(1).Enabled = True
        g_AQTypeData(0) = 51

        ' Queues the same four-command sequence as the current-mode handler, but stores 0 in
        ' g_DOState instead of 1.
        If (g_bCOM) Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_MVZF_R
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_R

            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_W
            g_DOState = 0
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
        Else
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_MVZF_R
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_R

            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_W
            g_DOState = 0
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
        End If

        g_RecordTimes = 0
        g_RecordManualTimes = 0
        g_RecordTimes = 0
        ' Mode 2 is what SetVAutoCheck_Click requires before it will queue its batch.
        g_SetWhichType = 2
        g_SetType = True
        g_CheckType = 2
        g_AdjustType = 2
        Exit Sub
ErrHand:
        Dim fn As Short
        fn = FreeFile()
        FileOpen(fn, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(fn, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """SetVStyle_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(fn)
    End Sub

    Public Sub SocketM_DataArrival(ByVal bytesTotal As Short)
        Dim MessageID As Short
        Dim AppId As Short
        Dim fn As Short
        On Error GoTo ErrHand
        bytesTotal = bytesTotal - 1

        ' In byte 0, the low six bits give the frame type and the top two bits give the status.
        ' For example, 0x4C is a successful read response, while 0x8C reaches the error branch
        ' because its top bits are 0x80.
        If ((g_ReceiveData(0) And &H3F) = &HC) Then  '如果是读服务响应报文
            If ((g_ReceiveData(0) And &HC0) = &H40) Then ' 对服务响应是否成功
                'MessageID
                Dim MessageID_Buffer(1) As Byte
                ' The message ID sits at bytes 6 and 7. It is copied out, its byte order is
                ' swapped, and it is read as a Short.
                CopyMemoryByte(MessageID_Buffer(0), g_ReceiveData(6), 2)
                MessageID_Buffer = ChangeDataOrder(MessageID_Buffer)
                CopyMemoryShort(MessageID, MessageID_Buffer(0), 2)
                ' Only replies to the last read are handled; frames with any other ID are ignored
                ' and leave the timers unchanged.
                If (MessageID = g_ReadMessageID) Then
                    ' The case is chosen from g_AppId, the application ID recorded for the
                    ' outstanding request, not from a field in the reply.
                    AppId = g_AppId
                    Select Case AppId
                        Case 110
                            Text1.Text = "读AI电流成功"
                            ' 保存AI电流
                            ReadAIComplete()
                            ' Stopping Timer2 and restarting Timer1 lets Form1 continue with the
                            ' next step once this reply is done.
                            Form1.Timer2.Enabled = False
                            Form1.Timer1.Enabled = True
                    End Select
                End If
            Else
                Text1.Text = "读服务响应错误"
                Form1.Timer2.Enabled = False
                Form1.Timer1.Enabled = True
            End If
        End If
        Exit Sub
ErrHand:
        fn = FreeFile()
        FileOpen(fn, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(fn, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """SocketM_DataArrival(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(fn)
    End Sub

    Public Sub SocketV_DataArrival(ByVal bytesTotal As Short)
        Dim MessageID As Short
        Dim AppId As Short
        Dim ObjId As Short
        Dim k As Object
        Dim fn As Short
        On Error GoTo ErrHand
        bytesTotal = bytesTotal - 1
        g_DebugPrint = ""
        ' Builds a hex dump of the received bytes in g_DebugPrint, two uppercase digits and a
        ' space per byte. For example, the bytes 0x4C and 0x0A become "4C 0A ". Because bytesTotal
        ' was reduced by one, the loop covers exactly the received bytes.
        For k = 0 To bytesTotal
            g_DebugPrint = g_DebugPrint & Microsoft.VisualBasic.Right("00" & Hex(g_ReceiveData(k)), 2) & " "
        Next k
        ' Unlike the current-mode handler, this one also accepts frame type 0x0D in addition to
        ' 0x0C.
        If ((g_ReceiveData(0) And &H3F) = &HC) Or ((g_ReceiveData(0) And &H3F) = &HD) Then  '如果是读服务响应报文
            If ((g_ReceiveData(0) And &HC0) = &H40) Then ' 对服务响应是否成功
                'MessageID
                Dim MessageID_Buffer(1) As Byte
                CopyMemoryByte(MessageID_Buffer(0), g_ReceiveData(6), 2)
                MessageID_Buffer = ChangeDataOrder(MessageID_Buffer)
                CopyMemoryShort(MessageID, MessageID_Buffer(0), 2)
                ' Replies are accepted if they match either the outstanding read ID or the
                ' outstanding write ID.
                If (MessageID = g_ReadMessageID Or MessageID = g_WriteMessageID) Then

                    AppId = g_AppId
                    Select Case AppId
                        Case 10003 ' 写数字量状态
                            ObjId = g_ObjId
                            ' Within the digital-state write, only object 14 produces the success
                            ' message and the timer switch; any other object ID leaves the timers
                            ' unchanged.
                            Select Case ObjId
                                Case 14 '标准数字量输出
                                    Text1.Text = "写DQ状态成功"
                                    Form1.Timer2.Enabled = False
                                    Form1.Timer1.Enabled = True
                            End Select
                        Case 110
                            Text1.Text = "读AI成功"
                            ' 保存AI值
                            ReadAIComplete()
                            Form1.Timer2.Enabled = False
                            Form1.Timer1.Enabled = True
                    End Select
                End If
            Else
                ' A failed status still switches the timers, so the sequence moves on even after
                ' an error reply.
                Text1.Text = "读服务响应错误"
                Form1.Timer2.Enabled = False
                Form1.Timer1.Enabled = True
            End If
        End If
        Exit Sub
ErrHand:
        fn = FreeFile()
        FileOpen(fn, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(fn, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """SocketV_DataArrival(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(fn)
    End Sub

End Class
