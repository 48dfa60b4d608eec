' Handles device replies for the automatic check form and builds the requests that produce them,
' over either a serial link or a socket. A reply is matched to the request it answers, by function
' code on the serial path or by message ID, application ID and object ID on the socket path. A
' matched reply stops Form1's Timer2, restarts Timer1 and shows a status line. Read replies are
' then decoded into the zero/full-scale or channel-type text boxes. ReadCmd sets g_ReadMessageID
' before sending, so the socket reply handler can only match a read sent after it.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form_AutoCheck
	Inherits System.Windows.Forms.Form
	
	Public Sub OnDevReturnFromComm()
		On Error GoTo ErrorHandler
		' Byte 2 of the serial reply buffer is the function code. Each code listed here stops
		' Timer2 and restarts Timer1 on Form1. Any other code leaves both timers and Text1 as they
		' are.
		Select Case g_CrcData.StrBuf(2)
			Case 14 'DQ
                Form1.Timer2.Enabled = False
                Form1.Timer1.Enabled = True
				Text1.Text = "写DQ成功"
			Case 16 'AQ
                Form1.Timer2.Enabled = False
                Form1.Timer1.Enabled = True
				Text1.Text = "写AQ成功"
			Case 34 'AQ 零点满度
				' During automatic adjustment, g_AdjustSteps chooses the message. Steps 2 to 5 are
				' intermediate outputs. Step 0 ends adjustment and rechecks through CheckMVDQ.
				' Step 1, step 6 and above, or a negative step only report a plain write.
				If g_AutoAdjust Then
					If g_AdjustSteps > 1 And g_AdjustSteps < 6 Then
						Text1.Text = ("输出AQ零点满度成功")
					ElseIf g_AdjustSteps = 0 Then
						g_AutoAdjust = False
						Text1.Text = ("写AQ零点满度成功")
						' This assignment replaces the previous one at once, so only the
						' completion text stays visible.
						Text1.Text = ("自动校准完成")
						Call CheckMVDQ()
                    Else
                        Text1.Text = ("写AQ零点满度成功")
					End If
                    Form1.Timer2.Enabled = False
                    Form1.Timer1.Enabled = True
                Else
                    Form1.Timer2.Enabled = False
                    Form1.Timer1.Enabled = True
                    Text1.Text = ("写AQ零点满度成功")
				End If
			Case 35 'AQ 零点满度
                Form1.Timer2.Enabled = False
                Form1.Timer1.Enabled = True
				Text1.Text = "读AQ零点满度成功"
				' The zero and full-scale values are decoded from the same serial buffer, so this
				' call must come before another reply overwrites it.
				Call DistributeAQZeroOrFull()
			Case 38 '通道类型
                Form1.Timer2.Enabled = False
                Form1.Timer1.Enabled = True
				Text1.Text = ("写AQ通道类型成功")
			Case 39 '通道类型
                Form1.Timer2.Enabled = False
                Form1.Timer1.Enabled = True
				' DistributeAQType runs before the status text is set, so an error inside it goes
				' to this handler and the success text is not shown.
				Call DistributeAQType()
				Text1.Text = ("读AQ通道类型成功")
			Case 41 'AQ转DQ状态
                Form1.Timer2.Enabled = False
                Form1.Timer1.Enabled = True
				Text1.Text = ("写AQ转DQ状态信息成功")
		End Select
		Exit Sub
