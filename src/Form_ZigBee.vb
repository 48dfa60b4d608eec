' Edits ZigBee settings held in shared variables (logic type, network type, DNO, the AC and
' EXPANID byte arrays, the channel mask, the enable flag, the chain address and the advanced
' timing values). ShowZigbee copies that state into the controls and enables them.
' Cmd_WritezParam_Click validates the controls and copies them back. The read, write and test
' buttons never talk to the device themselves: each increments g_CommVar.ControlVar and stores a
' command code at that slot of g_CommVar.ControlNumber, with the code chosen by which
' Form1.optComm option is checked. Every handler routes runtime errors to a block that appends one
' line of quoted fields to DUT7000ErrorLog.ini.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form_ZigBee
    Inherits System.Windows.Forms.Form
	'================================================================================
	'设置Zigbee参数
	Private Sub Cmd_Advance_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Advance.Click
		On Error GoTo PROC_ERR
		' Seeds the advanced dialog with the current values, then shows it modally. Values are
		' copied back only when the dialog leaves Text5 equal to 1.
		ZigbeeAdvanceParam.Text1.Text = GetUintVal(uReadDevice)
		ZigbeeAdvanceParam.Text2.Text = GetUintVal(uWriteDevice)
		ZigbeeAdvanceParam.Text3.Text = GetUintVal(uMaxWaitTime)
		ZigbeeAdvanceParam.Text4.Text = GetUintVal(uCheckTime)
		ZigbeeAdvanceParam.ShowDialog()
		If ZigbeeAdvanceParam.Text5.Text = 1 Then
			uReadDevice = GetIntValFromLong(CInt(ZigbeeAdvanceParam.Text1.Text))
			uWriteDevice = GetIntValFromLong(CInt(ZigbeeAdvanceParam.Text2.Text))
			uMaxWaitTime = GetIntValFromLong(CInt(ZigbeeAdvanceParam.Text3.Text))
			uCheckTime = GetIntValFromLong(CInt(ZigbeeAdvanceParam.Text4.Text))
			' Reuses the write handler so the whole parameter set is validated and queued. If
			' validation fails there, the advanced values stay stored but no command is queued.
			Call Cmd_WritezParam_Click(Cmd_WritezParam, New System.EventArgs())
		End If
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		' Writes the time, a fixed message tag, the error text, the handler name and the
		' application title, each wrapped in double quotes. The file is opened in Append mode, so
		' entries accumulate across runs.
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Cmd_Advance_Click(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Private Sub Cmd_ReadzParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_ReadzParam.Click
		On Error GoTo PROC_ERR
		If Form1.optComm(0).Checked Then
			' ControlVar is incremented before it is used as the index, so the new code lands one
			' slot past the previous entry. If neither option is checked, nothing is queued.
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 57
		ElseIf Form1.optComm(1).Checked Then 
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 176
		End If
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Cmd_ReadzParam_Click(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Private Sub Cmd_TestZigbee_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_TestZigbee.Click
		On Error GoTo PROC_ERR
		If Form1.optComm(0).Checked Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			' A test command is queued only when optComm(0) is selected.
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 65
		ElseIf Form1.optComm(1).Checked Then 
		End If
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Cmd_TestZigbee_Click(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Public Sub Cmd_WritezParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_WritezParam.Click
		On Error GoTo PROC_ERR
		Dim AC_Val As Short
		Dim n, nChar As Short
		Dim bOK As Boolean
		Dim bChar As Short
		Dim strErr As String
		Dim bError As Short
		AC_Val = 0
		bError = 0
		On Error GoTo PROC_ERR
		' Shared state is overwritten here, before any validation. A later failure still leaves
		' these new values in place.
		nLogicType = Combo_zlogic.SelectedIndex
		nNetType = Combo_Nettype.SelectedIndex
		DNO = 0
		' A blank or non-numeric box makes CInt raise an error. The handler then logs it and
		' exits, with DNO already reset to 0 and nothing queued.
		DNO = CInt(Text_DNO.Text)
		bEnable = Zigbee_Enable.CheckState
		uChannels = 0
		For n = 0 To 15
			' Checkbox n sets bit n; for example, boxes 0 and 3 give 1 + 8 = 9.
			If Check1(n).CheckState Then uChannels = (uChannels Or 2 ^ n)
		Next 
		' Errors are collected rather than shown at once, so several problems appear in one
		' message. An empty mask is an error only while ZigBee is enabled.
		If bEnable = 1 AndAlso uChannels = 0 Then
			strErr = "通信信道不能全为零" & Chr(10) & Chr(13)
			bError = 1
		End If
		' Shifts the mask left 11 bits, so 9 becomes 18432 and box 15 maps to bit 26. ShowZigbee
		' tests bit i+11 to match this shift.
		uChannels = uChannels * 2 ^ 11
		For n = 0 To 7
			' Each character must be a hex digit. The first bad character selects the whole box
			' and aborts the write, before any collected errors are shown.
			For nChar = 1 To Len(txt_AC(n).Text)
				bOK = False
				bChar = Asc(Mid(txt_AC(n).Text, nChar, 1))
				If bChar >= Asc("0") And bChar <= Asc("9") Then bOK = True
				If bChar >= Asc("A") And bChar <= Asc("F") Then bOK = True
				If bChar >= Asc("a") And bChar <= Asc("f") Then bOK = True
				If bOK = False Then
					txt_AC(n).Focus()
					txt_AC(n).SelectionStart = 0
					txt_AC(n).SelectionLength = Len(Me.ActiveControl.Text)
					MsgBox("zigbee参数中的" & Str(n) & "号Mac地址书写错误")
					Exit Sub
				End If
			Next nChar
		Next n
		For n = 0 To 7
			For nChar = 1 To Len(txt_EXPAN(n).Text)
				bOK = False
				bChar = Asc(Mid(txt_EXPAN(n).Text, nChar, 1))
				If bChar >= Asc("0") And bChar <= Asc("9") Then bOK = True
				If bChar >= Asc("A") And bChar <= Asc("F") Then bOK = True
				If bChar >= Asc("a") And bChar <= Asc("f") Then bOK = True
				If bOK = False Then
					txt_EXPAN(n).Focus()
					txt_EXPAN(n).SelectionStart = 0
					txt_EXPAN(n).SelectionLength = Len(Me.ActiveControl.Text)
					MsgBox(Str(n) & "号EXPANID地址书写错误")
					Exit Sub
				End If
			Next nChar
		Next n
		'转换单元地址
		For n = 0 To 7
			' TextChanged limits each box to two hex digits, so the value fits a byte; for
			' example, "FF" becomes 255. The Short sum reaches at most 8 × 255 = 2040 and is zero
			' only when every byte is zero.
			AC(n) = CByte(Val("&H" & txt_AC(n).Text))
			AC_Val = AC_Val + AC(n)
		Next 
		If AC_Val = 0 Then
			strErr = strErr & "MAC地址不能全为零" & Chr(10) & Chr(13)
			bError = 1
		End If
		AC_Val = 0
		For n = 0 To 7
			' AC_Val was reset above so that this sum covers only the EXPANID bytes.
			EXPANID(n) = CByte(Val("&H" & txt_EXPAN(n).Text))
			AC_Val = AC_Val + EXPANID(n)
		Next 
		If AC_Val = 0 Then
			strErr = strErr & "EXPANID地址不能全为零"
			bError = 1
		End If
		' All collected messages are shown together, and no command is queued.
		If bError = 1 Then
			MsgBox(strErr)
			Exit Sub
		End If
		' Queues the write command only after every check has passed.
		If Form1.optComm(0).Checked Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 64
		ElseIf Form1.optComm(1).Checked Then 
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 177
		End If
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Cmd_WritezParam_Click(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Private Sub Form_ZigBee_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo PROC_ERR
		' The item order defines the indexes stored in nNetType and nLogicType. Reordering these
		' items changes the meaning of the stored values.
		Combo_Nettype.Items.Clear()
		Combo_Nettype.Items.Add("星型")
		Combo_Nettype.Items.Add("链1")
		Combo_Nettype.Items.Add("链2")
		Combo_Nettype.Items.Add("链3")
		Combo_Nettype.Items.Add("链4")
		Combo_Nettype.Items.Add("网型")
		Combo_zlogic.Items.Clear()
		Combo_zlogic.Items.Add("协调器")
		Combo_zlogic.Items.Add("路由设备")
		Combo_zlogic.Items.Add("端点设备")
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Form_Load(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Private Sub Form_ZigBee_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		On Error GoTo PROC_ERR
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Form_Unload(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Private Sub Text_ChainAddr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text_ChainAddr.TextChanged
		Dim nTemp As Short
		On Error GoTo PROC_ERR
		' Assigning "0" raises TextChanged again, and that nested pass stores 0. A non-numeric
		' entry makes CShort fail and is logged.
		If Text_ChainAddr.Text = "" Then Text_ChainAddr.Text = 0
		nTemp = CShort(Text_ChainAddr.Text)
		' Values outside 0–255 are rejected; "300", for example, shows a message and resets the
		' box to 0.
		If nTemp < 0 Or nTemp > 255 Then
			MsgBox("输入地址错，请重新输入")
			Text_ChainAddr.Text = 0
			GoTo EXIT_PROC
		End If
		' bChainAddr changes only when the entry is in range.
		bChainAddr = GetByteValFromInt(nTemp)
EXIT_PROC: 
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Text_ChainAddr_Change(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Private Sub Text_DNO_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text_DNO.TextChanged
		Dim nTemp As Object
		On Error GoTo PROC_ERR
		' An empty box is left empty, so the user can clear it and type again.
		If Text_DNO.Text = "" Then GoTo EXIT_PROC
		nTemp = Val(Text_DNO.Text)
		' Keeps the low 16 bits; for example, 70000 becomes 70000 − 65536 = 4464. Val stops at the
		' first non-numeric character, so "12ab" gives 12.
		nTemp = nTemp And 65535
		' Writing the value back raises TextChanged again. That pass sees the already-masked value
		' and writes the same text.
		Text_DNO.Text = nTemp
EXIT_PROC: 
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Text_DNO_Change(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	''' <summary>
	''' Assigning control texts here fires their TextChanged handlers. The DNO box is masked, and
	''' the chain-address box re-parses into bChainAddr.
	''' </summary>
	Public Sub ShowZigbee()
		Dim i As Object
		On Error GoTo PROC_ERR
		Combo_zlogic.SelectedIndex = nLogicType
		Combo_Nettype.SelectedIndex = nNetType
		Text_DNO.Text = CStr(DNO)
		For i = 0 To 7
			' Hex drops leading zeros, so a byte value of 5 is shown as "5".
			txt_AC(CShort(i)).Text = Hex(AC(i))
		Next 
		For i = 0 To 7
			txt_EXPAN(CShort(i)).Text = Hex(EXPANID(i))
		Next 
		' bEnable holds the CheckState value that the write handler stored.
		Zigbee_Enable.CheckState = bEnable
		For i = 0 To 15
			' Bit i+11 corresponds to checkbox i, which undoes the shift applied when writing.
			If uChannels And 2 ^ (i + 11) Then
				Check1(CShort(i)).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check1(CShort(i)).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		Next 
		Combo_zlogic.Enabled = True
		Combo_Nettype.Enabled = True
		Text_DNO.Enabled = True
		For i = 0 To 7
			txt_AC(CShort(i)).Enabled = True
			txt_EXPAN(CShort(i)).Enabled = True
		Next 
		For i = 0 To 15
			Check1(CShort(i)).Enabled = True
		Next 
		Zigbee_Enable.Enabled = True
		Cmd_ReadzParam.Enabled = True
		Cmd_WritezParam.Enabled = True
		Cmd_TestZigbee.Enabled = True
		Cmd_Advance.Enabled = True
		Text_ChainAddr.Text = GetByteVal(bChainAddr)
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "ShowZigbee(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Private Sub txt_AC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt_AC.TextChanged
		Dim index As Short = txt_AC.GetIndex(eventSender)
		On Error GoTo PROC_ERR
		' Text longer than two characters is cut to the first two, and focus moves to the next box
		' for continuous typing. After that cut the length check below is false, so it acts only
		' on the last box (index 7).
		If index < 7 Then
			If Len(txt_AC(index).Text) > 2 Then
				txt_AC(index).Text = Mid(txt_AC(index).Text, 1, 2)
				txt_AC(index + 1).Focus()
			End If
		End If
		' For the last box, the cut moves focus to the write button instead. Setting Text
		' re-enters this handler with two characters, so the re-entry does nothing further.
		If Len(txt_AC(index).Text) > 2 Then
			txt_AC(index).Text = Mid(txt_AC(index).Text, 1, 2)
			Cmd_WritezParam.Focus()
		End If
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "txt_AC_Change(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
	Private Sub txt_EXPAN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt_EXPAN.TextChanged
		Dim index As Short = txt_EXPAN.GetIndex(eventSender)
		On Error GoTo PROC_ERR
		' Uses the same two-character limit and focus advance as the AC boxes, ending on the write
		' button after box 7.
		If index < 7 Then
			If Len(txt_EXPAN(index).Text) > 2 Then
				txt_EXPAN(index).Text = Mid(txt_EXPAN(index).Text, 1, 2)
				txt_EXPAN(index + 1).Focus()
			End If
		End If
		If Len(txt_EXPAN(index).Text) > 2 Then
			txt_EXPAN(index).Text = Mid(txt_EXPAN(index).Text, 1, 2)
			Cmd_WritezParam.Focus()
		End If
		Exit Sub
PROC_ERR: 
		Dim ErrorLogfilenum As Short
		ErrorLogfilenum = FreeFile
		FileOpen(ErrorLogfilenum, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(ErrorLogfilenum, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "txt_EXPAN_Change(Form_Zigbee)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
		FileClose(ErrorLogfilenum)
	End Sub
End Class
