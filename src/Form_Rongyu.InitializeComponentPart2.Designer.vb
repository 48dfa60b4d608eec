Partial Class Form_Rongyu
	Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.
		'Do not modify it using the code editor.
		Me._txt_maxError_15.MaxLength = 0
		Me._txt_maxError_15.Name = "_txt_maxError_15"
		Me._txt_maxError_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_15.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_15.TabIndex = 150
		Me._cb_deadZ_15.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_15, CType(15, Short))
		Me._cb_deadZ_15.Location = New System.Drawing.Point(816, 604)
		Me._cb_deadZ_15.Name = "_cb_deadZ_15"
		Me._cb_deadZ_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_15.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_15.TabIndex = 149
		Me._cb_deadS_15.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_15, CType(15, Short))
		Me._cb_deadS_15.Location = New System.Drawing.Point(816, 576)
		Me._cb_deadS_15.Name = "_cb_deadS_15"
		Me._cb_deadS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_15.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_15.TabIndex = 148
		Me._cb_aliveZ_15.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_15, CType(15, Short))
		Me._cb_aliveZ_15.Location = New System.Drawing.Point(816, 548)
		Me._cb_aliveZ_15.Name = "_cb_aliveZ_15"
		Me._cb_aliveZ_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_15.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_15.TabIndex = 147
		Me._cb_aliveS_15.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_15, CType(15, Short))
		Me._cb_aliveS_15.Location = New System.Drawing.Point(816, 520)
		Me._cb_aliveS_15.Name = "_cb_aliveS_15"
		Me._cb_aliveS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_15.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_15.TabIndex = 146
		Me._cb_enabled_15.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_15, CType(15, Short))
		Me._cb_enabled_15.Location = New System.Drawing.Point(816, 492)
		Me._cb_enabled_15.Name = "_cb_enabled_15"
		Me._cb_enabled_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_15.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_15.TabIndex = 145
		Me._txt_rongyuAddr_14.AcceptsReturn = True
		Me._txt_rongyuAddr_14.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_14, CType(14, Short))
		Me._txt_rongyuAddr_14.Location = New System.Drawing.Point(720, 688)
		Me._txt_rongyuAddr_14.MaxLength = 0
		Me._txt_rongyuAddr_14.Name = "_txt_rongyuAddr_14"
		Me._txt_rongyuAddr_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_14.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_14.TabIndex = 144
		Me._txt_switchTime_14.AcceptsReturn = True
		Me._txt_switchTime_14.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_14, CType(14, Short))
		Me._txt_switchTime_14.Location = New System.Drawing.Point(720, 660)
		Me._txt_switchTime_14.MaxLength = 0
		Me._txt_switchTime_14.Name = "_txt_switchTime_14"
		Me._txt_switchTime_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_14.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_14.TabIndex = 143
		Me._txt_maxError_14.AcceptsReturn = True
		Me._txt_maxError_14.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_14, CType(14, Short))
		Me._txt_maxError_14.Location = New System.Drawing.Point(720, 632)
		Me._txt_maxError_14.MaxLength = 0
		Me._txt_maxError_14.Name = "_txt_maxError_14"
		Me._txt_maxError_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_14.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_14.TabIndex = 142
		Me._cb_deadZ_14.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_14, CType(14, Short))
		Me._cb_deadZ_14.Location = New System.Drawing.Point(720, 604)
		Me._cb_deadZ_14.Name = "_cb_deadZ_14"
		Me._cb_deadZ_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_14.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_14.TabIndex = 141
		Me._cb_deadS_14.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_14, CType(14, Short))
		Me._cb_deadS_14.Location = New System.Drawing.Point(720, 576)
		Me._cb_deadS_14.Name = "_cb_deadS_14"
		Me._cb_deadS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_14.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_14.TabIndex = 140
		Me._cb_aliveZ_14.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_14, CType(14, Short))
		Me._cb_aliveZ_14.Location = New System.Drawing.Point(720, 548)
		Me._cb_aliveZ_14.Name = "_cb_aliveZ_14"
		Me._cb_aliveZ_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_14.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_14.TabIndex = 139
		Me._cb_aliveS_14.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_14, CType(14, Short))
		Me._cb_aliveS_14.Location = New System.Drawing.Point(720, 520)
		Me._cb_aliveS_14.Name = "_cb_aliveS_14"
		Me._cb_aliveS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_14.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_14.TabIndex = 138
		Me._cb_enabled_14.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_14, CType(14, Short))
		Me._cb_enabled_14.Location = New System.Drawing.Point(720, 492)
		Me._cb_enabled_14.Name = "_cb_enabled_14"
		Me._cb_enabled_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_14.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_14.TabIndex = 137
		Me._txt_rongyuAddr_13.AcceptsReturn = True
		Me._txt_rongyuAddr_13.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_13, CType(13, Short))
		Me._txt_rongyuAddr_13.Location = New System.Drawing.Point(624, 688)
		Me._txt_rongyuAddr_13.MaxLength = 0
		Me._txt_rongyuAddr_13.Name = "_txt_rongyuAddr_13"
		Me._txt_rongyuAddr_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_13.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_13.TabIndex = 136
		Me._txt_switchTime_13.AcceptsReturn = True
		Me._txt_switchTime_13.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_13, CType(13, Short))
		Me._txt_switchTime_13.Location = New System.Drawing.Point(624, 660)
		Me._txt_switchTime_13.MaxLength = 0
		Me._txt_switchTime_13.Name = "_txt_switchTime_13"
		Me._txt_switchTime_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_13.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_13.TabIndex = 135
		Me._txt_maxError_13.AcceptsReturn = True
		Me._txt_maxError_13.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_13, CType(13, Short))
		Me._txt_maxError_13.Location = New System.Drawing.Point(624, 632)
		Me._txt_maxError_13.MaxLength = 0
		Me._txt_maxError_13.Name = "_txt_maxError_13"
		Me._txt_maxError_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_13.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_13.TabIndex = 134
		Me._cb_deadZ_13.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_13, CType(13, Short))
		Me._cb_deadZ_13.Location = New System.Drawing.Point(624, 604)
		Me._cb_deadZ_13.Name = "_cb_deadZ_13"
		Me._cb_deadZ_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_13.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_13.TabIndex = 133
		Me._cb_deadS_13.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_13, CType(13, Short))
		Me._cb_deadS_13.Location = New System.Drawing.Point(624, 576)
		Me._cb_deadS_13.Name = "_cb_deadS_13"
		Me._cb_deadS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_13.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_13.TabIndex = 132
		Me._cb_aliveZ_13.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_13, CType(13, Short))
		Me._cb_aliveZ_13.Location = New System.Drawing.Point(624, 548)
		Me._cb_aliveZ_13.Name = "_cb_aliveZ_13"
		Me._cb_aliveZ_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_13.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_13.TabIndex = 131
		Me._cb_aliveS_13.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_13, CType(13, Short))
		Me._cb_aliveS_13.Location = New System.Drawing.Point(624, 520)
		Me._cb_aliveS_13.Name = "_cb_aliveS_13"
		Me._cb_aliveS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_13.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_13.TabIndex = 130
		Me._cb_enabled_13.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_13, CType(13, Short))
		Me._cb_enabled_13.Location = New System.Drawing.Point(624, 492)
		Me._cb_enabled_13.Name = "_cb_enabled_13"
		Me._cb_enabled_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_13.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_13.TabIndex = 129
		Me._txt_rongyuAddr_12.AcceptsReturn = True
		Me._txt_rongyuAddr_12.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_12, CType(12, Short))
		Me._txt_rongyuAddr_12.Location = New System.Drawing.Point(528, 688)
		Me._txt_rongyuAddr_12.MaxLength = 0
		Me._txt_rongyuAddr_12.Name = "_txt_rongyuAddr_12"
		Me._txt_rongyuAddr_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_12.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_12.TabIndex = 128
		Me._txt_switchTime_12.AcceptsReturn = True
		Me._txt_switchTime_12.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_12, CType(12, Short))
		Me._txt_switchTime_12.Location = New System.Drawing.Point(528, 660)
		Me._txt_switchTime_12.MaxLength = 0
		Me._txt_switchTime_12.Name = "_txt_switchTime_12"
		Me._txt_switchTime_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_12.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_12.TabIndex = 127
		Me._txt_maxError_12.AcceptsReturn = True
		Me._txt_maxError_12.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_12, CType(12, Short))
		Me._txt_maxError_12.Location = New System.Drawing.Point(528, 632)
		Me._txt_maxError_12.MaxLength = 0
		Me._txt_maxError_12.Name = "_txt_maxError_12"
		Me._txt_maxError_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_12.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_12.TabIndex = 126
		Me._cb_deadZ_12.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_12, CType(12, Short))
		Me._cb_deadZ_12.Location = New System.Drawing.Point(528, 604)
		Me._cb_deadZ_12.Name = "_cb_deadZ_12"
		Me._cb_deadZ_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_12.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_12.TabIndex = 125
		Me._cb_deadS_12.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_12, CType(12, Short))
		Me._cb_deadS_12.Location = New System.Drawing.Point(528, 576)
		Me._cb_deadS_12.Name = "_cb_deadS_12"
		Me._cb_deadS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_12.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_12.TabIndex = 124
		Me._cb_aliveZ_12.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_12, CType(12, Short))
		Me._cb_aliveZ_12.Location = New System.Drawing.Point(528, 548)
		Me._cb_aliveZ_12.Name = "_cb_aliveZ_12"
		Me._cb_aliveZ_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_12.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_12.TabIndex = 123
		Me._cb_aliveS_12.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_12, CType(12, Short))
		Me._cb_aliveS_12.Location = New System.Drawing.Point(528, 520)
		Me._cb_aliveS_12.Name = "_cb_aliveS_12"
		Me._cb_aliveS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_12.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_12.TabIndex = 122
		Me._cb_enabled_12.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_12, CType(12, Short))
		Me._cb_enabled_12.Location = New System.Drawing.Point(528, 492)
		Me._cb_enabled_12.Name = "_cb_enabled_12"
		Me._cb_enabled_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_12.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_12.TabIndex = 121
		Me._txt_rongyuAddr_11.AcceptsReturn = True
		Me._txt_rongyuAddr_11.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_11, CType(11, Short))
		Me._txt_rongyuAddr_11.Location = New System.Drawing.Point(432, 688)
		Me._txt_rongyuAddr_11.MaxLength = 0
		Me._txt_rongyuAddr_11.Name = "_txt_rongyuAddr_11"
		Me._txt_rongyuAddr_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_11.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_11.TabIndex = 120
		Me._txt_switchTime_11.AcceptsReturn = True
		Me._txt_switchTime_11.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_11, CType(11, Short))
		Me._txt_switchTime_11.Location = New System.Drawing.Point(432, 660)
		Me._txt_switchTime_11.MaxLength = 0
		Me._txt_switchTime_11.Name = "_txt_switchTime_11"
		Me._txt_switchTime_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_11.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_11.TabIndex = 119
		Me._txt_maxError_11.AcceptsReturn = True
		Me._txt_maxError_11.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_11, CType(11, Short))
		Me._txt_maxError_11.Location = New System.Drawing.Point(432, 632)
		Me._txt_maxError_11.MaxLength = 0
		Me._txt_maxError_11.Name = "_txt_maxError_11"
		Me._txt_maxError_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_11.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_11.TabIndex = 118
		Me._cb_deadZ_11.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_11, CType(11, Short))
		Me._cb_deadZ_11.Location = New System.Drawing.Point(432, 604)
		Me._cb_deadZ_11.Name = "_cb_deadZ_11"
		Me._cb_deadZ_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_11.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_11.TabIndex = 117
		Me._cb_deadS_11.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_11, CType(11, Short))
		Me._cb_deadS_11.Location = New System.Drawing.Point(432, 576)
		Me._cb_deadS_11.Name = "_cb_deadS_11"
		Me._cb_deadS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_11.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_11.TabIndex = 116
		Me._cb_aliveZ_11.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_11, CType(11, Short))
		Me._cb_aliveZ_11.Location = New System.Drawing.Point(432, 548)
		Me._cb_aliveZ_11.Name = "_cb_aliveZ_11"
		Me._cb_aliveZ_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_11.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_11.TabIndex = 115
		Me._cb_aliveS_11.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_11, CType(11, Short))
		Me._cb_aliveS_11.Location = New System.Drawing.Point(432, 520)
		Me._cb_aliveS_11.Name = "_cb_aliveS_11"
		Me._cb_aliveS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_11.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_11.TabIndex = 114
		Me._cb_enabled_11.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_11, CType(11, Short))
		Me._cb_enabled_11.Location = New System.Drawing.Point(432, 492)
		Me._cb_enabled_11.Name = "_cb_enabled_11"
		Me._cb_enabled_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_11.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_11.TabIndex = 113
		Me._txt_rongyuAddr_10.AcceptsReturn = True
		Me._txt_rongyuAddr_10.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_10, CType(10, Short))
		Me._txt_rongyuAddr_10.Location = New System.Drawing.Point(336, 688)
		Me._txt_rongyuAddr_10.MaxLength = 0
		Me._txt_rongyuAddr_10.Name = "_txt_rongyuAddr_10"
		Me._txt_rongyuAddr_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_10.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_10.TabIndex = 112
		Me._txt_switchTime_10.AcceptsReturn = True
		Me._txt_switchTime_10.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_10, CType(10, Short))
		Me._txt_switchTime_10.Location = New System.Drawing.Point(336, 660)
		Me._txt_switchTime_10.MaxLength = 0
		Me._txt_switchTime_10.Name = "_txt_switchTime_10"
		Me._txt_switchTime_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_10.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_10.TabIndex = 111
		Me._txt_maxError_10.AcceptsReturn = True
		Me._txt_maxError_10.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_10, CType(10, Short))
		Me._txt_maxError_10.Location = New System.Drawing.Point(336, 632)
		Me._txt_maxError_10.MaxLength = 0
		Me._txt_maxError_10.Name = "_txt_maxError_10"
		Me._txt_maxError_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_10.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_10.TabIndex = 110
		Me._cb_deadZ_10.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_10, CType(10, Short))
		Me._cb_deadZ_10.Location = New System.Drawing.Point(336, 604)
		Me._cb_deadZ_10.Name = "_cb_deadZ_10"
		Me._cb_deadZ_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_10.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_10.TabIndex = 109
		Me._cb_deadS_10.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_10, CType(10, Short))
		Me._cb_deadS_10.Location = New System.Drawing.Point(336, 576)
		Me._cb_deadS_10.Name = "_cb_deadS_10"
		Me._cb_deadS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_10.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_10.TabIndex = 108
		Me._cb_aliveZ_10.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_10, CType(10, Short))
		Me._cb_aliveZ_10.Location = New System.Drawing.Point(336, 548)
		Me._cb_aliveZ_10.Name = "_cb_aliveZ_10"
		Me._cb_aliveZ_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_10.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_10.TabIndex = 107
		Me._cb_aliveS_10.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_10, CType(10, Short))
		Me._cb_aliveS_10.Location = New System.Drawing.Point(336, 520)
		Me._cb_aliveS_10.Name = "_cb_aliveS_10"
		Me._cb_aliveS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_10.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_10.TabIndex = 106
		Me._cb_enabled_10.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_10, CType(10, Short))
		Me._cb_enabled_10.Location = New System.Drawing.Point(336, 492)
		Me._cb_enabled_10.Name = "_cb_enabled_10"
		Me._cb_enabled_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_10.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_10.TabIndex = 105
		Me._txt_rongyuAddr_9.AcceptsReturn = True
		Me._txt_rongyuAddr_9.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_9, CType(9, Short))
		Me._txt_rongyuAddr_9.Location = New System.Drawing.Point(240, 688)
		Me._txt_rongyuAddr_9.MaxLength = 0
		Me._txt_rongyuAddr_9.Name = "_txt_rongyuAddr_9"
		Me._txt_rongyuAddr_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_9.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_9.TabIndex = 104
		Me._txt_switchTime_9.AcceptsReturn = True
		Me._txt_switchTime_9.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_9, CType(9, Short))
		Me._txt_switchTime_9.Location = New System.Drawing.Point(240, 660)
		Me._txt_switchTime_9.MaxLength = 0
		Me._txt_switchTime_9.Name = "_txt_switchTime_9"
		Me._txt_switchTime_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_9.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_9.TabIndex = 103
		Me._txt_maxError_9.AcceptsReturn = True
		Me._txt_maxError_9.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_9, CType(9, Short))
		Me._txt_maxError_9.Location = New System.Drawing.Point(240, 632)
		Me._txt_maxError_9.MaxLength = 0
		Me._txt_maxError_9.Name = "_txt_maxError_9"
		Me._txt_maxError_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_9.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_9.TabIndex = 102
		Me._cb_deadZ_9.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_9, CType(9, Short))
		Me._cb_deadZ_9.Location = New System.Drawing.Point(240, 604)
		Me._cb_deadZ_9.Name = "_cb_deadZ_9"
		Me._cb_deadZ_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_9.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_9.TabIndex = 101
		Me._cb_deadS_9.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_9, CType(9, Short))
		Me._cb_deadS_9.Location = New System.Drawing.Point(240, 576)
		Me._cb_deadS_9.Name = "_cb_deadS_9"
		Me._cb_deadS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_9.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_9.TabIndex = 100
		Me._cb_aliveZ_9.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_9, CType(9, Short))
		Me._cb_aliveZ_9.Location = New System.Drawing.Point(240, 548)
		Me._cb_aliveZ_9.Name = "_cb_aliveZ_9"
		Me._cb_aliveZ_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_9.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_9.TabIndex = 99
		Me._cb_aliveS_9.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_9, CType(9, Short))
		Me._cb_aliveS_9.Location = New System.Drawing.Point(240, 520)
		Me._cb_aliveS_9.Name = "_cb_aliveS_9"
		Me._cb_aliveS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_9.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_9.TabIndex = 98
		Me._cb_enabled_9.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_9, CType(9, Short))
		Me._cb_enabled_9.Location = New System.Drawing.Point(240, 492)
		Me._cb_enabled_9.Name = "_cb_enabled_9"
		Me._cb_enabled_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_9.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_9.TabIndex = 97
		Me._txt_rongyuAddr_8.AcceptsReturn = True
		Me._txt_rongyuAddr_8.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_8, CType(8, Short))
		Me._txt_rongyuAddr_8.Location = New System.Drawing.Point(144, 688)
		Me._txt_rongyuAddr_8.MaxLength = 0
		Me._txt_rongyuAddr_8.Name = "_txt_rongyuAddr_8"
		Me._txt_rongyuAddr_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_8.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_8.TabIndex = 96
		Me._txt_switchTime_8.AcceptsReturn = True
		Me._txt_switchTime_8.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_8, CType(8, Short))
		Me._txt_switchTime_8.Location = New System.Drawing.Point(144, 660)
		Me._txt_switchTime_8.MaxLength = 0
		Me._txt_switchTime_8.Name = "_txt_switchTime_8"
		Me._txt_switchTime_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_8.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_8.TabIndex = 95
		Me._txt_maxError_8.AcceptsReturn = True
		Me._txt_maxError_8.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_8, CType(8, Short))
		Me._txt_maxError_8.Location = New System.Drawing.Point(144, 632)
		Me._txt_maxError_8.MaxLength = 0
		Me._txt_maxError_8.Name = "_txt_maxError_8"
		Me._txt_maxError_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_8.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_8.TabIndex = 94
		Me._cb_deadZ_8.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_8, CType(8, Short))
		Me._cb_deadZ_8.Location = New System.Drawing.Point(144, 604)
		Me._cb_deadZ_8.Name = "_cb_deadZ_8"
		Me._cb_deadZ_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_8.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_8.TabIndex = 93
		Me._cb_deadS_8.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_8, CType(8, Short))
		Me._cb_deadS_8.Location = New System.Drawing.Point(144, 576)
		Me._cb_deadS_8.Name = "_cb_deadS_8"
		Me._cb_deadS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_8.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_8.TabIndex = 92
		Me._cb_aliveZ_8.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_8, CType(8, Short))
		Me._cb_aliveZ_8.Location = New System.Drawing.Point(144, 548)
		Me._cb_aliveZ_8.Name = "_cb_aliveZ_8"
		Me._cb_aliveZ_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_8.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_8.TabIndex = 91
		Me._cb_aliveS_8.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_8, CType(8, Short))
		Me._cb_aliveS_8.Location = New System.Drawing.Point(144, 520)
		Me._cb_aliveS_8.Name = "_cb_aliveS_8"
		Me._cb_aliveS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_8.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_8.TabIndex = 90
		Me._cb_enabled_8.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_8, CType(8, Short))
		Me._cb_enabled_8.Location = New System.Drawing.Point(144, 492)
		Me._cb_enabled_8.Name = "_cb_enabled_8"
		Me._cb_enabled_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_8.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_8.TabIndex = 89
		Me._txt_rongyuAddr_7.AcceptsReturn = True
		Me._txt_rongyuAddr_7.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_7, CType(7, Short))
		Me._txt_rongyuAddr_7.Location = New System.Drawing.Point(816, 432)
		Me._txt_rongyuAddr_7.MaxLength = 0
		Me._txt_rongyuAddr_7.Name = "_txt_rongyuAddr_7"
		Me._txt_rongyuAddr_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_7.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_7.TabIndex = 80
		Me._txt_switchTime_7.AcceptsReturn = True
		Me._txt_switchTime_7.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_7, CType(7, Short))
		Me._txt_switchTime_7.Location = New System.Drawing.Point(816, 404)
		Me._txt_switchTime_7.MaxLength = 0
		Me._txt_switchTime_7.Name = "_txt_switchTime_7"
		Me._txt_switchTime_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_7.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_7.TabIndex = 79
		Me._txt_maxError_7.AcceptsReturn = True
		Me._txt_maxError_7.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_7, CType(7, Short))
		Me._txt_maxError_7.Location = New System.Drawing.Point(816, 376)
		Me._txt_maxError_7.MaxLength = 0
		Me._txt_maxError_7.Name = "_txt_maxError_7"
		Me._txt_maxError_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_maxError_7.Size = New System.Drawing.Size(81, 18)
		Me._txt_maxError_7.TabIndex = 78
		Me._cb_deadZ_7.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadZ_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadZ_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadZ_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadZ.SetIndex(Me._cb_deadZ_7, CType(7, Short))
		Me._cb_deadZ_7.Location = New System.Drawing.Point(816, 348)
		Me._cb_deadZ_7.Name = "_cb_deadZ_7"
		Me._cb_deadZ_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadZ_7.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadZ_7.TabIndex = 77
		Me._cb_deadS_7.BackColor = System.Drawing.SystemColors.Window
		Me._cb_deadS_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_deadS_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_deadS_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_deadS.SetIndex(Me._cb_deadS_7, CType(7, Short))
		Me._cb_deadS_7.Location = New System.Drawing.Point(816, 320)
		Me._cb_deadS_7.Name = "_cb_deadS_7"
		Me._cb_deadS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_deadS_7.Size = New System.Drawing.Size(81, 20)
		Me._cb_deadS_7.TabIndex = 76
		Me._cb_aliveZ_7.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveZ_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveZ_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveZ_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveZ.SetIndex(Me._cb_aliveZ_7, CType(7, Short))
		Me._cb_aliveZ_7.Location = New System.Drawing.Point(816, 292)
		Me._cb_aliveZ_7.Name = "_cb_aliveZ_7"
		Me._cb_aliveZ_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveZ_7.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveZ_7.TabIndex = 75
		Me._cb_aliveS_7.BackColor = System.Drawing.SystemColors.Window
		Me._cb_aliveS_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_aliveS_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_aliveS_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_aliveS.SetIndex(Me._cb_aliveS_7, CType(7, Short))
		Me._cb_aliveS_7.Location = New System.Drawing.Point(816, 264)
		Me._cb_aliveS_7.Name = "_cb_aliveS_7"
		Me._cb_aliveS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_aliveS_7.Size = New System.Drawing.Size(81, 20)
		Me._cb_aliveS_7.TabIndex = 74
		Me._cb_enabled_7.BackColor = System.Drawing.SystemColors.Window
		Me._cb_enabled_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_enabled_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_enabled_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cb_enabled.SetIndex(Me._cb_enabled_7, CType(7, Short))
		Me._cb_enabled_7.Location = New System.Drawing.Point(816, 236)
		Me._cb_enabled_7.Name = "_cb_enabled_7"
		Me._cb_enabled_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_enabled_7.Size = New System.Drawing.Size(81, 20)
		Me._cb_enabled_7.TabIndex = 73
		Me._txt_rongyuAddr_6.AcceptsReturn = True
		Me._txt_rongyuAddr_6.BackColor = System.Drawing.SystemColors.Window
		Me._txt_rongyuAddr_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_rongyuAddr_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_6, CType(6, Short))
		Me._txt_rongyuAddr_6.Location = New System.Drawing.Point(720, 432)
		Me._txt_rongyuAddr_6.MaxLength = 0
		Me._txt_rongyuAddr_6.Name = "_txt_rongyuAddr_6"
		Me._txt_rongyuAddr_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_rongyuAddr_6.Size = New System.Drawing.Size(81, 18)
		Me._txt_rongyuAddr_6.TabIndex = 72
		Me._txt_switchTime_6.AcceptsReturn = True
		Me._txt_switchTime_6.BackColor = System.Drawing.SystemColors.Window
		Me._txt_switchTime_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_switchTime_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_switchTime.SetIndex(Me._txt_switchTime_6, CType(6, Short))
		Me._txt_switchTime_6.Location = New System.Drawing.Point(720, 404)
		Me._txt_switchTime_6.MaxLength = 0
		Me._txt_switchTime_6.Name = "_txt_switchTime_6"
		Me._txt_switchTime_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_switchTime_6.Size = New System.Drawing.Size(81, 18)
		Me._txt_switchTime_6.TabIndex = 71
		Me._txt_maxError_6.AcceptsReturn = True
		Me._txt_maxError_6.BackColor = System.Drawing.SystemColors.Window
		Me._txt_maxError_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_maxError_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_maxError.SetIndex(Me._txt_maxError_6, CType(6, Short))
		Me._txt_maxError_6.Location = New System.Drawing.Point(720, 376)
		Me._txt_maxError_6.MaxLength = 0
	End Sub
#End Region
End Class
