' Queues device command codes from a calibration form. Each handler appends codes to
' g_CommVar.ControlNumber and advances g_CommVar.ControlVar, so ControlVar indexes the last queued
' entry, and sets globals that steer manual adjustment. The two write buttons first check the
' selected type and both entries of their AQZ and AQF boxes. The verification button toggles on
' its caption between starting a cycle with Form1.Timer1 and stopping it through WriteZero.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form_AutoCheck
	Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码 "
#End Region

	Private Sub WriteTFM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WriteTFM.Click
		Dim I As Short
		On Error GoTo ErrorHandler

		' Only type 1 may write here; any other setting shows a prompt and queues nothing.
		If g_SetWhichType <> 1 Then
			MsgBox("请先设置电流型!")
			Exit Sub
		End If

		' An empty box at index 0 or 1 ends the handler silently, with no message and nothing
		' queued.
		For I = 0 To 1
			If AQZ_M(I).Text = "" Then Exit Sub
			If AQF_M(I).Text = "" Then Exit Sub
		Next 

		' The counter jumps by four first, then the slots are filled from the top down. For
		' example, ControlVar 5 becomes 9 and slots 6 through 9 each get WRITE_OUT_FZ.
		g_CommVar.ControlVar = g_CommVar.ControlVar + 4
		If g_bCOM Then
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
			g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
			g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = WRITE_OUT_FZ
			g_CommVar.ControlNumber(g_CommVar.ControlVar - 3) = WRITE_OUT_FZ
		Else
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
			g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
			g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = WRITE_OUT_FZ
			g_CommVar.ControlNumber(g_CommVar.ControlVar - 3) = WRITE_OUT_FZ
		End If

		' Marks a manual adjust as active at step 1 for the code that reads these globals.
		g_ManualType = 3
		g_AdjustType = 2
		g_ManalAdjustStep = 1
		g_ManualAdjust = True

		Exit Sub
' A runtime error is only appended to DUT7000ErrorLog.ini in the working directory as one line of
' quoted fields: timestamp, category, error text, routine name and application title. The user
' sees nothing.
ErrorHandler: 
		Dim Filenumt As Short
		Filenumt = FreeFile
		FileOpen(Filenumt, "DUT7000ErrorLog.ini", OpenMode.Append) 'YYYY-MM-DD HH:MM:SS
		PrintLine(Filenumt, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """WriteTFM_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(Filenumt)
	End Sub

    Private Sub WriteTFV_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WriteTFV.Click
        Dim I As Short
        ' The voltage variant needs type 2 and has no error trap, so a failure propagates instead
        ' of being logged.
        If g_SetWhichType <> 2 Then
            MsgBox("请先设置电压型!")
            Exit Sub
        End If

        For I = 0 To 1
            If AQZ_V(I).Text = "" Then Exit Sub
            If AQF_V(I).Text = "" Then Exit Sub
        Next

        ' Reserve four slots, then fill them backwards, so ControlVar ends on the last queued 213.
        g_CommVar.ControlVar = g_CommVar.ControlVar + 4
        If g_bCOM Then
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 3) = WRITE_OUT_FZ
        Else
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 3) = WRITE_OUT_FZ
        End If
        g_ManualType = 3
        g_AdjustType = 2
        g_ManalAdjustStep = 1
        g_ManualAdjust = True
    End Sub

	''' <summary>
	''' Queues AQ_OUT_W. When g_RecordManualTimes is 1 under type 3, it also queues DQ_To_AQ and
	''' then AQ_DQ_W. It then clears both record counters.
	''' </summary>
	Private Sub WriteZero()

		' While the status box shows the timeout text, nothing is queued and the counters keep
		' their values.
		If Text1.Text = "通讯超时" Then Exit Sub
		If g_bCOM Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W
		Else
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W
		End If

		If g_RecordManualTimes = 1 And g_SetWhichType = 3 Then
			If g_bCOM Then
				g_CommVar.ControlVar = g_CommVar.ControlVar + 1
				g_CommVar.ControlNumber(g_CommVar.ControlVar) = DQ_To_AQ
				g_CommVar.ControlVar = g_CommVar.ControlVar + 1
				g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
			Else
				g_CommVar.ControlVar = g_CommVar.ControlVar + 1
				g_CommVar.ControlNumber(g_CommVar.ControlVar) = DQ_To_AQ
				g_CommVar.ControlVar = g_CommVar.ControlVar + 1
				g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
			End If
		End If

		' The reset must come after the test above, because that test reads g_RecordManualTimes.
		g_RecordTimes = 0
		g_RecordManualTimes = 0

	End Sub

	Private Sub ManualCheck20V_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualCheck20V.Click

		On Error GoTo ErrorHandler

		If g_SetWhichType <> 2 Then
			MsgBox("请先设置电压型!")
			Exit Sub
		End If

		' The caption holds the state: the start caption begins a check, and any other caption
		' stops it.
		If ManualCheck20V.Text = "验证20" Then
			StopReadAI()
			ManualCheck20V.Text = "停止"

			g_StopReadAI = False
		Else
			' Stopping calls StopReadAI, then CheckMVDQ, then WriteZero, and exits before the
			' start-up queueing below.
			StopReadAI()
			CheckMVDQ()
			WriteZero()
			Exit Sub
		End If

		' Queues the input read ahead of the output write.
		g_CommVar.ControlVar = g_CommVar.ControlVar + 1
		g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
		g_CommVar.ControlVar = g_CommVar.ControlVar + 1
		g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W
		g_RecordManualTimes = 2

		g_CheckType = 2
		' The timer is enabled last, after the queue entries and flags are in place.
		Form1.Timer1.Enabled = True
		Exit Sub
ErrorHandler: 
		Dim Filenumt As Short
		Filenumt = FreeFile
		FileOpen(Filenumt, "DUT7000ErrorLog.ini", OpenMode.Append) 'YYYY-MM-DD HH:MM:SS
		PrintLine(Filenumt, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """ManualCheck20V_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
		FileClose(Filenumt)
	End Sub
End Class
