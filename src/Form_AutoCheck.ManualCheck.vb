' Handles the form's manual adjust and verify buttons for an analog output module set up as
' current, voltage or DQ type. Each check button works as a toggle. The first click stops
' analog-input reading, changes its own caption, appends command codes to the shared queue in
' g_CommVar and sets the global step variables; a second click stops reading and calls CheckMVDQ
' and then WriteZero. Each check handler proceeds only when g_SetWhichType matches its type, and
' SetDQStyle sets that value to 3. A runtime error in any handler is appended as one quoted line
' to a log file.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form_AutoCheck
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Starts or stops a full-scale adjustment on a voltage-type module. Unlike the verify
    ''' handlers, it reserves three queue slots at once and then fills them. It sets the adjust
    ''' flags (g_ManualType, g_AdjustType, g_ManalAdjustStep, g_ManualAdjust) instead of
    ''' g_CheckType.
    ''' </summary>
    Private Sub ManualAdjustVF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualAdjustVF.Click
        ' Any runtime error jumps to Err_, which logs it instead of letting it escape the click
        ' event.
        On Error GoTo Err_

        ' The voltage type is code 2 here. The handler does nothing else until the matching type
        ' has been set.
        If g_SetWhichType <> 2 Then
            MsgBox("请先设置电压型!")
            Exit Sub
        End If

        ' The button's own caption holds the toggle state: the idle caption means start, and any
        ' other caption, such as the stop caption set below, means stop.
        If ManualAdjustVF.Text = "校准满度" Then
            ' Reading is stopped first and g_StopReadAI is cleared afterwards, so the flag is
            ' false while the new commands are queued.
            Call StopReadAI()
            ManualAdjustVF.Text = "停止"
            g_StopReadAI = False
        Else
            ' On the stop path the handler halts reading, runs CheckMVDQ and WriteZero in that
            ' order, and exits without queuing anything. The caption is not changed in this
            ' handler.
            Call StopReadAI()
            Call CheckMVDQ()
            Call WriteZero()
            Exit Sub
        End If

        ' ControlVar marks the last filled slot of ControlNumber. Advancing it by 3 and then
        ' writing at -2, -1 and 0 appends three commands. For example, from 5 it becomes 8, and
        ' slots 6, 7 and 8 receive AQ_AI_R, WRITE_OUT_FZ and WRITE_OUT_FZ.
        g_CommVar.ControlVar = g_CommVar.ControlVar + 3
        ' Both branches queue the same sequence, so the result is the same whatever g_bCOM holds.
        If g_bCOM Then
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
        Else
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 2) = AQ_AI_R
            g_CommVar.ControlNumber(g_CommVar.ControlVar - 1) = WRITE_OUT_FZ
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = WRITE_OUT_FZ
        End If

        ' These flags record a manual adjustment of kind 2 in progress, starting at step 1.
        g_ManualType = 2
        g_AdjustType = 2
        g_ManalAdjustStep = 1
        g_ManualAdjust = True

        Exit Sub
