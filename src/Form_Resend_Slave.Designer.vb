Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form_Resend_Slave
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
	'窗体重写 dispose 以清理组件列表。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _txt_end_15 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_14 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_13 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_12 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_11 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_10 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_9 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_8 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_15 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_14 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_13 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_12 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_11 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_10 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_9 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_8 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt_end_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt_start_0 As System.Windows.Forms.TextBox
	Public WithEvents bt_writeSlave As System.Windows.Forms.Button
	Public WithEvents bt_readSlave As System.Windows.Forms.Button
	Public WithEvents _Label3_15 As System.Windows.Forms.Label
	Public WithEvents _Label3_14 As System.Windows.Forms.Label
	Public WithEvents _Label3_13 As System.Windows.Forms.Label
	Public WithEvents _Label3_12 As System.Windows.Forms.Label
	Public WithEvents _Label3_11 As System.Windows.Forms.Label
	Public WithEvents _Label3_10 As System.Windows.Forms.Label
	Public WithEvents _Label3_9 As System.Windows.Forms.Label
	Public WithEvents _Label3_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_7 As System.Windows.Forms.Label
	Public WithEvents _Label3_6 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents _Label3_3 As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents txt_end As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt_start As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Resend_Slave))
Me.components = New System.ComponentModel.Container()
Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
Me._txt_end_15 = New System.Windows.Forms.TextBox
Me._txt_end_14 = New System.Windows.Forms.TextBox
Me._txt_end_13 = New System.Windows.Forms.TextBox
Me._txt_end_12 = New System.Windows.Forms.TextBox
Me._txt_end_11 = New System.Windows.Forms.TextBox
Me._txt_end_10 = New System.Windows.Forms.TextBox
Me._txt_end_9 = New System.Windows.Forms.TextBox
Me._txt_end_8 = New System.Windows.Forms.TextBox
Me._txt_end_7 = New System.Windows.Forms.TextBox
Me._txt_end_6 = New System.Windows.Forms.TextBox
Me._txt_end_5 = New System.Windows.Forms.TextBox
Me._txt_end_4 = New System.Windows.Forms.TextBox
Me._txt_end_3 = New System.Windows.Forms.TextBox
Me._txt_end_2 = New System.Windows.Forms.TextBox
Me._txt_end_1 = New System.Windows.Forms.TextBox
Me._txt_start_15 = New System.Windows.Forms.TextBox
Me._txt_start_14 = New System.Windows.Forms.TextBox
Me._txt_start_13 = New System.Windows.Forms.TextBox
Me._txt_start_12 = New System.Windows.Forms.TextBox
Me._txt_start_11 = New System.Windows.Forms.TextBox
Me._txt_start_10 = New System.Windows.Forms.TextBox
Me._txt_start_9 = New System.Windows.Forms.TextBox
Me._txt_start_8 = New System.Windows.Forms.TextBox
Me._txt_start_7 = New System.Windows.Forms.TextBox
Me._txt_start_6 = New System.Windows.Forms.TextBox
Me._txt_start_5 = New System.Windows.Forms.TextBox
Me._txt_start_4 = New System.Windows.Forms.TextBox
Me._txt_start_3 = New System.Windows.Forms.TextBox
Me._txt_start_2 = New System.Windows.Forms.TextBox
Me._txt_start_1 = New System.Windows.Forms.TextBox
Me._txt_end_0 = New System.Windows.Forms.TextBox
Me._txt_start_0 = New System.Windows.Forms.TextBox
Me.bt_writeSlave = New System.Windows.Forms.Button
Me.bt_readSlave = New System.Windows.Forms.Button
Me._Label3_15 = New System.Windows.Forms.Label
Me._Label3_14 = New System.Windows.Forms.Label
Me._Label3_13 = New System.Windows.Forms.Label
Me._Label3_12 = New System.Windows.Forms.Label
Me._Label3_11 = New System.Windows.Forms.Label
Me._Label3_10 = New System.Windows.Forms.Label
Me._Label3_9 = New System.Windows.Forms.Label
Me._Label3_8 = New System.Windows.Forms.Label
Me._Label3_7 = New System.Windows.Forms.Label
Me._Label3_6 = New System.Windows.Forms.Label
Me._Label3_5 = New System.Windows.Forms.Label
Me._Label3_4 = New System.Windows.Forms.Label
Me._Label3_3 = New System.Windows.Forms.Label
Me._Label3_2 = New System.Windows.Forms.Label
Me._Label3_1 = New System.Windows.Forms.Label
Me._Label3_0 = New System.Windows.Forms.Label
Me.Label2 = New System.Windows.Forms.Label
Me.Label1 = New System.Windows.Forms.Label
Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
Me.txt_end = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
Me.txt_start = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
Me.SuspendLayout()
Me.ToolTip1.Active = True
CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txt_end, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txt_start, System.ComponentModel.ISupportInitialize).BeginInit()
Me.BackColor = System.Drawing.SystemColors.InactiveBorder
Me.Text = "从设备转发映射表"
Me.ClientSize = New System.Drawing.Size(264, 439)
Me.Location = New System.Drawing.Point(4, 30)
Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
Me.ControlBox = True
Me.Enabled = True
Me.KeyPreview = False
Me.MaximizeBox = True
Me.MinimizeBox = True
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ShowInTaskbar = True
Me.HelpButton = False
Me.WindowState = System.Windows.Forms.FormWindowState.Normal
Me.Name = "Form_Resend_Slave"
Me._txt_end_15.AutoSize = False
Me._txt_end_15.Size = New System.Drawing.Size(81, 18)
Me._txt_end_15.Location = New System.Drawing.Point(176, 416)
Me._txt_end_15.TabIndex = 51
Me._txt_end_15.AcceptsReturn = True
Me._txt_end_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_15.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_15.CausesValidation = True
Me._txt_end_15.Enabled = True
Me._txt_end_15.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_15.HideSelection = True
Me._txt_end_15.ReadOnly = False
Me._txt_end_15.MaxLength = 0
Me._txt_end_15.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_15.MultiLine = False
Me._txt_end_15.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_15.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_15.TabStop = True
Me._txt_end_15.Visible = True
Me._txt_end_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_15.Name = "_txt_end_15"
Me._txt_end_14.AutoSize = False
Me._txt_end_14.Size = New System.Drawing.Size(81, 18)
Me._txt_end_14.Location = New System.Drawing.Point(176, 392)
Me._txt_end_14.TabIndex = 50
Me._txt_end_14.AcceptsReturn = True
Me._txt_end_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_14.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_14.CausesValidation = True
Me._txt_end_14.Enabled = True
Me._txt_end_14.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_14.HideSelection = True
Me._txt_end_14.ReadOnly = False
Me._txt_end_14.MaxLength = 0
Me._txt_end_14.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_14.MultiLine = False
Me._txt_end_14.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_14.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_14.TabStop = True
Me._txt_end_14.Visible = True
Me._txt_end_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_14.Name = "_txt_end_14"
Me._txt_end_13.AutoSize = False
Me._txt_end_13.Size = New System.Drawing.Size(81, 18)
Me._txt_end_13.Location = New System.Drawing.Point(176, 368)
Me._txt_end_13.TabIndex = 49
Me._txt_end_13.AcceptsReturn = True
Me._txt_end_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_13.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_13.CausesValidation = True
Me._txt_end_13.Enabled = True
Me._txt_end_13.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_13.HideSelection = True
Me._txt_end_13.ReadOnly = False
Me._txt_end_13.MaxLength = 0
Me._txt_end_13.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_13.MultiLine = False
Me._txt_end_13.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_13.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_13.TabStop = True
Me._txt_end_13.Visible = True
Me._txt_end_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_13.Name = "_txt_end_13"
Me._txt_end_12.AutoSize = False
Me._txt_end_12.Size = New System.Drawing.Size(81, 18)
Me._txt_end_12.Location = New System.Drawing.Point(176, 344)
Me._txt_end_12.TabIndex = 48
Me._txt_end_12.AcceptsReturn = True
Me._txt_end_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_12.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_12.CausesValidation = True
Me._txt_end_12.Enabled = True
Me._txt_end_12.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_12.HideSelection = True
Me._txt_end_12.ReadOnly = False
Me._txt_end_12.MaxLength = 0
Me._txt_end_12.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_12.MultiLine = False
Me._txt_end_12.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_12.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_12.TabStop = True
Me._txt_end_12.Visible = True
Me._txt_end_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_12.Name = "_txt_end_12"
Me._txt_end_11.AutoSize = False
Me._txt_end_11.Size = New System.Drawing.Size(81, 18)
Me._txt_end_11.Location = New System.Drawing.Point(176, 320)
Me._txt_end_11.TabIndex = 47
Me._txt_end_11.AcceptsReturn = True
Me._txt_end_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_11.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_11.CausesValidation = True
Me._txt_end_11.Enabled = True
Me._txt_end_11.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_11.HideSelection = True
Me._txt_end_11.ReadOnly = False
Me._txt_end_11.MaxLength = 0
Me._txt_end_11.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_11.MultiLine = False
Me._txt_end_11.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_11.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_11.TabStop = True
Me._txt_end_11.Visible = True
Me._txt_end_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_11.Name = "_txt_end_11"
Me._txt_end_10.AutoSize = False
Me._txt_end_10.Size = New System.Drawing.Size(81, 18)
Me._txt_end_10.Location = New System.Drawing.Point(176, 296)
Me._txt_end_10.TabIndex = 46
Me._txt_end_10.AcceptsReturn = True
Me._txt_end_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_10.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_10.CausesValidation = True
Me._txt_end_10.Enabled = True
Me._txt_end_10.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_10.HideSelection = True
Me._txt_end_10.ReadOnly = False
Me._txt_end_10.MaxLength = 0
Me._txt_end_10.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_10.MultiLine = False
Me._txt_end_10.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_10.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_10.TabStop = True
Me._txt_end_10.Visible = True
Me._txt_end_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_10.Name = "_txt_end_10"
Me._txt_end_9.AutoSize = False
Me._txt_end_9.Size = New System.Drawing.Size(81, 18)
Me._txt_end_9.Location = New System.Drawing.Point(176, 272)
Me._txt_end_9.TabIndex = 45
Me._txt_end_9.AcceptsReturn = True
Me._txt_end_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_9.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_9.CausesValidation = True
Me._txt_end_9.Enabled = True
Me._txt_end_9.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_9.HideSelection = True
Me._txt_end_9.ReadOnly = False
Me._txt_end_9.MaxLength = 0
Me._txt_end_9.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_9.MultiLine = False
Me._txt_end_9.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_9.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_9.TabStop = True
Me._txt_end_9.Visible = True
Me._txt_end_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_9.Name = "_txt_end_9"
Me._txt_end_8.AutoSize = False
Me._txt_end_8.Size = New System.Drawing.Size(81, 18)
Me._txt_end_8.Location = New System.Drawing.Point(176, 248)
Me._txt_end_8.TabIndex = 44
Me._txt_end_8.AcceptsReturn = True
Me._txt_end_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_8.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_8.CausesValidation = True
Me._txt_end_8.Enabled = True
Me._txt_end_8.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_8.HideSelection = True
Me._txt_end_8.ReadOnly = False
Me._txt_end_8.MaxLength = 0
Me._txt_end_8.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_8.MultiLine = False
Me._txt_end_8.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_8.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_8.TabStop = True
Me._txt_end_8.Visible = True
Me._txt_end_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_8.Name = "_txt_end_8"
Me._txt_end_7.AutoSize = False
Me._txt_end_7.Size = New System.Drawing.Size(81, 18)
Me._txt_end_7.Location = New System.Drawing.Point(176, 224)
Me._txt_end_7.TabIndex = 43
Me._txt_end_7.AcceptsReturn = True
Me._txt_end_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_7.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_7.CausesValidation = True
Me._txt_end_7.Enabled = True
Me._txt_end_7.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_7.HideSelection = True
Me._txt_end_7.ReadOnly = False
Me._txt_end_7.MaxLength = 0
Me._txt_end_7.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_7.MultiLine = False
Me._txt_end_7.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_7.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_7.TabStop = True
Me._txt_end_7.Visible = True
Me._txt_end_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_7.Name = "_txt_end_7"
Me._txt_end_6.AutoSize = False
Me._txt_end_6.Size = New System.Drawing.Size(81, 18)
Me._txt_end_6.Location = New System.Drawing.Point(176, 200)
Me._txt_end_6.TabIndex = 42
Me._txt_end_6.AcceptsReturn = True
Me._txt_end_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_6.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_6.CausesValidation = True
Me._txt_end_6.Enabled = True
Me._txt_end_6.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_6.HideSelection = True
Me._txt_end_6.ReadOnly = False
Me._txt_end_6.MaxLength = 0
Me._txt_end_6.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_6.MultiLine = False
Me._txt_end_6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_6.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_6.TabStop = True
Me._txt_end_6.Visible = True
Me._txt_end_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_6.Name = "_txt_end_6"
Me._txt_end_5.AutoSize = False
Me._txt_end_5.Size = New System.Drawing.Size(81, 18)
Me._txt_end_5.Location = New System.Drawing.Point(176, 176)
Me._txt_end_5.TabIndex = 41
Me._txt_end_5.AcceptsReturn = True
Me._txt_end_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_5.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_5.CausesValidation = True
Me._txt_end_5.Enabled = True
Me._txt_end_5.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_5.HideSelection = True
Me._txt_end_5.ReadOnly = False
Me._txt_end_5.MaxLength = 0
Me._txt_end_5.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_5.MultiLine = False
Me._txt_end_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_5.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_5.TabStop = True
Me._txt_end_5.Visible = True
Me._txt_end_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_5.Name = "_txt_end_5"
Me._txt_end_4.AutoSize = False
Me._txt_end_4.Size = New System.Drawing.Size(81, 18)
Me._txt_end_4.Location = New System.Drawing.Point(176, 152)
Me._txt_end_4.TabIndex = 40
Me._txt_end_4.AcceptsReturn = True
Me._txt_end_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_4.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_4.CausesValidation = True
Me._txt_end_4.Enabled = True
Me._txt_end_4.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_4.HideSelection = True
Me._txt_end_4.ReadOnly = False
Me._txt_end_4.MaxLength = 0
Me._txt_end_4.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_4.MultiLine = False
Me._txt_end_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_4.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_4.TabStop = True
Me._txt_end_4.Visible = True
Me._txt_end_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_4.Name = "_txt_end_4"
Me._txt_end_3.AutoSize = False
Me._txt_end_3.Size = New System.Drawing.Size(81, 18)
Me._txt_end_3.Location = New System.Drawing.Point(176, 128)
Me._txt_end_3.TabIndex = 39
Me._txt_end_3.AcceptsReturn = True
Me._txt_end_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_3.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_3.CausesValidation = True
Me._txt_end_3.Enabled = True
Me._txt_end_3.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_3.HideSelection = True
Me._txt_end_3.ReadOnly = False
Me._txt_end_3.MaxLength = 0
Me._txt_end_3.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_3.MultiLine = False
Me._txt_end_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_3.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_3.TabStop = True
Me._txt_end_3.Visible = True
Me._txt_end_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_3.Name = "_txt_end_3"
Me._txt_end_2.AutoSize = False
Me._txt_end_2.Size = New System.Drawing.Size(81, 18)
Me._txt_end_2.Location = New System.Drawing.Point(176, 104)
Me._txt_end_2.TabIndex = 38
Me._txt_end_2.AcceptsReturn = True
Me._txt_end_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_2.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_2.CausesValidation = True
Me._txt_end_2.Enabled = True
Me._txt_end_2.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_2.HideSelection = True
Me._txt_end_2.ReadOnly = False
Me._txt_end_2.MaxLength = 0
Me._txt_end_2.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_2.MultiLine = False
Me._txt_end_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_2.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_2.TabStop = True
Me._txt_end_2.Visible = True
Me._txt_end_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_2.Name = "_txt_end_2"
Me._txt_end_1.AutoSize = False
Me._txt_end_1.Size = New System.Drawing.Size(81, 18)
Me._txt_end_1.Location = New System.Drawing.Point(176, 80)
Me._txt_end_1.TabIndex = 37
Me._txt_end_1.AcceptsReturn = True
Me._txt_end_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_1.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_1.CausesValidation = True
Me._txt_end_1.Enabled = True
Me._txt_end_1.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_1.HideSelection = True
Me._txt_end_1.ReadOnly = False
Me._txt_end_1.MaxLength = 0
Me._txt_end_1.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_1.MultiLine = False
Me._txt_end_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_1.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_1.TabStop = True
Me._txt_end_1.Visible = True
Me._txt_end_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_1.Name = "_txt_end_1"
Me._txt_start_15.AutoSize = False
Me._txt_start_15.Size = New System.Drawing.Size(81, 18)
Me._txt_start_15.Location = New System.Drawing.Point(80, 416)
Me._txt_start_15.TabIndex = 36
Me._txt_start_15.AcceptsReturn = True
Me._txt_start_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_15.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_15.CausesValidation = True
Me._txt_start_15.Enabled = True
Me._txt_start_15.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_15.HideSelection = True
Me._txt_start_15.ReadOnly = False
Me._txt_start_15.MaxLength = 0
Me._txt_start_15.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_15.MultiLine = False
Me._txt_start_15.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_15.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_15.TabStop = True
Me._txt_start_15.Visible = True
Me._txt_start_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_15.Name = "_txt_start_15"
Me._txt_start_14.AutoSize = False
Me._txt_start_14.Size = New System.Drawing.Size(81, 18)
Me._txt_start_14.Location = New System.Drawing.Point(80, 392)
Me._txt_start_14.TabIndex = 35
Me._txt_start_14.AcceptsReturn = True
Me._txt_start_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_14.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_14.CausesValidation = True
Me._txt_start_14.Enabled = True
Me._txt_start_14.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_14.HideSelection = True
Me._txt_start_14.ReadOnly = False
Me._txt_start_14.MaxLength = 0
Me._txt_start_14.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_14.MultiLine = False
Me._txt_start_14.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_14.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_14.TabStop = True
Me._txt_start_14.Visible = True
Me._txt_start_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_14.Name = "_txt_start_14"
Me._txt_start_13.AutoSize = False
Me._txt_start_13.Size = New System.Drawing.Size(81, 18)
Me._txt_start_13.Location = New System.Drawing.Point(80, 368)
Me._txt_start_13.TabIndex = 34
Me._txt_start_13.AcceptsReturn = True
Me._txt_start_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_13.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_13.CausesValidation = True
Me._txt_start_13.Enabled = True
Me._txt_start_13.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_13.HideSelection = True
Me._txt_start_13.ReadOnly = False
Me._txt_start_13.MaxLength = 0
Me._txt_start_13.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_13.MultiLine = False
Me._txt_start_13.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_13.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_13.TabStop = True
Me._txt_start_13.Visible = True
Me._txt_start_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_13.Name = "_txt_start_13"
Me._txt_start_12.AutoSize = False
Me._txt_start_12.Size = New System.Drawing.Size(81, 18)
Me._txt_start_12.Location = New System.Drawing.Point(80, 344)
Me._txt_start_12.TabIndex = 33
Me._txt_start_12.AcceptsReturn = True
Me._txt_start_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_12.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_12.CausesValidation = True
Me._txt_start_12.Enabled = True
Me._txt_start_12.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_12.HideSelection = True
Me._txt_start_12.ReadOnly = False
Me._txt_start_12.MaxLength = 0
Me._txt_start_12.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_12.MultiLine = False
Me._txt_start_12.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_12.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_12.TabStop = True
Me._txt_start_12.Visible = True
Me._txt_start_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_12.Name = "_txt_start_12"
Me._txt_start_11.AutoSize = False
Me._txt_start_11.Size = New System.Drawing.Size(81, 18)
Me._txt_start_11.Location = New System.Drawing.Point(80, 320)
Me._txt_start_11.TabIndex = 32
Me._txt_start_11.AcceptsReturn = True
Me._txt_start_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_11.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_11.CausesValidation = True
Me._txt_start_11.Enabled = True
Me._txt_start_11.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_11.HideSelection = True
Me._txt_start_11.ReadOnly = False
Me._txt_start_11.MaxLength = 0
Me._txt_start_11.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_11.MultiLine = False
Me._txt_start_11.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_11.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_11.TabStop = True
Me._txt_start_11.Visible = True
Me._txt_start_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_11.Name = "_txt_start_11"
Me._txt_start_10.AutoSize = False
Me._txt_start_10.Size = New System.Drawing.Size(81, 18)
Me._txt_start_10.Location = New System.Drawing.Point(80, 296)
Me._txt_start_10.TabIndex = 31
Me._txt_start_10.AcceptsReturn = True
Me._txt_start_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_10.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_10.CausesValidation = True
Me._txt_start_10.Enabled = True
Me._txt_start_10.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_10.HideSelection = True
Me._txt_start_10.ReadOnly = False
Me._txt_start_10.MaxLength = 0
Me._txt_start_10.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_10.MultiLine = False
Me._txt_start_10.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_10.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_10.TabStop = True
Me._txt_start_10.Visible = True
Me._txt_start_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_10.Name = "_txt_start_10"
Me._txt_start_9.AutoSize = False
Me._txt_start_9.Size = New System.Drawing.Size(81, 18)
Me._txt_start_9.Location = New System.Drawing.Point(80, 272)
Me._txt_start_9.TabIndex = 30
Me._txt_start_9.AcceptsReturn = True
Me._txt_start_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_9.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_9.CausesValidation = True
Me._txt_start_9.Enabled = True
Me._txt_start_9.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_9.HideSelection = True
Me._txt_start_9.ReadOnly = False
Me._txt_start_9.MaxLength = 0
Me._txt_start_9.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_9.MultiLine = False
Me._txt_start_9.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_9.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_9.TabStop = True
Me._txt_start_9.Visible = True
Me._txt_start_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_9.Name = "_txt_start_9"
Me._txt_start_8.AutoSize = False
Me._txt_start_8.Size = New System.Drawing.Size(81, 18)
Me._txt_start_8.Location = New System.Drawing.Point(80, 248)
Me._txt_start_8.TabIndex = 29
Me._txt_start_8.AcceptsReturn = True
Me._txt_start_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_8.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_8.CausesValidation = True
Me._txt_start_8.Enabled = True
Me._txt_start_8.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_8.HideSelection = True
Me._txt_start_8.ReadOnly = False
Me._txt_start_8.MaxLength = 0
Me._txt_start_8.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_8.MultiLine = False
Me._txt_start_8.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_8.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_8.TabStop = True
Me._txt_start_8.Visible = True
Me._txt_start_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_8.Name = "_txt_start_8"
Me._txt_start_7.AutoSize = False
Me._txt_start_7.Size = New System.Drawing.Size(81, 18)
Me._txt_start_7.Location = New System.Drawing.Point(80, 224)
Me._txt_start_7.TabIndex = 28
Me._txt_start_7.AcceptsReturn = True
Me._txt_start_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_7.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_7.CausesValidation = True
Me._txt_start_7.Enabled = True
Me._txt_start_7.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_7.HideSelection = True
Me._txt_start_7.ReadOnly = False
Me._txt_start_7.MaxLength = 0
Me._txt_start_7.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_7.MultiLine = False
Me._txt_start_7.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_7.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_7.TabStop = True
Me._txt_start_7.Visible = True
Me._txt_start_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_7.Name = "_txt_start_7"
Me._txt_start_6.AutoSize = False
Me._txt_start_6.Size = New System.Drawing.Size(81, 18)
Me._txt_start_6.Location = New System.Drawing.Point(80, 200)
Me._txt_start_6.TabIndex = 27
Me._txt_start_6.AcceptsReturn = True
Me._txt_start_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_6.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_6.CausesValidation = True
Me._txt_start_6.Enabled = True
Me._txt_start_6.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_6.HideSelection = True
Me._txt_start_6.ReadOnly = False
Me._txt_start_6.MaxLength = 0
Me._txt_start_6.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_6.MultiLine = False
Me._txt_start_6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_6.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_6.TabStop = True
Me._txt_start_6.Visible = True
Me._txt_start_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_6.Name = "_txt_start_6"
Me._txt_start_5.AutoSize = False
Me._txt_start_5.Size = New System.Drawing.Size(81, 18)
Me._txt_start_5.Location = New System.Drawing.Point(80, 176)
Me._txt_start_5.TabIndex = 26
Me._txt_start_5.AcceptsReturn = True
Me._txt_start_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_5.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_5.CausesValidation = True
Me._txt_start_5.Enabled = True
Me._txt_start_5.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_5.HideSelection = True
Me._txt_start_5.ReadOnly = False
Me._txt_start_5.MaxLength = 0
Me._txt_start_5.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_5.MultiLine = False
Me._txt_start_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_5.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_5.TabStop = True
Me._txt_start_5.Visible = True
Me._txt_start_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_5.Name = "_txt_start_5"
Me._txt_start_4.AutoSize = False
Me._txt_start_4.Size = New System.Drawing.Size(81, 18)
Me._txt_start_4.Location = New System.Drawing.Point(80, 152)
Me._txt_start_4.TabIndex = 25
Me._txt_start_4.AcceptsReturn = True
Me._txt_start_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_4.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_4.CausesValidation = True
Me._txt_start_4.Enabled = True
Me._txt_start_4.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_4.HideSelection = True
Me._txt_start_4.ReadOnly = False
Me._txt_start_4.MaxLength = 0
Me._txt_start_4.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_4.MultiLine = False
Me._txt_start_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_4.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_4.TabStop = True
Me._txt_start_4.Visible = True
Me._txt_start_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_4.Name = "_txt_start_4"
Me._txt_start_3.AutoSize = False
Me._txt_start_3.Size = New System.Drawing.Size(81, 18)
Me._txt_start_3.Location = New System.Drawing.Point(80, 128)
Me._txt_start_3.TabIndex = 24
Me._txt_start_3.AcceptsReturn = True
Me._txt_start_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_3.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_3.CausesValidation = True
Me._txt_start_3.Enabled = True
Me._txt_start_3.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_3.HideSelection = True
Me._txt_start_3.ReadOnly = False
Me._txt_start_3.MaxLength = 0
Me._txt_start_3.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_3.MultiLine = False
Me._txt_start_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_3.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_3.TabStop = True
Me._txt_start_3.Visible = True
Me._txt_start_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_3.Name = "_txt_start_3"
Me._txt_start_2.AutoSize = False
Me._txt_start_2.Size = New System.Drawing.Size(81, 18)
Me._txt_start_2.Location = New System.Drawing.Point(80, 104)
Me._txt_start_2.TabIndex = 23
Me._txt_start_2.AcceptsReturn = True
Me._txt_start_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_2.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_2.CausesValidation = True
Me._txt_start_2.Enabled = True
Me._txt_start_2.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_2.HideSelection = True
Me._txt_start_2.ReadOnly = False
Me._txt_start_2.MaxLength = 0
Me._txt_start_2.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_2.MultiLine = False
Me._txt_start_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_2.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_2.TabStop = True
Me._txt_start_2.Visible = True
Me._txt_start_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_2.Name = "_txt_start_2"
Me._txt_start_1.AutoSize = False
Me._txt_start_1.Size = New System.Drawing.Size(81, 18)
Me._txt_start_1.Location = New System.Drawing.Point(80, 80)
Me._txt_start_1.TabIndex = 22
Me._txt_start_1.AcceptsReturn = True
Me._txt_start_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_1.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_1.CausesValidation = True
Me._txt_start_1.Enabled = True
Me._txt_start_1.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_1.HideSelection = True
Me._txt_start_1.ReadOnly = False
Me._txt_start_1.MaxLength = 0
Me._txt_start_1.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_1.MultiLine = False
Me._txt_start_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_1.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_1.TabStop = True
Me._txt_start_1.Visible = True
Me._txt_start_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_1.Name = "_txt_start_1"
Me._txt_end_0.AutoSize = False
Me._txt_end_0.Size = New System.Drawing.Size(81, 18)
Me._txt_end_0.Location = New System.Drawing.Point(176, 56)
Me._txt_end_0.TabIndex = 21
Me._txt_end_0.AcceptsReturn = True
Me._txt_end_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_end_0.BackColor = System.Drawing.SystemColors.Window
Me._txt_end_0.CausesValidation = True
Me._txt_end_0.Enabled = True
Me._txt_end_0.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_end_0.HideSelection = True
Me._txt_end_0.ReadOnly = False
Me._txt_end_0.MaxLength = 0
Me._txt_end_0.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_end_0.MultiLine = False
Me._txt_end_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_end_0.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_end_0.TabStop = True
Me._txt_end_0.Visible = True
Me._txt_end_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_end_0.Name = "_txt_end_0"
Me._txt_start_0.AutoSize = False
Me._txt_start_0.Size = New System.Drawing.Size(81, 18)
Me._txt_start_0.Location = New System.Drawing.Point(80, 56)
Me._txt_start_0.TabIndex = 20
Me._txt_start_0.AcceptsReturn = True
Me._txt_start_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
Me._txt_start_0.BackColor = System.Drawing.SystemColors.Window
Me._txt_start_0.CausesValidation = True
Me._txt_start_0.Enabled = True
Me._txt_start_0.ForeColor = System.Drawing.SystemColors.WindowText
Me._txt_start_0.HideSelection = True
Me._txt_start_0.ReadOnly = False
Me._txt_start_0.MaxLength = 0
Me._txt_start_0.Cursor = System.Windows.Forms.Cursors.IBeam
Me._txt_start_0.MultiLine = False
Me._txt_start_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._txt_start_0.ScrollBars = System.Windows.Forms.ScrollBars.None
Me._txt_start_0.TabStop = True
Me._txt_start_0.Visible = True
Me._txt_start_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me._txt_start_0.Name = "_txt_start_0"
Me.bt_writeSlave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
Me.bt_writeSlave.BackColor = System.Drawing.SystemColors.InactiveBorder
Me.bt_writeSlave.Text = "写入"
Me.bt_writeSlave.Size = New System.Drawing.Size(73, 25)
Me.bt_writeSlave.Location = New System.Drawing.Point(96, 8)
Me.bt_writeSlave.TabIndex = 1
Me.bt_writeSlave.CausesValidation = True
Me.bt_writeSlave.Enabled = True
Me.bt_writeSlave.ForeColor = System.Drawing.SystemColors.ControlText
Me.bt_writeSlave.Cursor = System.Windows.Forms.Cursors.Default
Me.bt_writeSlave.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.bt_writeSlave.TabStop = True
Me.bt_writeSlave.Name = "bt_writeSlave"
Me.bt_readSlave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
Me.bt_readSlave.BackColor = System.Drawing.SystemColors.InactiveBorder
Me.bt_readSlave.Text = "读取"
Me.bt_readSlave.Size = New System.Drawing.Size(73, 25)
Me.bt_readSlave.Location = New System.Drawing.Point(8, 8)
Me.bt_readSlave.TabIndex = 0
Me.bt_readSlave.CausesValidation = True
Me.bt_readSlave.Enabled = True
Me.bt_readSlave.ForeColor = System.Drawing.SystemColors.ControlText
Me.bt_readSlave.Cursor = System.Windows.Forms.Cursors.Default
Me.bt_readSlave.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.bt_readSlave.TabStop = True
Me.bt_readSlave.Name = "bt_readSlave"
Me._Label3_15.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_15.Text = "从设备15"
Me._Label3_15.Size = New System.Drawing.Size(65, 17)
Me._Label3_15.Location = New System.Drawing.Point(8, 416)
Me._Label3_15.TabIndex = 19
Me._Label3_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_15.Enabled = True
Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_15.UseMnemonic = True
Me._Label3_15.Visible = True
Me._Label3_15.AutoSize = False
Me._Label3_15.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_15.Name = "_Label3_15"
Me._Label3_14.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_14.Text = "从设备14"
Me._Label3_14.Size = New System.Drawing.Size(65, 17)
Me._Label3_14.Location = New System.Drawing.Point(8, 392)
Me._Label3_14.TabIndex = 18
Me._Label3_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_14.Enabled = True
Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_14.UseMnemonic = True
Me._Label3_14.Visible = True
Me._Label3_14.AutoSize = False
Me._Label3_14.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_14.Name = "_Label3_14"
Me._Label3_13.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_13.Text = "从设备13"
Me._Label3_13.Size = New System.Drawing.Size(65, 17)
Me._Label3_13.Location = New System.Drawing.Point(8, 368)
Me._Label3_13.TabIndex = 17
Me._Label3_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_13.Enabled = True
Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_13.UseMnemonic = True
Me._Label3_13.Visible = True
Me._Label3_13.AutoSize = False
Me._Label3_13.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_13.Name = "_Label3_13"
Me._Label3_12.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_12.Text = "从设备12"
Me._Label3_12.Size = New System.Drawing.Size(65, 17)
Me._Label3_12.Location = New System.Drawing.Point(8, 344)
Me._Label3_12.TabIndex = 16
Me._Label3_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_12.Enabled = True
Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_12.UseMnemonic = True
Me._Label3_12.Visible = True
Me._Label3_12.AutoSize = False
Me._Label3_12.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_12.Name = "_Label3_12"
Me._Label3_11.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_11.Text = "从设备11"
Me._Label3_11.Size = New System.Drawing.Size(65, 17)
Me._Label3_11.Location = New System.Drawing.Point(8, 320)
Me._Label3_11.TabIndex = 15
Me._Label3_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_11.Enabled = True
Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_11.UseMnemonic = True
Me._Label3_11.Visible = True
Me._Label3_11.AutoSize = False
Me._Label3_11.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_11.Name = "_Label3_11"
Me._Label3_10.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_10.Text = "从设备10"
Me._Label3_10.Size = New System.Drawing.Size(65, 17)
Me._Label3_10.Location = New System.Drawing.Point(8, 296)
Me._Label3_10.TabIndex = 14
Me._Label3_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_10.Enabled = True
Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_10.UseMnemonic = True
Me._Label3_10.Visible = True
Me._Label3_10.AutoSize = False
Me._Label3_10.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_10.Name = "_Label3_10"
Me._Label3_9.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_9.Text = "从设备9"
Me._Label3_9.Size = New System.Drawing.Size(65, 17)
Me._Label3_9.Location = New System.Drawing.Point(8, 272)
Me._Label3_9.TabIndex = 13
Me._Label3_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_9.Enabled = True
Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_9.UseMnemonic = True
Me._Label3_9.Visible = True
Me._Label3_9.AutoSize = False
Me._Label3_9.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_9.Name = "_Label3_9"
Me._Label3_8.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_8.Text = "从设备8"
Me._Label3_8.Size = New System.Drawing.Size(65, 17)
Me._Label3_8.Location = New System.Drawing.Point(8, 248)
Me._Label3_8.TabIndex = 12
Me._Label3_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_8.Enabled = True
Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_8.UseMnemonic = True
Me._Label3_8.Visible = True
Me._Label3_8.AutoSize = False
Me._Label3_8.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_8.Name = "_Label3_8"
Me._Label3_7.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_7.Text = "从设备7"
Me._Label3_7.Size = New System.Drawing.Size(65, 17)
Me._Label3_7.Location = New System.Drawing.Point(8, 224)
Me._Label3_7.TabIndex = 11
Me._Label3_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_7.Enabled = True
Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_7.UseMnemonic = True
Me._Label3_7.Visible = True
Me._Label3_7.AutoSize = False
Me._Label3_7.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_7.Name = "_Label3_7"
Me._Label3_6.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_6.Text = "从设备6"
Me._Label3_6.Size = New System.Drawing.Size(65, 17)
Me._Label3_6.Location = New System.Drawing.Point(8, 200)
Me._Label3_6.TabIndex = 10
Me._Label3_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_6.Enabled = True
Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_6.UseMnemonic = True
Me._Label3_6.Visible = True
Me._Label3_6.AutoSize = False
Me._Label3_6.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_6.Name = "_Label3_6"
Me._Label3_5.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_5.Text = "从设备5"
Me._Label3_5.Size = New System.Drawing.Size(65, 17)
Me._Label3_5.Location = New System.Drawing.Point(8, 176)
Me._Label3_5.TabIndex = 9
Me._Label3_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_5.Enabled = True
Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_5.UseMnemonic = True
Me._Label3_5.Visible = True
Me._Label3_5.AutoSize = False
Me._Label3_5.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_5.Name = "_Label3_5"
Me._Label3_4.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_4.Text = "从设备4"
Me._Label3_4.Size = New System.Drawing.Size(65, 17)
Me._Label3_4.Location = New System.Drawing.Point(8, 152)
Me._Label3_4.TabIndex = 8
Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_4.Enabled = True
Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_4.UseMnemonic = True
Me._Label3_4.Visible = True
Me._Label3_4.AutoSize = False
Me._Label3_4.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_4.Name = "_Label3_4"
Me._Label3_3.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_3.Text = "从设备3"
Me._Label3_3.Size = New System.Drawing.Size(65, 17)
Me._Label3_3.Location = New System.Drawing.Point(8, 128)
Me._Label3_3.TabIndex = 7
Me._Label3_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_3.Enabled = True
Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_3.UseMnemonic = True
Me._Label3_3.Visible = True
Me._Label3_3.AutoSize = False
Me._Label3_3.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_3.Name = "_Label3_3"
Me._Label3_2.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_2.Text = "从设备2"
Me._Label3_2.Size = New System.Drawing.Size(65, 17)
Me._Label3_2.Location = New System.Drawing.Point(8, 104)
Me._Label3_2.TabIndex = 6
Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_2.Enabled = True
Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_2.UseMnemonic = True
Me._Label3_2.Visible = True
Me._Label3_2.AutoSize = False
Me._Label3_2.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_2.Name = "_Label3_2"
Me._Label3_1.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_1.Text = "从设备1"
Me._Label3_1.Size = New System.Drawing.Size(65, 17)
Me._Label3_1.Location = New System.Drawing.Point(8, 80)
Me._Label3_1.TabIndex = 5
Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_1.Enabled = True
Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_1.UseMnemonic = True
Me._Label3_1.Visible = True
Me._Label3_1.AutoSize = False
Me._Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_1.Name = "_Label3_1"
Me._Label3_0.BackColor = System.Drawing.SystemColors.InactiveBorder
Me._Label3_0.Text = "从设备0"
Me._Label3_0.Size = New System.Drawing.Size(65, 17)
Me._Label3_0.Location = New System.Drawing.Point(8, 56)
Me._Label3_0.TabIndex = 4
Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me._Label3_0.Enabled = True
Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._Label3_0.UseMnemonic = True
Me._Label3_0.Visible = True
Me._Label3_0.AutoSize = False
Me._Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.None
Me._Label3_0.Name = "_Label3_0"
Me.Label2.BackColor = System.Drawing.SystemColors.InactiveBorder
Me.Label2.Text = "结束地址"
Me.Label2.Size = New System.Drawing.Size(48, 12)
Me.Label2.Location = New System.Drawing.Point(184, 40)
Me.Label2.TabIndex = 3
Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me.Label2.Enabled = True
Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label2.UseMnemonic = True
Me.Label2.Visible = True
Me.Label2.AutoSize = True
Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.Label2.Name = "Label2"
Me.Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
Me.Label1.Text = "起始地址"
Me.Label1.Size = New System.Drawing.Size(48, 12)
Me.Label1.Location = New System.Drawing.Point(88, 40)
Me.Label1.TabIndex = 2
Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
Me.Label1.Enabled = True
Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label1.UseMnemonic = True
Me.Label1.Visible = True
Me.Label1.AutoSize = True
Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.Label1.Name = "Label1"
Me.Controls.Add(_txt_end_15)
Me.Controls.Add(_txt_end_14)
Me.Controls.Add(_txt_end_13)
Me.Controls.Add(_txt_end_12)
Me.Controls.Add(_txt_end_11)
Me.Controls.Add(_txt_end_10)
Me.Controls.Add(_txt_end_9)
Me.Controls.Add(_txt_end_8)
Me.Controls.Add(_txt_end_7)
Me.Controls.Add(_txt_end_6)
Me.Controls.Add(_txt_end_5)
Me.Controls.Add(_txt_end_4)
Me.Controls.Add(_txt_end_3)
Me.Controls.Add(_txt_end_2)
Me.Controls.Add(_txt_end_1)
Me.Controls.Add(_txt_start_15)
Me.Controls.Add(_txt_start_14)
Me.Controls.Add(_txt_start_13)
Me.Controls.Add(_txt_start_12)
Me.Controls.Add(_txt_start_11)
Me.Controls.Add(_txt_start_10)
Me.Controls.Add(_txt_start_9)
Me.Controls.Add(_txt_start_8)
Me.Controls.Add(_txt_start_7)
Me.Controls.Add(_txt_start_6)
Me.Controls.Add(_txt_start_5)
Me.Controls.Add(_txt_start_4)
Me.Controls.Add(_txt_start_3)
Me.Controls.Add(_txt_start_2)
Me.Controls.Add(_txt_start_1)
Me.Controls.Add(_txt_end_0)
Me.Controls.Add(_txt_start_0)
Me.Controls.Add(bt_writeSlave)
Me.Controls.Add(bt_readSlave)
Me.Controls.Add(_Label3_15)
Me.Controls.Add(_Label3_14)
Me.Controls.Add(_Label3_13)
Me.Controls.Add(_Label3_12)
Me.Controls.Add(_Label3_11)
Me.Controls.Add(_Label3_10)
Me.Controls.Add(_Label3_9)
Me.Controls.Add(_Label3_8)
Me.Controls.Add(_Label3_7)
Me.Controls.Add(_Label3_6)
Me.Controls.Add(_Label3_5)
Me.Controls.Add(_Label3_4)
Me.Controls.Add(_Label3_3)
Me.Controls.Add(_Label3_2)
Me.Controls.Add(_Label3_1)
Me.Controls.Add(_Label3_0)
Me.Controls.Add(Label2)
Me.Controls.Add(Label1)
Me.Label3.SetIndex(_Label3_15, CType(15, Short))
Me.Label3.SetIndex(_Label3_14, CType(14, Short))
Me.Label3.SetIndex(_Label3_13, CType(13, Short))
Me.Label3.SetIndex(_Label3_12, CType(12, Short))
Me.Label3.SetIndex(_Label3_11, CType(11, Short))
Me.Label3.SetIndex(_Label3_10, CType(10, Short))
Me.Label3.SetIndex(_Label3_9, CType(9, Short))
Me.Label3.SetIndex(_Label3_8, CType(8, Short))
Me.Label3.SetIndex(_Label3_7, CType(7, Short))
Me.Label3.SetIndex(_Label3_6, CType(6, Short))
Me.Label3.SetIndex(_Label3_5, CType(5, Short))
Me.Label3.SetIndex(_Label3_4, CType(4, Short))
Me.Label3.SetIndex(_Label3_3, CType(3, Short))
Me.Label3.SetIndex(_Label3_2, CType(2, Short))
Me.Label3.SetIndex(_Label3_1, CType(1, Short))
Me.Label3.SetIndex(_Label3_0, CType(0, Short))
Me.txt_end.SetIndex(_txt_end_15, CType(15, Short))
Me.txt_end.SetIndex(_txt_end_14, CType(14, Short))
Me.txt_end.SetIndex(_txt_end_13, CType(13, Short))
Me.txt_end.SetIndex(_txt_end_12, CType(12, Short))
Me.txt_end.SetIndex(_txt_end_11, CType(11, Short))
Me.txt_end.SetIndex(_txt_end_10, CType(10, Short))
Me.txt_end.SetIndex(_txt_end_9, CType(9, Short))
Me.txt_end.SetIndex(_txt_end_8, CType(8, Short))
Me.txt_end.SetIndex(_txt_end_7, CType(7, Short))
Me.txt_end.SetIndex(_txt_end_6, CType(6, Short))
Me.txt_end.SetIndex(_txt_end_5, CType(5, Short))
Me.txt_end.SetIndex(_txt_end_4, CType(4, Short))
Me.txt_end.SetIndex(_txt_end_3, CType(3, Short))
Me.txt_end.SetIndex(_txt_end_2, CType(2, Short))
Me.txt_end.SetIndex(_txt_end_1, CType(1, Short))
Me.txt_end.SetIndex(_txt_end_0, CType(0, Short))
Me.txt_start.SetIndex(_txt_start_15, CType(15, Short))
Me.txt_start.SetIndex(_txt_start_14, CType(14, Short))
Me.txt_start.SetIndex(_txt_start_13, CType(13, Short))
Me.txt_start.SetIndex(_txt_start_12, CType(12, Short))
Me.txt_start.SetIndex(_txt_start_11, CType(11, Short))
Me.txt_start.SetIndex(_txt_start_10, CType(10, Short))
Me.txt_start.SetIndex(_txt_start_9, CType(9, Short))
Me.txt_start.SetIndex(_txt_start_8, CType(8, Short))
Me.txt_start.SetIndex(_txt_start_7, CType(7, Short))
Me.txt_start.SetIndex(_txt_start_6, CType(6, Short))
Me.txt_start.SetIndex(_txt_start_5, CType(5, Short))
Me.txt_start.SetIndex(_txt_start_4, CType(4, Short))
Me.txt_start.SetIndex(_txt_start_3, CType(3, Short))
Me.txt_start.SetIndex(_txt_start_2, CType(2, Short))
Me.txt_start.SetIndex(_txt_start_1, CType(1, Short))
Me.txt_start.SetIndex(_txt_start_0, CType(0, Short))
CType(Me.txt_start, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txt_end, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()
End Sub
#End Region 
End Class
