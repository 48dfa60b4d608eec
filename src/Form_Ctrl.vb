' Edits a 245-byte device control block through a form. OnReadCtrl unpacks a received block into
' combo boxes, text boxes and check-box arrays, and WriteCtrl packs the same controls back into
' the same offsets and hands the payload to Form1. The two buttons do not touch the block
' themselves; they only append command code 66 or 67 to the shared g_CommVar.ControlNumber list.
' Form1.optComm(0) chooses the transport in every method: g_CrcData.StrBuf with SendCommand, or
' g_ReceiveData and g_WriteData with WriteCmd.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class Form_Ctrl
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The item order in each combo box must stay fixed, because the block's byte value is used
	''' directly as SelectedIndex in OnReadCtrl and WriteCtrl. Reordering items would change what is
	''' shown and what is sent.
	''' </summary>
	Private Sub Form_Ctrl_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		With cb_Run
			.Items.Clear()
			.Items.Add("停止")
			.Items.Add("运行")
			
			.SelectedIndex = 0
		End With
		
		With cb_sm
			.Items.Clear()
			.Items.Add("无数据保存")
			.Items.Add("有数据保存")
			
			.SelectedIndex = 0
		End With
		
		With cb_fbdLock
			.Items.Clear()
			.Items.Add("未加密")
			.Items.Add("已加密")
			
			.SelectedIndex = 0
		End With
		
		With cb_runType
			.Items.Clear()
			.Items.Add("正常运行")
			.Items.Add("强制运行")
			
			.SelectedIndex = 0
		End With
		
		With cb_DQAQ
			.Items.Clear()
			.Items.Add("不使能")
			.Items.Add("使能")
			
			' Unlike the combos above, this one and cb_resendEnabled default to index 1.
			.SelectedIndex = 1
		End With
		
		With cb_resendEnabled
			.Items.Clear()
			.Items.Add("不使能")
			.Items.Add("使能")
			
			.SelectedIndex = 1
		End With
		
		With cb_AQOut
			.Items.Clear()
			' Inserting at 0 and then at 1 gives the same order as Add, so index 0 is "1:1000" and
			' index 1 is "1:800".
			.Items.Insert(0, "1:1000")
			.Items.Insert(1, "1:800")
			
			.SelectedIndex = 1
		End With
		
		' These indices 0 to 2 become the low bits of the word at offset 209; OnReadCtrl recovers
		' them with Mod 4.
		With cb_bandWidth
			.Items.Clear()
			.Items.Add("10M")
			.Items.Add("100M")
			.Items.Add("自适应")
			
			.SelectedIndex = 0
		End With
		
		With cb_workType
			.Items.Clear()
			.Items.Add("半双工")
			.Items.Add("全双工")
			
			.SelectedIndex = 0
		End With
		
		' Three entries here match the "< 3" range check that OnReadCtrl applies to offset 208.
		With cb_writeFBD
			.Items.Clear()
			.Items.Add("直接写入")
			.Items.Add("写入前读取")
			.Items.Add("写入前判断相同")
			
			.SelectedIndex = 0
		End With
	End Sub
	
    ''' <summary>
    ''' Reads nothing directly; it queues command code 66 for whatever consumes
    ''' g_CommVar.ControlNumber.
    ''' </summary>
    Public Sub bt_readCtrl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_readCtrl.Click
        On Error GoTo MyErrHandler
        With Form1
            ' Both branches do the same thing. If neither option is checked, nothing is queued.
            If .optComm(0).Checked = True Then
                ' The counter is advanced before the store, so ControlVar always indexes the
                ' newest queued entry.
                g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                g_CommVar.ControlNumber(g_CommVar.ControlVar) = 66
            ElseIf .optComm(1).Checked = True Then
                g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                g_CommVar.ControlNumber(g_CommVar.ControlVar) = 66
            End If
        End With
        Exit Sub
' Appends a quoted, comma-separated line (timestamp, tag, error text, label, application title) to
' DUT7000ErrorLog.ini in the current directory, then returns silently.
MyErrHandler:
        Dim ErrorNumber As Short
        ErrorNumber = FreeFile()
        FileOpen(ErrorNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrorNumber, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """cmdReclock_Click(Form1)""", """" & My.Application.Info.Title & """")
        FileClose(ErrorNumber)
    End Sub
    ''' <summary>
    ''' Mirrors bt_readCtrl_Click but queues code 67. It does not call WriteCtrl itself.
    ''' </summary>
    Private Sub bt_writeCtrl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_writeCtrl.Click
        On Error GoTo MyErrHandler
        With Form1
            If .optComm(0).Checked = True Then
                g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                g_CommVar.ControlNumber(g_CommVar.ControlVar) = 67
            ElseIf .optComm(1).Checked = True Then
                g_CommVar.ControlVar = g_CommVar.ControlVar + 1
                g_CommVar.ControlNumber(g_CommVar.ControlVar) = 67
            End If
        End With
        Exit Sub
