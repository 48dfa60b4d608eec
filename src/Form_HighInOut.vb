' Window whose six check boxes in the Ckeck_InAndOut control array start or stop high-speed
' digital inputs and outputs. Each toggle swaps the box's caption between a start and a stop
' label, sets the global g_bIsWriteInAndOut flag to 1, then calls Form1.Command4_Click. A button
' appends command code 59 to the shared g_CommVar control queue when Form1's first communication
' option is selected. Each handler sends runtime errors to a block that appends one quoted record
' to DUT7000ErrorLog.ini.
Option Strict Off
Option Explicit On
Friend Class Form_HighInOut
	Inherits System.Windows.Forms.Form



    Private Sub Ckeck_InAndOut_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ckeck_InAndOut.CheckStateChanged
        ' The array position, 0 to 5, picks the caption. Channels are not in order: 0 is DI7, 1 is
        ' DI6, 2 is DQ6, 3 is DQ7, 4 is DI5 and 5 is DI4.
        Dim Index As Short = Ckeck_InAndOut.GetIndex(eventSender)
        On Error GoTo PROC_ERR



        ' Any non-zero CheckState, including Indeterminate, counts as on, so the caption offers
        ' the stop action. Unchecked offers start.
        If Ckeck_InAndOut(Index).CheckState Then

            Select Case Index
                Case 0
                    Ckeck_InAndOut(0).Text = "停止DI7高速输入"
                Case 1
                    Ckeck_InAndOut(1).Text = "停止DI6高速输入"
                Case 2
                    Ckeck_InAndOut(2).Text = "停止DQ6高速输出"
                Case 3
                    Ckeck_InAndOut(3).Text = "停止DQ7高速输出"
                Case 4
                    Ckeck_InAndOut(4).Text = "停止DI5高速输入"
                Case 5
                    Ckeck_InAndOut(5).Text = "停止DI4高速输入"
            End Select

        Else
            Select Case Index
                Case 0
                    Ckeck_InAndOut(0).Text = "启动DI7高速输入"
                Case 1
                    Ckeck_InAndOut(1).Text = "启动DI6高速输入"
                Case 2
                    Ckeck_InAndOut(2).Text = "启动DQ6高速输出"
                Case 3
                    Ckeck_InAndOut(3).Text = "启动DQ7高速输出"
                Case 4
                    Ckeck_InAndOut(4).Text = "启动DI5高速输入"
                Case 5
                    Ckeck_InAndOut(5).Text = "启动DI4高速输入"
            End Select
        End If

        ' The flag is raised before Command4_Click runs, so it is already 1 during that call.
        g_bIsWriteInAndOut = 1

        Form1.Command4_Click()
        Exit Sub


' FreeFile returns an unused file number. Append mode adds to the log instead of overwriting it,
' and the relative path resolves against the current working directory.
PROC_ERR:
        Dim IFileNum As Short
        IFileNum = FreeFile
        FileOpen(IFileNum, "DUT7000ErrorLog.ini", OpenMode.Append)
        ' Each record holds five quoted fields: timestamp, a fixed category, the error text, the
        ' routine label and the application title.
        PrintLine(IFileNum, """" & Microsoft.VisualBasic.Compatibility.VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """Ckeck_InAndOut_Click(Form_HighInOut)""", """" & My.Application.Info.Title & """")
        FileClose(IFileNum)
        Exit Sub
    End Sub

    Private Sub Cmd_WriteFre_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_WriteFre.Click
        On Error GoTo PROC_ERR

        ' The counter is incremented before the write, so it always points at the newest entry.
        ' For example, ControlVar 3 becomes 4 and ControlNumber(4) receives 59.
        If Form1.optComm(0).Checked Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = 59
        ElseIf Form1.optComm(1).Checked Then

        End If


        Exit Sub

PROC_ERR:
        Dim IFileNum As Short
        IFileNum = FreeFile
        FileOpen(IFileNum, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(IFileNum, """" & Microsoft.VisualBasic.Compatibility.VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """Cmd_WriteFre_Click(Form_HighInOut)""", """" & My.Application.Info.Title & """")
        FileClose(IFileNum)
        Exit Sub
    End Sub

    Private Sub Form_HighInOut_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        On Error GoTo PROC_ERR
       
        Exit Sub


PROC_ERR:
        Dim IFileNum As Short
        IFileNum = FreeFile
        FileOpen(IFileNum, "DUT7000ErrorLog.ini", OpenMode.Append)
        ' The routine label written here is Form_Load, not the handler's own name.
        PrintLine(IFileNum, """" & Microsoft.VisualBasic.Compatibility.VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """Form_Load(Form_HighInOut)""", """" & My.Application.Info.Title & """")
        FileClose(IFileNum)
        Exit Sub

    End Sub

    Private Sub Form_HighInOut_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo PROC_ERR


        Exit Sub

PROC_ERR:
        Dim IFileNum As Short
        IFileNum = FreeFile
        FileOpen(IFileNum, "DUT7000ErrorLog.ini", OpenMode.Append)
        ' This logs under the label Form_UnLoad although the handler runs on FormClosed.
        PrintLine(IFileNum, """" & Microsoft.VisualBasic.Compatibility.VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """Form_UnLoad(Form_HighInOut)""", """" & My.Application.Info.Title & """")
        FileClose(IFileNum)
        Exit Sub
    End Sub

End Class
