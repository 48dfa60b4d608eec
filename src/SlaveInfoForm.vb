' Shows and edits settings for sixteen slave rows: an address box, a device combo, a protocol
' combo, scan-time and scan-number boxes, and a status label, all sharing one index. Row controls
' start disabled, and the first text or selection written into a control only enables it. A later
' change marks the row in the shared g_Change array, turns its label green and enables Command1.
' Command1 then queues one control code per marked row into g_CommVar. Command2, the timer and
' closing the form clear the rows and return to Form1.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class SlaveInfoForm
	Inherits System.Windows.Forms.Form
	Public iHandle As Short
	Public changeIndex As Short
	
	
	''' <summary>
	''' Fires only if CheckTimer is still running when the interval runs out. It reports the read
	''' failure and reuses Command2's reset path to hide the form.
	''' </summary>
	Private Sub CheckTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckTimer.Tick
		MsgBox("读取从设备信息失败", MsgBoxStyle.OkOnly, "系统提示")
		Command2_Click(Command2, New System.EventArgs())
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim i As Short
		
		' The form stays disabled until row 15's scan-number box receives text, which turns it
		' back on.
		Me.Enabled = False
		Command1.Enabled = False
        ' Option 0 queues code 33 for each marked row and resets g_SubIndex, while option 1 queues
        ' code 20. For example, with rows 2 and 5 marked and option 1 checked, ControlVar rises by
        ' 2 and both new entries hold 20. If neither option is checked, nothing is queued and the
        ' form stays disabled.
        If Form1.optComm(0).Checked = True Then
            For i = 0 To 15
                If g_Change(i) Then
                    ' ControlVar is raised before the write, so it always points at the last
                    ' queued entry.
                    g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                    g_CommVar.ControlNumber(g_CommVar.ControlVar) = 33
                    g_SubIndex = 0
                End If
            Next i
        ElseIf Form1.optComm(1).Checked = True Then
            For i = 0 To 15
                If g_Change(i) Then
                    g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                    g_CommVar.ControlNumber(g_CommVar.ControlVar) = 20
                End If
            Next i
        End If
	End Sub
	
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim i As Short

        ' Every row is cleared and disabled so that the next load's first writes re-enable the
        ' controls rather than count as edits. Labels go back to grey.
        For i = 0 To 15
            txtAddr(i).Text = ""
            ComboSlave(i).SelectedIndex = -1
            ComboCommType(i).SelectedIndex = -1
            txtScanTime(i).Text = ""
            txtScanNo(i).Text = ""
            txtAddr(i).Enabled = False
            txtScanTime(i).Enabled = False
            txtScanNo(i).Enabled = False
            ComboSlave(i).Enabled = False
            ComboCommType(i).Enabled = False
            Label6(i).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(212, 208, 200))
        Next i
        Me.Hide()
        CheckTimer.Enabled = False
        ' Restores the interval to 5000 ms for the next read attempt.
        CheckTimer.Interval = 5000
        Form1.Enabled = True
        Form1.Show()
	End Sub
	
	
	Private Sub SlaveInfoForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		iHandle = -1
        ' No row starts out marked as changed.
        changeIndex = 0
        For i = 0 To 15
            g_Change(i) = False
        Next i
		For i = 0 To Label6.Count - 1
			' Str puts a leading space before non-negative numbers, so label 3 reads " 3" followed
			' by its designer text.
			Label6(i).Text = Str(i) & Label6(i).Text
		Next i
		
		For i = 0 To ComboSlave.Count - 1
			' Each device combo gets eighteen entries, indexes 0 to 17. Entries 14 and 15 hold the
			' same text.
			VB6.SetItemString(ComboSlave(i), 0, "DUT6000")
            VB6.SetItemString(ComboSlave(i), 1, "DIO2000")
            VB6.SetItemString(ComboSlave(i), 2, "TAC6000")
            VB6.SetItemString(ComboSlave(i), 3, "DIO1000")
            VB6.SetItemString(ComboSlave(i), 4, "NCC2000")
            VB6.SetItemString(ComboSlave(i), 5, "DIO3000")
            VB6.SetItemString(ComboSlave(i), 6, "PEC3000")
            VB6.SetItemString(ComboSlave(i), 7, "PEC7000")
            VB6.SetItemString(ComboSlave(i), 8, "PEC8000")
            VB6.SetItemString(ComboSlave(i), 9, "PEC3400")
            VB6.SetItemString(ComboSlave(i), 10, "PEC3300")
            VB6.SetItemString(ComboSlave(i), 11, "PEC5000")
            VB6.SetItemString(ComboSlave(i), 12, "AIO5000")
            VB6.SetItemString(ComboSlave(i), 13, "DIO3400")
            VB6.SetItemString(ComboSlave(i), 14, "PMC2000")
            VB6.SetItemString(ComboSlave(i), 15, "PMC2000")
            VB6.SetItemString(ComboSlave(i), 16, "其它设备")
            VB6.SetItemString(ComboSlave(i), 17, "未配置设备")
        Next i
        For i = 0 To ComboCommType.Count - 1
            VB6.SetItemString(ComboCommType(i), 0, "ModbusRTU")
            VB6.SetItemString(ComboCommType(i), 1, "ModbusASCII")
        Next i
		
	End Sub
	
	
	Private Sub SlaveInfoForm_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Dim i As Short

        ' Unlike Command2, this clears the combos through Text instead of SelectedIndex and leaves
        ' them enabled.
        For i = 0 To 15
            txtAddr(i).Text = ""
            ComboSlave(i).Text = ""
            ComboCommType(i).Text = ""
            txtScanTime(i).Text = ""
            txtScanNo(i).Text = ""
            txtAddr(i).Enabled = False
            txtScanTime(i).Enabled = False
            txtScanNo(i).Enabled = False
            Label6(i).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(212, 208, 200))
        Next i
        Form1.Enabled = True
        Form1.Show()
	End Sub
	
	
	Private Sub txtAddr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAddr.TextChanged
		' GetIndex maps the sender back to its row in the control array.
		Dim Index As Short = txtAddr.GetIndex(eventSender)
		
		
		' A write into a disabled control counts as loading and only enables it. A change while it
		' is enabled counts as an edit.
		If txtAddr(Index).Enabled Then
			txtChange(Index)
		Else
			txtAddr(Index).Enabled = True
		End If
		
	End Sub
	
	Private Sub txtScanNo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtScanNo.TextChanged
		Dim Index As Short = txtScanNo.GetIndex(eventSender)
		
		If txtScanNo(Index).Enabled Then
			txtChange(Index)
		Else
			txtScanNo(Index).Enabled = True
		End If
		' Row 15's scan number is handled as the last field filled, so its arrival re-enables the
		' form.
		If Index = 15 Then
			Me.Enabled = True
		End If
		
	End Sub
	
	Private Sub txtScanTime_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtScanTime.TextChanged
		Dim Index As Short = txtScanTime.GetIndex(eventSender)
		
		If txtScanTime(Index).Enabled Then
			txtChange(Index)
		Else
			txtScanTime(Index).Enabled = True
		End If
		
	End Sub
	
	Private Sub ComboCommType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboCommType.SelectedIndexChanged
		Dim Index As Short = ComboCommType.GetIndex(eventSender)
		
		If ComboCommType(Index).Enabled Then
			txtChange(Index)
		Else
			ComboCommType(Index).Enabled = True
		End If
		
	End Sub
	
	Private Sub ComboSlave_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboSlave.SelectedIndexChanged
		Dim Index As Short = ComboSlave.GetIndex(eventSender)
		
		If ComboSlave(Index).Enabled Then
			txtChange(Index)
		Else
			ComboSlave(Index).Enabled = True
		End If
		
	End Sub
	
	''' <summary>
	''' Index is only read here, even though it is passed ByRef.
	''' </summary>
	Private Sub txtChange(ByRef Index As Short)
        g_Change(Index) = True
		Command1.Enabled = True
		Label6(Index).BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 255, 0))
		
	End Sub
End Class