MyErrHandler:
        Dim ErrorNumber As Short
        ErrorNumber = FreeFile()
        FileOpen(ErrorNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrorNumber, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """cmdReclock_Click(Form1)""", """" & My.Application.Info.Title & """")
        FileClose(ErrorNumber)
    End Sub

    ''' <summary>
    ''' Unpacks the control block into the form by fixed byte offsets; WriteCtrl uses exactly the
    ''' same layout in reverse.
    ''' </summary>
    Public Sub OnReadCtrl()
        On Error GoTo MyErrHandler

        Dim b As Byte
        Dim buf(244) As Byte
        ' On the second path the block starts at g_ReceiveData(9), so buf(k) equals
        ' g_ReceiveData(9 + k). For example, the run flag buf(3) is g_ReceiveData(12).
        If Form1.optComm(0).Checked = True Then
            CopyMemoryByte(buf(0), g_CrcData.StrBuf(0), 245)
        Else
            CopyMemoryByte(buf(0), g_ReceiveData(9), 245)
        End If

        ' Only 0 or 1 is accepted. Any other value leaves the combo's previous selection in place
        ' instead of raising an out-of-range error.
        If buf(3) >= 0 And buf(3) < 2 Then
            cb_Run.SelectedIndex = CShort(buf(3))
        End If
        If buf(4) >= 0 And buf(4) < 2 Then
            cb_sm.SelectedIndex = CShort(buf(4))
        End If
        If buf(5) >= 0 And buf(5) < 2 Then
            cb_fbdLock.SelectedIndex = CShort(buf(5))
        End If
        txt_fbdCheck.Text = Trim("")
        ' Shows the 10 bytes at offsets 7 to 16 as 20 hex digits. A byte of 10 gives Hex "A", then
        ' "00A", then Right 2 gives "0A".
        For i As Short = 0 To 9
            txt_fbdCheck.Text = txt_fbdCheck.Text & VB.Right("00" & Hex(buf(i + 7)), 2)
        Next

        ' The raw bytes are kept in fbd_Check because WriteCtrl sends this array, not the text
        ' box. Edits to txt_fbdCheck are never written back.
        CopyMemoryByte(fbd_Check(0), buf(7), 10)

        ' qaq_Protect works the same way: offsets 19 to 26 are stored, displayed as hex, and
        ' resent from the array.
        CopyMemoryByte(qaq_Protect(0), buf(19), 8)
        txt_QAQ.Text = Trim("")
        For i As Short = 0 To 7
            txt_QAQ.Text = txt_QAQ.Text & VB.Right("00" & Hex(qaq_Protect(i)), 2)
        Next
        Dim lTemp As Integer
        ' A 4-byte Integer at offsets 27 to 30.
        CopyMemoryInt(lTemp, buf(27), 4)
        txt_fbdCount.Text = Trim(Str(lTemp))

        If buf(31) >= 0 And buf(31) < 2 Then
            cb_runType.SelectedIndex = CShort(buf(31))
        End If
        If buf(32) >= 0 And buf(32) < 2 Then
            cb_DQAQ.SelectedIndex = CShort(buf(32))
        End If

        Dim iTemp As Short
        CopyMemoryShort(iTemp, buf(33), 2)
        txt_delayTime.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(35), 2)
        txt_WPC.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(37), 2)
        txt_PS.Text = Trim(Str(iTemp))

        ' Ten address/length pairs of 2-byte values, each pair 4 bytes wide, covering offsets 79
        ' to 118. Pair i starts at 79 + 4i, so pair 2 is at 87 and 89.
        For i As Short = 0 To 9
            CopyMemoryShort(iTemp, buf(i * 4 + 79), 2)
            txt_VKeepAddr(i).Text = Trim(Str(iTemp))
            CopyMemoryShort(iTemp, buf(i * 4 + 81), 2)
            txt_VKeepLen(i).Text = Trim(Str(iTemp))
        Next

        ' Sixteen 4-byte values fill offsets 119 to 182.
        For i As Short = 0 To 15
            CopyMemoryInt(lTemp, buf(i * 4 + 119), 4)
            txt_SlaveADQ(i).Text = Trim(Str(lTemp))
        Next
        CopyMemoryShort(iTemp, buf(183), 2)
        txt_resendKeepTime.Text = Trim(Str(iTemp))
        ' This field is a single byte, unlike the 2-byte resend keep time before it.
        txt_resendFreshTime.Text = Trim(Str(buf(185)))
        If buf(186) >= 0 And buf(186) < 2 Then
            cb_resendEnabled.SelectedIndex = CInt(Trim(Str(buf(186))))
        End If
        ' Four 2-byte values at 187 to 194.
        For i As Short = 0 To 3
            CopyMemoryShort(iTemp, buf(i * 2 + 187), 2)
            txt_freeze(i).Text = Trim(Str(iTemp))
        Next
        If buf(207) >= 0 And buf(207) < 2 Then
            cb_AQOut.SelectedIndex = CShort(buf(207))
        End If
        If buf(208) >= 0 And buf(208) < 3 Then
            cb_writeFBD.SelectedIndex = CShort(buf(208))
        End If

        ' One word holds two settings: bit value 4 is the duplex mode, and the value Mod 4 is the
        ' bandwidth index. For example, 6 selects full duplex (index 1) and 6 Mod 4 = 2, the third
        ' bandwidth item.
        CopyMemoryShort(iTemp, buf(209), 2)

        If (iTemp And &H4) Then
            cb_workType.SelectedIndex = 1
        Else
            cb_workType.SelectedIndex = 0
        End If


        iTemp = CShort(iTemp Mod 4)
        cb_bandWidth.SelectedIndex = iTemp
        CopyMemoryShort(iTemp, buf(211), 2)
        txt_netWrongTime.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(213), 2)
        txt_netOverTime.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(215), 2)
        txt_netRMinTime.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(217), 2)
        txt_netWMinTime.Text = Trim(Str(iTemp))
        ' Each byte from 219 to 226 describes two channels. The low nibble (1 = ai, 2 = aq, 4 =
        ' di, 8 = dq) is channel 2i, and the high nibble (&H10 to &H80) is channel 2i+1. For
        ' example, &H25 at i = 1 checks ck_ai(2), ck_di(2) and ck_aq(3).
        For i As Short = 0 To 7
            b = buf(i + 219)
            If b And &H1& Then
                ck_ai(i * 2).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_ai(i * 2).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If b And &H2& Then
                ck_aq(i * 2).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_aq(i * 2).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If b And &H4& Then
                ck_di(i * 2).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_di(i * 2).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If b And &H8& Then
                ck_dq(i * 2).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_dq(i * 2).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If

            If b And &H10& Then
                ck_ai(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_ai(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If b And &H20& Then
                ck_aq(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_aq(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If b And &H40& Then
                ck_di(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_di(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If b And &H80& Then
                ck_dq(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_dq(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        Next
        b = buf(227)
        ' Bits 0 to 4 of offset 227 map one-to-one to ck_zigbee(0) to ck_zigbee(4); higher bits
        ' are ignored.
        For i As Short = 0 To 4
            If b And 2 ^ i Then
                ck_zigbee(i).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                ck_zigbee(i).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        Next

        ' The last seven 2-byte fields run from 231 to 244, which ends the 245-byte buffer.
        CopyMemoryShort(iTemp, buf(231), 2)
        txt_outFre.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(233), 2)
        txt_ryMaxError.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(235), 2)
        txt_clockSync.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(237), 2)
        txt_ryDataSync.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(239), 2)
        txt_ryDataSend.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(241), 2)
        txt_errorCheck.Text = Trim(Str(iTemp))
        CopyMemoryShort(iTemp, buf(243), 2)
        txt_rySlave.Text = Trim(Str(iTemp))
        Exit Sub
' Any failure jumps here. Controls filled before the failing step keep their new values, and later
' ones keep their old values.
MyErrHandler:
        Dim ErrorNumber As Short
        ErrorNumber = FreeFile()
        FileOpen(ErrorNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrorNumber, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """DistributeVoltMeas(Form1)""", """" & My.Application.Info.Title & """")
        FileClose(ErrorNumber)
    End Sub

    ''' <summary>
    ''' Packs the form into the same layout OnReadCtrl reads. Every text conversion runs before
    ''' anything is sent, so a bad entry aborts the whole write.
    ''' </summary>
    Public Sub WriteCtrl()
        On Error GoTo MyErrHandler
        Dim b As Byte

        ' Offsets never assigned below (0 to 2, 6, 17 to 18, 39 to 78, 195 to 206 and 228 to 230)
        ' are sent as zero.
        Dim buf(244) As Byte
        buf(3) = CByte(cb_Run.SelectedIndex)
        buf(4) = CByte(cb_sm.SelectedIndex)
        buf(5) = CByte(cb_fbdLock.SelectedIndex)
        ' Taken from the arrays last filled by OnReadCtrl, not from the hex text boxes.
        CopyMemoryByte(buf(7), fbd_Check(0), 10)
        CopyMemoryByte(buf(19), qaq_Protect(0), 8)

        Dim lTemp As Integer
        ' An empty or non-numeric entry, or one out of range for CInt or CShort, raises an error
        ' and goes to the handler before any data is sent.
        lTemp = CInt(txt_fbdCount.Text)
        CopyMemoryIntToByte(buf(27), lTemp, 4)
        buf(31) = CByte(cb_runType.SelectedIndex)
        buf(32) = CByte(cb_DQAQ.SelectedIndex)


        Dim iTemp As Short
        iTemp = CShort(txt_delayTime.Text)
        CopyMemoryToByte(buf(33), iTemp, 2)
        iTemp = CShort(txt_WPC.Text)
        CopyMemoryToByte(buf(35), iTemp, 2)
        iTemp = CShort(txt_PS.Text)
        CopyMemoryToByte(buf(37), iTemp, 2)

        For i As Short = 0 To 9
            iTemp = CShort(txt_VKeepAddr(i).Text)
            CopyMemoryToByte(buf(i * 4 + 79), iTemp, 2)
            iTemp = CShort(txt_VKeepLen(i).Text)
            CopyMemoryToByte(buf(i * 4 + 81), iTemp, 2)
        Next

        For i As Short = 0 To 15
            lTemp = CInt(txt_SlaveADQ(i).Text)
            CopyMemoryIntToByte(buf(i * 4 + 119), lTemp, 4)
        Next
        iTemp = CShort(txt_resendKeepTime.Text)
        CopyMemoryToByte(buf(183), iTemp, 2)
        ' CByte fails for values above 255 or below 0.
        buf(185) = CByte(txt_resendFreshTime.Text)
        buf(186) = CByte(cb_resendEnabled.SelectedIndex)
        For i As Short = 0 To 3
            iTemp = CShort(txt_freeze(i).Text)
            CopyMemoryToByte(buf(i * 2 + 187), iTemp, 2)
        Next

        buf(207) = CByte(cb_AQOut.SelectedIndex)
        buf(208) = CByte(cb_writeFBD.SelectedIndex)


        ' This reverses the unpacking at offset 209. For example, 100M (index 1) at full duplex
        ' gives 1 + 4 = 5.
        iTemp = CShort(cb_bandWidth.SelectedIndex)
        If cb_workType.SelectedIndex = 1 Then
            iTemp = CShort(iTemp + 4)
        End If
        CopyMemoryToByte(buf(209), iTemp, 2)
        iTemp = CShort(txt_netWrongTime.Text)
        CopyMemoryToByte(buf(211), iTemp, 2)
        iTemp = CShort(txt_netOverTime.Text)
        CopyMemoryToByte(buf(213), iTemp, 2)
        iTemp = CShort(txt_netRMinTime.Text)
        CopyMemoryToByte(buf(215), iTemp, 2)
        iTemp = CShort(txt_netWMinTime.Text)
        CopyMemoryToByte(buf(217), iTemp, 2)
        For i As Short = 0 To 7
            b = 0
            ' Builds each byte from the same nibble layout OnReadCtrl decodes. Adding distinct bit
            ' values is the same as ORing them, so b cannot overflow.
            If ck_ai(i * 2).CheckState = System.Windows.Forms.CheckState.Checked Then b = b + &H1&
            If ck_aq(i * 2).CheckState = System.Windows.Forms.CheckState.Checked Then b = b + &H2&
            If ck_di(i * 2).CheckState = System.Windows.Forms.CheckState.Checked Then b = b + &H4&
            If ck_dq(i * 2).CheckState = System.Windows.Forms.CheckState.Checked Then b = b + &H8&

            If ck_ai(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Checked Then b = b + &H10&
            If ck_aq(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Checked Then b = b + &H20&
            If ck_di(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Checked Then b = b + &H40&
            If ck_dq(i * 2 + 1).CheckState = System.Windows.Forms.CheckState.Checked Then b = b + &H80&
            buf(i + 219) = b
        Next
        b = 0
        For i As Short = 0 To 4
            ' Sets bit i for each checked box. For example, boxes 0 and 3 give 1 + 8 = 9.
            If ck_zigbee(i).CheckState = System.Windows.Forms.CheckState.Checked Then b = CByte(b + 2 ^ i)
        Next
        buf(227) = b
        iTemp = CShort(txt_outFre.Text)
        CopyMemoryToByte(buf(231), iTemp, 2)
        iTemp = CShort(txt_ryMaxError.Text)
        CopyMemoryToByte(buf(233), iTemp, 2)
        iTemp = CShort(txt_clockSync.Text)
        CopyMemoryToByte(buf(235), iTemp, 2)
        iTemp = CShort(txt_ryDataSync.Text)
        CopyMemoryToByte(buf(237), iTemp, 2)
        iTemp = CShort(txt_ryDataSend.Text)
        CopyMemoryToByte(buf(239), iTemp, 2)
        iTemp = CShort(txt_errorCheck.Text)
        CopyMemoryToByte(buf(241), iTemp, 2)
        iTemp = CShort(txt_rySlave.Text)
        CopyMemoryToByte(buf(243), iTemp, 2)


        ' Only offsets 3 to 244 (242 bytes) are transmitted on either path.
        If Form1.optComm(0).Checked = True Then
            g_CommVar.TrsCmdLen = 249
            g_CommVar.ReceiveStrLen = 7
            ' ReDim without Preserve zeroes all 249 bytes. Byte 2 is set to code 76, the payload
            ' fills 3 to 244, and bytes 0, 1 and 245 to 248 are left for SendCommand.
            ReDim g_CrcData.StrBuf(0 To g_CommVar.TrsCmdLen - 1)
            g_CrcData.StrBuf(2) = 76
            CopyMemoryByte(g_CrcData.StrBuf(3), buf(3), 242)
            Form1.SendCommand()
        Else
            ' Here the payload starts at index 0, so block offset k sits at g_WriteData(k - 3).
            ReDim g_WriteData(241)
            CopyMemoryByte(g_WriteData(0), buf(3), 242)
            Form1.WriteCmd()
        End If
        Exit Sub
' Unlike the other handlers, this one also shows the error to the user. Because sending happens
' last, a conversion failure means nothing was sent.
MyErrHandler:
        Dim ErrorNumber As Short
        ErrorNumber = FreeFile()
        FileOpen(ErrorNumber, "DUT7000ErrorLog.ini", OpenMode.Append)
        PrintLine(ErrorNumber, """" & VB6.Format(Now, "YYYY-MM-DD HH:MM:SS") & """", """信息""", """" & Err.Description & """", """WriteClock_S(Form1)""", """" & My.Application.Info.Title & """")
        FileClose(ErrorNumber)
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
    End Sub
End Class
