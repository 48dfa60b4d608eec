<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ZigBee
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
	'Form 重写 Dispose，以清理组件列表。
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
    Public WithEvents Text_ChainAddr As System.Windows.Forms.TextBox
    Public WithEvents Cmd_Advance As System.Windows.Forms.Button
    Public WithEvents Cmd_TestZigbee As System.Windows.Forms.Button
    Public WithEvents Cmd_WritezParam As System.Windows.Forms.Button
    Public WithEvents Cmd_ReadzParam As System.Windows.Forms.Button
	Public WithEvents _Check1_15 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_14 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_13 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_12 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_11 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_10 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_9 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_8 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_7 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_0 As System.Windows.Forms.CheckBox
	Public WithEvents Zigbee_Enable As System.Windows.Forms.CheckBox
	Public WithEvents _txt_EXPAN_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt_EXPAN_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt_EXPAN_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt_EXPAN_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt_EXPAN_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt_EXPAN_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt_EXPAN_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt_EXPAN_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt_AC_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt_AC_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt_AC_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt_AC_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt_AC_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt_AC_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt_AC_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt_AC_0 As System.Windows.Forms.TextBox
    Public WithEvents Text_DNO As System.Windows.Forms.TextBox
    Public WithEvents Combo_Nettype As System.Windows.Forms.ComboBox
    Public WithEvents Combo_zlogic As System.Windows.Forms.ComboBox
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents _Label50_14 As System.Windows.Forms.Label
    Public WithEvents _Label50_13 As System.Windows.Forms.Label
    Public WithEvents _Label50_12 As System.Windows.Forms.Label
    Public WithEvents _Label50_11 As System.Windows.Forms.Label
    Public WithEvents _Label50_10 As System.Windows.Forms.Label
    Public WithEvents _Label50_9 As System.Windows.Forms.Label
    Public WithEvents _Label50_8 As System.Windows.Forms.Label
    Public WithEvents _Label50_7 As System.Windows.Forms.Label
    Public WithEvents _Label50_6 As System.Windows.Forms.Label
    Public WithEvents _Label50_5 As System.Windows.Forms.Label
    Public WithEvents _Label50_4 As System.Windows.Forms.Label
    Public WithEvents _Label50_3 As System.Windows.Forms.Label
    Public WithEvents _Label50_1 As System.Windows.Forms.Label
    Public WithEvents _Label50_0 As System.Windows.Forms.Label
    Public WithEvents _Label49_8 As System.Windows.Forms.Label
    Public WithEvents _Label49_7 As System.Windows.Forms.Label
    Public WithEvents _Label49_6 As System.Windows.Forms.Label
    Public WithEvents _Label49_5 As System.Windows.Forms.Label
    Public WithEvents _Label49_4 As System.Windows.Forms.Label
    Public WithEvents _Label49_3 As System.Windows.Forms.Label
    Public WithEvents _Label49_2 As System.Windows.Forms.Label
    Public WithEvents _Label49_1 As System.Windows.Forms.Label
    Public WithEvents _Label49_0 As System.Windows.Forms.Label
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    Public WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label49 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label50 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txt_AC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_EXPAN As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me.Text_ChainAddr = New System.Windows.Forms.TextBox
        Me.Cmd_Advance = New System.Windows.Forms.Button
        Me.Cmd_TestZigbee = New System.Windows.Forms.Button
        Me.Cmd_WritezParam = New System.Windows.Forms.Button
        Me.Cmd_ReadzParam = New System.Windows.Forms.Button
        Me._Check1_15 = New System.Windows.Forms.CheckBox
        Me._Check1_14 = New System.Windows.Forms.CheckBox
        Me._Check1_13 = New System.Windows.Forms.CheckBox
        Me._Check1_12 = New System.Windows.Forms.CheckBox
        Me._Check1_11 = New System.Windows.Forms.CheckBox
        Me._Check1_10 = New System.Windows.Forms.CheckBox
        Me._Check1_9 = New System.Windows.Forms.CheckBox
        Me._Check1_8 = New System.Windows.Forms.CheckBox
        Me._Check1_7 = New System.Windows.Forms.CheckBox
        Me._Check1_6 = New System.Windows.Forms.CheckBox
        Me._Check1_5 = New System.Windows.Forms.CheckBox
        Me._Check1_4 = New System.Windows.Forms.CheckBox
        Me._Check1_3 = New System.Windows.Forms.CheckBox
        Me._Check1_2 = New System.Windows.Forms.CheckBox
        Me._Check1_1 = New System.Windows.Forms.CheckBox
        Me._Check1_0 = New System.Windows.Forms.CheckBox
        Me.Zigbee_Enable = New System.Windows.Forms.CheckBox
        Me._txt_EXPAN_7 = New System.Windows.Forms.TextBox
        Me._txt_EXPAN_6 = New System.Windows.Forms.TextBox
        Me._txt_EXPAN_5 = New System.Windows.Forms.TextBox
        Me._txt_EXPAN_4 = New System.Windows.Forms.TextBox
        Me._txt_EXPAN_3 = New System.Windows.Forms.TextBox
        Me._txt_EXPAN_2 = New System.Windows.Forms.TextBox
        Me._txt_EXPAN_1 = New System.Windows.Forms.TextBox
        Me._txt_EXPAN_0 = New System.Windows.Forms.TextBox
        Me._txt_AC_7 = New System.Windows.Forms.TextBox
        Me._txt_AC_6 = New System.Windows.Forms.TextBox
        Me._txt_AC_5 = New System.Windows.Forms.TextBox
        Me._txt_AC_4 = New System.Windows.Forms.TextBox
        Me._txt_AC_3 = New System.Windows.Forms.TextBox
        Me._txt_AC_2 = New System.Windows.Forms.TextBox
        Me._txt_AC_1 = New System.Windows.Forms.TextBox
        Me._txt_AC_0 = New System.Windows.Forms.TextBox
        Me.Text_DNO = New System.Windows.Forms.TextBox
        Me.Combo_Nettype = New System.Windows.Forms.ComboBox
        Me.Combo_zlogic = New System.Windows.Forms.ComboBox
        Me._Label1_14 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me._Label50_14 = New System.Windows.Forms.Label
        Me._Label50_13 = New System.Windows.Forms.Label
        Me._Label50_12 = New System.Windows.Forms.Label
        Me._Label50_11 = New System.Windows.Forms.Label
        Me._Label50_10 = New System.Windows.Forms.Label
        Me._Label50_9 = New System.Windows.Forms.Label
        Me._Label50_8 = New System.Windows.Forms.Label
        Me._Label50_7 = New System.Windows.Forms.Label
        Me._Label50_6 = New System.Windows.Forms.Label
        Me._Label50_5 = New System.Windows.Forms.Label
        Me._Label50_4 = New System.Windows.Forms.Label
        Me._Label50_3 = New System.Windows.Forms.Label
        Me._Label50_1 = New System.Windows.Forms.Label
        Me._Label50_0 = New System.Windows.Forms.Label
        Me._Label49_8 = New System.Windows.Forms.Label
        Me._Label49_7 = New System.Windows.Forms.Label
        Me._Label49_6 = New System.Windows.Forms.Label
        Me._Label49_5 = New System.Windows.Forms.Label
        Me._Label49_4 = New System.Windows.Forms.Label
        Me._Label49_3 = New System.Windows.Forms.Label
        Me._Label49_2 = New System.Windows.Forms.Label
        Me._Label49_1 = New System.Windows.Forms.Label
        Me._Label49_0 = New System.Windows.Forms.Label
        Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label49 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label50 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txt_AC = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt_EXPAN = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame10.SuspendLayout()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_AC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_EXPAN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame10.Controls.Add(Me.Text_ChainAddr)
        Me.Frame10.Controls.Add(Me.Cmd_Advance)
        Me.Frame10.Controls.Add(Me.Cmd_TestZigbee)
        Me.Frame10.Controls.Add(Me.Cmd_WritezParam)
        Me.Frame10.Controls.Add(Me.Cmd_ReadzParam)
        Me.Frame10.Controls.Add(Me._Check1_15)
        Me.Frame10.Controls.Add(Me._Check1_14)
        Me.Frame10.Controls.Add(Me._Check1_13)
        Me.Frame10.Controls.Add(Me._Check1_12)
        Me.Frame10.Controls.Add(Me._Check1_11)
        Me.Frame10.Controls.Add(Me._Check1_10)
        Me.Frame10.Controls.Add(Me._Check1_9)
        Me.Frame10.Controls.Add(Me._Check1_8)
        Me.Frame10.Controls.Add(Me._Check1_7)
        Me.Frame10.Controls.Add(Me._Check1_6)
        Me.Frame10.Controls.Add(Me._Check1_5)
        Me.Frame10.Controls.Add(Me._Check1_4)
        Me.Frame10.Controls.Add(Me._Check1_3)
        Me.Frame10.Controls.Add(Me._Check1_2)
        Me.Frame10.Controls.Add(Me._Check1_1)
        Me.Frame10.Controls.Add(Me._Check1_0)
        Me.Frame10.Controls.Add(Me.Zigbee_Enable)
        Me.Frame10.Controls.Add(Me._txt_EXPAN_7)
        Me.Frame10.Controls.Add(Me._txt_EXPAN_6)
        Me.Frame10.Controls.Add(Me._txt_EXPAN_5)
        Me.Frame10.Controls.Add(Me._txt_EXPAN_4)
        Me.Frame10.Controls.Add(Me._txt_EXPAN_3)
        Me.Frame10.Controls.Add(Me._txt_EXPAN_2)
        Me.Frame10.Controls.Add(Me._txt_EXPAN_1)
        Me.Frame10.Controls.Add(Me._txt_EXPAN_0)
        Me.Frame10.Controls.Add(Me._txt_AC_7)
        Me.Frame10.Controls.Add(Me._txt_AC_6)
        Me.Frame10.Controls.Add(Me._txt_AC_5)
        Me.Frame10.Controls.Add(Me._txt_AC_4)
        Me.Frame10.Controls.Add(Me._txt_AC_3)
        Me.Frame10.Controls.Add(Me._txt_AC_2)
        Me.Frame10.Controls.Add(Me._txt_AC_1)
        Me.Frame10.Controls.Add(Me._txt_AC_0)
        Me.Frame10.Controls.Add(Me.Text_DNO)
        Me.Frame10.Controls.Add(Me.Combo_Nettype)
        Me.Frame10.Controls.Add(Me.Combo_zlogic)
        Me.Frame10.Controls.Add(Me._Label1_14)
        Me.Frame10.Controls.Add(Me.Line3)
        Me.Frame10.Controls.Add(Me._Label50_14)
        Me.Frame10.Controls.Add(Me._Label50_13)
        Me.Frame10.Controls.Add(Me._Label50_12)
        Me.Frame10.Controls.Add(Me._Label50_11)
        Me.Frame10.Controls.Add(Me._Label50_10)
        Me.Frame10.Controls.Add(Me._Label50_9)
        Me.Frame10.Controls.Add(Me._Label50_8)
        Me.Frame10.Controls.Add(Me._Label50_7)
        Me.Frame10.Controls.Add(Me._Label50_6)
        Me.Frame10.Controls.Add(Me._Label50_5)
        Me.Frame10.Controls.Add(Me._Label50_4)
        Me.Frame10.Controls.Add(Me._Label50_3)
        Me.Frame10.Controls.Add(Me._Label50_1)
        Me.Frame10.Controls.Add(Me._Label50_0)
        Me.Frame10.Controls.Add(Me._Label49_8)
        Me.Frame10.Controls.Add(Me._Label49_7)
        Me.Frame10.Controls.Add(Me._Label49_6)
        Me.Frame10.Controls.Add(Me._Label49_5)
        Me.Frame10.Controls.Add(Me._Label49_4)
        Me.Frame10.Controls.Add(Me._Label49_3)
        Me.Frame10.Controls.Add(Me._Label49_2)
        Me.Frame10.Controls.Add(Me._Label49_1)
        Me.Frame10.Controls.Add(Me._Label49_0)
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(8, 16)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(257, 465)
        Me.Frame10.TabIndex = 0
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "zigbee参数"
        '
        'Text_ChainAddr
        '
        Me.Text_ChainAddr.AcceptsReturn = True
        Me.Text_ChainAddr.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ChainAddr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ChainAddr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text_ChainAddr.Location = New System.Drawing.Point(104, 88)
        Me.Text_ChainAddr.MaxLength = 0
        Me.Text_ChainAddr.Name = "Text_ChainAddr"
        Me.Text_ChainAddr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text_ChainAddr.Size = New System.Drawing.Size(65, 22)
        Me.Text_ChainAddr.TabIndex = 41
        '
        'Cmd_Advance
        '
        Me.Cmd_Advance.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Cmd_Advance.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_Advance.Enabled = False
        Me.Cmd_Advance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_Advance.Location = New System.Drawing.Point(56, 304)
        Me.Cmd_Advance.Name = "Cmd_Advance"
        Me.Cmd_Advance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_Advance.Size = New System.Drawing.Size(105, 25)
        Me.Cmd_Advance.TabIndex = 40
        Me.Cmd_Advance.Text = "高级参数"
        Me.Cmd_Advance.UseVisualStyleBackColor = False
        '
        'Cmd_TestZigbee
        '
        Me.Cmd_TestZigbee.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Cmd_TestZigbee.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_TestZigbee.Enabled = False
        Me.Cmd_TestZigbee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_TestZigbee.Location = New System.Drawing.Point(56, 328)
        Me.Cmd_TestZigbee.Name = "Cmd_TestZigbee"
        Me.Cmd_TestZigbee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_TestZigbee.Size = New System.Drawing.Size(105, 25)
        Me.Cmd_TestZigbee.TabIndex = 39
        Me.Cmd_TestZigbee.Text = "开始测试"
        Me.Cmd_TestZigbee.UseVisualStyleBackColor = False
        '
        'Cmd_WritezParam
        '
        Me.Cmd_WritezParam.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Cmd_WritezParam.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_WritezParam.Enabled = False
        Me.Cmd_WritezParam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_WritezParam.Location = New System.Drawing.Point(56, 280)
        Me.Cmd_WritezParam.Name = "Cmd_WritezParam"
        Me.Cmd_WritezParam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_WritezParam.Size = New System.Drawing.Size(105, 25)
        Me.Cmd_WritezParam.TabIndex = 38
        Me.Cmd_WritezParam.Text = "写入参数"
        Me.Cmd_WritezParam.UseVisualStyleBackColor = False
        '
        'Cmd_ReadzParam
        '
        Me.Cmd_ReadzParam.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Cmd_ReadzParam.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_ReadzParam.Enabled = False
        Me.Cmd_ReadzParam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_ReadzParam.Location = New System.Drawing.Point(56, 256)
        Me.Cmd_ReadzParam.Name = "Cmd_ReadzParam"
        Me.Cmd_ReadzParam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_ReadzParam.Size = New System.Drawing.Size(105, 25)
        Me.Cmd_ReadzParam.TabIndex = 37
        Me.Cmd_ReadzParam.Text = "读取参数"
        Me.Cmd_ReadzParam.UseVisualStyleBackColor = False
        '
        '_Check1_15
        '
        Me._Check1_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_15.Enabled = False
        Me._Check1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_15, CType(15, Short))
        Me._Check1_15.Location = New System.Drawing.Point(160, 432)
        Me._Check1_15.Name = "_Check1_15"
        Me._Check1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_15.Size = New System.Drawing.Size(17, 14)
        Me._Check1_15.TabIndex = 36
        Me._Check1_15.Text = "Check1"
        Me._Check1_15.UseVisualStyleBackColor = False
        '
        '_Check1_14
        '
        Me._Check1_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_14.Enabled = False
        Me._Check1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_14, CType(14, Short))
        Me._Check1_14.Location = New System.Drawing.Point(136, 432)
        Me._Check1_14.Name = "_Check1_14"
        Me._Check1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_14.Size = New System.Drawing.Size(17, 14)
        Me._Check1_14.TabIndex = 35
        Me._Check1_14.Text = "Check1"
        Me._Check1_14.UseVisualStyleBackColor = False
        '
        '_Check1_13
        '
        Me._Check1_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_13.Enabled = False
        Me._Check1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_13, CType(13, Short))
        Me._Check1_13.Location = New System.Drawing.Point(112, 432)
        Me._Check1_13.Name = "_Check1_13"
        Me._Check1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_13.Size = New System.Drawing.Size(17, 14)
        Me._Check1_13.TabIndex = 34
        Me._Check1_13.Text = "Check1"
        Me._Check1_13.UseVisualStyleBackColor = False
        '
        '_Check1_12
        '
        Me._Check1_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_12.Enabled = False
        Me._Check1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_12, CType(12, Short))
        Me._Check1_12.Location = New System.Drawing.Point(88, 432)
        Me._Check1_12.Name = "_Check1_12"
        Me._Check1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_12.Size = New System.Drawing.Size(17, 14)
        Me._Check1_12.TabIndex = 33
        Me._Check1_12.Text = "Check1"
        Me._Check1_12.UseVisualStyleBackColor = False
        '
        '_Check1_11
        '
        Me._Check1_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_11.Enabled = False
        Me._Check1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_11, CType(11, Short))
        Me._Check1_11.Location = New System.Drawing.Point(160, 416)
        Me._Check1_11.Name = "_Check1_11"
        Me._Check1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_11.Size = New System.Drawing.Size(17, 14)
        Me._Check1_11.TabIndex = 32
        Me._Check1_11.Text = "Check1"
        Me._Check1_11.UseVisualStyleBackColor = False
        '
        '_Check1_10
        '
        Me._Check1_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_10.Enabled = False
        Me._Check1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_10, CType(10, Short))
        Me._Check1_10.Location = New System.Drawing.Point(136, 416)
        Me._Check1_10.Name = "_Check1_10"
        Me._Check1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_10.Size = New System.Drawing.Size(17, 14)
        Me._Check1_10.TabIndex = 31
        Me._Check1_10.Text = "Check1"
        Me._Check1_10.UseVisualStyleBackColor = False
        '
        '_Check1_9
        '
        Me._Check1_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_9.Enabled = False
        Me._Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_9, CType(9, Short))
        Me._Check1_9.Location = New System.Drawing.Point(112, 416)
        Me._Check1_9.Name = "_Check1_9"
        Me._Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_9.Size = New System.Drawing.Size(17, 14)
        Me._Check1_9.TabIndex = 30
        Me._Check1_9.Text = "Check1"
        Me._Check1_9.UseVisualStyleBackColor = False
        '
        '_Check1_8
        '
        Me._Check1_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_8.Enabled = False
        Me._Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_8, CType(8, Short))
        Me._Check1_8.Location = New System.Drawing.Point(88, 416)
        Me._Check1_8.Name = "_Check1_8"
        Me._Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_8.Size = New System.Drawing.Size(17, 14)
        Me._Check1_8.TabIndex = 29
        Me._Check1_8.Text = "Check1"
        Me._Check1_8.UseVisualStyleBackColor = False
        '
        '_Check1_7
        '
        Me._Check1_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_7.Enabled = False
        Me._Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_7, CType(7, Short))
        Me._Check1_7.Location = New System.Drawing.Point(160, 400)
        Me._Check1_7.Name = "_Check1_7"
        Me._Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_7.Size = New System.Drawing.Size(17, 14)
        Me._Check1_7.TabIndex = 28
        Me._Check1_7.Text = "Check1"
        Me._Check1_7.UseVisualStyleBackColor = False
        '
        '_Check1_6
        '
        Me._Check1_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_6.Enabled = False
        Me._Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_6, CType(6, Short))
        Me._Check1_6.Location = New System.Drawing.Point(136, 400)
        Me._Check1_6.Name = "_Check1_6"
        Me._Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_6.Size = New System.Drawing.Size(17, 14)
        Me._Check1_6.TabIndex = 27
        Me._Check1_6.Text = "Check1"
        Me._Check1_6.UseVisualStyleBackColor = False
        '
        '_Check1_5
        '
        Me._Check1_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_5.Enabled = False
        Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
        Me._Check1_5.Location = New System.Drawing.Point(112, 400)
        Me._Check1_5.Name = "_Check1_5"
        Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_5.Size = New System.Drawing.Size(17, 14)
        Me._Check1_5.TabIndex = 26
        Me._Check1_5.Text = "Check1"
        Me._Check1_5.UseVisualStyleBackColor = False
        '
        '_Check1_4
        '
        Me._Check1_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_4.Enabled = False
        Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
        Me._Check1_4.Location = New System.Drawing.Point(88, 400)
        Me._Check1_4.Name = "_Check1_4"
        Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_4.Size = New System.Drawing.Size(17, 14)
        Me._Check1_4.TabIndex = 25
        Me._Check1_4.Text = "Check1"
        Me._Check1_4.UseVisualStyleBackColor = False
        '
        '_Check1_3
        '
        Me._Check1_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_3.Enabled = False
        Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
        Me._Check1_3.Location = New System.Drawing.Point(160, 384)
        Me._Check1_3.Name = "_Check1_3"
        Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_3.Size = New System.Drawing.Size(17, 14)
        Me._Check1_3.TabIndex = 24
        Me._Check1_3.Text = "Check1"
        Me._Check1_3.UseVisualStyleBackColor = False
        '
        '_Check1_2
        '
        Me._Check1_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_2.Enabled = False
        Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
        Me._Check1_2.Location = New System.Drawing.Point(136, 384)
        Me._Check1_2.Name = "_Check1_2"
        Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_2.Size = New System.Drawing.Size(17, 14)
        Me._Check1_2.TabIndex = 23
        Me._Check1_2.Text = "Check1"
        Me._Check1_2.UseVisualStyleBackColor = False
        '
        '_Check1_1
        '
        Me._Check1_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_1.Enabled = False
        Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
        Me._Check1_1.Location = New System.Drawing.Point(112, 384)
        Me._Check1_1.Name = "_Check1_1"
        Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_1.Size = New System.Drawing.Size(17, 14)
        Me._Check1_1.TabIndex = 22
        Me._Check1_1.Text = "Check1"
        Me._Check1_1.UseVisualStyleBackColor = False
        '
        '_Check1_0
        '
        Me._Check1_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_0.Enabled = False
        Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
        Me._Check1_0.Location = New System.Drawing.Point(88, 384)
        Me._Check1_0.Name = "_Check1_0"
        Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_0.Size = New System.Drawing.Size(17, 14)
        Me._Check1_0.TabIndex = 21
        Me._Check1_0.Text = "Check1"
        Me._Check1_0.UseVisualStyleBackColor = False
        '
        'Zigbee_Enable
        '
        Me.Zigbee_Enable.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Zigbee_Enable.Cursor = System.Windows.Forms.Cursors.Default
        Me.Zigbee_Enable.Enabled = False
        Me.Zigbee_Enable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Zigbee_Enable.Location = New System.Drawing.Point(64, 352)
        Me.Zigbee_Enable.Name = "Zigbee_Enable"
        Me.Zigbee_Enable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Zigbee_Enable.Size = New System.Drawing.Size(105, 25)
        Me.Zigbee_Enable.TabIndex = 20
        Me.Zigbee_Enable.Text = "zigbee使能"
        Me.Zigbee_Enable.UseVisualStyleBackColor = False
        '
        '_txt_EXPAN_7
        '
        Me._txt_EXPAN_7.AcceptsReturn = True
        Me._txt_EXPAN_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt_EXPAN_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_EXPAN_7.Enabled = False
        Me._txt_EXPAN_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EXPAN.SetIndex(Me._txt_EXPAN_7, CType(7, Short))
        Me._txt_EXPAN_7.Location = New System.Drawing.Point(144, 232)
        Me._txt_EXPAN_7.MaxLength = 0
        Me._txt_EXPAN_7.Name = "_txt_EXPAN_7"
        Me._txt_EXPAN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_EXPAN_7.Size = New System.Drawing.Size(25, 21)
        Me._txt_EXPAN_7.TabIndex = 19
        '
        '_txt_EXPAN_6
        '
        Me._txt_EXPAN_6.AcceptsReturn = True
        Me._txt_EXPAN_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt_EXPAN_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_EXPAN_6.Enabled = False
        Me._txt_EXPAN_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EXPAN.SetIndex(Me._txt_EXPAN_6, CType(6, Short))
        Me._txt_EXPAN_6.Location = New System.Drawing.Point(112, 232)
        Me._txt_EXPAN_6.MaxLength = 0
        Me._txt_EXPAN_6.Name = "_txt_EXPAN_6"
        Me._txt_EXPAN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_EXPAN_6.Size = New System.Drawing.Size(25, 21)
        Me._txt_EXPAN_6.TabIndex = 18
        '
        '_txt_EXPAN_5
        '
        Me._txt_EXPAN_5.AcceptsReturn = True
        Me._txt_EXPAN_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt_EXPAN_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_EXPAN_5.Enabled = False
        Me._txt_EXPAN_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EXPAN.SetIndex(Me._txt_EXPAN_5, CType(5, Short))
        Me._txt_EXPAN_5.Location = New System.Drawing.Point(80, 232)
        Me._txt_EXPAN_5.MaxLength = 0
        Me._txt_EXPAN_5.Name = "_txt_EXPAN_5"
        Me._txt_EXPAN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_EXPAN_5.Size = New System.Drawing.Size(25, 21)
        Me._txt_EXPAN_5.TabIndex = 17
        '
        '_txt_EXPAN_4
        '
        Me._txt_EXPAN_4.AcceptsReturn = True
        Me._txt_EXPAN_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt_EXPAN_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_EXPAN_4.Enabled = False
        Me._txt_EXPAN_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EXPAN.SetIndex(Me._txt_EXPAN_4, CType(4, Short))
        Me._txt_EXPAN_4.Location = New System.Drawing.Point(48, 232)
        Me._txt_EXPAN_4.MaxLength = 0
        Me._txt_EXPAN_4.Name = "_txt_EXPAN_4"
        Me._txt_EXPAN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_EXPAN_4.Size = New System.Drawing.Size(25, 21)
        Me._txt_EXPAN_4.TabIndex = 16
        '
        '_txt_EXPAN_3
        '
        Me._txt_EXPAN_3.AcceptsReturn = True
        Me._txt_EXPAN_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt_EXPAN_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_EXPAN_3.Enabled = False
        Me._txt_EXPAN_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EXPAN.SetIndex(Me._txt_EXPAN_3, CType(3, Short))
        Me._txt_EXPAN_3.Location = New System.Drawing.Point(144, 208)
        Me._txt_EXPAN_3.MaxLength = 0
        Me._txt_EXPAN_3.Name = "_txt_EXPAN_3"
        Me._txt_EXPAN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_EXPAN_3.Size = New System.Drawing.Size(25, 21)
        Me._txt_EXPAN_3.TabIndex = 15
        '
        '_txt_EXPAN_2
        '
        Me._txt_EXPAN_2.AcceptsReturn = True
        Me._txt_EXPAN_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt_EXPAN_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_EXPAN_2.Enabled = False
        Me._txt_EXPAN_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EXPAN.SetIndex(Me._txt_EXPAN_2, CType(2, Short))
        Me._txt_EXPAN_2.Location = New System.Drawing.Point(112, 208)
        Me._txt_EXPAN_2.MaxLength = 0
        Me._txt_EXPAN_2.Name = "_txt_EXPAN_2"
        Me._txt_EXPAN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_EXPAN_2.Size = New System.Drawing.Size(25, 21)
        Me._txt_EXPAN_2.TabIndex = 14
        '
        '_txt_EXPAN_1
        '
        Me._txt_EXPAN_1.AcceptsReturn = True
        Me._txt_EXPAN_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt_EXPAN_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_EXPAN_1.Enabled = False
        Me._txt_EXPAN_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EXPAN.SetIndex(Me._txt_EXPAN_1, CType(1, Short))
        Me._txt_EXPAN_1.Location = New System.Drawing.Point(80, 208)
        Me._txt_EXPAN_1.MaxLength = 0
        Me._txt_EXPAN_1.Name = "_txt_EXPAN_1"
        Me._txt_EXPAN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_EXPAN_1.Size = New System.Drawing.Size(25, 21)
        Me._txt_EXPAN_1.TabIndex = 13
        '
        '_txt_EXPAN_0
        '
        Me._txt_EXPAN_0.AcceptsReturn = True
        Me._txt_EXPAN_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_EXPAN_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_EXPAN_0.Enabled = False
        Me._txt_EXPAN_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EXPAN.SetIndex(Me._txt_EXPAN_0, CType(0, Short))
        Me._txt_EXPAN_0.Location = New System.Drawing.Point(48, 208)
        Me._txt_EXPAN_0.MaxLength = 0
        Me._txt_EXPAN_0.Name = "_txt_EXPAN_0"
        Me._txt_EXPAN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_EXPAN_0.Size = New System.Drawing.Size(25, 21)
        Me._txt_EXPAN_0.TabIndex = 12
        '
        '_txt_AC_7
        '
        Me._txt_AC_7.AcceptsReturn = True
        Me._txt_AC_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AC_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AC_7.Enabled = False
        Me._txt_AC_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AC.SetIndex(Me._txt_AC_7, CType(7, Short))
        Me._txt_AC_7.Location = New System.Drawing.Point(144, 168)
        Me._txt_AC_7.MaxLength = 0
        Me._txt_AC_7.Name = "_txt_AC_7"
        Me._txt_AC_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AC_7.Size = New System.Drawing.Size(25, 21)
        Me._txt_AC_7.TabIndex = 11
        '
        '_txt_AC_6
        '
        Me._txt_AC_6.AcceptsReturn = True
        Me._txt_AC_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AC_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AC_6.Enabled = False
        Me._txt_AC_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AC.SetIndex(Me._txt_AC_6, CType(6, Short))
        Me._txt_AC_6.Location = New System.Drawing.Point(112, 168)
        Me._txt_AC_6.MaxLength = 0
        Me._txt_AC_6.Name = "_txt_AC_6"
        Me._txt_AC_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AC_6.Size = New System.Drawing.Size(25, 21)
        Me._txt_AC_6.TabIndex = 10
        '
        '_txt_AC_5
        '
        Me._txt_AC_5.AcceptsReturn = True
        Me._txt_AC_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AC_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AC_5.Enabled = False
        Me._txt_AC_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AC.SetIndex(Me._txt_AC_5, CType(5, Short))
        Me._txt_AC_5.Location = New System.Drawing.Point(80, 168)
        Me._txt_AC_5.MaxLength = 0
        Me._txt_AC_5.Name = "_txt_AC_5"
        Me._txt_AC_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AC_5.Size = New System.Drawing.Size(25, 21)
        Me._txt_AC_5.TabIndex = 9
        '
        '_txt_AC_4
        '
        Me._txt_AC_4.AcceptsReturn = True
        Me._txt_AC_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AC_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AC_4.Enabled = False
        Me._txt_AC_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AC.SetIndex(Me._txt_AC_4, CType(4, Short))
        Me._txt_AC_4.Location = New System.Drawing.Point(48, 168)
        Me._txt_AC_4.MaxLength = 0
        Me._txt_AC_4.Name = "_txt_AC_4"
        Me._txt_AC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AC_4.Size = New System.Drawing.Size(25, 21)
        Me._txt_AC_4.TabIndex = 8
        '
        '_txt_AC_3
        '
        Me._txt_AC_3.AcceptsReturn = True
        Me._txt_AC_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AC_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AC_3.Enabled = False
        Me._txt_AC_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AC.SetIndex(Me._txt_AC_3, CType(3, Short))
        Me._txt_AC_3.Location = New System.Drawing.Point(144, 144)
        Me._txt_AC_3.MaxLength = 0
        Me._txt_AC_3.Name = "_txt_AC_3"
        Me._txt_AC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AC_3.Size = New System.Drawing.Size(25, 21)
        Me._txt_AC_3.TabIndex = 7
        '
        '_txt_AC_2
        '
        Me._txt_AC_2.AcceptsReturn = True
        Me._txt_AC_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AC_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AC_2.Enabled = False
        Me._txt_AC_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AC.SetIndex(Me._txt_AC_2, CType(2, Short))
        Me._txt_AC_2.Location = New System.Drawing.Point(112, 144)
        Me._txt_AC_2.MaxLength = 0
        Me._txt_AC_2.Name = "_txt_AC_2"
        Me._txt_AC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AC_2.Size = New System.Drawing.Size(25, 21)
        Me._txt_AC_2.TabIndex = 6
        '
        '_txt_AC_1
        '
        Me._txt_AC_1.AcceptsReturn = True
        Me._txt_AC_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AC_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AC_1.Enabled = False
        Me._txt_AC_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AC.SetIndex(Me._txt_AC_1, CType(1, Short))
        Me._txt_AC_1.Location = New System.Drawing.Point(80, 144)
        Me._txt_AC_1.MaxLength = 0
        Me._txt_AC_1.Name = "_txt_AC_1"
        Me._txt_AC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AC_1.Size = New System.Drawing.Size(25, 21)
        Me._txt_AC_1.TabIndex = 5
        '
        '_txt_AC_0
        '
        Me._txt_AC_0.AcceptsReturn = True
        Me._txt_AC_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AC_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AC_0.Enabled = False
        Me._txt_AC_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AC.SetIndex(Me._txt_AC_0, CType(0, Short))
        Me._txt_AC_0.Location = New System.Drawing.Point(48, 144)
        Me._txt_AC_0.MaxLength = 0
        Me._txt_AC_0.Name = "_txt_AC_0"
        Me._txt_AC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AC_0.Size = New System.Drawing.Size(25, 21)
        Me._txt_AC_0.TabIndex = 4
        '
        'Text_DNO
        '
        Me.Text_DNO.AcceptsReturn = True
        Me.Text_DNO.BackColor = System.Drawing.SystemColors.Window
        Me.Text_DNO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_DNO.Enabled = False
        Me.Text_DNO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text_DNO.Location = New System.Drawing.Point(104, 64)
        Me.Text_DNO.MaxLength = 0
        Me.Text_DNO.Name = "Text_DNO"
        Me.Text_DNO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text_DNO.Size = New System.Drawing.Size(65, 22)
        Me.Text_DNO.TabIndex = 3
        '
        'Combo_Nettype
        '
        Me.Combo_Nettype.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_Nettype.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo_Nettype.Enabled = False
        Me.Combo_Nettype.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo_Nettype.Location = New System.Drawing.Point(104, 40)
        Me.Combo_Nettype.Name = "Combo_Nettype"
        Me.Combo_Nettype.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo_Nettype.Size = New System.Drawing.Size(65, 20)
        Me.Combo_Nettype.TabIndex = 2
        Me.Combo_Nettype.Text = "Combo2"
        '
        'Combo_zlogic
        '
        Me.Combo_zlogic.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_zlogic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo_zlogic.Enabled = False
        Me.Combo_zlogic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo_zlogic.Location = New System.Drawing.Point(104, 16)
        Me.Combo_zlogic.Name = "Combo_zlogic"
        Me.Combo_zlogic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo_zlogic.Size = New System.Drawing.Size(65, 20)
        Me.Combo_zlogic.TabIndex = 1
        Me.Combo_zlogic.Text = "Combo1"
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(34, 93)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(55, 17)
        Me._Label1_14.TabIndex = 65
        Me._Label1_14.Text = "链中地址"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.Window
        Me.Line3.Location = New System.Drawing.Point(624, 8)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 96)
        Me.Line3.TabIndex = 66
        '
        '_Label50_14
        '
        Me._Label50_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_14, CType(14, Short))
        Me._Label50_14.Location = New System.Drawing.Point(136, 232)
        Me._Label50_14.Name = "_Label50_14"
        Me._Label50_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_14.Size = New System.Drawing.Size(17, 17)
        Me._Label50_14.TabIndex = 64
        Me._Label50_14.Text = "-"
        '
        '_Label50_13
        '
        Me._Label50_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_13, CType(13, Short))
        Me._Label50_13.Location = New System.Drawing.Point(104, 232)
        Me._Label50_13.Name = "_Label50_13"
        Me._Label50_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_13.Size = New System.Drawing.Size(17, 17)
        Me._Label50_13.TabIndex = 63
        Me._Label50_13.Text = "-"
        '
        '_Label50_12
        '
        Me._Label50_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_12, CType(12, Short))
        Me._Label50_12.Location = New System.Drawing.Point(72, 232)
        Me._Label50_12.Name = "_Label50_12"
        Me._Label50_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_12.Size = New System.Drawing.Size(17, 17)
        Me._Label50_12.TabIndex = 62
        Me._Label50_12.Text = "-"
        '
        '_Label50_11
        '
        Me._Label50_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_11, CType(11, Short))
        Me._Label50_11.Location = New System.Drawing.Point(168, 208)
        Me._Label50_11.Name = "_Label50_11"
        Me._Label50_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_11.Size = New System.Drawing.Size(9, 17)
        Me._Label50_11.TabIndex = 61
        Me._Label50_11.Text = "-"
        '
        '_Label50_10
        '
        Me._Label50_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_10, CType(10, Short))
        Me._Label50_10.Location = New System.Drawing.Point(136, 208)
        Me._Label50_10.Name = "_Label50_10"
        Me._Label50_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_10.Size = New System.Drawing.Size(17, 17)
        Me._Label50_10.TabIndex = 60
        Me._Label50_10.Text = "-"
        '
        '_Label50_9
        '
        Me._Label50_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_9, CType(9, Short))
        Me._Label50_9.Location = New System.Drawing.Point(104, 208)
        Me._Label50_9.Name = "_Label50_9"
        Me._Label50_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_9.Size = New System.Drawing.Size(17, 17)
        Me._Label50_9.TabIndex = 59
        Me._Label50_9.Text = "-"
        '
        '_Label50_8
        '
        Me._Label50_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_8, CType(8, Short))
        Me._Label50_8.Location = New System.Drawing.Point(72, 208)
        Me._Label50_8.Name = "_Label50_8"
        Me._Label50_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_8.Size = New System.Drawing.Size(17, 17)
        Me._Label50_8.TabIndex = 58
        Me._Label50_8.Text = "-"
        '
        '_Label50_7
        '
        Me._Label50_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_7, CType(7, Short))
        Me._Label50_7.Location = New System.Drawing.Point(168, 144)
        Me._Label50_7.Name = "_Label50_7"
        Me._Label50_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_7.Size = New System.Drawing.Size(9, 17)
        Me._Label50_7.TabIndex = 57
        Me._Label50_7.Text = "-"
        '
        '_Label50_6
        '
        Me._Label50_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_6, CType(6, Short))
        Me._Label50_6.Location = New System.Drawing.Point(136, 168)
        Me._Label50_6.Name = "_Label50_6"
        Me._Label50_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_6.Size = New System.Drawing.Size(17, 17)
        Me._Label50_6.TabIndex = 56
        Me._Label50_6.Text = "-"
        '
        '_Label50_5
        '
        Me._Label50_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_5, CType(5, Short))
        Me._Label50_5.Location = New System.Drawing.Point(104, 168)
        Me._Label50_5.Name = "_Label50_5"
        Me._Label50_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_5.Size = New System.Drawing.Size(17, 17)
        Me._Label50_5.TabIndex = 55
        Me._Label50_5.Text = "-"
        '
        '_Label50_4
        '
        Me._Label50_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_4, CType(4, Short))
        Me._Label50_4.Location = New System.Drawing.Point(72, 168)
        Me._Label50_4.Name = "_Label50_4"
        Me._Label50_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_4.Size = New System.Drawing.Size(17, 17)
        Me._Label50_4.TabIndex = 54
        Me._Label50_4.Text = "-"
        '
        '_Label50_3
        '
        Me._Label50_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_3, CType(3, Short))
        Me._Label50_3.Location = New System.Drawing.Point(136, 144)
        Me._Label50_3.Name = "_Label50_3"
        Me._Label50_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_3.Size = New System.Drawing.Size(17, 17)
        Me._Label50_3.TabIndex = 53
        Me._Label50_3.Text = "-"
        '
        '_Label50_1
        '
        Me._Label50_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_1, CType(1, Short))
        Me._Label50_1.Location = New System.Drawing.Point(104, 144)
        Me._Label50_1.Name = "_Label50_1"
        Me._Label50_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_1.Size = New System.Drawing.Size(17, 17)
        Me._Label50_1.TabIndex = 52
        Me._Label50_1.Text = "-"
        '
        '_Label50_0
        '
        Me._Label50_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label50_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label50_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.SetIndex(Me._Label50_0, CType(0, Short))
        Me._Label50_0.Location = New System.Drawing.Point(72, 144)
        Me._Label50_0.Name = "_Label50_0"
        Me._Label50_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label50_0.Size = New System.Drawing.Size(17, 17)
        Me._Label50_0.TabIndex = 51
        Me._Label50_0.Text = "-"
        '
        '_Label49_8
        '
        Me._Label49_8.AutoSize = True
        Me._Label49_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_8, CType(8, Short))
        Me._Label49_8.Location = New System.Drawing.Point(45, 416)
        Me._Label49_8.Name = "_Label49_8"
        Me._Label49_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_8.Size = New System.Drawing.Size(41, 12)
        Me._Label49_8.TabIndex = 50
        Me._Label49_8.Text = "8-11号"
        '
        '_Label49_7
        '
        Me._Label49_7.AutoSize = True
        Me._Label49_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_7, CType(7, Short))
        Me._Label49_7.Location = New System.Drawing.Point(38, 432)
        Me._Label49_7.Name = "_Label49_7"
        Me._Label49_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_7.Size = New System.Drawing.Size(47, 12)
        Me._Label49_7.TabIndex = 49
        Me._Label49_7.Text = "12-15号"
        '
        '_Label49_6
        '
        Me._Label49_6.AutoSize = True
        Me._Label49_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_6, CType(6, Short))
        Me._Label49_6.Location = New System.Drawing.Point(49, 400)
        Me._Label49_6.Name = "_Label49_6"
        Me._Label49_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_6.Size = New System.Drawing.Size(35, 12)
        Me._Label49_6.TabIndex = 48
        Me._Label49_6.Text = "4-7号"
        '
        '_Label49_5
        '
        Me._Label49_5.AutoSize = True
        Me._Label49_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_5, CType(5, Short))
        Me._Label49_5.Location = New System.Drawing.Point(48, 384)
        Me._Label49_5.Name = "_Label49_5"
        Me._Label49_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_5.Size = New System.Drawing.Size(35, 12)
        Me._Label49_5.TabIndex = 47
        Me._Label49_5.Text = "0-3号"
        '
        '_Label49_4
        '
        Me._Label49_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_4, CType(4, Short))
        Me._Label49_4.Location = New System.Drawing.Point(34, 19)
        Me._Label49_4.Name = "_Label49_4"
        Me._Label49_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_4.Size = New System.Drawing.Size(55, 17)
        Me._Label49_4.TabIndex = 46
        Me._Label49_4.Text = "设备逻辑"
        '
        '_Label49_3
        '
        Me._Label49_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_3, CType(3, Short))
        Me._Label49_3.Location = New System.Drawing.Point(48, 128)
        Me._Label49_3.Name = "_Label49_3"
        Me._Label49_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_3.Size = New System.Drawing.Size(41, 17)
        Me._Label49_3.TabIndex = 45
        Me._Label49_3.Text = "MAC"
        '
        '_Label49_2
        '
        Me._Label49_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_2, CType(2, Short))
        Me._Label49_2.Location = New System.Drawing.Point(48, 192)
        Me._Label49_2.Name = "_Label49_2"
        Me._Label49_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_2.Size = New System.Drawing.Size(65, 17)
        Me._Label49_2.TabIndex = 44
        Me._Label49_2.Text = "EXPANID"
        '
        '_Label49_1
        '
        Me._Label49_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_1, CType(1, Short))
        Me._Label49_1.Location = New System.Drawing.Point(34, 43)
        Me._Label49_1.Name = "_Label49_1"
        Me._Label49_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_1.Size = New System.Drawing.Size(55, 17)
        Me._Label49_1.TabIndex = 43
        Me._Label49_1.Text = "网络类型"
        '
        '_Label49_0
        '
        Me._Label49_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label49_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label49_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.SetIndex(Me._Label49_0, CType(0, Short))
        Me._Label49_0.Location = New System.Drawing.Point(34, 69)
        Me._Label49_0.Name = "_Label49_0"
        Me._Label49_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label49_0.Size = New System.Drawing.Size(63, 17)
        Me._Label49_0.TabIndex = 42
        Me._Label49_0.Text = "设备编号"
        '
        'Form_ZigBee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(281, 509)
        Me.Controls.Add(Me.Frame10)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Form_ZigBee"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZigBee"
        Me.Frame10.ResumeLayout(False)
        Me.Frame10.PerformLayout()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_AC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_EXPAN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