' Appends one line to DUT7000ErrorLog.ini, resolved against the current directory. The line holds
' a quoted timestamp, a fixed category field, the error description, the handler name and the
' application title. The file is opened and closed for each error, so the FreeFile handle is not
' kept.
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now(), "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """ManualAdjustVF_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)

    End Sub

    ''' <summary>
    ''' Verifies the 10 point on a current-type module (type 1). It queues two commands one slot at
    ''' a time and records index 1 with g_CheckType 1.
    ''' </summary>
    Private Sub ManualCheck10mA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualCheck10mA.Click
        On Error GoTo Err_

        If g_SetWhichType <> 1 Then
            MsgBox("请先设置电流型!")
            Exit Sub
        End If

        If ManualCheck10mA.Text = "验证10" Then
            Call StopReadAI()
            ManualCheck10mA.Text = "停止"
            g_StopReadAI = False
        Else
            Call StopReadAI()
            Call CheckMVDQ()
            Call WriteZero()
            Exit Sub
        End If

        ' Incrementing before each write keeps ControlVar on the last command. Starting from 0,
        ' the two pushes fill slot 1 with AQ_AI_R and slot 2 with AQ_OUT_W.
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W

        ' g_RecordManualTimes selects the verification point: 0 for the 0 buttons, 1 for the 10
        ' buttons and 2 for the 20 button.
        g_RecordManualTimes = 1
        g_CheckType = 1
        Exit Sub
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now(), "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """ManualCheck10mA_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)
    End Sub

    ''' <summary>
    ''' Voltage counterpart of ManualCheck10mA. It uses the same gate on type 2 and queues the same
    ''' two commands, but sets g_CheckType to 2 instead of 1.
    ''' </summary>
    Private Sub ManualCheck10V_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualCheck10V.Click
        On Error GoTo Err_
        If g_SetWhichType <> 2 Then
            MsgBox("请先设置电压型!")
            Exit Sub
        End If
        If ManualCheck10V.Text = "验证10" Then
            Call StopReadAI()
            ManualCheck10V.Text = "停止"
            g_StopReadAI = False
        Else
            Call StopReadAI()
            Call CheckMVDQ()
            Call WriteZero()
            Exit Sub
        End If
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W
        g_RecordManualTimes = 1
        g_CheckType = 2
        Exit Sub
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now(), "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """ManualCheck10V_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)

    End Sub

    ''' <summary>
    ''' Current-type 20 point. It matches ManualCheck10mA except that g_RecordManualTimes is 2.
    ''' </summary>
    Private Sub ManualCheck20mA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualCheck20mA.Click
        On Error GoTo Err_

        If g_SetWhichType <> 1 Then
            MsgBox("请先设置电流型!")
            Exit Sub
        End If
        If ManualCheck20mA.Text = "验证20" Then
            Call StopReadAI()
            ManualCheck20mA.Text = "停止"
            g_StopReadAI = False
        Else
            Call StopReadAI()
            Call CheckMVDQ()
            Call WriteZero()
            Exit Sub
        End If

        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W

        g_RecordManualTimes = 2
        g_CheckType = 1

        Exit Sub
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now(), "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """ManualCheck20mA_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)

    End Sub

    ''' <summary>
    ''' Low verification for a DQ-type module (type 3). It queues AQ_AI_R, DQ_To_AQ and AQ_DQ_W one
    ''' slot at a time and records index 0.
    ''' </summary>
    Private Sub ManualCheckDQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualCheckDQ.Click
        On Error GoTo Err_

        If g_SetWhichType <> 3 Then
            MsgBox("请先设置DQ型!")
            Exit Sub
        End If

        If ManualCheckDQ.Text = "低验证" Then
            StopReadAI()
            ManualCheckDQ.Text = "停止"
            g_StopReadAI = False
        Else
            ' Call is optional in VB, so this stop path runs the same three steps as the other
            ' handlers.
            StopReadAI()
            Call CheckMVDQ()
            WriteZero()
            Exit Sub
        End If

        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = DQ_To_AQ
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W

        g_RecordManualTimes = 0

        g_CheckType = 3

        Exit Sub
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now, "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """ManualCheckDQ_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)

    End Sub

    ''' <summary>
    ''' High verification for a DQ-type module. It differs from ManualCheckDQ only in the idle
    ''' caption it checks and in setting g_RecordManualTimes to 1.
    ''' </summary>
    Private Sub ManualCheckDQF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualCheckDQF.Click
        On Error GoTo Err_

        If g_SetWhichType <> 3 Then
            MsgBox("请先设置DQ型!")
            Exit Sub
        End If

        If ManualCheckDQF.Text = "高验证" Then
            StopReadAI()
            ManualCheckDQF.Text = "停止"
            g_StopReadAI = False
        Else
            StopReadAI()
            Call CheckMVDQ()
            WriteZero()
            Exit Sub
        End If

        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = DQ_To_AQ
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W

        g_RecordManualTimes = 1

        g_CheckType = 3

        Exit Sub
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now, "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """ManualCheckDQF_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)
    End Sub

    ''' <summary>
    ''' Current-type 0 point. Besides queuing the same two commands as the other current checks, it
    ''' enables Form1.Timer1, which the 10 and 20 handlers do not do.
    ''' </summary>
    Private Sub ManualCheckM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualCheckM.Click
        On Error GoTo Err_
        If g_SetWhichType <> 1 Then
            MsgBox("请先设置电流型!")
            Exit Sub
        End If
        If ManualCheckM.Text = "验证0" Then
            Call StopReadAI()
            ManualCheckM.Text = "停止"
            g_StopReadAI = False
        Else
            Call StopReadAI()
            Call CheckMVDQ()
            Call WriteZero()
            Exit Sub
        End If

        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R
        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W
        g_RecordManualTimes = 0
        g_CheckType = 1
        Form1.Timer1.Enabled = True
        Exit Sub
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now(), "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """ManualCheckM_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)
    End Sub

    ''' <summary>
    ''' Voltage-type 0 point and the counterpart of ManualCheckM. It sets g_CheckType to 2 and also
    ''' enables Form1.Timer1.
    ''' </summary>
    Private Sub ManualCheckV_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ManualCheckV.Click
        On Error GoTo Err_
        If g_SetWhichType <> 2 Then
            MsgBox("请先设置电压型!")
            Exit Sub
        End If
        If ManualCheckV.Text = "验证0" Then
            Call StopReadAI()
            ManualCheckV.Text = "停止"
            g_StopReadAI = False
        Else
            Call StopReadAI()
            Call CheckMVDQ()
            Call WriteZero()
            Exit Sub
        End If

        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_AI_R

        g_CommVar.ControlVar = g_CommVar.ControlVar + 1
        g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_OUT_W
        g_RecordManualTimes = 0
        g_CheckType = 2
        Form1.Timer1.Enabled = True

        Exit Sub
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now(), "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """ManualCheckV_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)
    End Sub

    ''' <summary>
    ''' Switches the module to DQ type after the user confirms the jumper change. It queues a type
    ''' read, a type write and a DQ write, and resets the record counters. It also sets
    ''' g_SetWhichType to 3, which is what lets ManualCheckDQ and ManualCheckDQF proceed.
    ''' </summary>
    Private Sub SetDQStyle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SetDQStyle.Click
        On Error GoTo Err_
        ' A new two-byte buffer (indices 0 and 1) replaces g_AQTypeData before the prompt, so it
        ' is replaced even when the user answers No.
        g_AQTypeData = New Byte(1) {}
        ' Only a Yes answer continues; any other answer exits before anything is queued.
        If MsgBox("确定跳线帽已换为DQ型？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
        Else
            Exit Sub
        End If
        ' The first byte becomes 48 and the second stays 0, both set before AQ_TYPE_W is queued.
        g_AQTypeData(0) = 48
        ' Both branches queue the same three commands. g_DOState is zeroed between queuing
        ' AQ_TYPE_W and AQ_DQ_W.
        If g_bCOM Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_R
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_W
            g_DOState = 0
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
        Else
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_R
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_TYPE_W
            g_DOState = 0
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = AQ_DQ_W
        End If
        ' Both record counters start again at 0 for the new type, and g_SetType marks that a type
        ' has been set.
        g_RecordTimes = 0
        g_RecordManualTimes = 0
        g_SetWhichType = 3
        g_SetType = True
        g_CheckType = 3
        Exit Sub
Err_:
        Dim FileNumber As Short = FreeFile()
        FileOpen(FileNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FileNumber, """" & CStr(VB6.Format(Now(), "YYYY-MM-DD HH:MM:SS")) & """", """信息""", """" & CStr(Err.Description) & """", """SetDQStyle_Click(Form_AutoCheck)""", """" & My.Application.Info.Title & """")
        FileClose(FileNumber)
    End Sub
End Class
