Option Strict Off
Option Explicit On

''' <summary>
''' Main window: the link, the settings windows, and the command queue. Every window only queues a
''' code in g_CommVar.ControlNumber; Timer1 runs the top code, Timer2 waits for its reply and the
''' reply goes back to the window whose code is running.
''' </summary>
Friend Class Form1
	Inherits System.Windows.Forms.Form

	Private Const APP_PARAM As Short = 10002    '网口参数块的应用编号
	Private Const APP_AQ As Short = 10003       '网口模拟量校准的应用编号
	Private Serial As System.IO.Ports.SerialPort
	Private RunningCode As Short                '等待应答的命令
	Private MessageID As Short                  '等待应答的网口报文ID

	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		ReDim g_CommVar.ControlNumber(1000)
		g_CommVar.ControlVar = 0
		g_CommVar.ControlNumber(0) = 8
		Timer1.Enabled = True
	End Sub

	Private Sub cmdCtrl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCtrl.Click
		Form_Ctrl.Show()
	End Sub

	Private Sub cmdSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSM.Click
		Form_SM.Show()
	End Sub

	Private Sub cmdRongyu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRongyu.Click
		Form_Rongyu.Show()
	End Sub

	Private Sub cmdResend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdResend.Click
		Form_Resend.Show()
	End Sub

	''' <summary>Form_ZigBee keeps its controls disabled until ShowZigbee, so its values are read first.</summary>
	Private Sub cmdZigBee_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZigBee.Click
		Form_ZigBee.Show()
		Push(IIf(optComm(0).Checked, 57, 176))
	End Sub

	Private Sub cmdHighInOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHighInOut.Click
		Form_HighInOut.Show()
	End Sub

	Private Sub cmdResume_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdResume.Click
		Form_Resume.Show()
	End Sub

	Private Sub cmdAutoCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAutoCheck.Click
		g_bFromAQ = True
		g_bCOM = optComm(0).Checked
		MIP = txtMIP.Text
		VIP = txtVIP.Text
		Form_AutoCheck.Show()
	End Sub

	''' <summary>
	''' SlaveInfoForm gives Form1 back itself (Command2, closing); its CheckTimer reports a read
	''' that does not come back.
	''' </summary>
	Private Sub cmdSlaveInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSlaveInfo.Click
		Me.Enabled = False
		SlaveInfoForm.Show()
		Push(34)
		SlaveInfoForm.CheckTimer.Enabled = True
	End Sub

	''' <summary>Form_HighInOut sets g_bIsWriteInAndOut = 1 to have the six switches written.</summary>
	Public Sub Command4_Click()
		If g_bIsWriteInAndOut = 1 Then
			g_bIsWriteInAndOut = 0
			Push(58)
		End If
	End Sub

	Private Sub Push(ByVal Code As Short)
		g_CommVar.ControlVar = g_CommVar.ControlVar + 1
		g_CommVar.ControlNumber(g_CommVar.ControlVar) = Code
	End Sub

	''' <summary>Runs the top code of the queue; slot 0 holds the idle code 8 and is never run.</summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		If g_CommVar.ControlVar <= 0 Then Exit Sub
		RunningCode = g_CommVar.ControlNumber(g_CommVar.ControlVar)
		g_CommVar.ControlVar = g_CommVar.ControlVar - 1
		Timer1.Enabled = False
		Timer2.Enabled = True
		RunCommand(RunningCode)
	End Sub

	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
		Timer2.Enabled = False
		lblStatus.Text = "通讯超时"
		If IsAQ(RunningCode) Then Form_AutoCheck.Text1.Text = "通讯超时"
		Timer1.Enabled = True
	End Sub

	Private Function IsAQ(ByVal Code As Short) As Boolean
		Return Code >= AQ_OUT_W And Code <= WRITE_OUT_FZ
	End Function

	''' <summary>
	''' Sends what a code asks for. Reads are built here; writes are built by the window that owns
	''' the block, with g_ObjId set here for the Ethernet link.
	''' </summary>
	Private Sub RunCommand(ByVal Code As Short)
		On Error GoTo ErrHandler
		wsckR_W.RemoteHost = txtIP.Text
		wsckR_W.RemotePort = CInt(txtPort.Text)
		SocketM.RemoteHost = MIP
		SocketM.RemotePort = MPort
		SocketV.RemoteHost = VIP
		SocketV.RemotePort = VPort
		g_AppId = APP_PARAM
		g_SubIndex = 0
		Select Case Code
			Case 66
				ReadBlock(75, 1, 242)
			Case 67
				g_ObjId = 1
				Form_Ctrl.WriteCtrl()
			Case &H44
				ReadBlock(73, 2, 512)
			Case &H45
				g_ObjId = 2
				Form_SM.WriteSM()
			Case &H49
				ReadBlock(70, 3, 208)
			Case &H4A
				g_ObjId = 3
				Form_Rongyu.WriteRongyu()
			Case 77
				ReadBlock(66, 4, 64)
			Case 78
				g_ObjId = 4
				Form_Resend_Slave.WriteSlave()
			Case 79
				ReadBlock(78, 5, 401)
			Case 80
				g_ObjId = 5
				Form_Resend.WriteResend()
			Case 57, 176
				ReadBlock(57, 6, 34)
			Case 64, 177
				WriteBlock(64, 6, ZigbeeData())
			Case 65
				If optComm(0).Checked Then
					WriteBlock(65, 0, New Byte(0) {})     'Zigbee测试
				Else
					WriteBlock(54, 10, New Byte() {g_bParamResume})
				End If
			Case 54
				WriteBlock(54, 10, New Byte() {g_bParamResume})
			Case 58
				WriteBlock(58, 8, InAndOutData())
			Case 59
				WriteBlock(59, 9, FrequencyData())
			Case 34
				ReadBlock(32, 7, 128)
			Case 33, 20
				WriteSlaveRow()
			Case AQ_OUT_W To WRITE_OUT_FZ
				RunAQ(Code)
			Case Else
				Timer2.Enabled = False
				Timer1.Enabled = True
		End Select
		Exit Sub
