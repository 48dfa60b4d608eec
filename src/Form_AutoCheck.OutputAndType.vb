' Builds and sends analog-output commands to a device, reads back the output-type byte and shows
' it in the form, stops analog-input testing, and marks out-of-range readings red. Each command
' goes one of two ways, chosen by g_bCOM. When it is set, a frame is built in g_CrcData.StrBuf and
' sent with Form1.SendCommand. Otherwise the bytes go into g_WriteData and AQ_WriteCmd sends them.
' Calibration runs as step counters held in shared g_ variables, and each call to AQ_WriteOutAQ
' moves one step forward. The methods that use On Error log failures to DUT7000ErrorLog.ini and
' return quietly.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form_AutoCheck
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Fills the 16-byte g_WriteData with the same value for outputs 0 and 1, taken from the record
	''' count for the active check mode. Auto check wins over manual check. With neither mode set,
	''' the buffer stays all zeros.
	''' </summary>
	Public Sub AQ_StoreAQ()

		On Error GoTo Hell
		
		' ReDim without Preserve clears the buffer, and it runs before the guards, so an early
		' exit still leaves zeros rather than stale bytes.
		ReDim g_WriteData(15)
		
		' Only counts 0 to 2 pass, so the value is 0, 10000 or 20000. Example: g_RecordTimes = 2
		' gives 2 * 10 * 1000 = 20000, which fits the two bytes copied below.
		If g_RecordTimes < 0 Or g_RecordTimes > 2 Then Exit Sub
		If g_RecordManualTimes < 0 Or g_RecordManualTimes > 2 Then Exit Sub
		
		Dim lAQ As Short
		If g_AutoCheck Then
			For lAQ = 0 To 1 Step 1
				g_AOOut(lAQ) = g_RecordTimes * 10 * 1000
				' The offset lAQ * 2 puts output 0 in bytes 0-1 and output 1 in bytes 2-3.
				CopyMemoryToByte(g_WriteData(lAQ * 2), g_AOOut(lAQ), 2)
			Next
		ElseIf g_ManualCheck Then 
			For lAQ = 0 To 1 Step 1
				g_AOOut(lAQ) = g_RecordManualTimes * 10 * 1000
				CopyMemoryToByte(g_WriteData(lAQ * 2), g_AOOut(lAQ), 2)
			Next
		End If
		
		Exit Sub
Hell: 
		'******************************************************
		Dim ErrorIndex As Short
		' FreeFile picks an unused file number. The line appended holds the quoted timestamp, a
		' fixed tag, the error text, the method name and the application title.
		ErrorIndex = FreeFile
		FileOpen(ErrorIndex, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorIndex, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """StoreAQ(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(ErrorIndex)
		'******************************************************
		Exit Sub
		
	End Sub
	''' <summary>
	''' Sends the first byte of g_AQTypeData as the output-type setting. The serial frame is 8
	''' bytes, with '&amp;' at index 2 and the type byte at index 3. The other path sends an 8-byte
	''' buffer with the type byte at index 0 and zeros after it.
	''' </summary>
	Public Sub AQ_WriteAQType()

		On Error GoTo Hell
		If g_bCOM Then
			g_CommVar.TrsCmdLen = 8
			g_CommVar.ReceiveStrLen = 8
			' Resizing clears the frame, so no bytes from an earlier command stay in it.
			ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
			g_CrcData.StrBuf(2) = Asc("&")
			g_CrcData.StrBuf(3) = g_AQTypeData(0)
			Form1.SendCommand()
		Else
			ReDim g_WriteData(7)
			g_WriteData(0) = g_AQTypeData(0)
			AQ_WriteCmd()
		End If
		Exit Sub
