<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public WithEvents _optComm_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optComm_1 As System.Windows.Forms.RadioButton
	Public WithEvents optComm As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents txtCommPort As System.Windows.Forms.TextBox
	Public WithEvents txtAddr As System.Windows.Forms.TextBox
	Public WithEvents txtIP As System.Windows.Forms.TextBox
	Public WithEvents txtPort As System.Windows.Forms.TextBox
	Public WithEvents txtMIP As System.Windows.Forms.TextBox
	Public WithEvents txtVIP As System.Windows.Forms.TextBox
	Public WithEvents cmdCtrl As System.Windows.Forms.Button
	Public WithEvents cmdSM As System.Windows.Forms.Button
	Public WithEvents cmdRongyu As System.Windows.Forms.Button
	Public WithEvents cmdResend As System.Windows.Forms.Button
	Public WithEvents cmdZigBee As System.Windows.Forms.Button
	Public WithEvents cmdHighInOut As System.Windows.Forms.Button
	Public WithEvents cmdResume As System.Windows.Forms.Button
	Public WithEvents cmdAutoCheck As System.Windows.Forms.Button
	Public WithEvents cmdSlaveInfo As System.Windows.Forms.Button
	Public WithEvents lblStatus As System.Windows.Forms.Label
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Timer2 As System.Windows.Forms.Timer
	Public WithEvents SocketM As Winsock
	Public WithEvents SocketV As Winsock
	Public WithEvents wsckR_W As Winsock
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me._optComm_0 = New System.Windows.Forms.RadioButton
		Me._optComm_1 = New System.Windows.Forms.RadioButton
		Me.optComm = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.txtCommPort = New System.Windows.Forms.TextBox
		Me.txtAddr = New System.Windows.Forms.TextBox
		Me.txtIP = New System.Windows.Forms.TextBox
		Me.txtPort = New System.Windows.Forms.TextBox
		Me.txtMIP = New System.Windows.Forms.TextBox
		Me.txtVIP = New System.Windows.Forms.TextBox
		Me.cmdCtrl = New System.Windows.Forms.Button
		Me.cmdSM = New System.Windows.Forms.Button
		Me.cmdRongyu = New System.Windows.Forms.Button
		Me.cmdResend = New System.Windows.Forms.Button
		Me.cmdZigBee = New System.Windows.Forms.Button
		Me.cmdHighInOut = New System.Windows.Forms.Button
		Me.cmdResume = New System.Windows.Forms.Button
		Me.cmdAutoCheck = New System.Windows.Forms.Button
		Me.cmdSlaveInfo = New System.Windows.Forms.Button
		Me.lblStatus = New System.Windows.Forms.Label
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.Timer2 = New System.Windows.Forms.Timer(components)
		Me.SocketM = New Winsock(components)
		Me.SocketV = New Winsock(components)
		Me.wsckR_W = New Winsock(components)
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.Frame1.Text = "通讯方式"
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.Size = New System.Drawing.Size(280, 190)
		Me._optComm_0.Text = "串口"
		Me._optComm_0.Checked = True
		Me._optComm_0.Location = New System.Drawing.Point(12, 20)
		Me._optComm_0.Size = New System.Drawing.Size(80, 20)
		Me._optComm_1.Text = "以太网"
		Me._optComm_1.Location = New System.Drawing.Point(140, 20)
		Me._optComm_1.Size = New System.Drawing.Size(80, 20)
		Me.optComm.SetIndex(Me._optComm_0, CType(0, Short))
		Me.optComm.SetIndex(Me._optComm_1, CType(1, Short))
		AddField(Me.txtCommPort, "串口", "COM1", 46)
		AddField(Me.txtAddr, "设备地址", "1", 70)
		AddField(Me.txtIP, "设备IP", "127.0.0.1", 94)
		AddField(Me.txtPort, "设备端口", "11000", 118)
		AddField(Me.txtMIP, "主站IP", "127.0.0.1", 142)
		AddField(Me.txtVIP, "验定台IP", "127.0.0.1", 166)
		Me.Frame1.Controls.Add(Me._optComm_0)
		Me.Frame1.Controls.Add(Me._optComm_1)
		AddButton(Me.cmdCtrl, "控制参数", 0)
		AddButton(Me.cmdSM, "SM区信息", 1)
		AddButton(Me.cmdRongyu, "冗余设置", 2)
		AddButton(Me.cmdResend, "转发设置", 3)
		AddButton(Me.cmdZigBee, "ZigBee参数", 4)
		AddButton(Me.cmdHighInOut, "高速输入输出", 5)
		AddButton(Me.cmdResume, "参数恢复", 6)
		AddButton(Me.cmdAutoCheck, "模拟量校准", 7)
		AddButton(Me.cmdSlaveInfo, "从设备信息", 8)
		Me.lblStatus.Location = New System.Drawing.Point(8, 240)
		Me.lblStatus.Size = New System.Drawing.Size(440, 20)
		Me.Timer1.Interval = 50
		Me.Timer2.Interval = 2000
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.lblStatus)
		Me.ClientSize = New System.Drawing.Size(456, 266)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.Text = "DUT7000设置"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
	Private Sub AddField(ByVal Box As System.Windows.Forms.TextBox, ByVal Caption As String, ByVal Value As String, ByVal Top As Integer)
		Dim Label As New System.Windows.Forms.Label
		Label.Text = Caption
		Label.Location = New System.Drawing.Point(12, Top + 3)
		Label.Size = New System.Drawing.Size(90, 18)
		Box.Text = Value
		Box.Location = New System.Drawing.Point(110, Top)
		Box.Size = New System.Drawing.Size(160, 20)
		Me.Frame1.Controls.Add(Label)
		Me.Frame1.Controls.Add(Box)
	End Sub
	Private Sub AddButton(ByVal Button As System.Windows.Forms.Button, ByVal Caption As String, ByVal Row As Integer)
		Button.Text = Caption
		Button.Location = New System.Drawing.Point(300, 8 + Row * 26)
		Button.Size = New System.Drawing.Size(148, 25)
		Me.Controls.Add(Button)
	End Sub
#End Region
End Class
