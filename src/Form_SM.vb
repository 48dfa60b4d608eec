' Shows and edits 128 integer values in a text-box grid and exchanges them with a device through
' Form1's communication paths. The read and write buttons only queue a command code (&H44 or &H45)
' in g_CommVar.ControlNumber. OnReadSM and WriteSM then unpack or pack four bytes per value. The
' byte layout they use depends on which optComm option on Form1 is checked. Errors in either
' routine are appended to an error log file.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form_SM
	Inherits System.Windows.Forms.Form

	Public WithEvents Button1 As System.Windows.Forms.Button

	Private Sub Form_SM_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim smIndex As Object
		For smIndex = 0 To 127
			' Labels run from (0+128)*2 = 256 to (127+128)*2 = 510, giving "SMD256" through
			' "SMD510". Trim removes the leading space that Str adds to positive numbers.
			lb_sm(smIndex).Text = "SMD" & Trim(Str((smIndex + 128) * 2))
			txt_sm(smIndex).Text = ""
		Next smIndex
	End Sub

	Public Sub bt_readSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_readSM.Click
		If Form1.optComm(0).Checked = True Then
			' ControlVar is advanced before the store, so the code lands in the next slot. Both
			' branches queue the same code, and nothing is queued when neither option is checked.
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = &H44
		ElseIf Form1.optComm(1).Checked = True Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = &H44
		End If
	End Sub

	Private Sub bt_writeSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_writeSM.Click
		If Form1.optComm(0).Checked = True Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = &H45
		ElseIf Form1.optComm(1).Checked = True Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = &H45
		End If
	End Sub

    Sub OnReadSM()
        Dim smIndex As Short
        Dim smValue As Integer

        On Error GoTo MyErrorHandler

        If Form1.optComm(0).Checked = True Then
            For smIndex = 0 To 127
                ' In this layout value n starts at byte 3+4n of StrBuf, so the 128 values span
                ' bytes 3 to 514.
                CopyMemoryInt(smValue, g_CrcData.StrBuf(3 + smIndex * 4), 4)
                txt_sm(smIndex).Text = Trim(Str(smValue))
            Next smIndex
        Else
            For smIndex = 0 To 127
                ' In the other layout value n starts at byte 12+4n of g_ReceiveData, so the last
                ' value ends at byte 523.
                CopyMemoryInt(smValue, g_ReceiveData(12 + smIndex * 4), 4)
                txt_sm(smIndex).Text = Trim(Str(smValue))
            Next smIndex
        End If

        Exit Sub

' The handler logs the error and returns silently, so text boxes filled before the failure keep
' their new values.
MyErrorHandler:
        Dim WriteLogFileNumberTemp As Short
        WriteLogFileNumberTemp = FreeFile()
        FileOpen(WriteLogFileNumberTemp, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(WriteLogFileNumberTemp, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """DistributeVoltMeas(Form1)""", """" & My.Application.Info.Title & """")
        FileClose(WriteLogFileNumberTemp)
    End Sub

    Sub WriteSM()
        Dim smIndex As Short
        Dim WriteLogFileNumberTemp As Short
        Dim smValue As Integer

        On Error GoTo MyErrorHandler

        If Form1.optComm(0).Checked = True Then
            ' The payload fills bytes 3 to 514 of this 519-byte buffer. The ReDim discards
            ' whatever the buffer held before.
            g_CommVar.TrsCmdLen = 519
            g_CommVar.ReceiveStrLen = 7
            ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
            g_CrcData.StrBuf(2) = &H4A
            For smIndex = 0 To 127
                ' Text outside the Integer range or non-numeric text raises an error. Control then
                ' jumps to the handler and SendCommand is never reached.
                smValue = CInt(Trim(txt_sm(smIndex).Text))
                CopyMemoryIntToByte(g_CrcData.StrBuf(3 + smIndex * 4), smValue, 4)
            Next smIndex
            Form1.SendCommand()
        Else
            ' 128 values times 4 bytes gives exactly 512 bytes, starting at offset 0.
            ReDim g_WriteData(511)
            For smIndex = 0 To 127
                smValue = CInt(Trim(txt_sm(smIndex).Text))
                CopyMemoryIntToByte(g_WriteData(smIndex * 4), smValue, 4)
            Next smIndex
            Form1.WriteCmd()
        End If

        Exit Sub

MyErrorHandler:
        WriteLogFileNumberTemp = FreeFile()
        FileOpen(WriteLogFileNumberTemp, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(WriteLogFileNumberTemp, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """DistributeVoltMeas(Form1)""", """" & My.Application.Info.Title & """")
        FileClose(WriteLogFileNumberTemp)
        ' Unlike OnReadSM, this handler also shows the error to the user.
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        For i = 0 To 127
            ' This only fills the text boxes. Nothing is sent to the device until WriteSM runs.
            txt_sm(i).Text = "0"
        Next
    End Sub

End Class