' Appends one comma-separated line to DUT7000ErrorLog.ini in the working directory. The line holds
' a timestamp, a fixed label, the error text, the routine and form name and the application title.
' FreeFile supplies an unused file number, and the file is closed again right away.
ErrorHandler: 
		Dim nfilenum As Short
		nfilenum = FreeFile
		FileOpen(nfilenum, "DUT7000ErrorLog.ini", OpenMode.Append, OpenAccess.Default, OpenShare.Default)
        PrintLine(nfilenum, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """OnDevReturnFromComm(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(nfilenum)
	End Sub
	
	Public Sub OnDevReturnFromSock()
		On Error GoTo ErrorHandler
		' The low six bits of byte 0 must be 12 or 13, and the top two bits must be 01. For
		' example &H4C passes, and &H8C fails on the top bits. A read request built by ReadCmd
		' starts with &H0C, matching the low bits 12.
		If ((g_ReceiveData(0) And &H3F) = 13 Or (g_ReceiveData(0) And &H3F) = 12) And (g_ReceiveData(0) And &HC0) = &H40 Then  'FromDev
			Dim g_ByteBuf() As Byte
			Dim g_ShortBuf As Short
			ReDim g_ByteBuf(1)
            ' Bytes 6 and 7 hold the message ID. They are put through ChangeDataOrder before being
            ' read as a Short, as ReadCmd did when writing them.
            CopyMemoryByte(g_ByteBuf(0), g_ReceiveData(6), 2)
            g_ByteBuf = ChangeDataOrder(g_ByteBuf)
            CopyMemoryShort(g_ShortBuf, g_ByteBuf(0), 2)
            ' A reply is accepted only if it carries the ID of the latest read or write. Replies
            ' to older requests fall through, and the timers keep running.
            If g_ShortBuf = g_ReadMessageID Or g_ShortBuf = g_WriteMessageID Then
				Select Case g_AppId
					' Only application 10003 is handled. The object IDs below correspond to serial
					' function codes: 15→35, 17→39, 18→34, 20→38, 21→41, while 14 and 16 keep the
					' same numbers.
					Case 10003
						Select Case g_ObjId
							Case 14 'DQ
                                Form1.Timer2.Enabled = False
                                Form1.Timer1.Enabled = True
								Text1.Text = "写DQ成功"
							Case 16 'AQ
                                Form1.Timer2.Enabled = False
                                Form1.Timer1.Enabled = True
								Text1.Text = "写AQ成功"
							Case 15 'AQ 零点满度
                                Form1.Timer2.Enabled = False
                                Form1.Timer1.Enabled = True
								Text1.Text = "读AQ零点满度成功"
								' DistributeAQZeroOrFull takes its socket values from
								' g_ReceiveData, the buffer just checked here.
								Call DistributeAQZeroOrFull()
							Case 17 '通道类型
                                Form1.Timer2.Enabled = False
                                Form1.Timer1.Enabled = True
                                Call DistributeAQType()
                                Text1.Text = "读AQ通道类型成功"
							Case 18 'AQ 零点满度
								If g_AutoAdjust Then
                                    ' Steps 2 to 5 are intermediate outputs, as on the serial path.
                                    If g_AdjustSteps > 1 And g_AdjustSteps < 6 Then
										Text1.Text = "输出AQ零点满度成功"
									ElseIf g_AdjustSteps = 0 Then
										g_AutoAdjust = False
										Text1.Text = "写AQ零点满度成功"
										Text1.Text = "自动校准完成"
										Call CheckMVDQ()
                                    Else
                                        Text1.Text = "写AQ零点满度成功"
									End If
                                    Form1.Timer2.Enabled = False
                                    Form1.Timer1.Enabled = True
								Else
                                    Form1.Timer2.Enabled = False
                                    Form1.Timer1.Enabled = True
                                    Text1.Text = "写AQ零点满度成功"
								End If
							Case 20 '通道类型
                                Form1.Timer2.Enabled = False
                                Form1.Timer1.Enabled = True
                                Text1.Text = "写AQ通道类型成功"
							Case 21 'AQ转DQ状态
                                Form1.Timer2.Enabled = False
                                Form1.Timer1.Enabled = True
                                Text1.Text = "写AQ转DQ状态信息成功"
						End Select
				End Select
			End If
		End If
		Exit Sub
ErrorHandler: 
		Dim nfilenum As Short
		nfilenum = FreeFile
		FileOpen(nfilenum, "DUT7000ErrorLog.ini", OpenMode.Append, OpenAccess.Default, OpenShare.Default)
        PrintLine(nfilenum, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """OnDevReturnFromSock(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(nfilenum)
	End Sub
	
	Private Sub SpecalDQ_Click()
		On Error GoTo ErrorHandler
		Dim chkDQ As Object
		Dim bTmp As Object
		If chkDQ.value = 1 Then
			bTmp = True
		Else
			bTmp = False
		End If
		Exit Sub
ErrorHandler: 
		Dim nfilenum As Short
		nfilenum = FreeFile
		FileOpen(nfilenum, "DUT7000ErrorLog.ini", OpenMode.Append, OpenAccess.Default, OpenShare.Default)
        PrintLine(nfilenum, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """SpecalDQ_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(nfilenum)
	End Sub
	
	
	''' <summary>
	''' Builds a 16-byte read request and sends it on Form1's socket. Each 16-bit field is written
	''' as two bytes and put through ChangeDataOrder before it is placed.
	''' </summary>
	Public Sub ReadCmd()
		On Error GoTo ErrorHandler
		Dim i, j As Short
		Dim strTmp As String
		
		Dim g_ByteBuf(1) As Byte
		Dim DataLen As Short
		DataLen = 16
		
		Dim bData(15) As Byte
		
		' The header's first byte is &H0C, and bytes 1 to 3 are zero.
		bData(0) = &HC
		bData(1) = &H0
		bData(2) = &H0
		bData(3) = &H0
		
		' The length field holds the whole request size. With 16 the low byte is 16 Mod 256 = 16
		' and the high byte is Fix(16/256) = 0.
		g_ByteBuf(0) = DataLen Mod 256 '设置数据长度
		g_ByteBuf(1) = Fix(DataLen / 256)
        g_ByteBuf = ChangeDataOrder(g_ByteBuf)
        bData(4) = g_ByteBuf(0)
        bData(5) = g_ByteBuf(1)
		' The ID wraps from 32767 to 0, so it stays within a positive Short. It is updated before
		' sending, so OnDevReturnFromSock can match the reply against it.
		If g_ReadMessageID >= 32767 Then
			g_ReadMessageID = 0
		Else
			g_ReadMessageID = g_ReadMessageID + 1
		End If
		' The value is padded to four hex digits, and the loop splits it into bytes. With i = 0,
		' Mid from position 3 gives the low byte, and with i = 1, Mid from position 1 gives the
		' high byte. For g_AppId 10003 the string is "2713", giving &H13 then &H27 before
		' reordering.
		strTmp = Microsoft.VisualBasic.Right("0000" & Hex(g_ReadMessageID), 4)
		For i = 0 To 1
			g_ByteBuf(i) = CByte("&H" & Mid(strTmp, (CInt(4) - i * 2) - CInt(1), 2))
		Next i
        g_ByteBuf = ChangeDataOrder(g_ByteBuf)
        bData(6) = g_ByteBuf(0)
        bData(7) = g_ByteBuf(1)
		' Bytes 8 and 9 are left zero.
		bData(8) = 0
		bData(9) = 0
		strTmp = Microsoft.VisualBasic.Right("0000" & Hex(g_AppId), 4)
		For i = 0 To 1
			g_ByteBuf(i) = CByte("&H" & Mid(strTmp, (CInt(4) - i * 2) - CInt(1), 2))
		Next i
        g_ByteBuf = ChangeDataOrder(g_ByteBuf)
        bData(10) = g_ByteBuf(0)
        bData(11) = g_ByteBuf(1)
		strTmp = Microsoft.VisualBasic.Right("0000" & Hex(g_ObjId), 4)
		For i = 0 To 1
			g_ByteBuf(i) = CByte("&H" & Mid(strTmp, (CInt(4) - i * 2) - CInt(1), 2))
		Next i
        g_ByteBuf = ChangeDataOrder(g_ByteBuf)
        bData(12) = g_ByteBuf(0)
        bData(13) = g_ByteBuf(1)
		strTmp = Microsoft.VisualBasic.Right("0000" & Hex(g_SubIndex), 4)
		For i = 0 To 1
			g_ByteBuf(i) = CByte("&H" & Mid(strTmp, (CInt(4) - i * 2) - CInt(1), 2))
		Next i
        g_ByteBuf = ChangeDataOrder(g_ByteBuf)
        bData(14) = g_ByteBuf(0)
        bData(15) = g_ByteBuf(1)
		
        Form1.wsckR_W.SendData(bData)
		
		' Keeps a hex dump of the sent bytes, such as "0C 00 00 00 …", with two digits and a
		' trailing space per byte.
		g_DebugPrint = ""
		For j = 0 To DataLen - 1
			g_DebugPrint = g_DebugPrint & Microsoft.VisualBasic.Right("00" & Hex(bData(j)), 2) & " "
		Next j
		g_PrintInfo = ""
		Exit Sub
ErrorHandler: 
		Dim nfilenum As Short
		nfilenum = FreeFile
		FileOpen(nfilenum, "DUT7000ErrorLog.ini", OpenMode.Append, OpenAccess.Default, OpenShare.Default)
        PrintLine(nfilenum, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """ReadCmd(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(nfilenum)
	End Sub
	
    ''' <summary>
    ''' Decodes four 16-bit raw values into channel 0 and channel 1 zero and full-scale text boxes.
    ''' The raw bytes are copied as stored, with no ChangeDataOrder step.
    ''' </summary>
    Private Sub DistributeAQZeroOrFull()
        On Error GoTo ErrorHandler
        Dim i, j As Short
        Dim adValue(1) As Double
        Dim bIsM As Boolean
        Dim b As Short
        Dim c As Double
        ' When g_SetWhichType is 1, the divisor is 250 and the _M boxes are filled. Otherwise the
        ' divisor is 1000 and the _V boxes are filled. For example, raw 1000 shows as 4.000 with
        ' the first and 1.000 with the second.
        If g_SetWhichType = 1 Then
            adValue(0) = 250
            adValue(1) = 250
            bIsM = True
        Else
            adValue(0) = 1000
            adValue(1) = 1000
        End If
        If g_bCOM Then
            ' The serial values sit at offsets 3, 5, 7 and 9, in the order zero 0, full 0, zero 1,
            ' full 1. The i = 1 branch shifts its index by one pair to reach offsets 7 and 9.
            For i = 0 To 1
                If i = 0 Then
                    CopyMemoryShort(b, g_CrcData.StrBuf(i * 2 + 3), 2)
                    c = b / adValue(0)
                    If bIsM Then
                        AQZ_M(i).Text = VB6.Format(c, "#0.000")
                    Else
                        AQZ_V(i).Text = VB6.Format(c, "#0.000")
                    End If
                    CopyMemoryShort(b, g_CrcData.StrBuf((i + 1) * 2 + 3), 2)
                    c = b / adValue(1)
                    If bIsM Then
                        AQF_M(i).Text = VB6.Format(c, "#0.000")
                    Else
                        AQF_V(i).Text = VB6.Format(c, "#0.000")
                    End If
                Else
                    CopyMemoryShort(b, g_CrcData.StrBuf((i + 1) * 2 + 3), 2)
                    c = b / adValue(0)
                    If bIsM Then
                        AQZ_M(i).Text = VB6.Format(c, "#0.000")
                    Else
                        AQZ_V(i).Text = VB6.Format(c, "#0.000")
                    End If
                    CopyMemoryShort(b, g_CrcData.StrBuf((i + 2) * 2 + 3), 2)
                    c = b / adValue(1)
                    If bIsM Then
                        AQF_M(i).Text = VB6.Format(c, "#0.000")
                    Else
                        AQF_V(i).Text = VB6.Format(c, "#0.000")
                    End If
                End If
            Next i
        ElseIf Not g_bCOM Then
            ' The socket values follow the same order at offsets 12, 14, 16 and 18.
            For i = 0 To 1
                If i = 0 Then
                    CopyMemoryShort(b, g_ReceiveData(i * 2 + 12), 2)
                    c = b / adValue(0)
                    If bIsM Then
                        AQZ_M(i).Text = VB6.Format(c, "#0.000")
                    Else
                        AQZ_V(i).Text = VB6.Format(c, "#0.000")
                    End If
                    CopyMemoryShort(b, g_ReceiveData((i + 1) * 2 + 12), 2)
                    c = b / adValue(1)
                    If bIsM Then
                        AQF_M(i).Text = VB6.Format(c, "#0.000")
                    Else
                        AQF_V(i).Text = VB6.Format(c, "#0.000")
                    End If
                Else
                    CopyMemoryShort(b, g_ReceiveData((i + 1) * 2 + 12), 2)
                    c = b / adValue(0)
                    If bIsM Then
                        AQZ_M(i).Text = VB6.Format(c, "#0.000")
                    Else
                        AQZ_V(i).Text = VB6.Format(c, "#0.000")
                    End If
                    CopyMemoryShort(b, g_ReceiveData((i + 2) * 2 + 12), 2)
                    c = b / adValue(1)
                    If bIsM Then
                        AQF_M(i).Text = VB6.Format(c, "#0.000")
                    Else
                        AQF_V(i).Text = VB6.Format(c, "#0.000")
                    End If
                End If
            Next i
        End If

        ' Runs on both paths after the boxes are filled, so the check sees the newly shown values.
        Call CheckMVDQ()
        Exit Sub
ErrorHandler:
        Dim nfilenum As Short
        nfilenum = FreeFile
        FileOpen(nfilenum, "DUT7000ErrorLog.ini", OpenMode.Append, OpenAccess.Default, OpenShare.Default)
        PrintLine(nfilenum, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """DistributeAQZeroOrFull(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(nfilenum)
    End Sub

    ''' <summary>
    ''' Fills an 11-byte serial write command with function code 16 and hands it to
    ''' Form1.SendCommand. The same test value goes into both channels, at bytes 3–4 and 5–6.
    ''' </summary>
    Public Sub AQ_WriteAO()
        On Error GoTo ErrorHandler
        g_CommVar.TrsCmdLen = 11
        g_CommVar.ReceiveStrLen = 11
        ' ReDim without Preserve gives a zeroed array. Any byte not set below goes out as zero.
        ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
        g_CrcData.StrBuf(2) = 16
        Dim i, j As Short
        Dim jj As Short
        Dim kk As Short
        ' The value is kk × 10 × the recording count. For type 1 (kk = 10), counts 0, 1 and 2 give
        ' 0, 100 and 200. For type 2 (kk = 40), they give 0, 400 and 800.
        If g_SetWhichType = 1 Then
            kk = 10
            If g_AutoCheck Then
                ' A count outside 0 to 2 returns without sending. When g_AutoCheck is set,
                ' g_RecordTimes is used, and g_RecordManualTimes is consulted only if g_AutoCheck
                ' is not set.
                If g_RecordTimes < 0 Or g_RecordTimes > 2 Then
                    Exit Sub
                End If
                For i = 0 To 1
                    CopyMemoryToByte(g_CrcData.StrBuf(3 + 2 * i), kk * 10 * g_RecordTimes, 2)
                Next i
            ElseIf g_ManualCheck Then
                If g_RecordManualTimes < 0 Or g_RecordManualTimes > 2 Then
                    Exit Sub
                End If
                For i = 0 To 1
                    CopyMemoryToByte(g_CrcData.StrBuf(3 + 2 * i), kk * 10 * g_RecordManualTimes, 2)
                Next i
            End If
        End If
        If g_SetWhichType = 2 Then
            kk = 40
            If g_AutoCheck Then
                If g_RecordTimes < 0 Or g_RecordTimes > 2 Then
                    Exit Sub
                End If
                For i = 0 To 1
                    CopyMemoryToByte(g_CrcData.StrBuf(3 + 2 * i), kk * 10 * g_RecordTimes, 2)
                Next i
            ElseIf g_ManualCheck Then
                If g_RecordManualTimes < 0 Or g_RecordManualTimes > 2 Then
                    Exit Sub
                End If
                For i = 0 To 1
                    CopyMemoryToByte(g_CrcData.StrBuf(3 + 2 * i), kk * 10 * g_RecordManualTimes, 2)
                Next i
            End If
        End If
        ' This line is reached, and a command sent, even when no mode flag is set or
        ' g_SetWhichType is neither 1 nor 2. In that case the channel bytes stay zero.
        Call Form1.SendCommand()
        Exit Sub
ErrorHandler:
        Dim nfilenum As Short
        nfilenum = FreeFile
        FileOpen(nfilenum, "DUT7000ErrorLog.ini", OpenMode.Append, OpenAccess.Default, OpenShare.Default)
        ' The log entry names this routine WriteAO, not AQ_WriteAO.
        PrintLine(nfilenum, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """WriteAO(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(nfilenum)
    End Sub
	
    ''' <summary>
    ''' Reads eight 16-bit values from g_ReceiveData, at offsets 14 to 28 in steps of 2. Each value
    ''' is divided by 1000, so raw 2500 becomes 2.5.
    ''' </summary>
    Private Sub DistributeAQ()
        On Error GoTo ErrorHandler
        Dim i As Short
        Dim sAO As Short
        Dim dVoltage As Double
        For i = 0 To 7
            CopyMemoryShort(sAO, g_ReceiveData(14 + i * 2), 2)
            dVoltage = sAO / 1000
            ' The Double is assigned to Text by implicit conversion, so it is not padded to a
            ' fixed number of decimals like the zero/full-scale boxes.
            AQ_M_0(i).Text = dVoltage
        Next i
        Exit Sub
ErrorHandler:
        Dim nfilenum As Short
        nfilenum = FreeFile
        FileOpen(nfilenum, "DUT7000ErrorLog.ini", OpenMode.Append, OpenAccess.Default, OpenShare.Default)
        PrintLine(nfilenum, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """DistributeAQ(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(nfilenum)
    End Sub


End Class
