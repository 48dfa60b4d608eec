' Handles the calibration form's auto-adjust, DQ auto-check, auto/manual switch, and manual zero
' and full-scale buttons. Each action handler first checks g_SetWhichType against its own mode (1
' current, 2 voltage, 3 DQ). On a match it pushes command codes into the shared
' g_CommVar.ControlNumber array, whose highest filled index is g_CommVar.ControlVar, and then sets
' global flags such as g_AutoAdjust, g_ManualAdjust, g_AdjustType and g_CheckType. The AutoManual
' option pair enables one button set, disables the other, and clears the flag of the mode being
' left. Every handler has an ErrHandle label that appends a quoted line to DUT7000ErrorLog.ini and
' then ends without telling the user.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form_AutoCheck
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Designer-created controls; WithEvents lets Handles clauses in this class attach to their
    ''' events.
    ''' </summary>
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _AQ_V_20_1 As System.Windows.Forms.TextBox
    Public WithEvents _AQ_V_20_0 As System.Windows.Forms.TextBox

    Public WithEvents ManualCheck20V As System.Windows.Forms.Button
#End Region 

    ''#############################################################################################################
    ''自动校准按钮
    Private Sub AutoAdjustM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AutoAdjustM.Click
        Dim nCmdTimes As Int16

        ' Any runtime failure, such as an index past the end of ControlNumber, jumps to ErrHandle,
        ' which only logs it and ends the handler.
        On Error GoTo ErrHandle

        ' The current setting (1) is required; on a mismatch the handler warns and returns with
        ' the queue and flags untouched.
        If g_SetWhichType <> 1 Then
            VB.MsgBox("请先设置电流型!")
            Exit Sub
        End If

        g_StopReadAI = False

        ' ControlVar marks the highest filled slot, so reserving 14 and filling downward from the
        ' new top writes the whole block at once. Example: ControlVar 5 becomes 19; slots 19–18
        ' get WRITE_OUT_FZ, 17–15 AQ_AI_R, 14–13 WRITE_OUT_FZ, 12–10 AQ_AI_R and 9–6 WRITE_OUT_FZ,
        ' while slot 5 keeps its value.
        g_CommVar.ControlVar = g_CommVar.ControlVar + 14
        ' Both branches write the same fourteen commands, so any edit to the sequence has to be
        ' made in both.
        If g_bCOM Then
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 3) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 4) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 5) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 6) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 7) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 8) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 9) = AQ_AI_R
            ' nCmdTimes 0 to 3 fills offsets 10 through 13, which are the bottom four slots of the
            ' reserved block.
            For nCmdTimes = 0 To 3 Step 1
                g_CommVar.ControlNumber(g_CommVar.ControlVar - 10 - nCmdTimes) = WRITE_OUT_FZ
            Next nCmdTimes
        Else
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 3) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 4) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 5) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 6) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 7) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 8) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 9) = AQ_AI_R
            For nCmdTimes = 0 To 3 Step 1
                g_CommVar.ControlNumber(g_CommVar.ControlVar - 10 - nCmdTimes) = WRITE_OUT_FZ
            Next nCmdTimes
        End If

        ' The flags are set only after the block is filled, so an error above reaches ErrHandle
        ' with g_AutoAdjust unchanged; g_AdjustType 1 is the current mode and g_AdjustSteps starts
        ' at 1.
        g_AdjustType = 1
        g_AdjustSteps = 1
        g_AutoAdjust = True
        Exit Sub