Hell: 
		'******************************************************
		Dim ErrorIndex As Short
		ErrorIndex = FreeFile
		FileOpen(ErrorIndex, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorIndex, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """WriteAQType(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(ErrorIndex)
		'******************************************************
		Exit Sub
		
	End Sub
	''' <summary>
	''' A 7-byte request with "'" at index 2, expecting an 8-byte reply. It uses only the serial
	''' path, whatever g_bCOM holds. DistributeAQType decodes the type byte of the reply.
	''' </summary>
	Public Sub AQ_ReadAQType()

		On Error GoTo Hell
		
		g_CommVar.TrsCmdLen = 7
		g_CommVar.ReceiveStrLen = 8
		ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
		g_CrcData.StrBuf(2) = Asc("'")
		Form1.SendCommand()
		Exit Sub
Hell: 
		'******************************************************
		Dim ErrorIndex As Short
		ErrorIndex = FreeFile
		FileOpen(ErrorIndex, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorIndex, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """ReadAQType(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(ErrorIndex)
		'******************************************************
		Exit Sub
		
	End Sub
	
	''' <summary>
	''' Turns the received type byte into combo selections for both channels. The byte comes from
	''' StrBuf(3) on the serial path, or from g_ReceiveData(12) otherwise.
	''' </summary>
	Private Sub DistributeAQType()
		
		On Error GoTo Hell
		
		Dim lAQIO As Short
		Dim lAQTypeData As Byte
		Dim AQType(7) As Byte
		
		If g_bCOM Then
			CopyMemoryByte(lAQTypeData, g_CrcData.StrBuf(3), 1)
		Else
			CopyMemoryByte(lAQTypeData, g_ReceiveData(12), 1)
		End If
		
		For lAQIO = 0 To 7
			' Masking keeps each entry at 0 or its own bit weight, so bit 4 gives 16 and bit 5
			' gives 32, which is what the tests below compare against.
			AQType(lAQIO) = lAQTypeData And (2 ^ lAQIO)
		Next lAQIO
		
		' Example: byte &H11 sets AQType(0) = 1 and AQType(4) = 16, so channel 0 gets index 0.
		' Bits 1 and 5 are clear, so channel 1 first gets index 1.
		If AQType(4) = 16 Then ''&H10 '不等于 0 则为电压输出
			cbAQType(0).SelectedIndex = 0
		Else
			cbAQType(0).SelectedIndex = 1
		End If
		If AQType(5) = 32 Then ''&H20 '不等于 0 则为电压输出
			cbAQType(1).SelectedIndex = 0
		Else
			cbAQType(1).SelectedIndex = 1
		End If
		
		'AQType(0) = 0 表示模拟量输出方式 = 无输出
		If AQType(0) = 0 Then
			cbAQType(0).SelectedIndex = 2
		End If
		If AQType(1) = 0 Then
			cbAQType(1).SelectedIndex = 2
		End If
		Exit Sub
Hell: 
		'******************************************************
		Dim ErrorIndex As Short
		ErrorIndex = FreeFile
		FileOpen(ErrorIndex, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorIndex, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """DistributeAQType(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(ErrorIndex)
		'******************************************************
		Exit Sub
		
	End Sub
	''' <summary>
	''' Sets g_StopReadAI, puts the button captions back and clears both adjust flags. After that,
	''' AQ_WriteOutAQ no longer moves either calibration sequence forward.
	''' </summary>
	Private Sub StopReadAI()
		
		'终止模拟量测试的初始化工作
		g_StopReadAI = True
		
		ManualCheckM.Text = "验证0"
		ManualCheck10mA.Text = "验证10"
		ManualCheck20mA.Text = "验证20"
		
		ManualCheckV.Text = "验证0"
		ManualCheck10V.Text = "验证10"
		ManualCheck20V.Text = "验证20"
		
		ManualCheckDQ.Text = "低验证"
		ManualCheckDQF.Text = "高验证"
		
		ManualAdjustM.Text = "校准零点"
		ManualAdjustV.Text = "校准零点"
		ManualAdjustMF.Text = "校准满度"
		ManualAdjustVF.Text = "校准满度"
		
		
		Text1.Text = "已停止"
		
		g_AutoAdjust = False
		g_ManualAdjust = False
		
	End Sub
	
	''' <summary>
	''' Builds a 33-byte command: a selector in byte 0, two value bytes in bytes 1-2, and &amp;HFF
	''' in every other byte. By default the selector is g_SubIndex and the value is 0.
	''' </summary>
	Public Sub AQ_WriteOutAQ()

		On Error GoTo Hell
		
		Dim lAQ As Short
		Dim lAQOut As Short
		Dim lCmd(32) As Byte
		Dim strData(15) As String
		Dim lA As Short
		For lA = 0 To 32
			lCmd(lA) = &HFF
		Next lA
		lCmd(0) = g_SubIndex
		
		' Manual types 1 and 2 take two calls each and send no value. Type 3 takes four calls, and
		' each one sends a value read from a text box. The step counter goes back to 0 after the
		' last call, and to restart the caller must set it again.
		If g_ManualAdjust Then
			If g_ManualType = 1 Then
				If g_ManalAdjustStep = 1 Then
					lCmd(0) = &H4
					g_ManalAdjustStep = 2
				ElseIf g_ManalAdjustStep = 2 Then 
					lCmd(0) = &H6
					g_ManalAdjustStep = 0
				End If
			ElseIf g_ManualType = 2 Then 
				If g_ManalAdjustStep = 1 Then
					lCmd(0) = &H5
					g_ManalAdjustStep = 2
				ElseIf g_ManalAdjustStep = 2 Then 
					lCmd(0) = &H7
					g_ManalAdjustStep = 0
				End If
			ElseIf g_ManualType = 3 Then 
				If g_ManalAdjustStep = 1 Then
					lCmd(0) = &H1
					If g_SetWhichType = 1 Then
						' The value is 250 × the box text when g_SetWhichType is 1, and 1000 × the
						' text when it is 2. Example: "16" gives 4000 for type 1. Any other
						' g_SetWhichType leaves the value at 0. Text that is not a number raises
						' an error, which goes to the handler.
						lAQOut = 250 * Trim(AQF_M(0).Text)
					End If
					If g_SetWhichType = 2 Then
						lAQOut = 1000 * Trim(AQF_V(0).Text)
					End If
					g_ManalAdjustStep = 2
				ElseIf g_ManalAdjustStep = 2 Then 
					lCmd(0) = &H3
					If g_SetWhichType = 1 Then
						lAQOut = 250 * Trim(AQF_M(1).Text)
					End If
					If g_SetWhichType = 2 Then
						lAQOut = 1000 * Trim(AQF_V(1).Text)
					End If
					g_ManalAdjustStep = 3
				ElseIf g_ManalAdjustStep = 3 Then 
					lCmd(0) = &H0
					If g_SetWhichType = 1 Then
						lAQOut = 250 * Trim(AQZ_M(0).Text)
					End If
					If g_SetWhichType = 2 Then
						lAQOut = 1000 * Trim(AQZ_V(0).Text)
					End If
					g_ManalAdjustStep = 4
				ElseIf g_ManalAdjustStep = 4 Then 
					lCmd(0) = &H2
					If g_SetWhichType = 1 Then
						lAQOut = 250 * Trim(AQZ_M(1).Text)
					End If
					If g_SetWhichType = 2 Then
						lAQOut = 1000 * Trim(AQZ_V(1).Text)
					End If
					g_ManalAdjustStep = 0
				End If
			End If
		End If
		
		' Checked after the manual block, so when both flags are set, the auto step decides the
		' selector. Steps 1-4 send selectors 5, 7, 4 and 6 with value 0. Steps 5-8 send values as
		' manual type 3 does. Step 8 sets the counter back to 0.
		If g_AutoAdjust Then
			If g_AdjustSteps = 1 Then
				g_AdjustSteps = 2
				lCmd(0) = &H5
			ElseIf g_AdjustSteps = 2 Then 
				g_AdjustSteps = 3
				lCmd(0) = &H7
			ElseIf g_AdjustSteps = 3 Then 
				g_AdjustSteps = 4
				lCmd(0) = &H4
			ElseIf g_AdjustSteps = 4 Then 
				g_AdjustSteps = 5
				lCmd(0) = &H6
			ElseIf g_AdjustSteps = 5 Then 
				g_AdjustSteps = 6
				lCmd(0) = &H1
				If g_SetWhichType = 1 Then
					' The recorded string goes into the box first, so the screen shows the same
					' number that is turned into the value sent.
					AQF_M(0).Text = g_RecordFstr(0)
					lAQOut = 250 * Trim(AQF_M(0).Text)
				End If
				If g_SetWhichType = 2 Then
					AQF_V(0).Text = g_RecordFstr(0)
					lAQOut = 1000 * Trim(AQF_V(0).Text)
				End If
			ElseIf g_AdjustSteps = 6 Then 
				g_AdjustSteps = 7
				lCmd(0) = &H3
				If g_SetWhichType = 1 Then
					AQF_M(1).Text = g_RecordFstr(1)
					lAQOut = 250 * Trim(AQF_M(1).Text)
				End If
				If g_SetWhichType = 2 Then
					AQF_V(1).Text = g_RecordFstr(1)
					lAQOut = 1000 * Trim(AQF_V(1).Text)
				End If
				
			ElseIf g_AdjustSteps = 7 Then 
				g_AdjustSteps = 8
				lCmd(0) = &H0
				If g_SetWhichType = 1 Then
					AQZ_M(0).Text = g_RecordTstr(0)
					lAQOut = 250 * Trim(AQZ_M(0).Text)
				End If
				If g_SetWhichType = 2 Then
					AQZ_V(0).Text = g_RecordTstr(0)
					lAQOut = 1000 * Trim(AQZ_V(0).Text)
				End If
			ElseIf g_AdjustSteps = 8 Then 
				g_AdjustSteps = 0
				lCmd(0) = &H2
				If g_SetWhichType = 1 Then
					AQZ_M(1).Text = g_RecordTstr(1)
					lAQOut = 250 * Trim(AQZ_M(1).Text)
				End If
				If g_SetWhichType = 2 Then
					AQZ_V(1).Text = g_RecordTstr(1)
					lAQOut = 1000 * Trim(AQZ_V(1).Text)
				End If
				
			End If
		End If
		
		' Copies two bytes of lAQOut into command bytes 1-2.
		CopyMemoryToByte(lCmd(1), lAQOut, 2)
		
		' The serial frame is 40 bytes: '"' at index 2, the 33 command bytes at indexes 3-35, and
		' a 24-byte reply expected. The other path sends just the 33 bytes.
		If g_bCOM Then
			g_CommVar.TrsCmdLen = 40
			g_CommVar.ReceiveStrLen = 24
			ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
			g_CrcData.StrBuf(2) = Asc("""")
			CopyMemoryByte(g_CrcData.StrBuf(3), lCmd(0), 33)
			Form1.SendCommand()
		Else
			ReDim g_WriteData(32)
			CopyMemoryByte(g_WriteData(0), lCmd(0), 33)
			AQ_WriteCmd()
		End If
		Exit Sub
Hell: 
		'******************************************************
		Dim ErrorIndex As Short
		ErrorIndex = FreeFile
		FileOpen(ErrorIndex, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorIndex, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """WriteOutAQ(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(ErrorIndex)
		'******************************************************
		Exit Sub
		
	End Sub
	
	''' <summary>
	''' For channels 0 and 1, each box that is not empty is read with CDbl and painted red when
	''' outside its range, white when inside. The bounds count as inside, so AQZ_M reading 4 is
	''' white and 3.9 is red. Empty boxes keep their color. Text that is not a number jumps to the
	''' handler, and the boxes after it are not checked.
	''' </summary>
	Private Sub CheckMVDQ()
		
		On Error GoTo Hell
		
		Dim lAQEditIndex As Short
		Dim dTempAQI As Double
		
		For lAQEditIndex = 0 To 1 Step 1
			If AQZ_M(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQZ_M(lAQEditIndex).Text)
				If dTempAQI < 4 Or dTempAQI > 7 Then
					AQZ_M(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQZ_M(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			If AQF_M(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQF_M(lAQEditIndex).Text)
				If dTempAQI < 13.5 Or dTempAQI > 17.5 Then
					AQF_M(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQF_M(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			
			If AQZ_V(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQZ_V(lAQEditIndex).Text)
				If dTempAQI < 5 Or dTempAQI > 7 Then
					AQZ_V(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQZ_V(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			If AQF_V(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQF_V(lAQEditIndex).Text)
				If dTempAQI < 15.5 Or dTempAQI > 18.5 Then
					AQF_V(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQF_V(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			
			' The 0, 10 and 20 readings allow ±0.1. Example: 10.05 is white and 10.2 is red.
			If AQ_M_0(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQ_M_0(lAQEditIndex).Text)
				If dTempAQI < -0.1 Or dTempAQI > 0.1 Then
					AQ_M_0(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQ_M_0(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			If AQ_M_10(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQ_M_10(lAQEditIndex).Text)
				If dTempAQI < 9.9 Or dTempAQI > 10.1 Then
					AQ_M_10(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQ_M_10(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			If AQ_M_20(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQ_M_20(lAQEditIndex).Text)
				If dTempAQI < 19.9 Or dTempAQI > 20.1 Then
					AQ_M_20(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQ_M_20(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			
			If AQ_V_0(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQ_V_0(lAQEditIndex).Text)
				If dTempAQI < -0.1 Or dTempAQI > 0.1 Then
					AQ_V_0(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQ_V_0(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			If AQ_V_10(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQ_V_10(lAQEditIndex).Text)
				If dTempAQI < 9.9 Or dTempAQI > 10.1 Then
					AQ_V_10(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQ_V_10(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			If AQ_V_20(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQ_V_20(lAQEditIndex).Text)
				If dTempAQI < 19.9 Or dTempAQI > 20.1 Then
					AQ_V_20(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQ_V_20(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			
			' This window is not centred on zero: -3.5 up to 1.
			If AQ_T_0(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQ_T_0(lAQEditIndex).Text)
				If dTempAQI < -3.5 Or dTempAQI > 1 Then
					AQ_T_0(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQ_T_0(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
			
			If AQ_F_0(lAQEditIndex).Text <> "" Then
				dTempAQI = CDbl(AQ_F_0(lAQEditIndex).Text)
				If dTempAQI < 18 Or dTempAQI > 22 Then
					AQ_F_0(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
				Else
					AQ_F_0(lAQEditIndex).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 255))
				End If
			End If
		Next lAQEditIndex
		Exit Sub
		
' Same logging as the other handlers, tagged with this method's name.
Hell: 
		'******************************************************
		Dim ErrorIndex As Short
		ErrorIndex = FreeFile
		FileOpen(ErrorIndex, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorIndex, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """CheckMVDQ(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(ErrorIndex)
		'******************************************************
		Exit Sub
		
	End Sub
End Class
