Partial Friend Class Form_Rongyu
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        _txt_maxError_6.Name = "_txt_maxError_6"
        _txt_maxError_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_maxError_6.Size = New System.Drawing.Size(81, 18)
        _txt_maxError_6.TabIndex = 70
        _cb_deadZ_6.BackColor = System.Drawing.SystemColors.Window
        _cb_deadZ_6.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadZ_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadZ_6.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadZ.SetIndex(_cb_deadZ_6, CType(6, Short))
        _cb_deadZ_6.Location = New System.Drawing.Point(720, 348)
        _cb_deadZ_6.Name = "_cb_deadZ_6"
        _cb_deadZ_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadZ_6.Size = New System.Drawing.Size(81, 20)
        _cb_deadZ_6.TabIndex = 69
        _cb_deadS_6.BackColor = System.Drawing.SystemColors.Window
        _cb_deadS_6.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadS_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadS_6.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadS.SetIndex(_cb_deadS_6, CType(6, Short))
        _cb_deadS_6.Location = New System.Drawing.Point(720, 320)
        _cb_deadS_6.Name = "_cb_deadS_6"
        _cb_deadS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadS_6.Size = New System.Drawing.Size(81, 20)
        _cb_deadS_6.TabIndex = 68
        _cb_aliveZ_6.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveZ_6.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveZ_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveZ_6.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveZ.SetIndex(_cb_aliveZ_6, CType(6, Short))
        _cb_aliveZ_6.Location = New System.Drawing.Point(720, 292)
        _cb_aliveZ_6.Name = "_cb_aliveZ_6"
        _cb_aliveZ_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveZ_6.Size = New System.Drawing.Size(81, 20)
        _cb_aliveZ_6.TabIndex = 67
        _cb_aliveS_6.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveS_6.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveS_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveS_6.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveS.SetIndex(_cb_aliveS_6, CType(6, Short))
        _cb_aliveS_6.Location = New System.Drawing.Point(720, 264)
        _cb_aliveS_6.Name = "_cb_aliveS_6"
        _cb_aliveS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveS_6.Size = New System.Drawing.Size(81, 20)
        _cb_aliveS_6.TabIndex = 66
        _cb_enabled_6.BackColor = System.Drawing.SystemColors.Window
        _cb_enabled_6.Cursor = System.Windows.Forms.Cursors.Default
        _cb_enabled_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_enabled_6.ForeColor = System.Drawing.SystemColors.WindowText
        cb_enabled.SetIndex(_cb_enabled_6, CType(6, Short))
        _cb_enabled_6.Location = New System.Drawing.Point(720, 236)
        _cb_enabled_6.Name = "_cb_enabled_6"
        _cb_enabled_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_enabled_6.Size = New System.Drawing.Size(81, 20)
        _cb_enabled_6.TabIndex = 65
        _txt_rongyuAddr_5.AcceptsReturn = True
        _txt_rongyuAddr_5.BackColor = System.Drawing.SystemColors.Window
        _txt_rongyuAddr_5.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_rongyuAddr_5.ForeColor = System.Drawing.SystemColors.WindowText
        txt_rongyuAddr.SetIndex(_txt_rongyuAddr_5, CType(5, Short))
        _txt_rongyuAddr_5.Location = New System.Drawing.Point(624, 432)
        _txt_rongyuAddr_5.MaxLength = 0
        _txt_rongyuAddr_5.Name = "_txt_rongyuAddr_5"
        _txt_rongyuAddr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_rongyuAddr_5.Size = New System.Drawing.Size(81, 18)
        _txt_rongyuAddr_5.TabIndex = 64
        _txt_switchTime_5.AcceptsReturn = True
        _txt_switchTime_5.BackColor = System.Drawing.SystemColors.Window
        _txt_switchTime_5.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_switchTime_5.ForeColor = System.Drawing.SystemColors.WindowText
        txt_switchTime.SetIndex(_txt_switchTime_5, CType(5, Short))
        _txt_switchTime_5.Location = New System.Drawing.Point(624, 404)
        _txt_switchTime_5.MaxLength = 0
        _txt_switchTime_5.Name = "_txt_switchTime_5"
        _txt_switchTime_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_switchTime_5.Size = New System.Drawing.Size(81, 18)
        _txt_switchTime_5.TabIndex = 63
        _txt_maxError_5.AcceptsReturn = True
        _txt_maxError_5.BackColor = System.Drawing.SystemColors.Window
        _txt_maxError_5.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_maxError_5.ForeColor = System.Drawing.SystemColors.WindowText
        txt_maxError.SetIndex(_txt_maxError_5, CType(5, Short))
        _txt_maxError_5.Location = New System.Drawing.Point(624, 376)
        _txt_maxError_5.MaxLength = 0
        _txt_maxError_5.Name = "_txt_maxError_5"
        _txt_maxError_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_maxError_5.Size = New System.Drawing.Size(81, 18)
        _txt_maxError_5.TabIndex = 62
        _cb_deadZ_5.BackColor = System.Drawing.SystemColors.Window
        _cb_deadZ_5.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadZ_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadZ_5.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadZ.SetIndex(_cb_deadZ_5, CType(5, Short))
        _cb_deadZ_5.Location = New System.Drawing.Point(624, 348)
        _cb_deadZ_5.Name = "_cb_deadZ_5"
        _cb_deadZ_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadZ_5.Size = New System.Drawing.Size(81, 20)
        _cb_deadZ_5.TabIndex = 61
        _cb_deadS_5.BackColor = System.Drawing.SystemColors.Window
        _cb_deadS_5.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadS_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadS_5.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadS.SetIndex(_cb_deadS_5, CType(5, Short))
        _cb_deadS_5.Location = New System.Drawing.Point(624, 320)
        _cb_deadS_5.Name = "_cb_deadS_5"
        _cb_deadS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadS_5.Size = New System.Drawing.Size(81, 20)
        _cb_deadS_5.TabIndex = 60
        _cb_aliveZ_5.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveZ_5.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveZ_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveZ_5.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveZ.SetIndex(_cb_aliveZ_5, CType(5, Short))
        _cb_aliveZ_5.Location = New System.Drawing.Point(624, 292)
        _cb_aliveZ_5.Name = "_cb_aliveZ_5"
        _cb_aliveZ_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveZ_5.Size = New System.Drawing.Size(81, 20)
        _cb_aliveZ_5.TabIndex = 59
        _cb_aliveS_5.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveS_5.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveS_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveS_5.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveS.SetIndex(_cb_aliveS_5, CType(5, Short))
        _cb_aliveS_5.Location = New System.Drawing.Point(624, 264)
        _cb_aliveS_5.Name = "_cb_aliveS_5"
        _cb_aliveS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveS_5.Size = New System.Drawing.Size(81, 20)
        _cb_aliveS_5.TabIndex = 58
        _cb_enabled_5.BackColor = System.Drawing.SystemColors.Window
        _cb_enabled_5.Cursor = System.Windows.Forms.Cursors.Default
        _cb_enabled_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_enabled_5.ForeColor = System.Drawing.SystemColors.WindowText
        cb_enabled.SetIndex(_cb_enabled_5, CType(5, Short))
        _cb_enabled_5.Location = New System.Drawing.Point(624, 236)
        _cb_enabled_5.Name = "_cb_enabled_5"
        _cb_enabled_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_enabled_5.Size = New System.Drawing.Size(81, 20)
        _cb_enabled_5.TabIndex = 57
        _txt_rongyuAddr_4.AcceptsReturn = True
        _txt_rongyuAddr_4.BackColor = System.Drawing.SystemColors.Window
        _txt_rongyuAddr_4.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_rongyuAddr_4.ForeColor = System.Drawing.SystemColors.WindowText
        txt_rongyuAddr.SetIndex(_txt_rongyuAddr_4, CType(4, Short))
        _txt_rongyuAddr_4.Location = New System.Drawing.Point(528, 432)
        _txt_rongyuAddr_4.MaxLength = 0
        _txt_rongyuAddr_4.Name = "_txt_rongyuAddr_4"
        _txt_rongyuAddr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_rongyuAddr_4.Size = New System.Drawing.Size(81, 18)
        _txt_rongyuAddr_4.TabIndex = 56
        _txt_switchTime_4.AcceptsReturn = True
        _txt_switchTime_4.BackColor = System.Drawing.SystemColors.Window
        _txt_switchTime_4.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_switchTime_4.ForeColor = System.Drawing.SystemColors.WindowText
        txt_switchTime.SetIndex(_txt_switchTime_4, CType(4, Short))
        _txt_switchTime_4.Location = New System.Drawing.Point(528, 404)
        _txt_switchTime_4.MaxLength = 0
        _txt_switchTime_4.Name = "_txt_switchTime_4"
        _txt_switchTime_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_switchTime_4.Size = New System.Drawing.Size(81, 18)
        _txt_switchTime_4.TabIndex = 55
        _txt_maxError_4.AcceptsReturn = True
        _txt_maxError_4.BackColor = System.Drawing.SystemColors.Window
        _txt_maxError_4.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_maxError_4.ForeColor = System.Drawing.SystemColors.WindowText
        txt_maxError.SetIndex(_txt_maxError_4, CType(4, Short))
        _txt_maxError_4.Location = New System.Drawing.Point(528, 376)
        _txt_maxError_4.MaxLength = 0
        _txt_maxError_4.Name = "_txt_maxError_4"
        _txt_maxError_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_maxError_4.Size = New System.Drawing.Size(81, 18)
        _txt_maxError_4.TabIndex = 54
        _cb_deadZ_4.BackColor = System.Drawing.SystemColors.Window
        _cb_deadZ_4.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadZ_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadZ_4.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadZ.SetIndex(_cb_deadZ_4, CType(4, Short))
        _cb_deadZ_4.Location = New System.Drawing.Point(528, 348)
        _cb_deadZ_4.Name = "_cb_deadZ_4"
        _cb_deadZ_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadZ_4.Size = New System.Drawing.Size(81, 20)
        _cb_deadZ_4.TabIndex = 53
        _cb_deadS_4.BackColor = System.Drawing.SystemColors.Window
        _cb_deadS_4.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadS_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadS_4.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadS.SetIndex(_cb_deadS_4, CType(4, Short))
        _cb_deadS_4.Location = New System.Drawing.Point(528, 320)
        _cb_deadS_4.Name = "_cb_deadS_4"
        _cb_deadS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadS_4.Size = New System.Drawing.Size(81, 20)
        _cb_deadS_4.TabIndex = 52
        _cb_aliveZ_4.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveZ_4.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveZ_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveZ_4.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveZ.SetIndex(_cb_aliveZ_4, CType(4, Short))
        _cb_aliveZ_4.Location = New System.Drawing.Point(528, 292)
        _cb_aliveZ_4.Name = "_cb_aliveZ_4"
        _cb_aliveZ_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveZ_4.Size = New System.Drawing.Size(81, 20)
        _cb_aliveZ_4.TabIndex = 51
        _cb_aliveS_4.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveS_4.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveS_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveS_4.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveS.SetIndex(_cb_aliveS_4, CType(4, Short))
        _cb_aliveS_4.Location = New System.Drawing.Point(528, 264)
        _cb_aliveS_4.Name = "_cb_aliveS_4"
        _cb_aliveS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveS_4.Size = New System.Drawing.Size(81, 20)
        _cb_aliveS_4.TabIndex = 50
        _cb_enabled_4.BackColor = System.Drawing.SystemColors.Window
        _cb_enabled_4.Cursor = System.Windows.Forms.Cursors.Default
        _cb_enabled_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_enabled_4.ForeColor = System.Drawing.SystemColors.WindowText
        cb_enabled.SetIndex(_cb_enabled_4, CType(4, Short))
        _cb_enabled_4.Location = New System.Drawing.Point(528, 236)
        _cb_enabled_4.Name = "_cb_enabled_4"
        _cb_enabled_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_enabled_4.Size = New System.Drawing.Size(81, 20)
        _cb_enabled_4.TabIndex = 49
        _txt_rongyuAddr_3.AcceptsReturn = True
        _txt_rongyuAddr_3.BackColor = System.Drawing.SystemColors.Window
        _txt_rongyuAddr_3.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_rongyuAddr_3.ForeColor = System.Drawing.SystemColors.WindowText
        txt_rongyuAddr.SetIndex(_txt_rongyuAddr_3, CType(3, Short))
        _txt_rongyuAddr_3.Location = New System.Drawing.Point(432, 432)
        _txt_rongyuAddr_3.MaxLength = 0
        _txt_rongyuAddr_3.Name = "_txt_rongyuAddr_3"
        _txt_rongyuAddr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_rongyuAddr_3.Size = New System.Drawing.Size(81, 18)
        _txt_rongyuAddr_3.TabIndex = 48
        _txt_switchTime_3.AcceptsReturn = True
        _txt_switchTime_3.BackColor = System.Drawing.SystemColors.Window
        _txt_switchTime_3.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_switchTime_3.ForeColor = System.Drawing.SystemColors.WindowText
        txt_switchTime.SetIndex(_txt_switchTime_3, CType(3, Short))
        _txt_switchTime_3.Location = New System.Drawing.Point(432, 404)
        _txt_switchTime_3.MaxLength = 0
        _txt_switchTime_3.Name = "_txt_switchTime_3"
        _txt_switchTime_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_switchTime_3.Size = New System.Drawing.Size(81, 18)
        _txt_switchTime_3.TabIndex = 47
        _txt_maxError_3.AcceptsReturn = True
        _txt_maxError_3.BackColor = System.Drawing.SystemColors.Window
        _txt_maxError_3.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_maxError_3.ForeColor = System.Drawing.SystemColors.WindowText
        txt_maxError.SetIndex(_txt_maxError_3, CType(3, Short))
        _txt_maxError_3.Location = New System.Drawing.Point(432, 376)
        _txt_maxError_3.MaxLength = 0
        _txt_maxError_3.Name = "_txt_maxError_3"
        _txt_maxError_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_maxError_3.Size = New System.Drawing.Size(81, 18)
        _txt_maxError_3.TabIndex = 46
        _cb_deadZ_3.BackColor = System.Drawing.SystemColors.Window
        _cb_deadZ_3.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadZ_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadZ_3.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadZ.SetIndex(_cb_deadZ_3, CType(3, Short))
        _cb_deadZ_3.Location = New System.Drawing.Point(432, 348)
        _cb_deadZ_3.Name = "_cb_deadZ_3"
        _cb_deadZ_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadZ_3.Size = New System.Drawing.Size(81, 20)
        _cb_deadZ_3.TabIndex = 45
        _cb_deadS_3.BackColor = System.Drawing.SystemColors.Window
        _cb_deadS_3.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadS_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadS_3.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadS.SetIndex(_cb_deadS_3, CType(3, Short))
        _cb_deadS_3.Location = New System.Drawing.Point(432, 320)
        _cb_deadS_3.Name = "_cb_deadS_3"
        _cb_deadS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadS_3.Size = New System.Drawing.Size(81, 20)
        _cb_deadS_3.TabIndex = 44
        _cb_aliveZ_3.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveZ_3.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveZ_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveZ_3.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveZ.SetIndex(_cb_aliveZ_3, CType(3, Short))
        _cb_aliveZ_3.Location = New System.Drawing.Point(432, 292)
        _cb_aliveZ_3.Name = "_cb_aliveZ_3"
        _cb_aliveZ_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveZ_3.Size = New System.Drawing.Size(81, 20)
        _cb_aliveZ_3.TabIndex = 43
        _cb_aliveS_3.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveS_3.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveS_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveS_3.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveS.SetIndex(_cb_aliveS_3, CType(3, Short))
        _cb_aliveS_3.Location = New System.Drawing.Point(432, 264)
        _cb_aliveS_3.Name = "_cb_aliveS_3"
        _cb_aliveS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveS_3.Size = New System.Drawing.Size(81, 20)
        _cb_aliveS_3.TabIndex = 42
        _cb_enabled_3.BackColor = System.Drawing.SystemColors.Window
        _cb_enabled_3.Cursor = System.Windows.Forms.Cursors.Default
        _cb_enabled_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_enabled_3.ForeColor = System.Drawing.SystemColors.WindowText
        cb_enabled.SetIndex(_cb_enabled_3, CType(3, Short))
        _cb_enabled_3.Location = New System.Drawing.Point(432, 236)
        _cb_enabled_3.Name = "_cb_enabled_3"
        _cb_enabled_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_enabled_3.Size = New System.Drawing.Size(81, 20)
        _cb_enabled_3.TabIndex = 41
        _txt_rongyuAddr_2.AcceptsReturn = True
        _txt_rongyuAddr_2.BackColor = System.Drawing.SystemColors.Window
        _txt_rongyuAddr_2.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_rongyuAddr_2.ForeColor = System.Drawing.SystemColors.WindowText
        txt_rongyuAddr.SetIndex(_txt_rongyuAddr_2, CType(2, Short))
        _txt_rongyuAddr_2.Location = New System.Drawing.Point(336, 432)
        _txt_rongyuAddr_2.MaxLength = 0
        _txt_rongyuAddr_2.Name = "_txt_rongyuAddr_2"
        _txt_rongyuAddr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_rongyuAddr_2.Size = New System.Drawing.Size(81, 18)
        _txt_rongyuAddr_2.TabIndex = 40
        _txt_switchTime_2.AcceptsReturn = True
        _txt_switchTime_2.BackColor = System.Drawing.SystemColors.Window
        _txt_switchTime_2.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_switchTime_2.ForeColor = System.Drawing.SystemColors.WindowText
        txt_switchTime.SetIndex(_txt_switchTime_2, CType(2, Short))
        _txt_switchTime_2.Location = New System.Drawing.Point(336, 404)
        _txt_switchTime_2.MaxLength = 0
        _txt_switchTime_2.Name = "_txt_switchTime_2"
        _txt_switchTime_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_switchTime_2.Size = New System.Drawing.Size(81, 18)
        _txt_switchTime_2.TabIndex = 39
        _txt_maxError_2.AcceptsReturn = True
        _txt_maxError_2.BackColor = System.Drawing.SystemColors.Window
        _txt_maxError_2.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_maxError_2.ForeColor = System.Drawing.SystemColors.WindowText
        txt_maxError.SetIndex(_txt_maxError_2, CType(2, Short))
        _txt_maxError_2.Location = New System.Drawing.Point(336, 376)
        _txt_maxError_2.MaxLength = 0
        _txt_maxError_2.Name = "_txt_maxError_2"
        _txt_maxError_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_maxError_2.Size = New System.Drawing.Size(81, 18)
        _txt_maxError_2.TabIndex = 38
        _cb_deadZ_2.BackColor = System.Drawing.SystemColors.Window
        _cb_deadZ_2.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadZ_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadZ_2.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadZ.SetIndex(_cb_deadZ_2, CType(2, Short))
        _cb_deadZ_2.Location = New System.Drawing.Point(336, 348)
        _cb_deadZ_2.Name = "_cb_deadZ_2"
        _cb_deadZ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadZ_2.Size = New System.Drawing.Size(81, 20)
        _cb_deadZ_2.TabIndex = 37
        _cb_deadS_2.BackColor = System.Drawing.SystemColors.Window
        _cb_deadS_2.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadS_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadS_2.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadS.SetIndex(_cb_deadS_2, CType(2, Short))
        _cb_deadS_2.Location = New System.Drawing.Point(336, 320)
        _cb_deadS_2.Name = "_cb_deadS_2"
        _cb_deadS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadS_2.Size = New System.Drawing.Size(81, 20)
        _cb_deadS_2.TabIndex = 36
        _cb_aliveZ_2.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveZ_2.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveZ_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveZ_2.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveZ.SetIndex(_cb_aliveZ_2, CType(2, Short))
        _cb_aliveZ_2.Location = New System.Drawing.Point(336, 292)
        _cb_aliveZ_2.Name = "_cb_aliveZ_2"
        _cb_aliveZ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveZ_2.Size = New System.Drawing.Size(81, 20)
        _cb_aliveZ_2.TabIndex = 35
        _cb_aliveS_2.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveS_2.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveS_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveS_2.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveS.SetIndex(_cb_aliveS_2, CType(2, Short))
        _cb_aliveS_2.Location = New System.Drawing.Point(336, 264)
        _cb_aliveS_2.Name = "_cb_aliveS_2"
        _cb_aliveS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveS_2.Size = New System.Drawing.Size(81, 20)
        _cb_aliveS_2.TabIndex = 34
        _cb_enabled_2.BackColor = System.Drawing.SystemColors.Window
        _cb_enabled_2.Cursor = System.Windows.Forms.Cursors.Default
        _cb_enabled_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_enabled_2.ForeColor = System.Drawing.SystemColors.WindowText
        cb_enabled.SetIndex(_cb_enabled_2, CType(2, Short))
        _cb_enabled_2.Location = New System.Drawing.Point(336, 236)
        _cb_enabled_2.Name = "_cb_enabled_2"
        _cb_enabled_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_enabled_2.Size = New System.Drawing.Size(81, 20)
        _cb_enabled_2.TabIndex = 33
        _txt_rongyuAddr_1.AcceptsReturn = True
        _txt_rongyuAddr_1.BackColor = System.Drawing.SystemColors.Window
        _txt_rongyuAddr_1.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_rongyuAddr_1.ForeColor = System.Drawing.SystemColors.WindowText
        txt_rongyuAddr.SetIndex(_txt_rongyuAddr_1, CType(1, Short))
        _txt_rongyuAddr_1.Location = New System.Drawing.Point(240, 432)
        _txt_rongyuAddr_1.MaxLength = 0
        _txt_rongyuAddr_1.Name = "_txt_rongyuAddr_1"
        _txt_rongyuAddr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_rongyuAddr_1.Size = New System.Drawing.Size(81, 18)
        _txt_rongyuAddr_1.TabIndex = 32
        _txt_switchTime_1.AcceptsReturn = True
        _txt_switchTime_1.BackColor = System.Drawing.SystemColors.Window
        _txt_switchTime_1.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_switchTime_1.ForeColor = System.Drawing.SystemColors.WindowText
        txt_switchTime.SetIndex(_txt_switchTime_1, CType(1, Short))
        _txt_switchTime_1.Location = New System.Drawing.Point(240, 404)
        _txt_switchTime_1.MaxLength = 0
        _txt_switchTime_1.Name = "_txt_switchTime_1"
        _txt_switchTime_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_switchTime_1.Size = New System.Drawing.Size(81, 18)
        _txt_switchTime_1.TabIndex = 31
        _txt_maxError_1.AcceptsReturn = True
        _txt_maxError_1.BackColor = System.Drawing.SystemColors.Window
        _txt_maxError_1.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_maxError_1.ForeColor = System.Drawing.SystemColors.WindowText
        txt_maxError.SetIndex(_txt_maxError_1, CType(1, Short))
        _txt_maxError_1.Location = New System.Drawing.Point(240, 376)
        _txt_maxError_1.MaxLength = 0
        _txt_maxError_1.Name = "_txt_maxError_1"
        _txt_maxError_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_maxError_1.Size = New System.Drawing.Size(81, 18)
        _txt_maxError_1.TabIndex = 30
        _cb_deadZ_1.BackColor = System.Drawing.SystemColors.Window
        _cb_deadZ_1.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadZ_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadZ_1.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadZ.SetIndex(_cb_deadZ_1, CType(1, Short))
        _cb_deadZ_1.Location = New System.Drawing.Point(240, 348)
        _cb_deadZ_1.Name = "_cb_deadZ_1"
        _cb_deadZ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadZ_1.Size = New System.Drawing.Size(81, 20)
        _cb_deadZ_1.TabIndex = 29
        _cb_deadS_1.BackColor = System.Drawing.SystemColors.Window
        _cb_deadS_1.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadS_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadS_1.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadS.SetIndex(_cb_deadS_1, CType(1, Short))
        _cb_deadS_1.Location = New System.Drawing.Point(240, 320)
        _cb_deadS_1.Name = "_cb_deadS_1"
        _cb_deadS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadS_1.Size = New System.Drawing.Size(81, 20)
        _cb_deadS_1.TabIndex = 28
        _cb_aliveZ_1.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveZ_1.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveZ_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveZ_1.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveZ.SetIndex(_cb_aliveZ_1, CType(1, Short))
        _cb_aliveZ_1.Location = New System.Drawing.Point(240, 292)
        _cb_aliveZ_1.Name = "_cb_aliveZ_1"
        _cb_aliveZ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveZ_1.Size = New System.Drawing.Size(81, 20)
        _cb_aliveZ_1.TabIndex = 27
        _cb_aliveS_1.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveS_1.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveS_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveS_1.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveS.SetIndex(_cb_aliveS_1, CType(1, Short))
        _cb_aliveS_1.Location = New System.Drawing.Point(240, 264)
        _cb_aliveS_1.Name = "_cb_aliveS_1"
        _cb_aliveS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveS_1.Size = New System.Drawing.Size(81, 20)
        _cb_aliveS_1.TabIndex = 26
        _cb_enabled_1.BackColor = System.Drawing.SystemColors.Window
        _cb_enabled_1.Cursor = System.Windows.Forms.Cursors.Default
        _cb_enabled_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_enabled_1.ForeColor = System.Drawing.SystemColors.WindowText
        cb_enabled.SetIndex(_cb_enabled_1, CType(1, Short))
        _cb_enabled_1.Location = New System.Drawing.Point(240, 236)
        _cb_enabled_1.Name = "_cb_enabled_1"
        _cb_enabled_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_enabled_1.Size = New System.Drawing.Size(81, 20)
        _cb_enabled_1.TabIndex = 25
        _txt_rongyuAddr_0.AcceptsReturn = True
        _txt_rongyuAddr_0.BackColor = System.Drawing.SystemColors.Window
        _txt_rongyuAddr_0.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_rongyuAddr_0.ForeColor = System.Drawing.SystemColors.WindowText
        txt_rongyuAddr.SetIndex(_txt_rongyuAddr_0, CType(0, Short))
        _txt_rongyuAddr_0.Location = New System.Drawing.Point(144, 432)
        _txt_rongyuAddr_0.MaxLength = 0
        _txt_rongyuAddr_0.Name = "_txt_rongyuAddr_0"
        _txt_rongyuAddr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_rongyuAddr_0.Size = New System.Drawing.Size(81, 18)
        _txt_rongyuAddr_0.TabIndex = 24
        _txt_switchTime_0.AcceptsReturn = True
        _txt_switchTime_0.BackColor = System.Drawing.SystemColors.Window
        _txt_switchTime_0.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_switchTime_0.ForeColor = System.Drawing.SystemColors.WindowText
        txt_switchTime.SetIndex(_txt_switchTime_0, CType(0, Short))
        _txt_switchTime_0.Location = New System.Drawing.Point(144, 404)
        _txt_switchTime_0.MaxLength = 0
        _txt_switchTime_0.Name = "_txt_switchTime_0"
        _txt_switchTime_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_switchTime_0.Size = New System.Drawing.Size(81, 18)
        _txt_switchTime_0.TabIndex = 23
        _txt_maxError_0.AcceptsReturn = True
        _txt_maxError_0.BackColor = System.Drawing.SystemColors.Window
        _txt_maxError_0.Cursor = System.Windows.Forms.Cursors.IBeam
        _txt_maxError_0.ForeColor = System.Drawing.SystemColors.WindowText
        txt_maxError.SetIndex(_txt_maxError_0, CType(0, Short))
        _txt_maxError_0.Location = New System.Drawing.Point(144, 376)
        _txt_maxError_0.MaxLength = 0
        _txt_maxError_0.Name = "_txt_maxError_0"
        _txt_maxError_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _txt_maxError_0.Size = New System.Drawing.Size(81, 18)
        _txt_maxError_0.TabIndex = 22
        _cb_deadZ_0.BackColor = System.Drawing.SystemColors.Window
        _cb_deadZ_0.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadZ_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadZ_0.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadZ.SetIndex(_cb_deadZ_0, CType(0, Short))
        _cb_deadZ_0.Location = New System.Drawing.Point(144, 348)
        _cb_deadZ_0.Name = "_cb_deadZ_0"
        _cb_deadZ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadZ_0.Size = New System.Drawing.Size(81, 20)
        _cb_deadZ_0.TabIndex = 21
        _cb_deadS_0.BackColor = System.Drawing.SystemColors.Window
        _cb_deadS_0.Cursor = System.Windows.Forms.Cursors.Default
        _cb_deadS_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_deadS_0.ForeColor = System.Drawing.SystemColors.WindowText
        cb_deadS.SetIndex(_cb_deadS_0, CType(0, Short))
        _cb_deadS_0.Location = New System.Drawing.Point(144, 320)
        _cb_deadS_0.Name = "_cb_deadS_0"
        _cb_deadS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_deadS_0.Size = New System.Drawing.Size(81, 20)
        _cb_deadS_0.TabIndex = 20
        _cb_aliveZ_0.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveZ_0.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveZ_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveZ_0.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveZ.SetIndex(_cb_aliveZ_0, CType(0, Short))
        _cb_aliveZ_0.Location = New System.Drawing.Point(144, 292)
        _cb_aliveZ_0.Name = "_cb_aliveZ_0"
        _cb_aliveZ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveZ_0.Size = New System.Drawing.Size(81, 20)
        _cb_aliveZ_0.TabIndex = 19
        _cb_aliveS_0.BackColor = System.Drawing.SystemColors.Window
        _cb_aliveS_0.Cursor = System.Windows.Forms.Cursors.Default
        _cb_aliveS_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_aliveS_0.ForeColor = System.Drawing.SystemColors.WindowText
        cb_aliveS.SetIndex(_cb_aliveS_0, CType(0, Short))
        _cb_aliveS_0.Location = New System.Drawing.Point(144, 264)
        _cb_aliveS_0.Name = "_cb_aliveS_0"
        _cb_aliveS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_aliveS_0.Size = New System.Drawing.Size(81, 20)
        _cb_aliveS_0.TabIndex = 18
        _cb_enabled_0.BackColor = System.Drawing.SystemColors.Window
        _cb_enabled_0.Cursor = System.Windows.Forms.Cursors.Default
        _cb_enabled_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _cb_enabled_0.ForeColor = System.Drawing.SystemColors.WindowText
        cb_enabled.SetIndex(_cb_enabled_0, CType(0, Short))
        _cb_enabled_0.Location = New System.Drawing.Point(144, 236)
        _cb_enabled_0.Name = "_cb_enabled_0"
        _cb_enabled_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cb_enabled_0.Size = New System.Drawing.Size(81, 20)
        _cb_enabled_0.TabIndex = 17
        Frame1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Frame1.Controls.Add(ck_rongyu)
        Frame1.Controls.Add(cb_rongyuLevel)
        Frame1.Controls.Add(cb_rongyuRole)
        Frame1.Controls.Add(cb_rongyuType)
        Frame1.Controls.Add(Label4)
        Frame1.Controls.Add(Label3)
        Frame1.Controls.Add(Label2)
        Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Frame1.Location = New System.Drawing.Point(144, 0)
        Frame1.Name = "Frame1"
        Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame1.Size = New System.Drawing.Size(633, 41)
        Frame1.TabIndex = 2
        Frame1.TabStop = False
        Frame1.Text = "基本信息"
        ck_rongyu.BackColor = System.Drawing.SystemColors.InactiveBorder
        ck_rongyu.Cursor = System.Windows.Forms.Cursors.Default
        ck_rongyu.ForeColor = System.Drawing.SystemColors.ControlText
        ck_rongyu.Location = New System.Drawing.Point(16, 16)
        ck_rongyu.Name = "ck_rongyu"
        ck_rongyu.RightToLeft = System.Windows.Forms.RightToLeft.No
        ck_rongyu.Size = New System.Drawing.Size(73, 17)
        ck_rongyu.TabIndex = 169
        ck_rongyu.Text = "冗余启动"
        ck_rongyu.UseVisualStyleBackColor = False
        cb_rongyuLevel.BackColor = System.Drawing.SystemColors.Window
        cb_rongyuLevel.Cursor = System.Windows.Forms.Cursors.Default
        cb_rongyuLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cb_rongyuLevel.ForeColor = System.Drawing.SystemColors.WindowText
        cb_rongyuLevel.Location = New System.Drawing.Point(520, 16)
        cb_rongyuLevel.Name = "cb_rongyuLevel"
        cb_rongyuLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        cb_rongyuLevel.Size = New System.Drawing.Size(105, 20)
        cb_rongyuLevel.TabIndex = 8
        cb_rongyuRole.BackColor = System.Drawing.SystemColors.Window
        cb_rongyuRole.Cursor = System.Windows.Forms.Cursors.Default
        cb_rongyuRole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cb_rongyuRole.ForeColor = System.Drawing.SystemColors.WindowText
        cb_rongyuRole.Location = New System.Drawing.Point(336, 16)
        cb_rongyuRole.Name = "cb_rongyuRole"
        cb_rongyuRole.RightToLeft = System.Windows.Forms.RightToLeft.No
        cb_rongyuRole.Size = New System.Drawing.Size(105, 20)
        cb_rongyuRole.TabIndex = 6
        cb_rongyuType.BackColor = System.Drawing.SystemColors.Window
        cb_rongyuType.Cursor = System.Windows.Forms.Cursors.Default
        cb_rongyuType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cb_rongyuType.ForeColor = System.Drawing.SystemColors.WindowText
        cb_rongyuType.Location = New System.Drawing.Point(160, 16)
        cb_rongyuType.Name = "cb_rongyuType"
        cb_rongyuType.RightToLeft = System.Windows.Forms.RightToLeft.No
        cb_rongyuType.Size = New System.Drawing.Size(97, 20)
        cb_rongyuType.TabIndex = 4
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Label4.Cursor = System.Windows.Forms.Cursors.Default
        Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Label4.Location = New System.Drawing.Point(464, 20)
        Label4.Name = "Label4"
        Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label4.Size = New System.Drawing.Size(53, 12)
        Label4.TabIndex = 7
        Label4.Text = "容错级别"
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Label3.Cursor = System.Windows.Forms.Cursors.Default
        Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.Location = New System.Drawing.Point(280, 20)
        Label3.Name = "Label3"
        Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label3.Size = New System.Drawing.Size(53, 12)
        Label3.TabIndex = 5
        Label3.Text = "设备角色"
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.Location = New System.Drawing.Point(104, 20)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 3
        Label2.Text = "冗余类型"
        bt_writeRongyu.BackColor = System.Drawing.SystemColors.InactiveBorder
        bt_writeRongyu.Cursor = System.Windows.Forms.Cursors.Default
        bt_writeRongyu.ForeColor = System.Drawing.SystemColors.ControlText
        bt_writeRongyu.Location = New System.Drawing.Point(80, 8)
        bt_writeRongyu.Name = "bt_writeRongyu"
        bt_writeRongyu.RightToLeft = System.Windows.Forms.RightToLeft.No
        bt_writeRongyu.Size = New System.Drawing.Size(57, 25)
        bt_writeRongyu.TabIndex = 1
        bt_writeRongyu.Text = "写入"
        bt_writeRongyu.UseVisualStyleBackColor = False
        bt_readRongyu.BackColor = System.Drawing.SystemColors.InactiveBorder
        bt_readRongyu.Cursor = System.Windows.Forms.Cursors.Default
        bt_readRongyu.ForeColor = System.Drawing.SystemColors.ControlText
        bt_readRongyu.Location = New System.Drawing.Point(8, 8)
        bt_readRongyu.Name = "bt_readRongyu"
        bt_readRongyu.RightToLeft = System.Windows.Forms.RightToLeft.No
        bt_readRongyu.Size = New System.Drawing.Size(57, 25)
        bt_readRongyu.TabIndex = 0
        bt_readRongyu.Text = "读取"
        bt_readRongyu.UseVisualStyleBackColor = False
        _Line1_39.BackColor = System.Drawing.SystemColors.WindowText
        Line1.SetIndex(_Line1_39, CType(39, Short))
        _Line1_39.Location = New System.Drawing.Point(904, 464)
        _Line1_39.Name = "_Line1_39"
        _Line1_39.Size = New System.Drawing.Size(1, 248)
        _Line1_39.TabIndex = 173
        _Line1_38.BackColor = System.Drawing.SystemColors.WindowText
        Line1.SetIndex(_Line1_38, CType(38, Short))
        _Line1_38.Location = New System.Drawing.Point(904, 208)
        _Line1_38.Name = "_Line1_38"
        _Line1_38.Size = New System.Drawing.Size(1, 248)
        _Line1_38.TabIndex = 174
        _Line1_16.BackColor = System.Drawing.SystemColors.WindowText
        Line1.SetIndex(_Line1_16, CType(16, Short))
        _Line1_16.Location = New System.Drawing.Point(8, 464)
        _Line1_16.Name = "_Line1_16"
        _Line1_16.Size = New System.Drawing.Size(1, 248)
        _Line1_16.TabIndex = 175
        _Line1_15.BackColor = System.Drawing.SystemColors.WindowText
        Line1.SetIndex(_Line1_15, CType(15, Short))
        _Line1_15.Location = New System.Drawing.Point(8, 208)
        _Line1_15.Name = "_Line1_15"
        _Line1_15.Size = New System.Drawing.Size(1, 248)
        _Line1_15.TabIndex = 176
        _Line1_7.BackColor = System.Drawing.SystemColors.WindowText
        Line1.SetIndex(_Line1_7, CType(7, Short))
        _Line1_7.Location = New System.Drawing.Point(8, 464)
        _Line1_7.Name = "_Line1_7"
        _Line1_7.Size = New System.Drawing.Size(896, 1)
        _Line1_7.TabIndex = 177
        _Line1_6.BackColor = System.Drawing.SystemColors.WindowText
        Line1.SetIndex(_Line1_6, CType(6, Short))
        _Line1_6.Location = New System.Drawing.Point(8, 208)
        _Line1_6.Name = "_Line1_6"
        _Line1_6.Size = New System.Drawing.Size(896, 1)
        _Line1_6.TabIndex = 178
        _Line1_37.BackColor = System.Drawing.SystemColors.WindowText
        Line1.SetIndex(_Line1_37, CType(37, Short))
        _Line1_37.Location = New System.Drawing.Point(8, 712)
        _Line1_37.Name = "_Line1_37"
        _Line1_37.Size = New System.Drawing.Size(896, 1)
        _Line1_37.TabIndex = 179
        _Line1_36.BackColor = System.Drawing.SystemColors.WindowText
        Line1.SetIndex(_Line1_36, CType(36, Short))
        _Line1_36.Location = New System.Drawing.Point(8, 456)
        _Line1_36.Name = "_Line1_36"
        _Line1_36.Size = New System.Drawing.Size(896, 1)
        _Line1_36.TabIndex = 180
        _Label7_17.AutoSize = True
        _Label7_17.BackColor = System.Drawing.SystemColors.InactiveBorder
        _Label7_17.Cursor = System.Windows.Forms.Cursors.Default
        _Label7_17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        _Label7_17.ForeColor = System.Drawing.SystemColors.ControlText
        Label7.SetIndex(_Label7_17, CType(17, Short))
        _Label7_17.Location = New System.Drawing.Point(816, 472)
        _Label7_17.Name = "_Label7_17"
        _Label7_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label7_17.Size = New System.Drawing.Size(71, 12)
        _Label7_17.TabIndex = 168
        _Label7_17.Text = "15号从设备"
        _Label7_16.AutoSize = True
        _Label7_16.BackColor = System.Drawing.SystemColors.InactiveBorder
        _Label7_16.Cursor = System.Windows.Forms.Cursors.Default
        _Label7_16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        _Label7_16.ForeColor = System.Drawing.SystemColors.ControlText
        Label7.SetIndex(_Label7_16, CType(16, Short))
        _Label7_16.Location = New System.Drawing.Point(720, 472)
        _Label7_16.Name = "_Label7_16"
        _Label7_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label7_16.Size = New System.Drawing.Size(71, 12)
        _Label7_16.TabIndex = 167
        _Label7_16.Text = "14号从设备"
        _Label7_15.AutoSize = True
        _Label7_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        _Label7_15.Cursor = System.Windows.Forms.Cursors.Default
        _Label7_15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        _Label7_15.ForeColor = System.Drawing.SystemColors.ControlText
        Label7.SetIndex(_Label7_15, CType(15, Short))
        _Label7_15.Location = New System.Drawing.Point(624, 472)
        _Label7_15.Name = "_Label7_15"
        _Label7_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label7_15.Size = New System.Drawing.Size(71, 12)
        _Label7_15.TabIndex = 166
        _Label7_15.Text = "13号从设备"
        _Label7_14.AutoSize = True
        _Label7_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        _Label7_14.Cursor = System.Windows.Forms.Cursors.Default
        _Label7_14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        _Label7_14.ForeColor = System.Drawing.SystemColors.ControlText
        Label7.SetIndex(_Label7_14, CType(14, Short))
        _Label7_14.Location = New System.Drawing.Point(528, 472)
        _Label7_14.Name = "_Label7_14"
        _Label7_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label7_14.Size = New System.Drawing.Size(71, 12)
        _Label7_14.TabIndex = 165
        _Label7_14.Text = "12号从设备"
        _Label7_13.AutoSize = True
        _Label7_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        _Label7_13.Cursor = System.Windows.Forms.Cursors.Default
        _Label7_13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        _Label7_13.ForeColor = System.Drawing.SystemColors.ControlText
        Label7.SetIndex(_Label7_13, CType(13, Short))
        _Label7_13.Location = New System.Drawing.Point(432, 472)
        _Label7_13.Name = "_Label7_13"
        _Label7_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label7_13.Size = New System.Drawing.Size(71, 12)
        _Label7_13.TabIndex = 164
        _Label7_13.Text = "11号从设备"
        _Label7_12.AutoSize = True
    End Sub
#End Region
End Class
