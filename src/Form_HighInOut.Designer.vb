<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_HighInOut
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
	'窗体重写 Dispose，以清理组件列表。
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
	Public WithEvents _Ckeck_InAndOut_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Ckeck_InAndOut_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Ckeck_InAndOut_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Ckeck_InAndOut_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Text5_0 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_3 As System.Windows.Forms.TextBox
	Public WithEvents Cmd_WriteFre As System.Windows.Forms.Button
	Public WithEvents _Ckeck_InAndOut_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Ckeck_InAndOut_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Text5_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_5 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_21 As System.Windows.Forms.Label
	Public WithEvents _Label1_19 As System.Windows.Forms.Label
	Public WithEvents _Label1_20 As System.Windows.Forms.Label
	Public WithEvents _Label1_18 As System.Windows.Forms.Label
	Public WithEvents _Label1_17 As System.Windows.Forms.Label
	Public WithEvents _Label1_16 As System.Windows.Forms.Label
	Public WithEvents _Label1_15 As System.Windows.Forms.Label
	Public WithEvents Frame15 As System.Windows.Forms.GroupBox
	Public WithEvents Ckeck_InAndOut As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Text5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_HighInOut))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame15 = New System.Windows.Forms.GroupBox
		Me._Ckeck_InAndOut_0 = New System.Windows.Forms.CheckBox
		Me._Ckeck_InAndOut_1 = New System.Windows.Forms.CheckBox
		Me._Ckeck_InAndOut_2 = New System.Windows.Forms.CheckBox
		Me._Ckeck_InAndOut_3 = New System.Windows.Forms.CheckBox
		Me._Text5_0 = New System.Windows.Forms.TextBox
		Me._Text5_1 = New System.Windows.Forms.TextBox
		Me._Text5_2 = New System.Windows.Forms.TextBox
		Me._Text5_3 = New System.Windows.Forms.TextBox
		Me.Cmd_WriteFre = New System.Windows.Forms.Button
		Me._Ckeck_InAndOut_4 = New System.Windows.Forms.CheckBox
		Me._Ckeck_InAndOut_5 = New System.Windows.Forms.CheckBox
		Me._Text5_4 = New System.Windows.Forms.TextBox
		Me._Text5_5 = New System.Windows.Forms.TextBox
		Me._Label1_21 = New System.Windows.Forms.Label
		Me._Label1_19 = New System.Windows.Forms.Label
		Me._Label1_20 = New System.Windows.Forms.Label
		Me._Label1_18 = New System.Windows.Forms.Label
		Me._Label1_17 = New System.Windows.Forms.Label
		Me._Label1_16 = New System.Windows.Forms.Label
		Me._Label1_15 = New System.Windows.Forms.Label
		Me.Ckeck_InAndOut = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Text5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Frame15.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Ckeck_InAndOut, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Text = "Form_HighInOut"
		Me.ClientSize = New System.Drawing.Size(335, 320)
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
		Me.Name = "Form_HighInOut"
		Me.Frame15.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Frame15.Text = "高速输入输出"
		Me.Frame15.Size = New System.Drawing.Size(265, 303)
		Me.Frame15.Location = New System.Drawing.Point(40, 8)
		Me.Frame15.TabIndex = 0
		Me.Frame15.Enabled = True
		Me.Frame15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame15.Visible = True
		Me.Frame15.Name = "Frame15"
		Me._Ckeck_InAndOut_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Ckeck_InAndOut_0.Text = "启动DI7高速输入"
		Me._Ckeck_InAndOut_0.Size = New System.Drawing.Size(129, 17)
		Me._Ckeck_InAndOut_0.Location = New System.Drawing.Point(61, 226)
		Me._Ckeck_InAndOut_0.TabIndex = 13
		Me._Ckeck_InAndOut_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Ckeck_InAndOut_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Ckeck_InAndOut_0.CausesValidation = True
		Me._Ckeck_InAndOut_0.Enabled = True
		Me._Ckeck_InAndOut_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Ckeck_InAndOut_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ckeck_InAndOut_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ckeck_InAndOut_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Ckeck_InAndOut_0.TabStop = True
		Me._Ckeck_InAndOut_0.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Ckeck_InAndOut_0.Visible = True
		Me._Ckeck_InAndOut_0.Name = "_Ckeck_InAndOut_0"
		Me._Ckeck_InAndOut_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Ckeck_InAndOut_1.Text = "启动DI6高速输入"
		Me._Ckeck_InAndOut_1.Size = New System.Drawing.Size(129, 17)
		Me._Ckeck_InAndOut_1.Location = New System.Drawing.Point(61, 198)
		Me._Ckeck_InAndOut_1.TabIndex = 12
		Me._Ckeck_InAndOut_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Ckeck_InAndOut_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Ckeck_InAndOut_1.CausesValidation = True
		Me._Ckeck_InAndOut_1.Enabled = True
		Me._Ckeck_InAndOut_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Ckeck_InAndOut_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ckeck_InAndOut_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ckeck_InAndOut_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Ckeck_InAndOut_1.TabStop = True
		Me._Ckeck_InAndOut_1.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Ckeck_InAndOut_1.Visible = True
		Me._Ckeck_InAndOut_1.Name = "_Ckeck_InAndOut_1"
		Me._Ckeck_InAndOut_2.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Ckeck_InAndOut_2.Text = "启动DQ6高速输出"
		Me._Ckeck_InAndOut_2.Size = New System.Drawing.Size(129, 17)
		Me._Ckeck_InAndOut_2.Location = New System.Drawing.Point(61, 253)
		Me._Ckeck_InAndOut_2.TabIndex = 11
		Me._Ckeck_InAndOut_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Ckeck_InAndOut_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Ckeck_InAndOut_2.CausesValidation = True
		Me._Ckeck_InAndOut_2.Enabled = True
		Me._Ckeck_InAndOut_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Ckeck_InAndOut_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ckeck_InAndOut_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ckeck_InAndOut_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Ckeck_InAndOut_2.TabStop = True
		Me._Ckeck_InAndOut_2.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Ckeck_InAndOut_2.Visible = True
		Me._Ckeck_InAndOut_2.Name = "_Ckeck_InAndOut_2"
		Me._Ckeck_InAndOut_3.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Ckeck_InAndOut_3.Text = "启动DQ7高速输出"
		Me._Ckeck_InAndOut_3.Size = New System.Drawing.Size(129, 17)
		Me._Ckeck_InAndOut_3.Location = New System.Drawing.Point(61, 280)
		Me._Ckeck_InAndOut_3.TabIndex = 10
		Me._Ckeck_InAndOut_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Ckeck_InAndOut_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Ckeck_InAndOut_3.CausesValidation = True
		Me._Ckeck_InAndOut_3.Enabled = True
		Me._Ckeck_InAndOut_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Ckeck_InAndOut_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ckeck_InAndOut_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ckeck_InAndOut_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Ckeck_InAndOut_3.TabStop = True
		Me._Ckeck_InAndOut_3.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Ckeck_InAndOut_3.Visible = True
		Me._Ckeck_InAndOut_3.Name = "_Ckeck_InAndOut_3"
		Me._Text5_0.AutoSize = False
		Me._Text5_0.Size = New System.Drawing.Size(40, 17)
		Me._Text5_0.Location = New System.Drawing.Point(147, 112)
		Me._Text5_0.TabIndex = 9
		Me._Text5_0.Text = "0"
		Me._Text5_0.AcceptsReturn = True
		Me._Text5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._Text5_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_0.CausesValidation = True
		Me._Text5_0.Enabled = True
		Me._Text5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_0.HideSelection = True
		Me._Text5_0.ReadOnly = False
		Me._Text5_0.MaxLength = 0
		Me._Text5_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_0.MultiLine = False
		Me._Text5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._Text5_0.TabStop = True
		Me._Text5_0.Visible = True
		Me._Text5_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Text5_0.Name = "_Text5_0"
		Me._Text5_1.AutoSize = False
		Me._Text5_1.Size = New System.Drawing.Size(40, 17)
		Me._Text5_1.Location = New System.Drawing.Point(104, 112)
		Me._Text5_1.TabIndex = 8
		Me._Text5_1.Text = "0"
		Me._Text5_1.AcceptsReturn = True
		Me._Text5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._Text5_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_1.CausesValidation = True
		Me._Text5_1.Enabled = True
		Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_1.HideSelection = True
		Me._Text5_1.ReadOnly = False
		Me._Text5_1.MaxLength = 0
		Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_1.MultiLine = False
		Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._Text5_1.TabStop = True
		Me._Text5_1.Visible = True
		Me._Text5_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Text5_1.Name = "_Text5_1"
		Me._Text5_2.AutoSize = False
		Me._Text5_2.Size = New System.Drawing.Size(40, 17)
		Me._Text5_2.Location = New System.Drawing.Point(104, 32)
		Me._Text5_2.TabIndex = 7
		Me._Text5_2.Text = "0"
		Me._Text5_2.AcceptsReturn = True
		Me._Text5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._Text5_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_2.CausesValidation = True
		Me._Text5_2.Enabled = True
		Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_2.HideSelection = True
		Me._Text5_2.ReadOnly = False
		Me._Text5_2.MaxLength = 0
		Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_2.MultiLine = False
		Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._Text5_2.TabStop = True
		Me._Text5_2.Visible = True
		Me._Text5_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Text5_2.Name = "_Text5_2"
		Me._Text5_3.AutoSize = False
		Me._Text5_3.Size = New System.Drawing.Size(40, 17)
		Me._Text5_3.Location = New System.Drawing.Point(147, 32)
		Me._Text5_3.TabIndex = 6
		Me._Text5_3.Text = "0"
		Me._Text5_3.AcceptsReturn = True
		Me._Text5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._Text5_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_3.CausesValidation = True
		Me._Text5_3.Enabled = True
		Me._Text5_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_3.HideSelection = True
		Me._Text5_3.ReadOnly = False
		Me._Text5_3.MaxLength = 0
		Me._Text5_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_3.MultiLine = False
		Me._Text5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._Text5_3.TabStop = True
		Me._Text5_3.Visible = True
		Me._Text5_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Text5_3.Name = "_Text5_3"
		Me.Cmd_WriteFre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cmd_WriteFre.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Cmd_WriteFre.Text = "写入"
		Me.Cmd_WriteFre.Size = New System.Drawing.Size(37, 19)
		Me.Cmd_WriteFre.Location = New System.Drawing.Point(64, 32)
		Me.Cmd_WriteFre.TabIndex = 5
		Me.Cmd_WriteFre.CausesValidation = True
		Me.Cmd_WriteFre.Enabled = True
		Me.Cmd_WriteFre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_WriteFre.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_WriteFre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_WriteFre.TabStop = True
		Me.Cmd_WriteFre.Name = "Cmd_WriteFre"
		Me._Ckeck_InAndOut_4.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Ckeck_InAndOut_4.Text = "启动DI5高速输入"
		Me._Ckeck_InAndOut_4.Size = New System.Drawing.Size(129, 17)
		Me._Ckeck_InAndOut_4.Location = New System.Drawing.Point(61, 171)
		Me._Ckeck_InAndOut_4.TabIndex = 4
		Me._Ckeck_InAndOut_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Ckeck_InAndOut_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Ckeck_InAndOut_4.CausesValidation = True
		Me._Ckeck_InAndOut_4.Enabled = True
		Me._Ckeck_InAndOut_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Ckeck_InAndOut_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ckeck_InAndOut_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ckeck_InAndOut_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Ckeck_InAndOut_4.TabStop = True
		Me._Ckeck_InAndOut_4.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Ckeck_InAndOut_4.Visible = True
		Me._Ckeck_InAndOut_4.Name = "_Ckeck_InAndOut_4"
		Me._Ckeck_InAndOut_5.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Ckeck_InAndOut_5.Text = "启动DI4高速输入"
		Me._Ckeck_InAndOut_5.Size = New System.Drawing.Size(129, 17)
		Me._Ckeck_InAndOut_5.Location = New System.Drawing.Point(61, 144)
		Me._Ckeck_InAndOut_5.TabIndex = 3
		Me._Ckeck_InAndOut_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Ckeck_InAndOut_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Ckeck_InAndOut_5.CausesValidation = True
		Me._Ckeck_InAndOut_5.Enabled = True
		Me._Ckeck_InAndOut_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Ckeck_InAndOut_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ckeck_InAndOut_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ckeck_InAndOut_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Ckeck_InAndOut_5.TabStop = True
		Me._Ckeck_InAndOut_5.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Ckeck_InAndOut_5.Visible = True
		Me._Ckeck_InAndOut_5.Name = "_Ckeck_InAndOut_5"
		Me._Text5_4.AutoSize = False
		Me._Text5_4.Size = New System.Drawing.Size(40, 17)
		Me._Text5_4.Location = New System.Drawing.Point(147, 72)
		Me._Text5_4.TabIndex = 2
		Me._Text5_4.Text = "0"
		Me._Text5_4.AcceptsReturn = True
		Me._Text5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._Text5_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_4.CausesValidation = True
		Me._Text5_4.Enabled = True
		Me._Text5_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_4.HideSelection = True
		Me._Text5_4.ReadOnly = False
		Me._Text5_4.MaxLength = 0
		Me._Text5_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_4.MultiLine = False
		Me._Text5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._Text5_4.TabStop = True
		Me._Text5_4.Visible = True
		Me._Text5_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Text5_4.Name = "_Text5_4"
		Me._Text5_5.AutoSize = False
		Me._Text5_5.Size = New System.Drawing.Size(40, 17)
		Me._Text5_5.Location = New System.Drawing.Point(104, 72)
		Me._Text5_5.TabIndex = 1
		Me._Text5_5.Text = "0"
		Me._Text5_5.AcceptsReturn = True
		Me._Text5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._Text5_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_5.CausesValidation = True
		Me._Text5_5.Enabled = True
		Me._Text5_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_5.HideSelection = True
		Me._Text5_5.ReadOnly = False
		Me._Text5_5.MaxLength = 0
		Me._Text5_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_5.MultiLine = False
		Me._Text5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._Text5_5.TabStop = True
		Me._Text5_5.Visible = True
		Me._Text5_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Text5_5.Name = "_Text5_5"
		Me._Label1_21.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_21.Text = "显示"
		Me._Label1_21.Size = New System.Drawing.Size(33, 17)
		Me._Label1_21.Location = New System.Drawing.Point(66, 72)
		Me._Label1_21.TabIndex = 20
		Me._Label1_21.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_21.Enabled = True
		Me._Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_21.UseMnemonic = True
		Me._Label1_21.Visible = True
		Me._Label1_21.AutoSize = False
		Me._Label1_21.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_21.Name = "_Label1_21"
		Me._Label1_19.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_19.Text = "DQ6"
		Me._Label1_19.Size = New System.Drawing.Size(33, 17)
		Me._Label1_19.Location = New System.Drawing.Point(112, 16)
		Me._Label1_19.TabIndex = 19
		Me._Label1_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_19.Enabled = True
		Me._Label1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_19.UseMnemonic = True
		Me._Label1_19.Visible = True
		Me._Label1_19.AutoSize = False
		Me._Label1_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_19.Name = "_Label1_19"
		Me._Label1_20.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_20.Text = "DQ7"
		Me._Label1_20.Size = New System.Drawing.Size(33, 17)
		Me._Label1_20.Location = New System.Drawing.Point(152, 16)
		Me._Label1_20.TabIndex = 18
		Me._Label1_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_20.Enabled = True
		Me._Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_20.UseMnemonic = True
		Me._Label1_20.Visible = True
		Me._Label1_20.AutoSize = False
		Me._Label1_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_20.Name = "_Label1_20"
		Me._Label1_18.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_18.Text = "DI5"
		Me._Label1_18.Size = New System.Drawing.Size(33, 17)
		Me._Label1_18.Location = New System.Drawing.Point(152, 56)
		Me._Label1_18.TabIndex = 17
		Me._Label1_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_18.Enabled = True
		Me._Label1_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_18.UseMnemonic = True
		Me._Label1_18.Visible = True
		Me._Label1_18.AutoSize = False
		Me._Label1_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_18.Name = "_Label1_18"
		Me._Label1_17.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_17.Text = "DI4"
		Me._Label1_17.Size = New System.Drawing.Size(33, 17)
		Me._Label1_17.Location = New System.Drawing.Point(112, 56)
		Me._Label1_17.TabIndex = 16
		Me._Label1_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_17.Enabled = True
		Me._Label1_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_17.UseMnemonic = True
		Me._Label1_17.Visible = True
		Me._Label1_17.AutoSize = False
		Me._Label1_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_17.Name = "_Label1_17"
		Me._Label1_16.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_16.Text = "DI7"
		Me._Label1_16.Size = New System.Drawing.Size(33, 17)
		Me._Label1_16.Location = New System.Drawing.Point(152, 96)
		Me._Label1_16.TabIndex = 15
		Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_16.Enabled = True
		Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_16.UseMnemonic = True
		Me._Label1_16.Visible = True
		Me._Label1_16.AutoSize = False
		Me._Label1_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_16.Name = "_Label1_16"
		Me._Label1_15.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_15.Text = "DI6"
		Me._Label1_15.Size = New System.Drawing.Size(33, 17)
		Me._Label1_15.Location = New System.Drawing.Point(112, 96)
		Me._Label1_15.TabIndex = 14
		Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_15.Enabled = True
		Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_15.UseMnemonic = True
		Me._Label1_15.Visible = True
		Me._Label1_15.AutoSize = False
		Me._Label1_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_15.Name = "_Label1_15"
		Me.Controls.Add(Frame15)
		Frame15.Controls.Add(_Ckeck_InAndOut_0)
		Frame15.Controls.Add(_Ckeck_InAndOut_1)
		Frame15.Controls.Add(_Ckeck_InAndOut_2)
		Frame15.Controls.Add(_Ckeck_InAndOut_3)
		Frame15.Controls.Add(_Text5_0)
		Frame15.Controls.Add(_Text5_1)
		Frame15.Controls.Add(_Text5_2)
		Frame15.Controls.Add(_Text5_3)
		Frame15.Controls.Add(Cmd_WriteFre)
		Frame15.Controls.Add(_Ckeck_InAndOut_4)
		Frame15.Controls.Add(_Ckeck_InAndOut_5)
		Frame15.Controls.Add(_Text5_4)
		Frame15.Controls.Add(_Text5_5)
		Frame15.Controls.Add(_Label1_21)
		Frame15.Controls.Add(_Label1_19)
		Frame15.Controls.Add(_Label1_20)
		Frame15.Controls.Add(_Label1_18)
		Frame15.Controls.Add(_Label1_17)
		Frame15.Controls.Add(_Label1_16)
		Frame15.Controls.Add(_Label1_15)
		Me.Ckeck_InAndOut.SetIndex(_Ckeck_InAndOut_0, CType(0, Short))
		Me.Ckeck_InAndOut.SetIndex(_Ckeck_InAndOut_1, CType(1, Short))
		Me.Ckeck_InAndOut.SetIndex(_Ckeck_InAndOut_2, CType(2, Short))
		Me.Ckeck_InAndOut.SetIndex(_Ckeck_InAndOut_3, CType(3, Short))
		Me.Ckeck_InAndOut.SetIndex(_Ckeck_InAndOut_4, CType(4, Short))
		Me.Ckeck_InAndOut.SetIndex(_Ckeck_InAndOut_5, CType(5, Short))
		Me.Label1.SetIndex(_Label1_21, CType(21, Short))
		Me.Label1.SetIndex(_Label1_19, CType(19, Short))
		Me.Label1.SetIndex(_Label1_20, CType(20, Short))
		Me.Label1.SetIndex(_Label1_18, CType(18, Short))
		Me.Label1.SetIndex(_Label1_17, CType(17, Short))
		Me.Label1.SetIndex(_Label1_16, CType(16, Short))
		Me.Label1.SetIndex(_Label1_15, CType(15, Short))
		Me.Text5.SetIndex(_Text5_0, CType(0, Short))
		Me.Text5.SetIndex(_Text5_1, CType(1, Short))
		Me.Text5.SetIndex(_Text5_2, CType(2, Short))
		Me.Text5.SetIndex(_Text5_3, CType(3, Short))
		Me.Text5.SetIndex(_Text5_4, CType(4, Short))
		Me.Text5.SetIndex(_Text5_5, CType(5, Short))
		CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ckeck_InAndOut, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame15.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