' FreeFile picks an unused file number. The relative name puts the log in the process's current
' directory, and each line holds a quoted timestamp, a fixed label, Err.Description, the handler
' tag and the application title.
ErrHandle:
        Dim FileNumber As Int16

        FileNumber = FreeFile
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, Chr(34) & VB6.Format(VB.Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & VB.Err.Description & Chr(34), Chr(34) & "AutoAdjustM_Click(Form_AutoCheck)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FileNumber)
    End Sub

    ''' <summary>
    ''' Voltage counterpart of AutoAdjustM_Click: it requires g_SetWhichType 2, queues the same
    ''' fourteen-command layout with offsets 10–13 written out instead of looped, and sets
    ''' g_AdjustType to 2.
    ''' </summary>
    Private Sub AutoAdjustV_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AutoAdjustV.Click

        On Error GoTo ErrHandle

        If g_SetWhichType <> 2 Then
            VB.MsgBox("请先设置电压型!")
            Exit Sub
        End If

        g_StopReadAI = False

        g_CommVar.ControlVar = g_CommVar.ControlVar + 14
        If g_bCOM Then
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 3) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 4) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 5) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 6) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 7) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 8) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 9) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 10) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 11) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 12) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 13) = WRITE_OUT_FZ
        Else
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 3) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 4) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 5) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 6) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 7) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 8) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 9) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 10) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 11) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 12) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 13) = WRITE_OUT_FZ
        End If

        ' The only differences from the current handler are this value and the type check above.
        g_AdjustType = 2
        g_AdjustSteps = 1
        g_AutoAdjust = True
        Exit Sub

ErrHandle:
        Dim FileNumber As Int16

        FileNumber = FreeFile
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, Chr(34) & VB6.Format(VB.Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & VB.Err.Description & Chr(34), Chr(34) & "AutoAdjustV_Click(Form_AutoCheck)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FileNumber)
    End Sub

    ''#################################################################################################
    ''自动手动统一控制
    Private Sub AutoManual_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AutoManual.CheckedChanged
        ' Option Strict Off allows this late-bound Checked access on Object. CheckedChanged also
        ' fires for the option being cleared, and acting only on the newly checked one keeps the
        ' body from running twice per switch.
        If eventSender.Checked Then
            Dim Index As Short = AutoManual.GetIndex(eventSender)

            ' This On Error sits inside the If, so a failure while reading eventSender.Checked
            ' above is not caught here.
            On Error GoTo ErrHandle

            ' Element 0 is the auto option and element 1 the manual one; both globals are
            ' refreshed from the controls on every switch.
            g_AutoCheck = AutoManual(0).Checked
            g_ManualCheck = AutoManual(1).Checked
            ' Auto mode stops AI reading, clears g_ManualAdjust to drop any manual adjustment in
            ' progress, disables every manual check, adjust and write button, and enables the auto
            ' ones.
            If g_AutoCheck Then
                StopReadAI()
                g_ManualAdjust = False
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
            Else
                ' Manual mode mirrors this: it clears g_AutoAdjust and swaps which button set is
                ' enabled.
                If g_ManualCheck Then
                    StopReadAI()
                    g_AutoAdjust = False
                    ManualCheckM.Enabled = True
                    ManualCheck10mA.Enabled = True
                    ManualCheck20mA.Enabled = True
                    ManualCheckV.Enabled = True
                    ManualCheck10V.Enabled = True
                    ManualCheck20V.Enabled = True
                    ManualCheckDQ.Enabled = True
                    ManualCheckDQF.Enabled = True
                    ManualAdjustM.Enabled = True
                    ManualAdjustV.Enabled = True
                    ManualAdjustMF.Enabled = True
                    ManualAdjustVF.Enabled = True
                    WriteTFM.Enabled = True
                    WriteTFV.Enabled = True
                    AutoCheck.Enabled = False
                    SetVAutoCheck.Enabled = False
                    DQAutoCheck.Enabled = False
                    AutoAdjustM.Enabled = False
                    AutoAdjustV.Enabled = False
                Else
                    ' Reached only when the checked control is neither element 0 nor element 1.
                    VB.MsgBox("出错了!")
                End If
            End If
            Exit Sub
ErrHandle:
            Dim FileNumber As Int16

            FileNumber = FreeFile
            FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
            ' The log tag reads AutoManual_Click rather than the handler's name, so search the log
            ' for that string.
            PrintLine(FileNumber, Chr(34) & VB6.Format(VB.Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & VB.Err.Description & Chr(34), Chr(34) & "AutoManual_Click(Form_AutoCheck)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
            FileClose(FileNumber)
        End If
    End Sub

    ''############################################################################################
    ''数字输入自动校准
    Private Sub DQAutoCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DQAutoCheck.Click
        Dim i As Int16
        Dim j As Int16

        On Error GoTo ErrHandle

        ' DQ mode (g_SetWhichType 3) is required.
        If g_SetWhichType <> 3 Then
            VB.MsgBox("请先设置DQ型!")
            Exit Sub
        End If

        g_StopReadAI = False
        g_ReadAIWTimes = g_ReadATimes
        ' Each of the two passes increments ControlVar before every write and pushes
        ' g_ReadAIWTimes + 1 AQ_AI_R entries (j runs inclusively from 0), then DQ_To_AQ, then
        ' AQ_DQ_W. Example: g_ReadATimes 3 gives 4 + 2 = 6 entries per pass and 12 in total, with
        ' AQ_DQ_W at the new top. A negative count skips the reads and leaves 2 entries per pass.
        For i = 0 To 1 Step 1
            For j = 0 To g_ReadAIWTimes Step 1
                g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
            Next j
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = DQ_To_AQ
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
        Next

        ' g_CheckType 3 marks the DQ check, and g_RecordTimes 2 equals the number of outer passes.
        ' Choosing the auto option in AutoManual_CheckedChanged enables the three disabled buttons
        ' again.
        g_CheckType = 3
        AutoCheck.Enabled = False
        SetVAutoCheck.Enabled = False
        DQAutoCheck.Enabled = False
        g_RecordTimes = 2
        Exit Sub

ErrHandle:
        Dim FileNumber As Int16

        FileNumber = FreeFile
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, Chr(34) & VB6.Format(VB.Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & VB.Err.Description & Chr(34), Chr(34) & "DQAutoCheck_Click(Form_AutoCheck)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FileNumber)
    End Sub

    ''############################################################################################
    ''手动校准零点
    Private Sub ManualAdjustM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualAdjustM.Click

        On Error GoTo ErrHandle

        If g_SetWhichType <> 1 Then
            VB.MsgBox("请先设置电流型!")
            Exit Sub
        End If

        ' The caption is the toggle state. With the start caption the click begins an adjustment
        ' and relabels the button; any other caption stops it through StopReadAI, CheckMVDQ and
        ' WriteZero and returns without queuing. Editing the caption text anywhere breaks this
        ' comparison.
        If ManualAdjustM.Text = "校准零点" Then
            StopReadAI()
            ManualAdjustM.Text = "停止"
            g_StopReadAI = False
        Else
            StopReadAI()
            CheckMVDQ()
            WriteZero()
            Exit Sub
        End If

        ' Reserves three slots, with AQ_AI_R at the bottom and WRITE_OUT_FZ in the top two.
        ' Example: ControlVar 7 becomes 10, slot 8 gets AQ_AI_R and slots 9–10 get WRITE_OUT_FZ.
        g_CommVar.ControlVar = g_CommVar.ControlVar + 3
        If g_bCOM Then
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
        Else
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
        End If

        ' g_ManualType 1 is shared by the zero-point buttons (this one and ManualAdjustV), while
        ' ManualAdjustMF sets 2. g_AdjustType 1 is current and 2 is voltage, and g_ManalAdjustStep
        ' restarts at 1.
        g_ManualType = 1
        g_AdjustType = 1
        g_ManalAdjustStep = 1
        g_ManualAdjust = True
        Exit Sub

ErrHandle:
        Dim FileNumber As Int16

        FileNumber = FreeFile
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, Chr(34) & VB6.Format(VB.Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & VB.Err.Description & Chr(34), Chr(34) & "ManualAdjustM_Click(Form_AutoCheck)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FileNumber)
    End Sub

    ''' <summary>
    ''' Full-scale button for current mode: it uses the same caption toggle and three-slot block as
    ''' ManualAdjustM_Click, keyed on its own start caption, and sets g_ManualType 2.
    ''' </summary>
    Private Sub ManualAdjustMF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualAdjustMF.Click

        On Error GoTo ErrHandle

        If g_SetWhichType <> 1 Then
            VB.MsgBox("请先设置电流型!")
            Exit Sub
        End If

        If ManualAdjustMF.Text = "校准满度" Then
            StopReadAI()
            ManualAdjustMF.Text = "停止"
            g_StopReadAI = False
        Else
            ' Stopping runs the same StopReadAI, CheckMVDQ, WriteZero sequence as the zero-point
            ' button.
            StopReadAI()
            CheckMVDQ()
            WriteZero()
            Exit Sub
        End If

        g_CommVar.ControlVar = g_CommVar.ControlVar + 3
        If g_bCOM Then
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
        Else
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
        End If

        g_ManualType = 2
        g_AdjustType = 1
        g_ManalAdjustStep = 1
        g_ManualAdjust = True
        Exit Sub

ErrHandle:
        Dim FileNumber As Int16

        FileNumber = FreeFile
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, Chr(34) & VB6.Format(VB.Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & VB.Err.Description & Chr(34), Chr(34) & "ManualAdjustMF_Click(Form_AutoCheck)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FileNumber)
    End Sub

    ''' <summary>
    ''' Voltage zero-point button: it requires g_SetWhichType 2 and otherwise matches
    ''' ManualAdjustM_Click, except that g_AdjustType is 2.
    ''' </summary>
    Private Sub ManualAdjustV_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualAdjustV.Click

        On Error GoTo ErrHandle

        If g_SetWhichType <> 2 Then
            VB.MsgBox("请先设置电压型!")
            Exit Sub
        End If

        If ManualAdjustV.Text = "校准零点" Then
            StopReadAI()
            ManualAdjustV.Text = "停止"
            g_StopReadAI = False
        Else
            StopReadAI()
            CheckMVDQ()
            WriteZero()
            Exit Sub
        End If

        g_CommVar.ControlVar = g_CommVar.ControlVar + 3
        If g_bCOM Then
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
        Else
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
        End If

        ' g_ManualType 1 together with g_AdjustType 2 selects the voltage zero-point adjustment.
        g_ManualType = 1
        g_AdjustType = 2
        g_ManalAdjustStep = 1
        g_ManualAdjust = True
        Exit Sub

ErrHandle:
        Dim FileNumber As Int16

        FileNumber = FreeFile
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        ' Logged under this handler's own name, with the same fields as the other handlers.
        PrintLine(FileNumber, Chr(34) & VB6.Format(VB.Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & VB.Err.Description & Chr(34), Chr(34) & "ManualAdjustV_Click(Form_AutoCheck)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FileNumber)
    End Sub

End Class