ErrHandler:
		WriteErrorLog("RunCommand(Form1)")
		MsgBox(Err.Description, MsgBoxStyle.Exclamation)
	End Sub

	''' <summary>Appends the current error to DUT7000ErrorLog.ini, as the windows do.</summary>
	Public Sub WriteErrorLog(ByVal Routine As String)
		Dim ErrorNumber As Short
		ErrorNumber = FreeFile()
		FileOpen(ErrorNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorNumber, """" & Microsoft.VisualBasic.Compatibility.VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """" & Routine & """", """" & My.Application.Info.Title & """")
		FileClose(ErrorNumber)
	End Sub

	''' <summary>
	''' Calibration: g_AQ_AppID/ObjID/SubID hold the Ethernet object of the code. An auto check
	''' steps g_RecordTimes down once per output step before the output is built.
	''' </summary>
	Private Sub RunAQ(ByVal Code As Short)
		If (Code = AQ_OUT_W Or Code = AQ_DQ_W) And g_AutoCheck And g_RecordTimes > 0 Then
			g_RecordTimes = g_RecordTimes - 1
		End If
		g_AQ_AppID = IIf(Code = AQ_AI_R, APPID_AI, APP_AQ)
		g_AQ_ObjID = Choose(Code - AQ_OUT_R, 16, 17, 20, 15, 0, 0, 0, 0, 1, 14, 21, 18)
		g_AQ_SubID = 0
		g_AppId = g_AQ_AppID
		g_ObjId = g_AQ_ObjID
		g_SubIndex = g_AQ_SubID
		With Form_AutoCheck
			Select Case Code
				Case AQ_OUT_W
					If g_bCOM Then
						.AQ_WriteAO()
					Else
						.AQ_StoreAQ()
						.AQ_WriteCmd()
					End If
				Case AQ_TYPE_R
					If g_bCOM Then .AQ_ReadAQType() Else .ReadCmd()
				Case AQ_TYPE_W
					.AQ_WriteAQType()
				Case AQ_MVZF_R
					If g_bCOM Then .AQ_ReadAQZeroFull() Else .ReadCmd()
				Case AQ_AI_R
					.AQ_ReadAI()
				Case AQ_DQ_W
					If g_bCOM Then
						.AQ_WriteDQ()
					Else
						g_DOState = IIf((g_AutoCheck And g_RecordTimes = 1) Or (g_ManualCheck And g_RecordManualTimes = 1), 255, 0)
						ReDim g_WriteData(0)
						g_WriteData(0) = g_DOState
						.AQ_WriteCmd()
					End If
				Case DQ_To_AQ
					.AQ_WriteAQtoDQ()
				Case WRITE_OUT_FZ
					.AQ_WriteOutAQ()
				Case Else
					Timer2.Enabled = False
					Timer1.Enabled = True
			End Select
		End With
	End Sub

	Private Sub ReadBlock(ByVal FunctionCode As Byte, ByVal ObjId As Short, ByVal Size As Integer)
		If optComm(0).Checked Then
			g_CommVar.TrsCmdLen = 7
			g_CommVar.ReceiveStrLen = 7 + Size
			ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
			g_CrcData.StrBuf(2) = FunctionCode
			SendCommand()
		Else
			g_ObjId = ObjId
			Request(&HC, Nothing)
		End If
	End Sub

	Private Sub WriteBlock(ByVal FunctionCode As Byte, ByVal ObjId As Short, ByVal Data() As Byte)
		If optComm(0).Checked Then
			g_CommVar.TrsCmdLen = 7 + Data.Length
			g_CommVar.ReceiveStrLen = 7
			ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
			g_CrcData.StrBuf(2) = FunctionCode
			Array.Copy(Data, 0, g_CrcData.StrBuf, 3, Data.Length)
			SendCommand()
		Else
			g_ObjId = ObjId
			g_WriteData = Data
			WriteCmd()
		End If
	End Sub

	''' <summary>
	''' Serial frame: byte 0 address, byte 2 function code, data from byte 3, then the reply length
	''' and the CRC-16 (Modbus) of all bytes before it. The reply has the same layout and
	''' ReceiveStrLen bytes.
	''' </summary>
	Public Sub SendCommand()
		Dim Length As Integer = g_CommVar.TrsCmdLen
		Dim Reply(g_CommVar.ReceiveStrLen - 1) As Byte
		Dim Count As Integer
		If Serial Is Nothing OrElse Serial.PortName <> txtCommPort.Text Then
			If Serial IsNot Nothing Then Serial.Close()
			Serial = New System.IO.Ports.SerialPort(txtCommPort.Text, 9600)
			Serial.ReadTimeout = Timer2.Interval \ 2
		End If
		If Not Serial.IsOpen Then Serial.Open()
		g_CrcData.StrBuf(0) = CByte(txtAddr.Text)
		CopyMemoryToByte(g_CrcData.StrBuf(Length - 4), CShort(g_CommVar.ReceiveStrLen), 2)
		CopyMemoryToByte(g_CrcData.StrBuf(Length - 2), CRC16(g_CrcData.StrBuf, Length - 2), 2)
		Serial.DiscardInBuffer()
		Serial.Write(g_CrcData.StrBuf, 0, Length)
		Try
			Do While Count < Reply.Length
				Count = Count + Serial.Read(Reply, Count, Reply.Length - Count)
			Loop
		Catch ex As TimeoutException
			Exit Sub    'Timer2报告超时
		End Try
		Dim Crc As Short
		CopyMemoryShort(Crc, Reply(Reply.Length - 2), 2)
		If Crc <> CRC16(Reply, Reply.Length - 2) Then Exit Sub
		g_CrcData.StrBuf = Reply
		If IsAQ(RunningCode) Then
			Form_AutoCheck.OnDevReturnFromComm()
		Else
			OnReply()
		End If
	End Sub

	Public Shared Function CRC16(ByVal Data() As Byte, ByVal Length As Integer) As Short
		Dim Crc As Integer = &HFFFF
		For i As Integer = 0 To Length - 1
			Crc = Crc Xor Data(i)
			For Bit As Integer = 1 To 8
				If Crc And 1 Then Crc = (Crc >> 1) Xor &HA001 Else Crc = Crc >> 1
			Next
		Next
		Return GetIntValFromLong(Crc)
	End Function

	''' <summary>Writes g_WriteData to the object g_AppId/g_ObjId/g_SubIndex on the Ethernet link.</summary>
	Public Sub WriteCmd()
		Request(&HD, g_WriteData)
	End Sub

	''' <summary>
	''' Ethernet request: byte 0 service (&amp;HC read, &amp;HD write), 4-5 length, 6-7 message ID,
	''' 10-11 AppId, 12-13 ObjId, 14-15 SubIndex, all high byte first; a write has 18 header bytes
	''' before its data.
	''' </summary>
	Private Sub Request(ByVal Service As Byte, ByVal Data() As Byte)
		Dim Header As Integer = IIf(Service = &HC, 16, 18)
		Dim DataLen As Integer = If(Data Is Nothing, 0, Data.Length)
		Dim Frame(Header + DataLen - 1) As Byte
		If Service = &HC Then
			g_ReadMessageID = (g_ReadMessageID + 1) And &H7FFF
			MessageID = g_ReadMessageID
		Else
			g_WriteMessageID = (g_WriteMessageID + 1) And &H7FFF
			MessageID = g_WriteMessageID
		End If
		Frame(0) = Service
		PutWord(Frame, 4, Frame.Length)
		PutWord(Frame, 6, MessageID)
		PutWord(Frame, 10, g_AppId)
		PutWord(Frame, 12, g_ObjId)
		PutWord(Frame, 14, g_SubIndex)
		If DataLen > 0 Then Array.Copy(Data, 0, Frame, Header, DataLen)
		wsckR_W.SendData(Frame)
	End Sub

	Private Shared Sub PutWord(ByVal Frame() As Byte, ByVal Index As Integer, ByVal Value As Integer)
		Frame(Index) = (Value >> 8) And &HFF
		Frame(Index + 1) = Value And &HFF
	End Sub

	Private Sub wsckR_W_DataArrival(ByVal bytesTotal As Integer) Handles wsckR_W.DataArrival
		wsckR_W.GetData(g_ReceiveData)
		If IsAQ(RunningCode) Then
			Form_AutoCheck.OnDevReturnFromSock()
		ElseIf (g_ReceiveData(0) And &HC0) = &H40 And g_ReceiveData(6) * 256 + g_ReceiveData(7) = MessageID Then
			OnReply()
		End If
	End Sub

	Private Sub SocketM_DataArrival(ByVal bytesTotal As Integer) Handles SocketM.DataArrival
		SocketM.GetData(g_ReceiveData)
		Form_AutoCheck.SocketM_DataArrival(bytesTotal)
	End Sub

	Private Sub SocketV_DataArrival(ByVal bytesTotal As Integer) Handles SocketV.DataArrival
		SocketV.GetData(g_ReceiveData)
		Form_AutoCheck.SocketV_DataArrival(bytesTotal)
	End Sub

	''' <summary>Hands a read reply to the window whose code is running, then runs the next code.</summary>
	Private Sub OnReply()
		On Error GoTo ErrHandler
		Select Case RunningCode
			Case 66
				Form_Ctrl.OnReadCtrl()
			Case &H44
				Form_SM.OnReadSM()
			Case &H49
				Form_Rongyu.OnReadRongyu()
			Case 77
				Form_Resend_Slave.OnReadSlave()
			Case 79
				Form_Resend.OnReadResend()
			Case 57, 176
				ReadZigbee()
			Case 34
				FillSlaveInfo()
		End Select
		lblStatus.Text = "通讯成功"
		Timer2.Enabled = False
		Timer1.Enabled = True
		Exit Sub
ErrHandler:
		Timer2.Enabled = False
		Timer1.Enabled = True
		WriteErrorLog("OnReply(Form1)")
	End Sub

	''' <summary>The data of a read reply: serial from StrBuf(3), Ethernet from byte 12.</summary>
	Private Function ReplyData(ByVal Size As Integer) As Byte()
		Dim Data(Size - 1) As Byte
		If optComm(0).Checked Then
			Array.Copy(g_CrcData.StrBuf, 3, Data, 0, Size)
		Else
			Array.Copy(g_ReceiveData, 12, Data, 0, Size)
		End If
		Return Data
	End Function

	''' <summary>ZigBee block, in the order ReadZigbee takes it back.</summary>
	Private Function ZigbeeData() As Byte()
		Dim Data(33) As Byte
		Data(0) = nLogicType
		Data(1) = nNetType
		CopyMemoryToByte(Data(2), GetIntValFromLong(DNO), 2)
		Data(4) = bEnable
		CopyMemoryIntToByte(Data(5), uChannels, 4)
		Array.Copy(AC, 0, Data, 9, 8)
		Array.Copy(EXPANID, 0, Data, 17, 8)
		Data(25) = bChainAddr
		CopyMemoryToByte(Data(26), uReadDevice, 2)
		CopyMemoryToByte(Data(28), uWriteDevice, 2)
		CopyMemoryToByte(Data(30), uMaxWaitTime, 2)
		CopyMemoryToByte(Data(32), uCheckTime, 2)
		Return Data
	End Function

	Private Sub ReadZigbee()
		Dim Data() As Byte = ReplyData(34)
		Dim Word As Short
		nLogicType = Data(0)
		nNetType = Data(1)
		CopyMemoryShort(Word, Data(2), 2)
		DNO = GetUintVal(Word)
		bEnable = Data(4)
		CopyMemoryInt(uChannels, Data(5), 4)
		Array.Copy(Data, 9, AC, 0, 8)
		Array.Copy(Data, 17, EXPANID, 0, 8)
		bChainAddr = Data(25)
		CopyMemoryShort(uReadDevice, Data(26), 2)
		CopyMemoryShort(uWriteDevice, Data(28), 2)
		CopyMemoryShort(uMaxWaitTime, Data(30), 2)
		CopyMemoryShort(uCheckTime, Data(32), 2)
		Form_ZigBee.ShowZigbee()
	End Sub

	''' <summary>The six switches of Form_HighInOut, one byte each in array order.</summary>
	Private Function InAndOutData() As Byte()
		Dim Data(5) As Byte
		For i As Short = 0 To 5
			Data(i) = Form_HighInOut.Ckeck_InAndOut(i).CheckState
		Next
		Return Data
	End Function

	''' <summary>The six frequencies of Form_HighInOut.Text5, four bytes each.</summary>
	Private Function FrequencyData() As Byte()
		Dim Data(23) As Byte
		For i As Short = 0 To 5
			CopyMemoryIntToByte(Data(i * 4), CInt(Form_HighInOut.Text5(i).Text), 4)
		Next
		Return Data
	End Function

	''' <summary>
	''' One row of SlaveInfoForm marked in g_Change: row number, address, device type, link type,
	''' scan time, scan number. After the last changed row the table is read again.
	''' </summary>
	Private Sub WriteSlaveRow()
		Dim Row As Short = Array.IndexOf(g_Change, True)
		Dim Data(8) As Byte
		g_Change(Row) = False
		If Array.IndexOf(g_Change, True) < 0 Then Push(34)
		Data(0) = Row
		With SlaveInfoForm
			CopyMemoryToByte(Data(1), CShort(.txtAddr(Row).Text), 2)
			Data(3) = .ComboSlave(Row).SelectedIndex
			Data(4) = .ComboCommType(Row).SelectedIndex
			CopyMemoryToByte(Data(5), CShort(.txtScanTime(Row).Text), 2)
			CopyMemoryToByte(Data(7), CShort(.txtScanNo(Row).Text), 2)
		End With
		WriteBlock(33, 7, Data)
	End Sub

	''' <summary>
	''' Refills the 16 rows, eight bytes each as WriteSlaveRow sends them. Each box is emptied and
	''' filled while disabled, so SlaveInfoForm takes the text as loaded, not edited, and nothing is
	''' left to write; the row-15 scan number comes last and gives the window back.
	''' </summary>
	Private Sub FillSlaveInfo()
		Dim Data() As Byte = ReplyData(128)
		Dim Word As Short
		With SlaveInfoForm
			For Row As Short = 0 To 15
				CopyMemoryShort(Word, Data(Row * 8), 2)
				LoadSlaveBox(.txtAddr(Row), Trim(Str(Word)))
				LoadSlaveBox(.ComboSlave(Row), Data(Row * 8 + 2))
				LoadSlaveBox(.ComboCommType(Row), Data(Row * 8 + 3))
				CopyMemoryShort(Word, Data(Row * 8 + 4), 2)
				LoadSlaveBox(.txtScanTime(Row), Trim(Str(Word)))
				CopyMemoryShort(Word, Data(Row * 8 + 6), 2)
				LoadSlaveBox(.txtScanNo(Row), Trim(Str(Word)))
				g_Change(Row) = False
				.Label6(Row).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(212, 208, 200))
			Next
			.Command1.Enabled = False
			.CheckTimer.Enabled = False
		End With
	End Sub

	Private Sub LoadSlaveBox(ByVal Box As System.Windows.Forms.Control, ByVal Value As Object)
		Box.Enabled = False
		If TypeOf Box Is System.Windows.Forms.ComboBox Then
			CType(Box, System.Windows.Forms.ComboBox).SelectedIndex = -1
			Box.Enabled = False
			CType(Box, System.Windows.Forms.ComboBox).SelectedIndex = Value
		Else
			Box.Text = ""
			Box.Enabled = False
			Box.Text = Value
		End If
	End Sub
End Class
