' Builds a fixed-size dialog in code, with the four caption and box rows laid out by one loop. The
' 确定 and 取消 buttons close it through their DialogResult, and the FormClosing handler turns that
' result into the flag kept in the hidden Text5, so the opener can read both the values and the
' outcome from the form's controls.
Option Strict Off
Option Explicit On
''' <summary>
''' Advanced ZigBee parameters, opened by Form_ZigBee.Cmd_Advance_Click: Text1..Text4 hold the
''' values, and Text5 reads 1 after 确定 and 0 after any other close.
''' </summary>
Friend Class ZigbeeAdvanceParam
	Inherits System.Windows.Forms.Form
	Public WithEvents Text1 As New System.Windows.Forms.TextBox
	Public WithEvents Text2 As New System.Windows.Forms.TextBox
	Public WithEvents Text3 As New System.Windows.Forms.TextBox
	Public WithEvents Text4 As New System.Windows.Forms.TextBox
	Public WithEvents Text5 As New System.Windows.Forms.TextBox
	Public WithEvents cmdOK As New System.Windows.Forms.Button
	Public WithEvents cmdCancel As New System.Windows.Forms.Button

	Public Sub New()
		MyBase.New()
		Dim Captions() As String = {"读设备", "写设备", "最大等待时间", "检测时间"}
		' Boxes(i) is paired with Captions(i), so the order of the two arrays decides which
		' caption names which value.
		Dim Boxes() As System.Windows.Forms.TextBox = {Text1, Text2, Text3, Text4}
		For i As Integer = 0 To 3
			Dim Caption As New System.Windows.Forms.Label
			Caption.Text = Captions(i)
			' Rows are 28 pixels apart, and each caption sits 3 pixels lower than the top of its
			' box.
			Caption.Location = New System.Drawing.Point(12, 15 + i * 28)
			Caption.Size = New System.Drawing.Size(90, 18)
			Boxes(i).Location = New System.Drawing.Point(110, 12 + i * 28)
			Boxes(i).Size = New System.Drawing.Size(100, 20)
			Me.Controls.Add(Caption)
			Me.Controls.Add(Boxes(i))
		Next
		Text5.Visible = False
		cmdOK.Text = "确定"
		' Because DialogResult is set, a click on this button closes the modal dialog and stores
		' OK in Me.DialogResult, which the FormClosing handler then reads.
		cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
		cmdOK.Location = New System.Drawing.Point(30, 128)
		cmdCancel.Text = "取消"
		cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		cmdCancel.Location = New System.Drawing.Point(130, 128)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Text5, cmdOK, cmdCancel})
		Me.AcceptButton = cmdOK
		Me.CancelButton = cmdCancel
		Me.ClientSize = New System.Drawing.Size(230, 164)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "Zigbee高级参数"
	End Sub

	Private Sub ZigbeeAdvanceParam_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Me.DialogResult is already set here, either by the clicked button or as Cancel when Esc
		' or the window's close box ends the dialog.
		Text5.Text = IIf(Me.DialogResult = System.Windows.Forms.DialogResult.OK, "1", "0")
	End Sub
End Class
