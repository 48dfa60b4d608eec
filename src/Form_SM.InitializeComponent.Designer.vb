Partial Class Form_SM
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._txt_sm_127 = New System.Windows.Forms.TextBox
        Me._txt_sm_126 = New System.Windows.Forms.TextBox
        Me._txt_sm_125 = New System.Windows.Forms.TextBox
        Me._txt_sm_124 = New System.Windows.Forms.TextBox
        Me._txt_sm_123 = New System.Windows.Forms.TextBox
        Me._txt_sm_122 = New System.Windows.Forms.TextBox
        Me._txt_sm_121 = New System.Windows.Forms.TextBox
        Me._txt_sm_120 = New System.Windows.Forms.TextBox
        Me._txt_sm_119 = New System.Windows.Forms.TextBox
        Me._txt_sm_118 = New System.Windows.Forms.TextBox
        Me._txt_sm_117 = New System.Windows.Forms.TextBox
        Me._txt_sm_116 = New System.Windows.Forms.TextBox
        Me._txt_sm_115 = New System.Windows.Forms.TextBox
        Me._txt_sm_114 = New System.Windows.Forms.TextBox
        Me._txt_sm_113 = New System.Windows.Forms.TextBox
        Me._txt_sm_112 = New System.Windows.Forms.TextBox
        Me._txt_sm_111 = New System.Windows.Forms.TextBox
        Me._txt_sm_110 = New System.Windows.Forms.TextBox
        Me._txt_sm_109 = New System.Windows.Forms.TextBox
        Me._txt_sm_108 = New System.Windows.Forms.TextBox
        Me._txt_sm_107 = New System.Windows.Forms.TextBox
        Me._txt_sm_106 = New System.Windows.Forms.TextBox
        Me._txt_sm_105 = New System.Windows.Forms.TextBox
        Me._txt_sm_104 = New System.Windows.Forms.TextBox
        Me._txt_sm_103 = New System.Windows.Forms.TextBox
        Me._txt_sm_102 = New System.Windows.Forms.TextBox
        Me._txt_sm_101 = New System.Windows.Forms.TextBox
        Me._txt_sm_100 = New System.Windows.Forms.TextBox
        Me._txt_sm_99 = New System.Windows.Forms.TextBox
        Me._txt_sm_98 = New System.Windows.Forms.TextBox
        Me._txt_sm_97 = New System.Windows.Forms.TextBox
        Me._txt_sm_96 = New System.Windows.Forms.TextBox
        Me._txt_sm_95 = New System.Windows.Forms.TextBox
        Me._txt_sm_94 = New System.Windows.Forms.TextBox
        Me._txt_sm_93 = New System.Windows.Forms.TextBox
        Me._txt_sm_92 = New System.Windows.Forms.TextBox
        Me._txt_sm_91 = New System.Windows.Forms.TextBox
        Me._txt_sm_90 = New System.Windows.Forms.TextBox
        Me._txt_sm_89 = New System.Windows.Forms.TextBox
        Me._txt_sm_88 = New System.Windows.Forms.TextBox
        Me._txt_sm_87 = New System.Windows.Forms.TextBox
        Me._txt_sm_86 = New System.Windows.Forms.TextBox
        Me._txt_sm_85 = New System.Windows.Forms.TextBox
        Me._txt_sm_84 = New System.Windows.Forms.TextBox
        Me._txt_sm_83 = New System.Windows.Forms.TextBox
        Me._txt_sm_82 = New System.Windows.Forms.TextBox
        Me._txt_sm_81 = New System.Windows.Forms.TextBox
        Me._txt_sm_80 = New System.Windows.Forms.TextBox
        Me._txt_sm_79 = New System.Windows.Forms.TextBox
        Me._txt_sm_78 = New System.Windows.Forms.TextBox
        Me._txt_sm_77 = New System.Windows.Forms.TextBox
        Me._txt_sm_76 = New System.Windows.Forms.TextBox
        Me._txt_sm_75 = New System.Windows.Forms.TextBox
        Me._txt_sm_74 = New System.Windows.Forms.TextBox
        Me._txt_sm_73 = New System.Windows.Forms.TextBox
        Me._txt_sm_72 = New System.Windows.Forms.TextBox
        Me._txt_sm_71 = New System.Windows.Forms.TextBox
        Me._txt_sm_70 = New System.Windows.Forms.TextBox
        Me._txt_sm_69 = New System.Windows.Forms.TextBox
        Me._txt_sm_68 = New System.Windows.Forms.TextBox
        Me._txt_sm_67 = New System.Windows.Forms.TextBox
        Me._txt_sm_66 = New System.Windows.Forms.TextBox
        Me._txt_sm_65 = New System.Windows.Forms.TextBox
        Me._txt_sm_64 = New System.Windows.Forms.TextBox
        Me._txt_sm_63 = New System.Windows.Forms.TextBox
        Me._txt_sm_62 = New System.Windows.Forms.TextBox
        Me._txt_sm_61 = New System.Windows.Forms.TextBox
        Me._txt_sm_60 = New System.Windows.Forms.TextBox
        Me._txt_sm_59 = New System.Windows.Forms.TextBox
        Me._txt_sm_58 = New System.Windows.Forms.TextBox
        Me._txt_sm_57 = New System.Windows.Forms.TextBox
        Me._txt_sm_56 = New System.Windows.Forms.TextBox
        Me._txt_sm_55 = New System.Windows.Forms.TextBox
        Me._txt_sm_54 = New System.Windows.Forms.TextBox
        Me._txt_sm_53 = New System.Windows.Forms.TextBox
        Me._txt_sm_52 = New System.Windows.Forms.TextBox
        Me._txt_sm_51 = New System.Windows.Forms.TextBox
        Me._txt_sm_50 = New System.Windows.Forms.TextBox
        Me._txt_sm_49 = New System.Windows.Forms.TextBox
        Me._txt_sm_48 = New System.Windows.Forms.TextBox
        Me._txt_sm_47 = New System.Windows.Forms.TextBox
        Me._txt_sm_46 = New System.Windows.Forms.TextBox
        Me._txt_sm_45 = New System.Windows.Forms.TextBox
        Me._txt_sm_44 = New System.Windows.Forms.TextBox
        Me._txt_sm_43 = New System.Windows.Forms.TextBox
        Me._txt_sm_42 = New System.Windows.Forms.TextBox
        Me._txt_sm_41 = New System.Windows.Forms.TextBox
        Me._txt_sm_40 = New System.Windows.Forms.TextBox
        Me._txt_sm_39 = New System.Windows.Forms.TextBox
        Me._txt_sm_38 = New System.Windows.Forms.TextBox
        Me._txt_sm_37 = New System.Windows.Forms.TextBox
        Me._txt_sm_36 = New System.Windows.Forms.TextBox
        Me._txt_sm_35 = New System.Windows.Forms.TextBox
        Me._txt_sm_34 = New System.Windows.Forms.TextBox
        Me._txt_sm_33 = New System.Windows.Forms.TextBox
        Me._txt_sm_32 = New System.Windows.Forms.TextBox
        Me._txt_sm_31 = New System.Windows.Forms.TextBox
        Me._txt_sm_30 = New System.Windows.Forms.TextBox
        Me._txt_sm_29 = New System.Windows.Forms.TextBox
        Me._txt_sm_28 = New System.Windows.Forms.TextBox
        Me._txt_sm_27 = New System.Windows.Forms.TextBox
        Me._txt_sm_26 = New System.Windows.Forms.TextBox
        Me._txt_sm_25 = New System.Windows.Forms.TextBox
        Me._txt_sm_24 = New System.Windows.Forms.TextBox
        Me._txt_sm_23 = New System.Windows.Forms.TextBox
        Me._txt_sm_22 = New System.Windows.Forms.TextBox
        Me._txt_sm_21 = New System.Windows.Forms.TextBox
        Me._txt_sm_20 = New System.Windows.Forms.TextBox
        Me._txt_sm_19 = New System.Windows.Forms.TextBox
        Me._txt_sm_18 = New System.Windows.Forms.TextBox
        Me._txt_sm_17 = New System.Windows.Forms.TextBox
        Me._txt_sm_16 = New System.Windows.Forms.TextBox
        Me.bt_writeSM = New System.Windows.Forms.Button
        Me.bt_readSM = New System.Windows.Forms.Button
        Me._txt_sm_15 = New System.Windows.Forms.TextBox
        Me._txt_sm_14 = New System.Windows.Forms.TextBox
        Me._txt_sm_13 = New System.Windows.Forms.TextBox
        Me._txt_sm_12 = New System.Windows.Forms.TextBox
        Me._txt_sm_11 = New System.Windows.Forms.TextBox
        Me._txt_sm_10 = New System.Windows.Forms.TextBox
        Me._txt_sm_9 = New System.Windows.Forms.TextBox
        Me._txt_sm_8 = New System.Windows.Forms.TextBox
        Me._txt_sm_7 = New System.Windows.Forms.TextBox
        Me._txt_sm_6 = New System.Windows.Forms.TextBox
        Me._txt_sm_5 = New System.Windows.Forms.TextBox
        Me._txt_sm_4 = New System.Windows.Forms.TextBox
        Me._txt_sm_3 = New System.Windows.Forms.TextBox
        Me._txt_sm_2 = New System.Windows.Forms.TextBox
        Me._txt_sm_1 = New System.Windows.Forms.TextBox
        Me._txt_sm_0 = New System.Windows.Forms.TextBox
        Me.Line6 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me._lb_sm_127 = New System.Windows.Forms.Label
        Me._lb_sm_126 = New System.Windows.Forms.Label
        Me._lb_sm_125 = New System.Windows.Forms.Label
        Me._lb_sm_124 = New System.Windows.Forms.Label
        Me._lb_sm_123 = New System.Windows.Forms.Label
        Me._lb_sm_122 = New System.Windows.Forms.Label
        Me._lb_sm_121 = New System.Windows.Forms.Label
        Me._lb_sm_120 = New System.Windows.Forms.Label
        Me._lb_sm_119 = New System.Windows.Forms.Label
        Me._lb_sm_118 = New System.Windows.Forms.Label
        Me._lb_sm_117 = New System.Windows.Forms.Label
        Me._lb_sm_116 = New System.Windows.Forms.Label
        Me._lb_sm_115 = New System.Windows.Forms.Label
        Me._lb_sm_114 = New System.Windows.Forms.Label
        Me._lb_sm_113 = New System.Windows.Forms.Label
        Me._lb_sm_112 = New System.Windows.Forms.Label
        Me._lb_sm_111 = New System.Windows.Forms.Label
        Me._lb_sm_110 = New System.Windows.Forms.Label
        Me._lb_sm_109 = New System.Windows.Forms.Label
        Me._lb_sm_108 = New System.Windows.Forms.Label
        Me._lb_sm_107 = New System.Windows.Forms.Label
        Me._lb_sm_106 = New System.Windows.Forms.Label
        Me._lb_sm_105 = New System.Windows.Forms.Label
        Me._lb_sm_104 = New System.Windows.Forms.Label
        Me._lb_sm_103 = New System.Windows.Forms.Label
        Me._lb_sm_102 = New System.Windows.Forms.Label
        Me._lb_sm_101 = New System.Windows.Forms.Label
        Me._lb_sm_100 = New System.Windows.Forms.Label
        Me._lb_sm_99 = New System.Windows.Forms.Label
        Me._lb_sm_98 = New System.Windows.Forms.Label
        Me._lb_sm_97 = New System.Windows.Forms.Label
        Me._lb_sm_96 = New System.Windows.Forms.Label
        Me._lb_sm_95 = New System.Windows.Forms.Label
        Me._lb_sm_94 = New System.Windows.Forms.Label
        Me._lb_sm_93 = New System.Windows.Forms.Label
        Me._lb_sm_92 = New System.Windows.Forms.Label
        Me._lb_sm_91 = New System.Windows.Forms.Label
        Me._lb_sm_90 = New System.Windows.Forms.Label
        Me._lb_sm_89 = New System.Windows.Forms.Label
        Me._lb_sm_88 = New System.Windows.Forms.Label
        Me._lb_sm_87 = New System.Windows.Forms.Label
        Me._lb_sm_86 = New System.Windows.Forms.Label
        Me._lb_sm_85 = New System.Windows.Forms.Label
        Me._lb_sm_84 = New System.Windows.Forms.Label
        Me._lb_sm_83 = New System.Windows.Forms.Label
        Me._lb_sm_82 = New System.Windows.Forms.Label
        Me._lb_sm_81 = New System.Windows.Forms.Label
        Me._lb_sm_80 = New System.Windows.Forms.Label
        Me._lb_sm_79 = New System.Windows.Forms.Label
        Me._lb_sm_78 = New System.Windows.Forms.Label
        Me._lb_sm_77 = New System.Windows.Forms.Label
        Me._lb_sm_76 = New System.Windows.Forms.Label
        Me._lb_sm_75 = New System.Windows.Forms.Label
        Me._lb_sm_74 = New System.Windows.Forms.Label
        Me._lb_sm_73 = New System.Windows.Forms.Label
        Me._lb_sm_72 = New System.Windows.Forms.Label
        Me._lb_sm_71 = New System.Windows.Forms.Label
        Me._lb_sm_70 = New System.Windows.Forms.Label
        Me._lb_sm_69 = New System.Windows.Forms.Label
        Me._lb_sm_68 = New System.Windows.Forms.Label
        Me._lb_sm_67 = New System.Windows.Forms.Label
        Me._lb_sm_66 = New System.Windows.Forms.Label
        Me._lb_sm_65 = New System.Windows.Forms.Label
        Me._lb_sm_64 = New System.Windows.Forms.Label
        Me._lb_sm_63 = New System.Windows.Forms.Label
        Me._lb_sm_62 = New System.Windows.Forms.Label
        Me._lb_sm_61 = New System.Windows.Forms.Label
        Me._lb_sm_60 = New System.Windows.Forms.Label
        Me._lb_sm_59 = New System.Windows.Forms.Label
        Me._lb_sm_58 = New System.Windows.Forms.Label
        Me._lb_sm_57 = New System.Windows.Forms.Label
        Me._lb_sm_56 = New System.Windows.Forms.Label
        Me._lb_sm_55 = New System.Windows.Forms.Label
        Me._lb_sm_54 = New System.Windows.Forms.Label
        Me._lb_sm_53 = New System.Windows.Forms.Label
        Me._lb_sm_52 = New System.Windows.Forms.Label
        Me._lb_sm_51 = New System.Windows.Forms.Label
        Me._lb_sm_50 = New System.Windows.Forms.Label
        Me._lb_sm_49 = New System.Windows.Forms.Label
        Me._lb_sm_48 = New System.Windows.Forms.Label
        Me._lb_sm_47 = New System.Windows.Forms.Label
        Me._lb_sm_46 = New System.Windows.Forms.Label
        Me._lb_sm_45 = New System.Windows.Forms.Label
        Me._lb_sm_44 = New System.Windows.Forms.Label
        Me._lb_sm_43 = New System.Windows.Forms.Label
        Me._lb_sm_42 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._lb_sm_41 = New System.Windows.Forms.Label
        Me._lb_sm_40 = New System.Windows.Forms.Label
        Me._lb_sm_39 = New System.Windows.Forms.Label
        Me._lb_sm_38 = New System.Windows.Forms.Label
        Me._lb_sm_37 = New System.Windows.Forms.Label
        Me._lb_sm_36 = New System.Windows.Forms.Label
        Me._lb_sm_35 = New System.Windows.Forms.Label
        Me._lb_sm_34 = New System.Windows.Forms.Label
        Me._lb_sm_33 = New System.Windows.Forms.Label
        Me._lb_sm_32 = New System.Windows.Forms.Label
        Me._lb_sm_31 = New System.Windows.Forms.Label
        Me._lb_sm_30 = New System.Windows.Forms.Label
        Me._lb_sm_29 = New System.Windows.Forms.Label
        Me._lb_sm_28 = New System.Windows.Forms.Label
        Me._lb_sm_27 = New System.Windows.Forms.Label
        Me._lb_sm_26 = New System.Windows.Forms.Label
        Me._lb_sm_25 = New System.Windows.Forms.Label
        Me._lb_sm_24 = New System.Windows.Forms.Label
        Me._lb_sm_23 = New System.Windows.Forms.Label
        Me._lb_sm_22 = New System.Windows.Forms.Label
        Me._lb_sm_21 = New System.Windows.Forms.Label
        Me._lb_sm_20 = New System.Windows.Forms.Label
        Me._lb_sm_19 = New System.Windows.Forms.Label
        Me._lb_sm_18 = New System.Windows.Forms.Label
        Me._lb_sm_17 = New System.Windows.Forms.Label
        Me._lb_sm_16 = New System.Windows.Forms.Label
        Me._lb_sm_15 = New System.Windows.Forms.Label
        Me._lb_sm_14 = New System.Windows.Forms.Label
        Me._lb_sm_13 = New System.Windows.Forms.Label
        Me._lb_sm_12 = New System.Windows.Forms.Label
        Me._lb_sm_11 = New System.Windows.Forms.Label
        Me._lb_sm_10 = New System.Windows.Forms.Label
        Me._lb_sm_9 = New System.Windows.Forms.Label
        Me._lb_sm_8 = New System.Windows.Forms.Label
        Me._lb_sm_7 = New System.Windows.Forms.Label
        Me._lb_sm_6 = New System.Windows.Forms.Label
        Me._lb_sm_5 = New System.Windows.Forms.Label
        Me._lb_sm_4 = New System.Windows.Forms.Label
        Me._lb_sm_3 = New System.Windows.Forms.Label
        Me._lb_sm_2 = New System.Windows.Forms.Label
        Me._lb_sm_1 = New System.Windows.Forms.Label
        Me._lb_sm_0 = New System.Windows.Forms.Label
        Me.lb_sm = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txt_sm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.lb_sm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_sm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_txt_sm_127
        '
        Me._txt_sm_127.AcceptsReturn = True
        Me._txt_sm_127.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_127.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_127, CType(127, Short))
        Me._txt_sm_127.Location = New System.Drawing.Point(912, 208)
        Me._txt_sm_127.MaxLength = 0
        Me._txt_sm_127.Name = "_txt_sm_127"
        Me._txt_sm_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_127.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_127.TabIndex = 256
        Me._txt_sm_127.Text = "Text1"
        '
        '_txt_sm_126
        '
        Me._txt_sm_126.AcceptsReturn = True
        Me._txt_sm_126.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_126, CType(126, Short))
        Me._txt_sm_126.Location = New System.Drawing.Point(912, 184)
        Me._txt_sm_126.MaxLength = 0
        Me._txt_sm_126.Name = "_txt_sm_126"
        Me._txt_sm_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_126.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_126.TabIndex = 254
        Me._txt_sm_126.Text = "Text1"
        '
        '_txt_sm_125
        '
        Me._txt_sm_125.AcceptsReturn = True
        Me._txt_sm_125.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_125.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_125, CType(125, Short))
        Me._txt_sm_125.Location = New System.Drawing.Point(912, 160)
        Me._txt_sm_125.MaxLength = 0
        Me._txt_sm_125.Name = "_txt_sm_125"
        Me._txt_sm_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_125.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_125.TabIndex = 252
        Me._txt_sm_125.Text = "Text1"
        '
        '_txt_sm_124
        '
        Me._txt_sm_124.AcceptsReturn = True
        Me._txt_sm_124.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_124.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_124, CType(124, Short))
        Me._txt_sm_124.Location = New System.Drawing.Point(912, 136)
        Me._txt_sm_124.MaxLength = 0
        Me._txt_sm_124.Name = "_txt_sm_124"
        Me._txt_sm_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_124.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_124.TabIndex = 250
        Me._txt_sm_124.Text = "Text1"
        '
        '_txt_sm_123
        '
        Me._txt_sm_123.AcceptsReturn = True
        Me._txt_sm_123.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_123.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_123.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_123, CType(123, Short))
        Me._txt_sm_123.Location = New System.Drawing.Point(912, 112)
        Me._txt_sm_123.MaxLength = 0
        Me._txt_sm_123.Name = "_txt_sm_123"
        Me._txt_sm_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_123.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_123.TabIndex = 248
        Me._txt_sm_123.Text = "Text1"
        '
        '_txt_sm_122
        '
        Me._txt_sm_122.AcceptsReturn = True
        Me._txt_sm_122.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_122.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_122, CType(122, Short))
        Me._txt_sm_122.Location = New System.Drawing.Point(912, 88)
        Me._txt_sm_122.MaxLength = 0
        Me._txt_sm_122.Name = "_txt_sm_122"
        Me._txt_sm_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_122.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_122.TabIndex = 246
        Me._txt_sm_122.Text = "Text1"
        '
        '_txt_sm_121
        '
        Me._txt_sm_121.AcceptsReturn = True
        Me._txt_sm_121.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_121.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_121, CType(121, Short))
        Me._txt_sm_121.Location = New System.Drawing.Point(912, 64)
        Me._txt_sm_121.MaxLength = 0
        Me._txt_sm_121.Name = "_txt_sm_121"
        Me._txt_sm_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_121.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_121.TabIndex = 244
        Me._txt_sm_121.Text = "Text1"
        '
        '_txt_sm_120
        '
        Me._txt_sm_120.AcceptsReturn = True
        Me._txt_sm_120.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_120.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_120, CType(120, Short))
        Me._txt_sm_120.Location = New System.Drawing.Point(912, 40)
        Me._txt_sm_120.MaxLength = 0
        Me._txt_sm_120.Name = "_txt_sm_120"
        Me._txt_sm_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_120.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_120.TabIndex = 242
        Me._txt_sm_120.Text = "Text1"
        '
        '_txt_sm_119
        '
        Me._txt_sm_119.AcceptsReturn = True
        Me._txt_sm_119.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_119.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_119.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_119, CType(119, Short))
        Me._txt_sm_119.Location = New System.Drawing.Point(768, 496)
        Me._txt_sm_119.MaxLength = 0
        Me._txt_sm_119.Name = "_txt_sm_119"
        Me._txt_sm_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_119.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_119.TabIndex = 240
        Me._txt_sm_119.Text = "Text1"
        '
        '_txt_sm_118
        '
        Me._txt_sm_118.AcceptsReturn = True
        Me._txt_sm_118.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_118, CType(118, Short))
        Me._txt_sm_118.Location = New System.Drawing.Point(768, 472)
        Me._txt_sm_118.MaxLength = 0
        Me._txt_sm_118.Name = "_txt_sm_118"
        Me._txt_sm_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_118.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_118.TabIndex = 238
        Me._txt_sm_118.Text = "Text1"
        '
        '_txt_sm_117
        '
        Me._txt_sm_117.AcceptsReturn = True
        Me._txt_sm_117.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_117.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_117, CType(117, Short))
        Me._txt_sm_117.Location = New System.Drawing.Point(768, 448)
        Me._txt_sm_117.MaxLength = 0
        Me._txt_sm_117.Name = "_txt_sm_117"
        Me._txt_sm_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_117.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_117.TabIndex = 236
        Me._txt_sm_117.Text = "Text1"
        '
        '_txt_sm_116
        '
        Me._txt_sm_116.AcceptsReturn = True
        Me._txt_sm_116.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_116, CType(116, Short))
        Me._txt_sm_116.Location = New System.Drawing.Point(768, 424)
        Me._txt_sm_116.MaxLength = 0
        Me._txt_sm_116.Name = "_txt_sm_116"
        Me._txt_sm_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_116.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_116.TabIndex = 234
        Me._txt_sm_116.Text = "Text1"
        '
        '_txt_sm_115
        '
        Me._txt_sm_115.AcceptsReturn = True
        Me._txt_sm_115.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_115.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_115, CType(115, Short))
        Me._txt_sm_115.Location = New System.Drawing.Point(768, 400)
        Me._txt_sm_115.MaxLength = 0
        Me._txt_sm_115.Name = "_txt_sm_115"
        Me._txt_sm_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_115.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_115.TabIndex = 232
        Me._txt_sm_115.Text = "Text1"
        '
        '_txt_sm_114
        '
        Me._txt_sm_114.AcceptsReturn = True
        Me._txt_sm_114.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_114.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_114, CType(114, Short))
        Me._txt_sm_114.Location = New System.Drawing.Point(768, 376)
        Me._txt_sm_114.MaxLength = 0
        Me._txt_sm_114.Name = "_txt_sm_114"
        Me._txt_sm_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_114.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_114.TabIndex = 230
        Me._txt_sm_114.Text = "Text1"
        '
        '_txt_sm_113
        '
        Me._txt_sm_113.AcceptsReturn = True
        Me._txt_sm_113.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_113, CType(113, Short))
        Me._txt_sm_113.Location = New System.Drawing.Point(768, 352)
        Me._txt_sm_113.MaxLength = 0
        Me._txt_sm_113.Name = "_txt_sm_113"
        Me._txt_sm_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_113.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_113.TabIndex = 228
        Me._txt_sm_113.Text = "Text1"
        '
        '_txt_sm_112
        '
        Me._txt_sm_112.AcceptsReturn = True
        Me._txt_sm_112.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_112, CType(112, Short))
        Me._txt_sm_112.Location = New System.Drawing.Point(768, 328)
        Me._txt_sm_112.MaxLength = 0
        Me._txt_sm_112.Name = "_txt_sm_112"
        Me._txt_sm_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_112.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_112.TabIndex = 226
        Me._txt_sm_112.Text = "Text1"
        '
        '_txt_sm_111
        '
        Me._txt_sm_111.AcceptsReturn = True
        Me._txt_sm_111.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_111, CType(111, Short))
        Me._txt_sm_111.Location = New System.Drawing.Point(768, 304)
        Me._txt_sm_111.MaxLength = 0
        Me._txt_sm_111.Name = "_txt_sm_111"
        Me._txt_sm_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_111.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_111.TabIndex = 224
        Me._txt_sm_111.Text = "Text1"
        '
        '_txt_sm_110
        '
        Me._txt_sm_110.AcceptsReturn = True
        Me._txt_sm_110.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_110, CType(110, Short))
        Me._txt_sm_110.Location = New System.Drawing.Point(768, 280)
        Me._txt_sm_110.MaxLength = 0
        Me._txt_sm_110.Name = "_txt_sm_110"
        Me._txt_sm_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_110.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_110.TabIndex = 222
        Me._txt_sm_110.Text = "Text1"
        '
        '_txt_sm_109
        '
        Me._txt_sm_109.AcceptsReturn = True
        Me._txt_sm_109.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_109.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_109, CType(109, Short))
        Me._txt_sm_109.Location = New System.Drawing.Point(768, 256)
        Me._txt_sm_109.MaxLength = 0
        Me._txt_sm_109.Name = "_txt_sm_109"
        Me._txt_sm_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_109.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_109.TabIndex = 220
        Me._txt_sm_109.Text = "Text1"
        '
        '_txt_sm_108
        '
        Me._txt_sm_108.AcceptsReturn = True
        Me._txt_sm_108.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_108, CType(108, Short))
        Me._txt_sm_108.Location = New System.Drawing.Point(768, 232)
        Me._txt_sm_108.MaxLength = 0
        Me._txt_sm_108.Name = "_txt_sm_108"
        Me._txt_sm_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_108.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_108.TabIndex = 218
        Me._txt_sm_108.Text = "Text1"
        '
        '_txt_sm_107
        '
        Me._txt_sm_107.AcceptsReturn = True
        Me._txt_sm_107.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_107, CType(107, Short))
        Me._txt_sm_107.Location = New System.Drawing.Point(768, 208)
        Me._txt_sm_107.MaxLength = 0
        Me._txt_sm_107.Name = "_txt_sm_107"
        Me._txt_sm_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_107.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_107.TabIndex = 216
        Me._txt_sm_107.Text = "Text1"
        '
        '_txt_sm_106
        '
        Me._txt_sm_106.AcceptsReturn = True
        Me._txt_sm_106.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_106, CType(106, Short))
        Me._txt_sm_106.Location = New System.Drawing.Point(768, 184)
        Me._txt_sm_106.MaxLength = 0
        Me._txt_sm_106.Name = "_txt_sm_106"
        Me._txt_sm_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_106.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_106.TabIndex = 214
        Me._txt_sm_106.Text = "Text1"
        '
        '_txt_sm_105
        '
        Me._txt_sm_105.AcceptsReturn = True
        Me._txt_sm_105.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_105.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_105, CType(105, Short))
        Me._txt_sm_105.Location = New System.Drawing.Point(768, 160)
        Me._txt_sm_105.MaxLength = 0
        Me._txt_sm_105.Name = "_txt_sm_105"
        Me._txt_sm_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_105.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_105.TabIndex = 212
        Me._txt_sm_105.Text = "Text1"
        '
        '_txt_sm_104
        '
        Me._txt_sm_104.AcceptsReturn = True
        Me._txt_sm_104.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_104.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_104, CType(104, Short))
        Me._txt_sm_104.Location = New System.Drawing.Point(768, 136)
        Me._txt_sm_104.MaxLength = 0
        Me._txt_sm_104.Name = "_txt_sm_104"
        Me._txt_sm_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_104.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_104.TabIndex = 210
        Me._txt_sm_104.Text = "Text1"
        '
        '_txt_sm_103
        '
        Me._txt_sm_103.AcceptsReturn = True
        Me._txt_sm_103.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_103.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_103, CType(103, Short))
        Me._txt_sm_103.Location = New System.Drawing.Point(768, 112)
        Me._txt_sm_103.MaxLength = 0
        Me._txt_sm_103.Name = "_txt_sm_103"
        Me._txt_sm_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_103.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_103.TabIndex = 208
        Me._txt_sm_103.Text = "Text1"
        '
        '_txt_sm_102
        '
        Me._txt_sm_102.AcceptsReturn = True
        Me._txt_sm_102.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_102, CType(102, Short))
        Me._txt_sm_102.Location = New System.Drawing.Point(768, 88)
        Me._txt_sm_102.MaxLength = 0
        Me._txt_sm_102.Name = "_txt_sm_102"
        Me._txt_sm_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_102.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_102.TabIndex = 206
        Me._txt_sm_102.Text = "Text1"
        '
        '_txt_sm_101
        '
        Me._txt_sm_101.AcceptsReturn = True
        Me._txt_sm_101.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_101, CType(101, Short))
        Me._txt_sm_101.Location = New System.Drawing.Point(768, 64)
        Me._txt_sm_101.MaxLength = 0
        Me._txt_sm_101.Name = "_txt_sm_101"
        Me._txt_sm_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_101.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_101.TabIndex = 204
        Me._txt_sm_101.Text = "Text1"
        '
        '_txt_sm_100
        '
        Me._txt_sm_100.AcceptsReturn = True
        Me._txt_sm_100.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_100, CType(100, Short))
        Me._txt_sm_100.Location = New System.Drawing.Point(768, 40)
        Me._txt_sm_100.MaxLength = 0
        Me._txt_sm_100.Name = "_txt_sm_100"
        Me._txt_sm_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_100.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_100.TabIndex = 202
        Me._txt_sm_100.Text = "Text1"
        '
        '_txt_sm_99
        '
        Me._txt_sm_99.AcceptsReturn = True
        Me._txt_sm_99.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_99, CType(99, Short))
        Me._txt_sm_99.Location = New System.Drawing.Point(624, 496)
        Me._txt_sm_99.MaxLength = 0
        Me._txt_sm_99.Name = "_txt_sm_99"
        Me._txt_sm_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_99.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_99.TabIndex = 200
        Me._txt_sm_99.Text = "Text1"
        '
        '_txt_sm_98
        '
        Me._txt_sm_98.AcceptsReturn = True
        Me._txt_sm_98.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_98, CType(98, Short))
        Me._txt_sm_98.Location = New System.Drawing.Point(624, 472)
        Me._txt_sm_98.MaxLength = 0
        Me._txt_sm_98.Name = "_txt_sm_98"
        Me._txt_sm_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_98.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_98.TabIndex = 198
        Me._txt_sm_98.Text = "Text1"
        '
        '_txt_sm_97
        '
        Me._txt_sm_97.AcceptsReturn = True
        Me._txt_sm_97.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_97, CType(97, Short))
        Me._txt_sm_97.Location = New System.Drawing.Point(624, 448)
        Me._txt_sm_97.MaxLength = 0
        Me._txt_sm_97.Name = "_txt_sm_97"
        Me._txt_sm_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_97.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_97.TabIndex = 196
        Me._txt_sm_97.Text = "Text1"
        '
        '_txt_sm_96
        '
        Me._txt_sm_96.AcceptsReturn = True
        Me._txt_sm_96.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_96, CType(96, Short))
        Me._txt_sm_96.Location = New System.Drawing.Point(624, 424)
        Me._txt_sm_96.MaxLength = 0
        Me._txt_sm_96.Name = "_txt_sm_96"
        Me._txt_sm_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_96.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_96.TabIndex = 194
        Me._txt_sm_96.Text = "Text1"
        '
        '_txt_sm_95
        '
        Me._txt_sm_95.AcceptsReturn = True
        Me._txt_sm_95.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_95, CType(95, Short))
        Me._txt_sm_95.Location = New System.Drawing.Point(624, 400)
        Me._txt_sm_95.MaxLength = 0
        Me._txt_sm_95.Name = "_txt_sm_95"
        Me._txt_sm_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_95.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_95.TabIndex = 192
        Me._txt_sm_95.Text = "Text1"
        '
        '_txt_sm_94
        '
        Me._txt_sm_94.AcceptsReturn = True
        Me._txt_sm_94.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_94, CType(94, Short))
        Me._txt_sm_94.Location = New System.Drawing.Point(624, 376)
        Me._txt_sm_94.MaxLength = 0
        Me._txt_sm_94.Name = "_txt_sm_94"
        Me._txt_sm_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_94.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_94.TabIndex = 190
        Me._txt_sm_94.Text = "Text1"
        '
        '_txt_sm_93
        '
        Me._txt_sm_93.AcceptsReturn = True
        Me._txt_sm_93.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_93, CType(93, Short))
        Me._txt_sm_93.Location = New System.Drawing.Point(624, 352)
        Me._txt_sm_93.MaxLength = 0
        Me._txt_sm_93.Name = "_txt_sm_93"
        Me._txt_sm_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_93.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_93.TabIndex = 188
        Me._txt_sm_93.Text = "Text1"
        '
        '_txt_sm_92
        '
        Me._txt_sm_92.AcceptsReturn = True
        Me._txt_sm_92.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_92, CType(92, Short))
        Me._txt_sm_92.Location = New System.Drawing.Point(624, 328)
        Me._txt_sm_92.MaxLength = 0
        Me._txt_sm_92.Name = "_txt_sm_92"
        Me._txt_sm_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_92.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_92.TabIndex = 186
        Me._txt_sm_92.Text = "Text1"
        '
        '_txt_sm_91
        '
        Me._txt_sm_91.AcceptsReturn = True
        Me._txt_sm_91.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_91, CType(91, Short))
        Me._txt_sm_91.Location = New System.Drawing.Point(624, 304)
        Me._txt_sm_91.MaxLength = 0
        Me._txt_sm_91.Name = "_txt_sm_91"
        Me._txt_sm_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_91.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_91.TabIndex = 184
        Me._txt_sm_91.Text = "Text1"
        '
        '_txt_sm_90
        '
        Me._txt_sm_90.AcceptsReturn = True
        Me._txt_sm_90.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_90, CType(90, Short))
        Me._txt_sm_90.Location = New System.Drawing.Point(624, 280)
        Me._txt_sm_90.MaxLength = 0
        Me._txt_sm_90.Name = "_txt_sm_90"
        Me._txt_sm_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_90.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_90.TabIndex = 182
        Me._txt_sm_90.Text = "Text1"
        '
        '_txt_sm_89
        '
        Me._txt_sm_89.AcceptsReturn = True
        Me._txt_sm_89.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_89, CType(89, Short))
        Me._txt_sm_89.Location = New System.Drawing.Point(624, 256)
        Me._txt_sm_89.MaxLength = 0
        Me._txt_sm_89.Name = "_txt_sm_89"
        Me._txt_sm_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_89.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_89.TabIndex = 180
        Me._txt_sm_89.Text = "Text1"
        '
        '_txt_sm_88
        '
        Me._txt_sm_88.AcceptsReturn = True
        Me._txt_sm_88.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_88, CType(88, Short))
        Me._txt_sm_88.Location = New System.Drawing.Point(624, 232)
        Me._txt_sm_88.MaxLength = 0
        Me._txt_sm_88.Name = "_txt_sm_88"
        Me._txt_sm_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_88.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_88.TabIndex = 178
        Me._txt_sm_88.Text = "Text1"
        '
        '_txt_sm_87
        '
        Me._txt_sm_87.AcceptsReturn = True
        Me._txt_sm_87.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_87, CType(87, Short))
        Me._txt_sm_87.Location = New System.Drawing.Point(624, 208)
        Me._txt_sm_87.MaxLength = 0
        Me._txt_sm_87.Name = "_txt_sm_87"
        Me._txt_sm_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_87.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_87.TabIndex = 176
        Me._txt_sm_87.Text = "Text1"
        '
        '_txt_sm_86
        '
        Me._txt_sm_86.AcceptsReturn = True
        Me._txt_sm_86.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_86, CType(86, Short))
        Me._txt_sm_86.Location = New System.Drawing.Point(624, 184)
        Me._txt_sm_86.MaxLength = 0
        Me._txt_sm_86.Name = "_txt_sm_86"
        Me._txt_sm_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_86.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_86.TabIndex = 174
        Me._txt_sm_86.Text = "Text1"
        '
        '_txt_sm_85
        '
        Me._txt_sm_85.AcceptsReturn = True
        Me._txt_sm_85.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_85, CType(85, Short))
        Me._txt_sm_85.Location = New System.Drawing.Point(624, 160)
        Me._txt_sm_85.MaxLength = 0
        Me._txt_sm_85.Name = "_txt_sm_85"
        Me._txt_sm_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_85.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_85.TabIndex = 172
        Me._txt_sm_85.Text = "Text1"
        '
        '_txt_sm_84
        '
        Me._txt_sm_84.AcceptsReturn = True
        Me._txt_sm_84.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_84, CType(84, Short))
        Me._txt_sm_84.Location = New System.Drawing.Point(624, 136)
        Me._txt_sm_84.MaxLength = 0
        Me._txt_sm_84.Name = "_txt_sm_84"
        Me._txt_sm_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_84.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_84.TabIndex = 170
        Me._txt_sm_84.Text = "Text1"
        '
        '_txt_sm_83
        '
        Me._txt_sm_83.AcceptsReturn = True
        Me._txt_sm_83.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_83, CType(83, Short))
        Me._txt_sm_83.Location = New System.Drawing.Point(624, 112)
        Me._txt_sm_83.MaxLength = 0
        Me._txt_sm_83.Name = "_txt_sm_83"
        Me._txt_sm_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_83.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_83.TabIndex = 168
        Me._txt_sm_83.Text = "Text1"
        '
        '_txt_sm_82
        '
        Me._txt_sm_82.AcceptsReturn = True
        Me._txt_sm_82.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_82, CType(82, Short))
        Me._txt_sm_82.Location = New System.Drawing.Point(624, 88)
        Me._txt_sm_82.MaxLength = 0
        Me._txt_sm_82.Name = "_txt_sm_82"
        Me._txt_sm_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_82.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_82.TabIndex = 166
        Me._txt_sm_82.Text = "Text1"
        '
        '_txt_sm_81
        '
        Me._txt_sm_81.AcceptsReturn = True
        Me._txt_sm_81.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_81, CType(81, Short))
        Me._txt_sm_81.Location = New System.Drawing.Point(624, 64)
        Me._txt_sm_81.MaxLength = 0
        Me._txt_sm_81.Name = "_txt_sm_81"
        Me._txt_sm_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_81.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_81.TabIndex = 164
        Me._txt_sm_81.Text = "Text1"
        '
        '_txt_sm_80
        '
        Me._txt_sm_80.AcceptsReturn = True
        Me._txt_sm_80.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_80, CType(80, Short))
        Me._txt_sm_80.Location = New System.Drawing.Point(624, 40)
        Me._txt_sm_80.MaxLength = 0
        Me._txt_sm_80.Name = "_txt_sm_80"
        Me._txt_sm_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_80.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_80.TabIndex = 162
        Me._txt_sm_80.Text = "Text1"
        '
        '_txt_sm_79
        '
        Me._txt_sm_79.AcceptsReturn = True
        Me._txt_sm_79.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_79, CType(79, Short))
        Me._txt_sm_79.Location = New System.Drawing.Point(480, 496)
        Me._txt_sm_79.MaxLength = 0
        Me._txt_sm_79.Name = "_txt_sm_79"
        Me._txt_sm_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_79.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_79.TabIndex = 160
        Me._txt_sm_79.Text = "Text1"
        '
        '_txt_sm_78
        '
        Me._txt_sm_78.AcceptsReturn = True
        Me._txt_sm_78.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_78, CType(78, Short))
        Me._txt_sm_78.Location = New System.Drawing.Point(480, 472)
        Me._txt_sm_78.MaxLength = 0
        Me._txt_sm_78.Name = "_txt_sm_78"
        Me._txt_sm_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_78.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_78.TabIndex = 158
        Me._txt_sm_78.Text = "Text1"
        '
        '_txt_sm_77
        '
        Me._txt_sm_77.AcceptsReturn = True
        Me._txt_sm_77.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_77, CType(77, Short))
        Me._txt_sm_77.Location = New System.Drawing.Point(480, 448)
        Me._txt_sm_77.MaxLength = 0
        Me._txt_sm_77.Name = "_txt_sm_77"
        Me._txt_sm_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_77.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_77.TabIndex = 156
        Me._txt_sm_77.Text = "Text1"
        '
        '_txt_sm_76
        '
        Me._txt_sm_76.AcceptsReturn = True
        Me._txt_sm_76.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_76, CType(76, Short))
        Me._txt_sm_76.Location = New System.Drawing.Point(480, 424)
        Me._txt_sm_76.MaxLength = 0
        Me._txt_sm_76.Name = "_txt_sm_76"
        Me._txt_sm_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_sm_76.Size = New System.Drawing.Size(89, 18)
        Me._txt_sm_76.TabIndex = 154
        Me._txt_sm_76.Text = "Text1"
        '
        '_txt_sm_75
        '
        Me._txt_sm_75.AcceptsReturn = True
        Me._txt_sm_75.BackColor = System.Drawing.SystemColors.Window
        Me._txt_sm_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_sm_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_sm.SetIndex(Me._txt_sm_75, CType(75, Short))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region
End Class
