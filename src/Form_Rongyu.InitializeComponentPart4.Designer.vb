Partial Class Form_Rongyu
	Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Label7_12.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_12.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_12, CType(12, Short))
		Me._Label7_12.Location = New System.Drawing.Point(336, 472)
		Me._Label7_12.Name = "_Label7_12"
		Me._Label7_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_12.Size = New System.Drawing.Size(71, 12)
		Me._Label7_12.TabIndex = 163
		Me._Label7_12.Text = "10号从设备"
		Me._Label7_11.AutoSize = True
		Me._Label7_11.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_11.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_11, CType(11, Short))
		Me._Label7_11.Location = New System.Drawing.Point(240, 472)
		Me._Label7_11.Name = "_Label7_11"
		Me._Label7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_11.Size = New System.Drawing.Size(64, 12)
		Me._Label7_11.TabIndex = 162
		Me._Label7_11.Text = "9号从设备"
		Me._Label7_10.AutoSize = True
		Me._Label7_10.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_10.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_10, CType(10, Short))
		Me._Label7_10.Location = New System.Drawing.Point(144, 472)
		Me._Label7_10.Name = "_Label7_10"
		Me._Label7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_10.Size = New System.Drawing.Size(64, 12)
		Me._Label7_10.TabIndex = 161
		Me._Label7_10.Text = "8号从设备"
		Me._Label7_9.AutoSize = True
		Me._Label7_9.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_9.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_9, CType(9, Short))
		Me._Label7_9.Location = New System.Drawing.Point(816, 216)
		Me._Label7_9.Name = "_Label7_9"
		Me._Label7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_9.Size = New System.Drawing.Size(64, 12)
		Me._Label7_9.TabIndex = 160
		Me._Label7_9.Text = "7号从设备"
		Me._Label7_8.AutoSize = True
		Me._Label7_8.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_8.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_8, CType(8, Short))
		Me._Label7_8.Location = New System.Drawing.Point(720, 216)
		Me._Label7_8.Name = "_Label7_8"
		Me._Label7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_8.Size = New System.Drawing.Size(64, 12)
		Me._Label7_8.TabIndex = 159
		Me._Label7_8.Text = "6号从设备"
		Me._Label7_7.AutoSize = True
		Me._Label7_7.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_7.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_7, CType(7, Short))
		Me._Label7_7.Location = New System.Drawing.Point(624, 216)
		Me._Label7_7.Name = "_Label7_7"
		Me._Label7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_7.Size = New System.Drawing.Size(64, 12)
		Me._Label7_7.TabIndex = 158
		Me._Label7_7.Text = "5号从设备"
		Me._Label7_6.AutoSize = True
		Me._Label7_6.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_6.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_6, CType(6, Short))
		Me._Label7_6.Location = New System.Drawing.Point(528, 216)
		Me._Label7_6.Name = "_Label7_6"
		Me._Label7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_6.Size = New System.Drawing.Size(64, 12)
		Me._Label7_6.TabIndex = 157
		Me._Label7_6.Text = "4号从设备"
		Me._Label7_5.AutoSize = True
		Me._Label7_5.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_5.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
		Me._Label7_5.Location = New System.Drawing.Point(432, 216)
		Me._Label7_5.Name = "_Label7_5"
		Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_5.Size = New System.Drawing.Size(64, 12)
		Me._Label7_5.TabIndex = 156
		Me._Label7_5.Text = "3号从设备"
		Me._Label7_4.AutoSize = True
		Me._Label7_4.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_4.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
		Me._Label7_4.Location = New System.Drawing.Point(336, 216)
		Me._Label7_4.Name = "_Label7_4"
		Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_4.Size = New System.Drawing.Size(64, 12)
		Me._Label7_4.TabIndex = 155
		Me._Label7_4.Text = "2号从设备"
		Me._Label7_3.AutoSize = True
		Me._Label7_3.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_3.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
		Me._Label7_3.Location = New System.Drawing.Point(240, 216)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_3.Size = New System.Drawing.Size(64, 12)
		Me._Label7_3.TabIndex = 154
		Me._Label7_3.Text = "1号从设备"
		Me._Label7_2.AutoSize = True
		Me._Label7_2.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_2.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
		Me._Label7_2.Location = New System.Drawing.Point(144, 216)
		Me._Label7_2.Name = "_Label7_2"
		Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_2.Size = New System.Drawing.Size(64, 12)
		Me._Label7_2.TabIndex = 153
		Me._Label7_2.Text = "0号从设备"
		Me._Line1_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_35, CType(35, Short))
		Me._Line1_35.Location = New System.Drawing.Point(8, 232)
		Me._Line1_35.Name = "_Line1_35"
		Me._Line1_35.Size = New System.Drawing.Size(896, 1)
		Me._Line1_35.TabIndex = 181
		Me._Line1_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_34, CType(34, Short))
		Me._Line1_34.Location = New System.Drawing.Point(808, 464)
		Me._Line1_34.Name = "_Line1_34"
		Me._Line1_34.Size = New System.Drawing.Size(1, 248)
		Me._Line1_34.TabIndex = 182
		Me._Line1_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_33, CType(33, Short))
		Me._Line1_33.Location = New System.Drawing.Point(712, 464)
		Me._Line1_33.Name = "_Line1_33"
		Me._Line1_33.Size = New System.Drawing.Size(1, 248)
		Me._Line1_33.TabIndex = 183
		Me._Line1_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_32, CType(32, Short))
		Me._Line1_32.Location = New System.Drawing.Point(616, 464)
		Me._Line1_32.Name = "_Line1_32"
		Me._Line1_32.Size = New System.Drawing.Size(1, 248)
		Me._Line1_32.TabIndex = 184
		Me._Line1_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_31, CType(31, Short))
		Me._Line1_31.Location = New System.Drawing.Point(520, 464)
		Me._Line1_31.Name = "_Line1_31"
		Me._Line1_31.Size = New System.Drawing.Size(1, 248)
		Me._Line1_31.TabIndex = 185
		Me._Line1_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_30, CType(30, Short))
		Me._Line1_30.Location = New System.Drawing.Point(424, 464)
		Me._Line1_30.Name = "_Line1_30"
		Me._Line1_30.Size = New System.Drawing.Size(1, 248)
		Me._Line1_30.TabIndex = 186
		Me._Line1_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_29, CType(29, Short))
		Me._Line1_29.Location = New System.Drawing.Point(328, 464)
		Me._Line1_29.Name = "_Line1_29"
		Me._Line1_29.Size = New System.Drawing.Size(1, 248)
		Me._Line1_29.TabIndex = 187
		Me._Line1_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_28, CType(28, Short))
		Me._Line1_28.Location = New System.Drawing.Point(232, 464)
		Me._Line1_28.Name = "_Line1_28"
		Me._Line1_28.Size = New System.Drawing.Size(1, 248)
		Me._Line1_28.TabIndex = 188
		Me._Line1_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_27, CType(27, Short))
		Me._Line1_27.Location = New System.Drawing.Point(136, 464)
		Me._Line1_27.Name = "_Line1_27"
		Me._Line1_27.Size = New System.Drawing.Size(1, 248)
		Me._Line1_27.TabIndex = 189
		Me._Line1_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_26, CType(26, Short))
		Me._Line1_26.Location = New System.Drawing.Point(808, 208)
		Me._Line1_26.Name = "_Line1_26"
		Me._Line1_26.Size = New System.Drawing.Size(1, 248)
		Me._Line1_26.TabIndex = 190
		Me._Line1_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_25, CType(25, Short))
		Me._Line1_25.Location = New System.Drawing.Point(712, 208)
		Me._Line1_25.Name = "_Line1_25"
		Me._Line1_25.Size = New System.Drawing.Size(1, 248)
		Me._Line1_25.TabIndex = 191
		Me._Line1_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_24, CType(24, Short))
		Me._Line1_24.Location = New System.Drawing.Point(616, 208)
		Me._Line1_24.Name = "_Line1_24"
		Me._Line1_24.Size = New System.Drawing.Size(1, 248)
		Me._Line1_24.TabIndex = 192
		Me._Line1_23.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_23, CType(23, Short))
		Me._Line1_23.Location = New System.Drawing.Point(520, 208)
		Me._Line1_23.Name = "_Line1_23"
		Me._Line1_23.Size = New System.Drawing.Size(1, 248)
		Me._Line1_23.TabIndex = 193
		Me._Line1_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_22, CType(22, Short))
		Me._Line1_22.Location = New System.Drawing.Point(424, 208)
		Me._Line1_22.Name = "_Line1_22"
		Me._Line1_22.Size = New System.Drawing.Size(1, 248)
		Me._Line1_22.TabIndex = 194
		Me._Line1_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_21, CType(21, Short))
		Me._Line1_21.Location = New System.Drawing.Point(328, 208)
		Me._Line1_21.Name = "_Line1_21"
		Me._Line1_21.Size = New System.Drawing.Size(1, 248)
		Me._Line1_21.TabIndex = 195
		Me._Line1_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_20, CType(20, Short))
		Me._Line1_20.Location = New System.Drawing.Point(232, 208)
		Me._Line1_20.Name = "_Line1_20"
		Me._Line1_20.Size = New System.Drawing.Size(1, 248)
		Me._Line1_20.TabIndex = 196
		Me._Line1_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_19, CType(19, Short))
		Me._Line1_19.Location = New System.Drawing.Point(136, 208)
		Me._Line1_19.Name = "_Line1_19"
		Me._Line1_19.Size = New System.Drawing.Size(1, 248)
		Me._Line1_19.TabIndex = 197
		Me._Line1_18.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_18, CType(18, Short))
		Me._Line1_18.Location = New System.Drawing.Point(8, 684)
		Me._Line1_18.Name = "_Line1_18"
		Me._Line1_18.Size = New System.Drawing.Size(896, 1)
		Me._Line1_18.TabIndex = 198
		Me._Line1_17.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_17, CType(17, Short))
		Me._Line1_17.Location = New System.Drawing.Point(8, 656)
		Me._Line1_17.Name = "_Line1_17"
		Me._Line1_17.Size = New System.Drawing.Size(896, 1)
		Me._Line1_17.TabIndex = 199
		Me._Line1_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_14, CType(14, Short))
		Me._Line1_14.Location = New System.Drawing.Point(8, 628)
		Me._Line1_14.Name = "_Line1_14"
		Me._Line1_14.Size = New System.Drawing.Size(896, 1)
		Me._Line1_14.TabIndex = 200
		Me._Line1_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_13, CType(13, Short))
		Me._Line1_13.Location = New System.Drawing.Point(8, 600)
		Me._Line1_13.Name = "_Line1_13"
		Me._Line1_13.Size = New System.Drawing.Size(896, 1)
		Me._Line1_13.TabIndex = 201
		Me._Line1_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_12, CType(12, Short))
		Me._Line1_12.Location = New System.Drawing.Point(8, 572)
		Me._Line1_12.Name = "_Line1_12"
		Me._Line1_12.Size = New System.Drawing.Size(896, 1)
		Me._Line1_12.TabIndex = 202
		Me._Line1_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_11, CType(11, Short))
		Me._Line1_11.Location = New System.Drawing.Point(8, 544)
		Me._Line1_11.Name = "_Line1_11"
		Me._Line1_11.Size = New System.Drawing.Size(896, 1)
		Me._Line1_11.TabIndex = 203
		Me._Line1_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_10, CType(10, Short))
		Me._Line1_10.Location = New System.Drawing.Point(8, 488)
		Me._Line1_10.Name = "_Line1_10"
		Me._Line1_10.Size = New System.Drawing.Size(896, 1)
		Me._Line1_10.TabIndex = 204
		Me._Line1_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_9, CType(9, Short))
		Me._Line1_9.Location = New System.Drawing.Point(8, 428)
		Me._Line1_9.Name = "_Line1_9"
		Me._Line1_9.Size = New System.Drawing.Size(896, 1)
		Me._Line1_9.TabIndex = 205
		Me._Line1_8.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_8, CType(8, Short))
		Me._Line1_8.Location = New System.Drawing.Point(8, 400)
		Me._Line1_8.Name = "_Line1_8"
		Me._Line1_8.Size = New System.Drawing.Size(896, 1)
		Me._Line1_8.TabIndex = 206
		Me._Line1_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_5, CType(5, Short))
		Me._Line1_5.Location = New System.Drawing.Point(8, 372)
		Me._Line1_5.Name = "_Line1_5"
		Me._Line1_5.Size = New System.Drawing.Size(896, 1)
		Me._Line1_5.TabIndex = 207
		Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_4, CType(4, Short))
		Me._Line1_4.Location = New System.Drawing.Point(8, 344)
		Me._Line1_4.Name = "_Line1_4"
		Me._Line1_4.Size = New System.Drawing.Size(896, 1)
		Me._Line1_4.TabIndex = 208
		Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_3, CType(3, Short))
		Me._Line1_3.Location = New System.Drawing.Point(8, 316)
		Me._Line1_3.Name = "_Line1_3"
		Me._Line1_3.Size = New System.Drawing.Size(896, 1)
		Me._Line1_3.TabIndex = 209
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_2, CType(2, Short))
		Me._Line1_2.Location = New System.Drawing.Point(8, 288)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(896, 1)
		Me._Line1_2.TabIndex = 210
		Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_1, CType(1, Short))
		Me._Line1_1.Location = New System.Drawing.Point(8, 516)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(896, 1)
		Me._Line1_1.TabIndex = 211
		Me._Label16_1.AutoSize = True
		Me._Label16_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label16_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label16_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_1, CType(1, Short))
		Me._Label16_1.Location = New System.Drawing.Point(20, 688)
		Me._Label16_1.Name = "_Label16_1"
		Me._Label16_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label16_1.Size = New System.Drawing.Size(109, 12)
		Me._Label16_1.TabIndex = 88
		Me._Label16_1.Text = "冗余系统通讯地址"
		Me._Label15_1.AutoSize = True
		Me._Label15_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
		Me._Label15_1.Location = New System.Drawing.Point(20, 660)
		Me._Label15_1.Name = "_Label15_1"
		Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_1.Size = New System.Drawing.Size(57, 12)
		Me._Label15_1.TabIndex = 87
		Me._Label15_1.Text = "切换时间"
		Me._Label14_1.AutoSize = True
		Me._Label14_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label14_1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
		Me._Label14_1.Location = New System.Drawing.Point(20, 632)
		Me._Label14_1.Name = "_Label14_1"
		Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label14_1.Size = New System.Drawing.Size(83, 12)
		Me._Label14_1.TabIndex = 86
		Me._Label14_1.Text = "最大容错次数"
		Me._Label11_1.AutoSize = True
		Me._Label11_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
		Me._Label11_1.Location = New System.Drawing.Point(20, 604)
		Me._Label11_1.Name = "_Label11_1"
		Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_1.Size = New System.Drawing.Size(109, 12)
		Me._Label11_1.TabIndex = 85
		Me._Label11_1.Text = "备份无线启动使能"
		Me._Label10_1.AutoSize = True
		Me._Label10_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
		Me._Label10_1.Location = New System.Drawing.Point(20, 576)
		Me._Label10_1.Name = "_Label10_1"
		Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_1.Size = New System.Drawing.Size(109, 12)
		Me._Label10_1.TabIndex = 84
		Me._Label10_1.Text = "备份串口启动使能"
		Me._Label9_1.AutoSize = True
		Me._Label9_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(20, 548)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(109, 12)
		Me._Label9_1.TabIndex = 83
		Me._Label9_1.Text = "活动无线启动使能"
		Me._Label8_1.AutoSize = True
		Me._Label8_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
		Me._Label8_1.Location = New System.Drawing.Point(20, 520)
		Me._Label8_1.Name = "_Label8_1"
		Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_1.Size = New System.Drawing.Size(109, 12)
		Me._Label8_1.TabIndex = 82
		Me._Label8_1.Text = "活动串口启动使能"
		Me._Label7_1.AutoSize = True
		Me._Label7_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
		Me._Label7_1.Location = New System.Drawing.Point(20, 492)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(109, 12)
		Me._Label7_1.TabIndex = 81
		Me._Label7_1.Text = "冗余系统启动标志"
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.SetIndex(Me._Line1_0, CType(0, Short))
		Me._Line1_0.Location = New System.Drawing.Point(8, 260)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(896, 1)
		Me._Line1_0.TabIndex = 212
		Me._Label16_0.AutoSize = True
		Me._Label16_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label16_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_0.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label16_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_0, CType(0, Short))
		Me._Label16_0.Location = New System.Drawing.Point(20, 432)
		Me._Label16_0.Name = "_Label16_0"
		Me._Label16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label16_0.Size = New System.Drawing.Size(109, 12)
		Me._Label16_0.TabIndex = 16
		Me._Label16_0.Text = "冗余系统通讯地址"
		Me._Label15_0.AutoSize = True
		Me._Label15_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_0.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label15_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
		Me._Label15_0.Location = New System.Drawing.Point(20, 404)
		Me._Label15_0.Name = "_Label15_0"
		Me._Label15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label15_0.Size = New System.Drawing.Size(57, 12)
		Me._Label15_0.TabIndex = 15
		Me._Label15_0.Text = "切换时间"
		Me._Label14_0.AutoSize = True
		Me._Label14_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label14_0.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
		Me._Label14_0.Location = New System.Drawing.Point(20, 376)
		Me._Label14_0.Name = "_Label14_0"
		Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label14_0.Size = New System.Drawing.Size(83, 12)
		Me._Label14_0.TabIndex = 14
		Me._Label14_0.Text = "最大容错次数"
		Me._Label11_0.AutoSize = True
		Me._Label11_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_0.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label11_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
		Me._Label11_0.Location = New System.Drawing.Point(20, 348)
		Me._Label11_0.Name = "_Label11_0"
		Me._Label11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_0.Size = New System.Drawing.Size(109, 12)
		Me._Label11_0.TabIndex = 13
		Me._Label11_0.Text = "备份无线启动使能"
		Me._Label10_0.AutoSize = True
		Me._Label10_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
		Me._Label10_0.Location = New System.Drawing.Point(20, 320)
		Me._Label10_0.Name = "_Label10_0"
		Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_0.Size = New System.Drawing.Size(109, 12)
		Me._Label10_0.TabIndex = 12
		Me._Label10_0.Text = "备份串口启动使能"
		Me._Label9_0.AutoSize = True
		Me._Label9_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_0.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
		Me._Label9_0.Location = New System.Drawing.Point(20, 292)
		Me._Label9_0.Name = "_Label9_0"
		Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_0.Size = New System.Drawing.Size(109, 12)
		Me._Label9_0.TabIndex = 11
		Me._Label9_0.Text = "活动无线启动使能"
		Me._Label8_0.AutoSize = True
		Me._Label8_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_0.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
		Me._Label8_0.Location = New System.Drawing.Point(20, 264)
		Me._Label8_0.Name = "_Label8_0"
		Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_0.Size = New System.Drawing.Size(109, 12)
		Me._Label8_0.TabIndex = 10
		Me._Label8_0.Text = "活动串口启动使能"
		Me._Label7_0.AutoSize = True
		Me._Label7_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_0.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
		Me._Label7_0.Location = New System.Drawing.Point(20, 236)
		Me._Label7_0.Name = "_Label7_0"
		Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_0.Size = New System.Drawing.Size(109, 12)
		Me._Label7_0.TabIndex = 9
		Me._Label7_0.Text = "冗余系统启动标志"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.ClientSize = New System.Drawing.Size(912, 719)
		Me.Controls.Add(Me.bt_selNone)
		Me.Controls.Add(Me.by_selAll)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me._txt_rongyuAddr_15)
		Me.Controls.Add(Me._txt_switchTime_15)
		Me.Controls.Add(Me._txt_maxError_15)
		Me.Controls.Add(Me._cb_deadZ_15)
		Me.Controls.Add(Me._cb_deadS_15)
		Me.Controls.Add(Me._cb_aliveZ_15)
		Me.Controls.Add(Me._cb_aliveS_15)
		Me.Controls.Add(Me._cb_enabled_15)
		Me.Controls.Add(Me._txt_rongyuAddr_14)
		Me.Controls.Add(Me._txt_switchTime_14)
		Me.Controls.Add(Me._txt_maxError_14)
		Me.Controls.Add(Me._cb_deadZ_14)
		Me.Controls.Add(Me._cb_deadS_14)
		Me.Controls.Add(Me._cb_aliveZ_14)
		Me.Controls.Add(Me._cb_aliveS_14)
		Me.Controls.Add(Me._cb_enabled_14)
		Me.Controls.Add(Me._txt_rongyuAddr_13)
		Me.Controls.Add(Me._txt_switchTime_13)
		Me.Controls.Add(Me._txt_maxError_13)
		Me.Controls.Add(Me._cb_deadZ_13)
		Me.Controls.Add(Me._cb_deadS_13)
		Me.Controls.Add(Me._cb_aliveZ_13)
		Me.Controls.Add(Me._cb_aliveS_13)
		Me.Controls.Add(Me._cb_enabled_13)
		Me.Controls.Add(Me._txt_rongyuAddr_12)
		Me.Controls.Add(Me._txt_switchTime_12)
		Me.Controls.Add(Me._txt_maxError_12)
		Me.Controls.Add(Me._cb_deadZ_12)
		Me.Controls.Add(Me._cb_deadS_12)
		Me.Controls.Add(Me._cb_aliveZ_12)
		Me.Controls.Add(Me._cb_aliveS_12)
		Me.Controls.Add(Me._cb_enabled_12)
		Me.Controls.Add(Me._txt_rongyuAddr_11)
		Me.Controls.Add(Me._txt_switchTime_11)
		Me.Controls.Add(Me._txt_maxError_11)
		Me.Controls.Add(Me._cb_deadZ_11)
		Me.Controls.Add(Me._cb_deadS_11)
		Me.Controls.Add(Me._cb_aliveZ_11)
		Me.Controls.Add(Me._cb_aliveS_11)
		Me.Controls.Add(Me._cb_enabled_11)
		Me.Controls.Add(Me._txt_rongyuAddr_10)
		Me.Controls.Add(Me._txt_switchTime_10)
		Me.Controls.Add(Me._txt_maxError_10)
		Me.Controls.Add(Me._cb_deadZ_10)
		Me.Controls.Add(Me._cb_deadS_10)
		Me.Controls.Add(Me._cb_aliveZ_10)
		Me.Controls.Add(Me._cb_aliveS_10)
		Me.Controls.Add(Me._cb_enabled_10)
		Me.Controls.Add(Me._txt_rongyuAddr_9)
		Me.Controls.Add(Me._txt_switchTime_9)
		Me.Controls.Add(Me._txt_maxError_9)
		Me.Controls.Add(Me._cb_deadZ_9)
		Me.Controls.Add(Me._cb_deadS_9)
		Me.Controls.Add(Me._cb_aliveZ_9)
		Me.Controls.Add(Me._cb_aliveS_9)
		Me.Controls.Add(Me._cb_enabled_9)
		Me.Controls.Add(Me._txt_rongyuAddr_8)
		Me.Controls.Add(Me._txt_switchTime_8)
		Me.Controls.Add(Me._txt_maxError_8)
		Me.Controls.Add(Me._cb_deadZ_8)
		Me.Controls.Add(Me._cb_deadS_8)
		Me.Controls.Add(Me._cb_aliveZ_8)
		Me.Controls.Add(Me._cb_aliveS_8)
		Me.Controls.Add(Me._cb_enabled_8)
		Me.Controls.Add(Me._txt_rongyuAddr_7)
		Me.Controls.Add(Me._txt_switchTime_7)
		Me.Controls.Add(Me._txt_maxError_7)
		Me.Controls.Add(Me._cb_deadZ_7)
		Me.Controls.Add(Me._cb_deadS_7)
		Me.Controls.Add(Me._cb_aliveZ_7)
		Me.Controls.Add(Me._cb_aliveS_7)
		Me.Controls.Add(Me._cb_enabled_7)
		Me.Controls.Add(Me._txt_rongyuAddr_6)
		Me.Controls.Add(Me._txt_switchTime_6)
		Me.Controls.Add(Me._txt_maxError_6)
		Me.Controls.Add(Me._cb_deadZ_6)
		Me.Controls.Add(Me._cb_deadS_6)
		Me.Controls.Add(Me._cb_aliveZ_6)
		Me.Controls.Add(Me._cb_aliveS_6)
		Me.Controls.Add(Me._cb_enabled_6)
		Me.Controls.Add(Me._txt_rongyuAddr_5)
		Me.Controls.Add(Me._txt_switchTime_5)
		Me.Controls.Add(Me._txt_maxError_5)
		Me.Controls.Add(Me._cb_deadZ_5)
		Me.Controls.Add(Me._cb_deadS_5)
		Me.Controls.Add(Me._cb_aliveZ_5)
		Me.Controls.Add(Me._cb_aliveS_5)
		Me.Controls.Add(Me._cb_enabled_5)
		Me.Controls.Add(Me._txt_rongyuAddr_4)
		Me.Controls.Add(Me._txt_switchTime_4)
		Me.Controls.Add(Me._txt_maxError_4)
		Me.Controls.Add(Me._cb_deadZ_4)
		Me.Controls.Add(Me._cb_deadS_4)
		Me.Controls.Add(Me._cb_aliveZ_4)
		Me.Controls.Add(Me._cb_aliveS_4)
		Me.Controls.Add(Me._cb_enabled_4)
		Me.Controls.Add(Me._txt_rongyuAddr_3)
		Me.Controls.Add(Me._txt_switchTime_3)
		Me.Controls.Add(Me._txt_maxError_3)
		Me.Controls.Add(Me._cb_deadZ_3)
		Me.Controls.Add(Me._cb_deadS_3)
		Me.Controls.Add(Me._cb_aliveZ_3)
		Me.Controls.Add(Me._cb_aliveS_3)
		Me.Controls.Add(Me._cb_enabled_3)
		Me.Controls.Add(Me._txt_rongyuAddr_2)
		Me.Controls.Add(Me._txt_switchTime_2)
		Me.Controls.Add(Me._txt_maxError_2)
		Me.Controls.Add(Me._cb_deadZ_2)
		Me.Controls.Add(Me._cb_deadS_2)
		Me.Controls.Add(Me._cb_aliveZ_2)
		Me.Controls.Add(Me._cb_aliveS_2)
		Me.Controls.Add(Me._cb_enabled_2)
		Me.Controls.Add(Me._txt_rongyuAddr_1)
		Me.Controls.Add(Me._txt_switchTime_1)
		Me.Controls.Add(Me._txt_maxError_1)
		Me.Controls.Add(Me._cb_deadZ_1)
		Me.Controls.Add(Me._cb_deadS_1)
		Me.Controls.Add(Me._cb_aliveZ_1)
		Me.Controls.Add(Me._cb_aliveS_1)
		Me.Controls.Add(Me._cb_enabled_1)
		Me.Controls.Add(Me._txt_rongyuAddr_0)
		Me.Controls.Add(Me._txt_switchTime_0)
		Me.Controls.Add(Me._txt_maxError_0)
		Me.Controls.Add(Me._cb_deadZ_0)
		Me.Controls.Add(Me._cb_deadS_0)
		Me.Controls.Add(Me._cb_aliveZ_0)
		Me.Controls.Add(Me._cb_aliveS_0)
		Me.Controls.Add(Me._cb_enabled_0)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.bt_writeRongyu)
		Me.Controls.Add(Me.bt_readRongyu)
		Me.Controls.Add(Me._Line1_39)
		Me.Controls.Add(Me._Line1_38)
		Me.Controls.Add(Me._Line1_16)
		Me.Controls.Add(Me._Line1_15)
		Me.Controls.Add(Me._Line1_7)
		Me.Controls.Add(Me._Line1_6)
		Me.Controls.Add(Me._Line1_37)
		Me.Controls.Add(Me._Line1_36)
		Me.Controls.Add(Me._Label7_17)
		Me.Controls.Add(Me._Label7_16)
		Me.Controls.Add(Me._Label7_15)
		Me.Controls.Add(Me._Label7_14)
		Me.Controls.Add(Me._Label7_13)
		Me.Controls.Add(Me._Label7_12)
		Me.Controls.Add(Me._Label7_11)
		Me.Controls.Add(Me._Label7_10)
		Me.Controls.Add(Me._Label7_9)
		Me.Controls.Add(Me._Label7_8)
		Me.Controls.Add(Me._Label7_7)
		Me.Controls.Add(Me._Label7_6)
		Me.Controls.Add(Me._Label7_5)
		Me.Controls.Add(Me._Label7_4)
		Me.Controls.Add(Me._Label7_3)
		Me.Controls.Add(Me._Label7_2)
		Me.Controls.Add(Me._Line1_35)
		Me.Controls.Add(Me._Line1_34)
		Me.Controls.Add(Me._Line1_33)
		Me.Controls.Add(Me._Line1_32)
		Me.Controls.Add(Me._Line1_31)
		Me.Controls.Add(Me._Line1_30)
		Me.Controls.Add(Me._Line1_29)
		Me.Controls.Add(Me._Line1_28)
		Me.Controls.Add(Me._Line1_27)
		Me.Controls.Add(Me._Line1_26)
		Me.Controls.Add(Me._Line1_25)
		Me.Controls.Add(Me._Line1_24)
		Me.Controls.Add(Me._Line1_23)
		Me.Controls.Add(Me._Line1_22)
		Me.Controls.Add(Me._Line1_21)
		Me.Controls.Add(Me._Line1_20)
		Me.Controls.Add(Me._Line1_19)
		Me.Controls.Add(Me._Line1_18)
		Me.Controls.Add(Me._Line1_17)
		Me.Controls.Add(Me._Line1_14)
		Me.Controls.Add(Me._Line1_13)
		Me.Controls.Add(Me._Line1_12)
		Me.Controls.Add(Me._Line1_11)
		Me.Controls.Add(Me._Line1_10)
		Me.Controls.Add(Me._Line1_9)
		Me.Controls.Add(Me._Line1_8)
		Me.Controls.Add(Me._Line1_5)
		Me.Controls.Add(Me._Line1_4)
		Me.Controls.Add(Me._Line1_3)
		Me.Controls.Add(Me._Line1_2)
		Me.Controls.Add(Me._Line1_1)
		Me.Controls.Add(Me._Label16_1)
		Me.Controls.Add(Me._Label15_1)
		Me.Controls.Add(Me._Label14_1)
		Me.Controls.Add(Me._Label11_1)
		Me.Controls.Add(Me._Label10_1)
		Me.Controls.Add(Me._Label9_1)
		Me.Controls.Add(Me._Label8_1)
		Me.Controls.Add(Me._Label7_1)
		Me.Controls.Add(Me._Line1_0)
		Me.Controls.Add(Me._Label16_0)
		Me.Controls.Add(Me._Label15_0)
		Me.Controls.Add(Me._Label14_0)
		Me.Controls.Add(Me._Label11_0)
		Me.Controls.Add(Me._Label10_0)
		Me.Controls.Add(Me._Label9_0)
		Me.Controls.Add(Me._Label8_0)
		Me.Controls.Add(Me._Label7_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form_Rongyu"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "冗余信息"
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cb_aliveS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cb_aliveZ, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cb_deadS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cb_deadZ, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cb_enabled, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ch_keepArea0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ch_keepArea1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt_maxError, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt_rongyuAddr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt_switchTime, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
