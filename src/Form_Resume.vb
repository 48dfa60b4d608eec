' Collects which of eight system-parameter checkboxes are ticked into the shared g_bParamResume
' and queues a control number on the shared g_CommVar, chosen by the communication option selected
' on Form1. Each handler traps errors by appending one quoted, comma-separated line to
' DUT7000ErrorLog.ini with the timestamp, a fixed label, the error text, the handler name and the
' application title.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form_Resume
	Inherits System.Windows.Forms.Form

    Private Sub Cmd_ResumeSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_ResumeSelect.Click
        On Error GoTo ErrHandler

        Dim i As Object
        ' Resetting first drops boxes cleared since the last click; each checked box i then ORs in
        ' 2 ^ i, so, as numbers, ticking boxes 0 and 2 gives 1 Or 4 = 5.
        g_bParamResume = False
        For i = 0 To 7 Step 1
            If (Check_SysParam(i).CheckState) Then
                g_bParamResume = g_bParamResume Or 2 ^ i
            End If
        Next

        ' ControlVar is incremented before it indexes ControlNumber, so each click appends after
        ' the last queued entry; with neither option checked, nothing is queued.
        If (Form1.optComm(0).Checked = True) Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = 54
        ElseIf (Form1.optComm(1).Checked = True) Then
            g_CommVar.ControlVar = g_CommVar.ControlVar + 1
            g_CommVar.ControlNumber(g_CommVar.ControlVar) = 65
        End If

        Exit Sub
ErrHandler:
        Dim FreeFile As Short
        ' FreeFile picks an unused file number so the log does not clash with other open files,
        ' and Append keeps earlier entries.
        FreeFile = VB.FreeFile
        FileOpen(FreeFile, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FreeFile, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Cmd_ResumeSelect_Click(Form_Resume)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FreeFile)

    End Sub

    Private Sub Form_Resume_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed


        ' Exit Sub sits before the label, so the log line is written only when a statement raises
        ' an error.
        On Error GoTo ErrHandler
        Exit Sub
ErrHandler:
        Dim FreeFile As Short
        FreeFile = VB.FreeFile
        FileOpen(FreeFile, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FreeFile, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Form_UnLoad(Form_Resume)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FreeFile)

    End Sub

    Private Sub Form_Resume_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        On Error GoTo ErrHandler
        Exit Sub
ErrHandler:
        Dim FreeFile As Short
        FreeFile = VB.FreeFile
        FileOpen(FreeFile, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(FreeFile, Chr(34) & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & Chr(34), Chr(34) & "信息" & Chr(34), Chr(34) & Err.Description & Chr(34), Chr(34) & "Form_Load(Form_Resume)" & Chr(34), Chr(34) & My.Application.Info.Title & Chr(34))
        FileClose(FreeFile)

    End Sub
End Class
