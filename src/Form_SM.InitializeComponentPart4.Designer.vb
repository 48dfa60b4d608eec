Option Strict Off
Option Explicit On
Partial Friend Class Form_SM
	Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._lb_sm_58.TabIndex = 119
        Me._lb_sm_58.Text = "SMD256"
        Me._lb_sm_57.AutoSize = True
        Me._lb_sm_57.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_57, CType(57, Short))
        Me._lb_sm_57.Location = New System.Drawing.Point(296, 448)
        Me._lb_sm_57.Name = "_lb_sm_57"
        Me._lb_sm_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_57.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_57.TabIndex = 117
        Me._lb_sm_57.Text = "SMD256"
        Me._lb_sm_56.AutoSize = True
        Me._lb_sm_56.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_56, CType(56, Short))
        Me._lb_sm_56.Location = New System.Drawing.Point(296, 424)
        Me._lb_sm_56.Name = "_lb_sm_56"
        Me._lb_sm_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_56.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_56.TabIndex = 115
        Me._lb_sm_56.Text = "SMD256"
        Me._lb_sm_55.AutoSize = True
        Me._lb_sm_55.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_55, CType(55, Short))
        Me._lb_sm_55.Location = New System.Drawing.Point(296, 400)
        Me._lb_sm_55.Name = "_lb_sm_55"
        Me._lb_sm_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_55.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_55.TabIndex = 113
        Me._lb_sm_55.Text = "SMD256"
        Me._lb_sm_54.AutoSize = True
        Me._lb_sm_54.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_54, CType(54, Short))
        Me._lb_sm_54.Location = New System.Drawing.Point(296, 376)
        Me._lb_sm_54.Name = "_lb_sm_54"
        Me._lb_sm_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_54.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_54.TabIndex = 111
        Me._lb_sm_54.Text = "SMD256"
        Me._lb_sm_53.AutoSize = True
        Me._lb_sm_53.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_53, CType(53, Short))
        Me._lb_sm_53.Location = New System.Drawing.Point(296, 352)
        Me._lb_sm_53.Name = "_lb_sm_53"
        Me._lb_sm_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_53.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_53.TabIndex = 109
        Me._lb_sm_53.Text = "SMD256"
        Me._lb_sm_52.AutoSize = True
        Me._lb_sm_52.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_52, CType(52, Short))
        Me._lb_sm_52.Location = New System.Drawing.Point(296, 328)
        Me._lb_sm_52.Name = "_lb_sm_52"
        Me._lb_sm_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_52.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_52.TabIndex = 107
        Me._lb_sm_52.Text = "SMD256"
        Me._lb_sm_51.AutoSize = True
        Me._lb_sm_51.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_51, CType(51, Short))
        Me._lb_sm_51.Location = New System.Drawing.Point(296, 304)
        Me._lb_sm_51.Name = "_lb_sm_51"
        Me._lb_sm_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_51.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_51.TabIndex = 105
        Me._lb_sm_51.Text = "SMD256"
        Me._lb_sm_50.AutoSize = True
        Me._lb_sm_50.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_50, CType(50, Short))
        Me._lb_sm_50.Location = New System.Drawing.Point(296, 280)
        Me._lb_sm_50.Name = "_lb_sm_50"
        Me._lb_sm_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_50.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_50.TabIndex = 103
        Me._lb_sm_50.Text = "SMD256"
        Me._lb_sm_49.AutoSize = True
        Me._lb_sm_49.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_49, CType(49, Short))
        Me._lb_sm_49.Location = New System.Drawing.Point(296, 256)
        Me._lb_sm_49.Name = "_lb_sm_49"
        Me._lb_sm_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_49.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_49.TabIndex = 101
        Me._lb_sm_49.Text = "SMD256"
        Me._lb_sm_48.AutoSize = True
        Me._lb_sm_48.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_48, CType(48, Short))
        Me._lb_sm_48.Location = New System.Drawing.Point(296, 232)
        Me._lb_sm_48.Name = "_lb_sm_48"
        Me._lb_sm_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_48.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_48.TabIndex = 99
        Me._lb_sm_48.Text = "SMD256"
        Me._lb_sm_47.AutoSize = True
        Me._lb_sm_47.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_47, CType(47, Short))
        Me._lb_sm_47.Location = New System.Drawing.Point(296, 208)
        Me._lb_sm_47.Name = "_lb_sm_47"
        Me._lb_sm_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_47.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_47.TabIndex = 97
        Me._lb_sm_47.Text = "SMD256"
        Me._lb_sm_46.AutoSize = True
        Me._lb_sm_46.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_46, CType(46, Short))
        Me._lb_sm_46.Location = New System.Drawing.Point(296, 184)
        Me._lb_sm_46.Name = "_lb_sm_46"
        Me._lb_sm_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_46.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_46.TabIndex = 95
        Me._lb_sm_46.Text = "SMD256"
        Me._lb_sm_45.AutoSize = True
        Me._lb_sm_45.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_45, CType(45, Short))
        Me._lb_sm_45.Location = New System.Drawing.Point(296, 160)
        Me._lb_sm_45.Name = "_lb_sm_45"
        Me._lb_sm_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_45.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_45.TabIndex = 93
        Me._lb_sm_45.Text = "SMD256"
        Me._lb_sm_44.AutoSize = True
        Me._lb_sm_44.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_44, CType(44, Short))
        Me._lb_sm_44.Location = New System.Drawing.Point(296, 136)
        Me._lb_sm_44.Name = "_lb_sm_44"
        Me._lb_sm_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_44.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_44.TabIndex = 91
        Me._lb_sm_44.Text = "SMD256"
        Me._lb_sm_43.AutoSize = True
        Me._lb_sm_43.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_43, CType(43, Short))
        Me._lb_sm_43.Location = New System.Drawing.Point(296, 112)
        Me._lb_sm_43.Name = "_lb_sm_43"
        Me._lb_sm_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_43.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_43.TabIndex = 89
        Me._lb_sm_43.Text = "SMD256"
        Me._lb_sm_42.AutoSize = True
        Me._lb_sm_42.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_42, CType(42, Short))
        Me._lb_sm_42.Location = New System.Drawing.Point(296, 88)
        Me._lb_sm_42.Name = "_lb_sm_42"
        Me._lb_sm_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_42.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_42.TabIndex = 87
        Me._lb_sm_42.Text = "SMD256"
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(144, 40)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 472)
        Me.Line1.TabIndex = 262
        Me._lb_sm_41.AutoSize = True
        Me._lb_sm_41.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_41, CType(41, Short))
        Me._lb_sm_41.Location = New System.Drawing.Point(296, 64)
        Me._lb_sm_41.Name = "_lb_sm_41"
        Me._lb_sm_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_41.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_41.TabIndex = 85
        Me._lb_sm_41.Text = "SMD256"
        Me._lb_sm_40.AutoSize = True
        Me._lb_sm_40.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_40, CType(40, Short))
        Me._lb_sm_40.Location = New System.Drawing.Point(296, 40)
        Me._lb_sm_40.Name = "_lb_sm_40"
        Me._lb_sm_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_40.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_40.TabIndex = 83
        Me._lb_sm_40.Text = "SMD256"
        Me._lb_sm_39.AutoSize = True
        Me._lb_sm_39.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_39, CType(39, Short))
        Me._lb_sm_39.Location = New System.Drawing.Point(152, 496)
        Me._lb_sm_39.Name = "_lb_sm_39"
        Me._lb_sm_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_39.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_39.TabIndex = 81
        Me._lb_sm_39.Text = "SMD256"
        Me._lb_sm_38.AutoSize = True
        Me._lb_sm_38.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_38, CType(38, Short))
        Me._lb_sm_38.Location = New System.Drawing.Point(152, 472)
        Me._lb_sm_38.Name = "_lb_sm_38"
        Me._lb_sm_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_38.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_38.TabIndex = 79
        Me._lb_sm_38.Text = "SMD256"
        Me._lb_sm_37.AutoSize = True
        Me._lb_sm_37.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_37, CType(37, Short))
        Me._lb_sm_37.Location = New System.Drawing.Point(152, 448)
        Me._lb_sm_37.Name = "_lb_sm_37"
        Me._lb_sm_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_37.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_37.TabIndex = 77
        Me._lb_sm_37.Text = "SMD256"
        Me._lb_sm_36.AutoSize = True
        Me._lb_sm_36.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_36, CType(36, Short))
        Me._lb_sm_36.Location = New System.Drawing.Point(152, 424)
        Me._lb_sm_36.Name = "_lb_sm_36"
        Me._lb_sm_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_36.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_36.TabIndex = 75
        Me._lb_sm_36.Text = "SMD256"
        Me._lb_sm_35.AutoSize = True
        Me._lb_sm_35.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_35, CType(35, Short))
        Me._lb_sm_35.Location = New System.Drawing.Point(152, 400)
        Me._lb_sm_35.Name = "_lb_sm_35"
        Me._lb_sm_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_35.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_35.TabIndex = 73
        Me._lb_sm_35.Text = "SMD256"
        Me._lb_sm_34.AutoSize = True
        Me._lb_sm_34.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_34, CType(34, Short))
        Me._lb_sm_34.Location = New System.Drawing.Point(152, 376)
        Me._lb_sm_34.Name = "_lb_sm_34"
        Me._lb_sm_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_34.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_34.TabIndex = 71
        Me._lb_sm_34.Text = "SMD256"
        Me._lb_sm_33.AutoSize = True
        Me._lb_sm_33.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_33, CType(33, Short))
        Me._lb_sm_33.Location = New System.Drawing.Point(152, 352)
        Me._lb_sm_33.Name = "_lb_sm_33"
        Me._lb_sm_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_33.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_33.TabIndex = 69
        Me._lb_sm_33.Text = "SMD256"
        Me._lb_sm_32.AutoSize = True
        Me._lb_sm_32.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_32, CType(32, Short))
        Me._lb_sm_32.Location = New System.Drawing.Point(152, 328)
        Me._lb_sm_32.Name = "_lb_sm_32"
        Me._lb_sm_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_32.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_32.TabIndex = 67
        Me._lb_sm_32.Text = "SMD256"
        Me._lb_sm_31.AutoSize = True
        Me._lb_sm_31.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_31, CType(31, Short))
        Me._lb_sm_31.Location = New System.Drawing.Point(152, 304)
        Me._lb_sm_31.Name = "_lb_sm_31"
        Me._lb_sm_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_31.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_31.TabIndex = 65
        Me._lb_sm_31.Text = "SMD256"
        Me._lb_sm_30.AutoSize = True
        Me._lb_sm_30.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_30, CType(30, Short))
        Me._lb_sm_30.Location = New System.Drawing.Point(152, 280)
        Me._lb_sm_30.Name = "_lb_sm_30"
        Me._lb_sm_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_30.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_30.TabIndex = 63
        Me._lb_sm_30.Text = "SMD256"
        Me._lb_sm_29.AutoSize = True
        Me._lb_sm_29.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_29, CType(29, Short))
        Me._lb_sm_29.Location = New System.Drawing.Point(152, 256)
        Me._lb_sm_29.Name = "_lb_sm_29"
        Me._lb_sm_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_29.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_29.TabIndex = 61
        Me._lb_sm_29.Text = "SMD256"
        Me._lb_sm_28.AutoSize = True
        Me._lb_sm_28.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_28, CType(28, Short))
        Me._lb_sm_28.Location = New System.Drawing.Point(152, 232)
        Me._lb_sm_28.Name = "_lb_sm_28"
        Me._lb_sm_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_28.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_28.TabIndex = 59
        Me._lb_sm_28.Text = "SMD256"
        Me._lb_sm_27.AutoSize = True
        Me._lb_sm_27.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_27, CType(27, Short))
        Me._lb_sm_27.Location = New System.Drawing.Point(152, 208)
        Me._lb_sm_27.Name = "_lb_sm_27"
        Me._lb_sm_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_27.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_27.TabIndex = 57
        Me._lb_sm_27.Text = "SMD256"
        Me._lb_sm_26.AutoSize = True
        Me._lb_sm_26.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_26, CType(26, Short))
        Me._lb_sm_26.Location = New System.Drawing.Point(152, 184)
        Me._lb_sm_26.Name = "_lb_sm_26"
        Me._lb_sm_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_26.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_26.TabIndex = 55
        Me._lb_sm_26.Text = "SMD256"
        Me._lb_sm_25.AutoSize = True
        Me._lb_sm_25.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_25, CType(25, Short))
        Me._lb_sm_25.Location = New System.Drawing.Point(152, 160)
        Me._lb_sm_25.Name = "_lb_sm_25"
        Me._lb_sm_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_25.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_25.TabIndex = 53
        Me._lb_sm_25.Text = "SMD256"
        Me._lb_sm_24.AutoSize = True
        Me._lb_sm_24.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_24, CType(24, Short))
        Me._lb_sm_24.Location = New System.Drawing.Point(152, 136)
        Me._lb_sm_24.Name = "_lb_sm_24"
        Me._lb_sm_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_24.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_24.TabIndex = 51
        Me._lb_sm_24.Text = "SMD256"
        Me._lb_sm_23.AutoSize = True
        Me._lb_sm_23.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_23, CType(23, Short))
        Me._lb_sm_23.Location = New System.Drawing.Point(152, 112)
        Me._lb_sm_23.Name = "_lb_sm_23"
        Me._lb_sm_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_23.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_23.TabIndex = 49
        Me._lb_sm_23.Text = "SMD256"
        Me._lb_sm_22.AutoSize = True
        Me._lb_sm_22.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_22, CType(22, Short))
        Me._lb_sm_22.Location = New System.Drawing.Point(152, 88)
        Me._lb_sm_22.Name = "_lb_sm_22"
        Me._lb_sm_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_22.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_22.TabIndex = 47
        Me._lb_sm_22.Text = "SMD256"
        Me._lb_sm_21.AutoSize = True
        Me._lb_sm_21.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_21, CType(21, Short))
        Me._lb_sm_21.Location = New System.Drawing.Point(152, 64)
        Me._lb_sm_21.Name = "_lb_sm_21"
        Me._lb_sm_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_21.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_21.TabIndex = 45
        Me._lb_sm_21.Text = "SMD256"
        Me._lb_sm_20.AutoSize = True
        Me._lb_sm_20.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_20, CType(20, Short))
        Me._lb_sm_20.Location = New System.Drawing.Point(152, 40)
        Me._lb_sm_20.Name = "_lb_sm_20"
        Me._lb_sm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_20.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_20.TabIndex = 43
        Me._lb_sm_20.Text = "SMD256"
        Me._lb_sm_19.AutoSize = True
        Me._lb_sm_19.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_19, CType(19, Short))
        Me._lb_sm_19.Location = New System.Drawing.Point(8, 496)
        Me._lb_sm_19.Name = "_lb_sm_19"
        Me._lb_sm_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_19.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_19.TabIndex = 41
        Me._lb_sm_19.Text = "SMD256"
        Me._lb_sm_18.AutoSize = True
        Me._lb_sm_18.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_18, CType(18, Short))
        Me._lb_sm_18.Location = New System.Drawing.Point(8, 472)
        Me._lb_sm_18.Name = "_lb_sm_18"
        Me._lb_sm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_18.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_18.TabIndex = 39
        Me._lb_sm_18.Text = "SMD256"
        Me._lb_sm_17.AutoSize = True
        Me._lb_sm_17.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_17, CType(17, Short))
        Me._lb_sm_17.Location = New System.Drawing.Point(8, 448)
        Me._lb_sm_17.Name = "_lb_sm_17"
        Me._lb_sm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_17.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_17.TabIndex = 37
        Me._lb_sm_17.Text = "SMD256"
        Me._lb_sm_16.AutoSize = True
        Me._lb_sm_16.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_16, CType(16, Short))
        Me._lb_sm_16.Location = New System.Drawing.Point(8, 424)
        Me._lb_sm_16.Name = "_lb_sm_16"
        Me._lb_sm_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_16.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_16.TabIndex = 35
        Me._lb_sm_16.Text = "SMD256"
        Me._lb_sm_15.AutoSize = True
        Me._lb_sm_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_15, CType(15, Short))
        Me._lb_sm_15.Location = New System.Drawing.Point(8, 400)
        Me._lb_sm_15.Name = "_lb_sm_15"
        Me._lb_sm_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_15.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_15.TabIndex = 30
        Me._lb_sm_15.Text = "SMD256"
        Me._lb_sm_14.AutoSize = True
        Me._lb_sm_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_14, CType(14, Short))
        Me._lb_sm_14.Location = New System.Drawing.Point(8, 376)
        Me._lb_sm_14.Name = "_lb_sm_14"
        Me._lb_sm_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_14.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_14.TabIndex = 28
        Me._lb_sm_14.Text = "SMD256"
        Me._lb_sm_13.AutoSize = True
        Me._lb_sm_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_13, CType(13, Short))
        Me._lb_sm_13.Location = New System.Drawing.Point(8, 352)
        Me._lb_sm_13.Name = "_lb_sm_13"
        Me._lb_sm_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_13.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_13.TabIndex = 26
        Me._lb_sm_13.Text = "SMD256"
        Me._lb_sm_12.AutoSize = True
        Me._lb_sm_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_12, CType(12, Short))
        Me._lb_sm_12.Location = New System.Drawing.Point(8, 328)
        Me._lb_sm_12.Name = "_lb_sm_12"
        Me._lb_sm_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_12.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_12.TabIndex = 24
        Me._lb_sm_12.Text = "SMD256"
        Me._lb_sm_11.AutoSize = True
        Me._lb_sm_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_11, CType(11, Short))
        Me._lb_sm_11.Location = New System.Drawing.Point(8, 304)
        Me._lb_sm_11.Name = "_lb_sm_11"
        Me._lb_sm_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_11.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_11.TabIndex = 22
        Me._lb_sm_11.Text = "SMD256"
        Me._lb_sm_10.AutoSize = True
        Me._lb_sm_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_10, CType(10, Short))
        Me._lb_sm_10.Location = New System.Drawing.Point(8, 280)
        Me._lb_sm_10.Name = "_lb_sm_10"
        Me._lb_sm_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_10.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_10.TabIndex = 20
        Me._lb_sm_10.Text = "SMD256"
        Me._lb_sm_9.AutoSize = True
        Me._lb_sm_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_9, CType(9, Short))
        Me._lb_sm_9.Location = New System.Drawing.Point(8, 256)
        Me._lb_sm_9.Name = "_lb_sm_9"
        Me._lb_sm_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_9.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_9.TabIndex = 18
        Me._lb_sm_9.Text = "SMD256"
        Me._lb_sm_8.AutoSize = True
        Me._lb_sm_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_8, CType(8, Short))
        Me._lb_sm_8.Location = New System.Drawing.Point(8, 232)
        Me._lb_sm_8.Name = "_lb_sm_8"
        Me._lb_sm_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_8.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_8.TabIndex = 16
        Me._lb_sm_8.Text = "SMD256"
        Me._lb_sm_7.AutoSize = True
        Me._lb_sm_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_7, CType(7, Short))
        Me._lb_sm_7.Location = New System.Drawing.Point(8, 208)
        Me._lb_sm_7.Name = "_lb_sm_7"
        Me._lb_sm_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_7.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_7.TabIndex = 14
        Me._lb_sm_7.Text = "SMD256"
        Me._lb_sm_6.AutoSize = True
        Me._lb_sm_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_6, CType(6, Short))
        Me._lb_sm_6.Location = New System.Drawing.Point(8, 184)
        Me._lb_sm_6.Name = "_lb_sm_6"
        Me._lb_sm_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_6.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_6.TabIndex = 12
        Me._lb_sm_6.Text = "SMD256"
        Me._lb_sm_5.AutoSize = True
        Me._lb_sm_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_5, CType(5, Short))
        Me._lb_sm_5.Location = New System.Drawing.Point(8, 160)
        Me._lb_sm_5.Name = "_lb_sm_5"
        Me._lb_sm_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_5.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_5.TabIndex = 10
        Me._lb_sm_5.Text = "SMD256"
        Me._lb_sm_4.AutoSize = True
        Me._lb_sm_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_4, CType(4, Short))
        Me._lb_sm_4.Location = New System.Drawing.Point(8, 136)
        Me._lb_sm_4.Name = "_lb_sm_4"
        Me._lb_sm_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_4.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_4.TabIndex = 8
        Me._lb_sm_4.Text = "SMD256"
        Me._lb_sm_3.AutoSize = True
        Me._lb_sm_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_3, CType(3, Short))
        Me._lb_sm_3.Location = New System.Drawing.Point(8, 112)
        Me._lb_sm_3.Name = "_lb_sm_3"
        Me._lb_sm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_3.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_3.TabIndex = 6
        Me._lb_sm_3.Text = "SMD256"
        Me._lb_sm_2.AutoSize = True
        Me._lb_sm_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_2, CType(2, Short))
        Me._lb_sm_2.Location = New System.Drawing.Point(8, 88)
        Me._lb_sm_2.Name = "_lb_sm_2"
        Me._lb_sm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_2.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_2.TabIndex = 4
        Me._lb_sm_2.Text = "SMD256"
        Me._lb_sm_1.AutoSize = True
        Me._lb_sm_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_1, CType(1, Short))
        Me._lb_sm_1.Location = New System.Drawing.Point(8, 64)
        Me._lb_sm_1.Name = "_lb_sm_1"
        Me._lb_sm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_1.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_1.TabIndex = 2
        Me._lb_sm_1.Text = "SMD256"
        Me._lb_sm_0.AutoSize = True
        Me._lb_sm_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._lb_sm_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lb_sm_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lb_sm.SetIndex(Me._lb_sm_0, CType(0, Short))
        Me._lb_sm_0.Location = New System.Drawing.Point(8, 40)
        Me._lb_sm_0.Name = "_lb_sm_0"
        Me._lb_sm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lb_sm_0.Size = New System.Drawing.Size(41, 12)
        Me._lb_sm_0.TabIndex = 0
        Me._lb_sm_0.Text = "SMD256"
        Me.Button1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(192, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(73, 25)
        Me.Button1.TabIndex = 263
        Me.Button1.Text = "全部清0"
        Me.Button1.UseVisualStyleBackColor = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(1008, 519)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me._txt_sm_127)
        Me.Controls.Add(Me._txt_sm_126)
        Me.Controls.Add(Me._txt_sm_125)
        Me.Controls.Add(Me._txt_sm_124)
        Me.Controls.Add(Me._txt_sm_123)
        Me.Controls.Add(Me._txt_sm_122)
        Me.Controls.Add(Me._txt_sm_121)
        Me.Controls.Add(Me._txt_sm_120)
        Me.Controls.Add(Me._txt_sm_119)
        Me.Controls.Add(Me._txt_sm_118)
        Me.Controls.Add(Me._txt_sm_117)
        Me.Controls.Add(Me._txt_sm_116)
        Me.Controls.Add(Me._txt_sm_115)
        Me.Controls.Add(Me._txt_sm_114)
        Me.Controls.Add(Me._txt_sm_113)
        Me.Controls.Add(Me._txt_sm_112)
        Me.Controls.Add(Me._txt_sm_111)
        Me.Controls.Add(Me._txt_sm_110)
        Me.Controls.Add(Me._txt_sm_109)
        Me.Controls.Add(Me._txt_sm_108)
        Me.Controls.Add(Me._txt_sm_107)
        Me.Controls.Add(Me._txt_sm_106)
        Me.Controls.Add(Me._txt_sm_105)
        Me.Controls.Add(Me._txt_sm_104)
        Me.Controls.Add(Me._txt_sm_103)
        Me.Controls.Add(Me._txt_sm_102)
        Me.Controls.Add(Me._txt_sm_101)
        Me.Controls.Add(Me._txt_sm_100)
        Me.Controls.Add(Me._txt_sm_99)
        Me.Controls.Add(Me._txt_sm_98)
        Me.Controls.Add(Me._txt_sm_97)
        Me.Controls.Add(Me._txt_sm_96)
        Me.Controls.Add(Me._txt_sm_95)
        Me.Controls.Add(Me._txt_sm_94)
        Me.Controls.Add(Me._txt_sm_93)
        Me.Controls.Add(Me._txt_sm_92)
        Me.Controls.Add(Me._txt_sm_91)
        Me.Controls.Add(Me._txt_sm_90)
        Me.Controls.Add(Me._txt_sm_89)
        Me.Controls.Add(Me._txt_sm_88)
        Me.Controls.Add(Me._txt_sm_87)
        Me.Controls.Add(Me._txt_sm_86)
        Me.Controls.Add(Me._txt_sm_85)
        Me.Controls.Add(Me._txt_sm_84)
        Me.Controls.Add(Me._txt_sm_83)
        Me.Controls.Add(Me._txt_sm_82)
        Me.Controls.Add(Me._txt_sm_81)
        Me.Controls.Add(Me._txt_sm_80)
        Me.Controls.Add(Me._txt_sm_79)
        Me.Controls.Add(Me._txt_sm_78)
        Me.Controls.Add(Me._txt_sm_77)
        Me.Controls.Add(Me._txt_sm_76)
        Me.Controls.Add(Me._txt_sm_75)
        Me.Controls.Add(Me._txt_sm_74)
        Me.Controls.Add(Me._txt_sm_73)
        Me.Controls.Add(Me._txt_sm_72)
        Me.Controls.Add(Me._txt_sm_71)
        Me.Controls.Add(Me._txt_sm_70)
        Me.Controls.Add(Me._txt_sm_69)
        Me.Controls.Add(Me._txt_sm_68)
        Me.Controls.Add(Me._txt_sm_67)
        Me.Controls.Add(Me._txt_sm_66)
        Me.Controls.Add(Me._txt_sm_65)
        Me.Controls.Add(Me._txt_sm_64)
        Me.Controls.Add(Me._txt_sm_63)
        Me.Controls.Add(Me._txt_sm_62)
        Me.Controls.Add(Me._txt_sm_61)

    End Sub
#End Region 
End Class
