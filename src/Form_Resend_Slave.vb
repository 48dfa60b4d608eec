' Lets the user read and write sixteen start/end value pairs for a slave device. The two button
' handlers only queue command codes 77 and 78 on the shared g_CommVar control list, and
' OnReadSlave and WriteSlave do the byte work. OnReadSlave unpacks a 67-byte buffer into the text
' boxes. That buffer comes from g_CrcData.StrBuf or from g_ReceiveData at index 9, chosen by the
' Form1 comm option. WriteSlave packs the boxes back into 64 bytes for Form1.SendCommand or
' Form1.WriteCmd.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form_Resend_Slave
	Inherits System.Windows.Forms.Form
	
	Sub bt_readSlave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_readSlave.Click
		If Form1.optComm(0).Checked = True Then
			' The index is raised before the store, so ControlVar points at the newest queued
			' code; if neither comm option is checked, nothing is queued.
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 77
		ElseIf Form1.optComm(1).Checked = True Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 77
		End If
	End Sub
	
	Private Sub bt_writeSlave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_writeSlave.Click
		If Form1.optComm(0).Checked = True Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 78
		ElseIf Form1.optComm(1).Checked = True Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 78
		End If
	End Sub
	
	' ----------------------------------------------------------------------------------
	' 函数名    ：OnReadSlave
	' 功能描述  ：将从设备参数分析后放入参数显示区
	' 版    本  ：1.0
	' ----------------------------------------------------------------------------------
	Sub OnReadSlave()
		Dim dealByte(66) As Byte
		Dim I As Short
		Dim dealShort As Short
		Dim iFile As Short
		
		On Error GoTo LineError
		
		If Form1.optComm(0).Checked = True Then
			CopyMemoryByte(dealByte(0), g_CrcData.StrBuf(0), 67)
		Else
			CopyMemoryByte(dealByte(0), g_ReceiveData(9), 67)
		End If
		
		' Each pair takes four bytes from offset 3, start then end. For I = 2 that is bytes 11–12
		' and 13–14, and the last pair ends at byte 66, the buffer's final byte.
		For I = 0 To 15
			CopyMemoryShort(dealShort, dealByte(3 + I * 4), 2)
			txt_start(I).Text = Trim(Str(dealShort))
			CopyMemoryShort(dealShort, dealByte(5 + I * 4), 2)
			txt_end(I).Text = Trim(Str(dealShort))
		Next I
		
		Exit Sub
' Appends one quoted, comma-separated line with the time, the error text, this routine's name and
' the application title.
LineError: 
		iFile = FreeFile
		
		FileOpen(iFile, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(iFile, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""" & "," & """" & Err.Description & """", """" & "OnReadSlave(Form_Resend_Slave)" & """" & "," & """" & My.Application.Info.Title & """")
		
		FileClose(iFile)
	End Sub
	
	' ----------------------------------------------------------------------------------
	' 函数名    ：WriteSlave
	' 功能描述  ：将从设备参数分别放入通迅发送区
	' 版    本  ：1.0
	' ----------------------------------------------------------------------------------
	Sub WriteSlave()
		Dim dealByte(66) As Byte
		Dim dealShort As Short
		Dim I, iFile As Short
		
		On Error GoTo LineError
		
		For I = 0 To 15
			' Under Option Strict Off the text converts implicitly, so non-numeric or out-of-range
			' text raises an error and nothing is sent.
			dealShort = txt_start(I).Text
			CopyMemoryToByte(dealByte(3 + I * 4), dealShort, 2)
			dealShort = txt_end(I).Text
			CopyMemoryToByte(dealByte(5 + I * 4), dealShort, 2)
		Next I
		
		If Form1.optComm(0).Checked = True Then
			''将映射表放入校验区
			g_CommVar.TrsCmdLen = 71
			g_CommVar.ReceiveStrLen = 7
			' The send buffer is rebuilt at 71 bytes, with 67 in byte 2 and the 64 packed bytes
			' from index 3.
			ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
			g_CrcData.StrBuf(2) = 67
			CopyMemoryByte(g_CrcData.StrBuf(3), dealByte(3), 64)
			Form1.SendCommand()
		Else
			''将映射表放入通迅参数区
			
			ReDim g_WriteData(63)
			CopyMemoryByte(g_WriteData(0), dealByte(3), 64)
			Form1.WriteCmd()
		End If
		
		Exit Sub
' Unlike OnReadSlave, this handler also shows the error in a message box.
LineError: 
		iFile = FreeFile
		FileOpen(iFile, "DUT7000ErrorLog.ini", OpenMode.Append)
		PrintLine(iFile, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""" & "," & """" & Err.Description & """", """" & "DistributeVoltMeas(Form1)" & """" & "," & """" & My.Application.Info.Title & """")
		FileClose(iFile)
		MsgBox(Err.Description, MsgBoxStyle.Exclamation)
	End Sub
End Class
