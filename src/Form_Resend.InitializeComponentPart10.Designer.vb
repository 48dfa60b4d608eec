Option Strict Off
Option Explicit On

Partial Friend Class Form_Resend
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart10()
		Me._txt_ipD1_0.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipD1_0.Location = New System.Drawing.Point(160, 72)
		Me._txt_ipD1_0.TabIndex = 21
		Me._txt_ipD1_0.Text = "Text1"
		Me._txt_ipD1_0.AcceptsReturn = True
		Me._txt_ipD1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipD1_0.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipD1_0.CausesValidation = True
		Me._txt_ipD1_0.Enabled = True
		Me._txt_ipD1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipD1_0.HideSelection = True
		Me._txt_ipD1_0.ReadOnly = False
		Me._txt_ipD1_0.MaxLength = 0
		Me._txt_ipD1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipD1_0.Multiline = False
		Me._txt_ipD1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipD1_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipD1_0.TabStop = True
		Me._txt_ipD1_0.Visible = True
		Me._txt_ipD1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipD1_0.Name = "_txt_ipD1_0"
		Me._txt_ipD0_0.AutoSize = False
		Me._txt_ipD0_0.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipD0_0.Location = New System.Drawing.Point(136, 72)
		Me._txt_ipD0_0.TabIndex = 20
		Me._txt_ipD0_0.Text = "Text1"
		Me._txt_ipD0_0.AcceptsReturn = True
		Me._txt_ipD0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipD0_0.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipD0_0.CausesValidation = True
		Me._txt_ipD0_0.Enabled = True
		Me._txt_ipD0_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipD0_0.HideSelection = True
		Me._txt_ipD0_0.ReadOnly = False
		Me._txt_ipD0_0.MaxLength = 0
		Me._txt_ipD0_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipD0_0.Multiline = False
		Me._txt_ipD0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipD0_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipD0_0.TabStop = True
		Me._txt_ipD0_0.Visible = True
		Me._txt_ipD0_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipD0_0.Name = "_txt_ipD0_0"
		Me._txt_ipS3_0.AutoSize = False
		Me._txt_ipS3_0.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipS3_0.Location = New System.Drawing.Point(104, 72)
		Me._txt_ipS3_0.TabIndex = 19
		Me._txt_ipS3_0.Text = "Text1"
		Me._txt_ipS3_0.AcceptsReturn = True
		Me._txt_ipS3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipS3_0.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipS3_0.CausesValidation = True
		Me._txt_ipS3_0.Enabled = True
		Me._txt_ipS3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipS3_0.HideSelection = True
		Me._txt_ipS3_0.ReadOnly = False
		Me._txt_ipS3_0.MaxLength = 0
		Me._txt_ipS3_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipS3_0.Multiline = False
		Me._txt_ipS3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipS3_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipS3_0.TabStop = True
		Me._txt_ipS3_0.Visible = True
		Me._txt_ipS3_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipS3_0.Name = "_txt_ipS3_0"
		Me._txt_ipS2_0.AutoSize = False
		Me._txt_ipS2_0.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipS2_0.Location = New System.Drawing.Point(80, 72)
		Me._txt_ipS2_0.TabIndex = 18
		Me._txt_ipS2_0.Text = "Text1"
		Me._txt_ipS2_0.AcceptsReturn = True
		Me._txt_ipS2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipS2_0.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipS2_0.CausesValidation = True
		Me._txt_ipS2_0.Enabled = True
		Me._txt_ipS2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipS2_0.HideSelection = True
		Me._txt_ipS2_0.ReadOnly = False
		Me._txt_ipS2_0.MaxLength = 0
		Me._txt_ipS2_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipS2_0.Multiline = False
		Me._txt_ipS2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipS2_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipS2_0.TabStop = True
		Me._txt_ipS2_0.Visible = True
		Me._txt_ipS2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipS2_0.Name = "_txt_ipS2_0"
		Me._txt_ipS1_0.AutoSize = False
		Me._txt_ipS1_0.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipS1_0.Location = New System.Drawing.Point(56, 72)
		Me._txt_ipS1_0.TabIndex = 17
		Me._txt_ipS1_0.Text = "Text1"
		Me._txt_ipS1_0.AcceptsReturn = True
		Me._txt_ipS1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipS1_0.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipS1_0.CausesValidation = True
		Me._txt_ipS1_0.Enabled = True
		Me._txt_ipS1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipS1_0.HideSelection = True
		Me._txt_ipS1_0.ReadOnly = False
		Me._txt_ipS1_0.MaxLength = 0
		Me._txt_ipS1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipS1_0.Multiline = False
		Me._txt_ipS1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipS1_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipS1_0.TabStop = True
		Me._txt_ipS1_0.Visible = True
		Me._txt_ipS1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipS1_0.Name = "_txt_ipS1_0"
		Me._txt_ipS0_0.AutoSize = False
		Me._txt_ipS0_0.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipS0_0.Location = New System.Drawing.Point(32, 72)
		Me._txt_ipS0_0.TabIndex = 16
		Me._txt_ipS0_0.Text = "Text1"
		Me._txt_ipS0_0.AcceptsReturn = True
		Me._txt_ipS0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipS0_0.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipS0_0.CausesValidation = True
		Me._txt_ipS0_0.Enabled = True
		Me._txt_ipS0_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipS0_0.HideSelection = True
		Me._txt_ipS0_0.ReadOnly = False
		Me._txt_ipS0_0.MaxLength = 0
		Me._txt_ipS0_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipS0_0.Multiline = False
		Me._txt_ipS0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipS0_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipS0_0.TabStop = True
		Me._txt_ipS0_0.Visible = True
		Me._txt_ipS0_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipS0_0.Name = "_txt_ipS0_0"
		Me._txt_portD_0.AutoSize = False
		Me._txt_portD_0.Size = New System.Drawing.Size(97, 18)
		Me._txt_portD_0.Location = New System.Drawing.Point(136, 96)
		Me._txt_portD_0.TabIndex = 13
		Me._txt_portD_0.Text = "Text1"
		Me._txt_portD_0.AcceptsReturn = True
		Me._txt_portD_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_portD_0.BackColor = System.Drawing.SystemColors.Window
		Me._txt_portD_0.CausesValidation = True
		Me._txt_portD_0.Enabled = True
		Me._txt_portD_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_portD_0.HideSelection = True
		Me._txt_portD_0.ReadOnly = False
		Me._txt_portD_0.MaxLength = 0
		Me._txt_portD_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_portD_0.Multiline = False
		Me._txt_portD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_portD_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_portD_0.TabStop = True
		Me._txt_portD_0.Visible = True
		Me._txt_portD_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_portD_0.Name = "_txt_portD_0"
		Me._cb_infD_0.Size = New System.Drawing.Size(97, 20)
		Me._cb_infD_0.Location = New System.Drawing.Point(136, 48)
		Me._cb_infD_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_infD_0.TabIndex = 11
		Me._cb_infD_0.BackColor = System.Drawing.SystemColors.Window
		Me._cb_infD_0.CausesValidation = True
		Me._cb_infD_0.Enabled = True
		Me._cb_infD_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cb_infD_0.IntegralHeight = True
		Me._cb_infD_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_infD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_infD_0.Sorted = False
		Me._cb_infD_0.TabStop = True
		Me._cb_infD_0.Visible = True
		Me._cb_infD_0.Name = "_cb_infD_0"
		Me._cb_protocolD_0.Size = New System.Drawing.Size(97, 20)
		Me._cb_protocolD_0.Location = New System.Drawing.Point(136, 24)
		Me._cb_protocolD_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_protocolD_0.TabIndex = 10
		Me._cb_protocolD_0.BackColor = System.Drawing.SystemColors.Window
		Me._cb_protocolD_0.CausesValidation = True
		Me._cb_protocolD_0.Enabled = True
		Me._cb_protocolD_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cb_protocolD_0.IntegralHeight = True
		Me._cb_protocolD_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_protocolD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_protocolD_0.Sorted = False
		Me._cb_protocolD_0.TabStop = True
		Me._cb_protocolD_0.Visible = True
		Me._cb_protocolD_0.Name = "_cb_protocolD_0"
		Me._txt_portS_0.AutoSize = False
		Me._txt_portS_0.Size = New System.Drawing.Size(97, 18)
		Me._txt_portS_0.Location = New System.Drawing.Point(32, 96)
		Me._txt_portS_0.TabIndex = 8
		Me._txt_portS_0.Text = "Text1"
		Me._txt_portS_0.AcceptsReturn = True
		Me._txt_portS_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_portS_0.BackColor = System.Drawing.SystemColors.Window
		Me._txt_portS_0.CausesValidation = True
		Me._txt_portS_0.Enabled = True
		Me._txt_portS_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_portS_0.HideSelection = True
		Me._txt_portS_0.ReadOnly = False
		Me._txt_portS_0.MaxLength = 0
		Me._txt_portS_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_portS_0.Multiline = False
		Me._txt_portS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_portS_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_portS_0.TabStop = True
		Me._txt_portS_0.Visible = True
		Me._txt_portS_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_portS_0.Name = "_txt_portS_0"
		Me._cb_infS_0.Size = New System.Drawing.Size(97, 20)
		Me._cb_infS_0.Location = New System.Drawing.Point(32, 48)
		Me._cb_infS_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_infS_0.TabIndex = 4
		Me._cb_infS_0.BackColor = System.Drawing.SystemColors.Window
		Me._cb_infS_0.CausesValidation = True
		Me._cb_infS_0.Enabled = True
		Me._cb_infS_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cb_infS_0.IntegralHeight = True
		Me._cb_infS_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_infS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_infS_0.Sorted = False
		Me._cb_infS_0.TabStop = True
		Me._cb_infS_0.Visible = True
		Me._cb_infS_0.Name = "_cb_infS_0"
		Me._cb_protocolS_0.Size = New System.Drawing.Size(97, 20)
		Me._cb_protocolS_0.Location = New System.Drawing.Point(32, 24)
		Me._cb_protocolS_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_protocolS_0.TabIndex = 2
		Me._cb_protocolS_0.BackColor = System.Drawing.SystemColors.Window
		Me._cb_protocolS_0.CausesValidation = True
		Me._cb_protocolS_0.Enabled = True
		Me._cb_protocolS_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cb_protocolS_0.IntegralHeight = True
		Me._cb_protocolS_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_protocolS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_protocolS_0.Sorted = False
		Me._cb_protocolS_0.TabStop = True
		Me._cb_protocolS_0.Visible = True
		Me._cb_protocolS_0.Name = "_cb_protocolS_0"
		Me._Label8_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label8_0.Text = "目的"
		Me._Label8_0.Size = New System.Drawing.Size(24, 12)
		Me._Label8_0.Location = New System.Drawing.Point(176, 8)
		Me._Label8_0.TabIndex = 15
		Me._Label8_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label8_0.Enabled = True
		Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_0.UseMnemonic = True
		Me._Label8_0.Visible = True
		Me._Label8_0.AutoSize = True
		Me._Label8_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label8_0.Name = "_Label8_0"
		Me._Label6_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label6_0.Text = "源"
		Me._Label6_0.Size = New System.Drawing.Size(12, 12)
		Me._Label6_0.Location = New System.Drawing.Point(72, 8)
		Me._Label6_0.TabIndex = 14
		Me._Label6_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label6_0.Enabled = True
		Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_0.UseMnemonic = True
		Me._Label6_0.Visible = True
		Me._Label6_0.AutoSize = True
		Me._Label6_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label6_0.Name = "_Label6_0"
		Me._Label4_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label4_0.Text = "端口"
		Me._Label4_0.Size = New System.Drawing.Size(24, 12)
		Me._Label4_0.Location = New System.Drawing.Point(8, 96)
		Me._Label4_0.TabIndex = 9
		Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label4_0.Enabled = True
		Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_0.UseMnemonic = True
		Me._Label4_0.Visible = True
		Me._Label4_0.AutoSize = True
		Me._Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label4_0.Name = "_Label4_0"
		Me._Label3_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label3_0.Text = "地址"
		Me._Label3_0.Size = New System.Drawing.Size(24, 12)
		Me._Label3_0.Location = New System.Drawing.Point(8, 72)
		Me._Label3_0.TabIndex = 7
		Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label3_0.Enabled = True
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.UseMnemonic = True
		Me._Label3_0.Visible = True
		Me._Label3_0.AutoSize = True
		Me._Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label3_0.Name = "_Label3_0"
		Me._Label2_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label2_0.Text = "接口"
		Me._Label2_0.Size = New System.Drawing.Size(24, 12)
		Me._Label2_0.Location = New System.Drawing.Point(8, 48)
		Me._Label2_0.TabIndex = 5
		Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label2_0.Enabled = True
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.UseMnemonic = True
		Me._Label2_0.Visible = True
		Me._Label2_0.AutoSize = True
		Me._Label2_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_0.Name = "_Label2_0"
		Me._Label1_0.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_0.Text = "协议"
		Me._Label1_0.Size = New System.Drawing.Size(24, 12)
		Me._Label1_0.Location = New System.Drawing.Point(8, 24)
		Me._Label1_0.TabIndex = 3
		Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_0.Enabled = True
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.UseMnemonic = True
		Me._Label1_0.Visible = True
		Me._Label1_0.AutoSize = True
		Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_0.Name = "_Label1_0"
		Me._Frame_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Frame_1.Text = "转发配置2"
		Me._Frame_1.Size = New System.Drawing.Size(241, 121)
		Me._Frame_1.Location = New System.Drawing.Point(256, 40)
		Me._Frame_1.TabIndex = 26
		Me._Frame_1.Enabled = True
		Me._Frame_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_1.Visible = True
		Me._Frame_1.Name = "_Frame_1"
		Me._cb_protocolS_1.Size = New System.Drawing.Size(97, 20)
		Me._cb_protocolS_1.Location = New System.Drawing.Point(32, 24)
		Me._cb_protocolS_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_protocolS_1.TabIndex = 42
		Me._cb_protocolS_1.BackColor = System.Drawing.SystemColors.Window
		Me._cb_protocolS_1.CausesValidation = True
		Me._cb_protocolS_1.Enabled = True
		Me._cb_protocolS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cb_protocolS_1.IntegralHeight = True
		Me._cb_protocolS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_protocolS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_protocolS_1.Sorted = False
		Me._cb_protocolS_1.TabStop = True
		Me._cb_protocolS_1.Visible = True
		Me._cb_protocolS_1.Name = "_cb_protocolS_1"
		Me._cb_infS_1.Size = New System.Drawing.Size(97, 20)
		Me._cb_infS_1.Location = New System.Drawing.Point(32, 48)
		Me._cb_infS_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_infS_1.TabIndex = 41
		Me._cb_infS_1.BackColor = System.Drawing.SystemColors.Window
		Me._cb_infS_1.CausesValidation = True
		Me._cb_infS_1.Enabled = True
		Me._cb_infS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cb_infS_1.IntegralHeight = True
		Me._cb_infS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_infS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_infS_1.Sorted = False
		Me._cb_infS_1.TabStop = True
		Me._cb_infS_1.Visible = True
		Me._cb_infS_1.Name = "_cb_infS_1"
		Me._txt_portS_1.AutoSize = False
		Me._txt_portS_1.Size = New System.Drawing.Size(97, 18)
		Me._txt_portS_1.Location = New System.Drawing.Point(32, 96)
		Me._txt_portS_1.TabIndex = 40
		Me._txt_portS_1.Text = "Text1"
		Me._txt_portS_1.AcceptsReturn = True
		Me._txt_portS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_portS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_portS_1.CausesValidation = True
		Me._txt_portS_1.Enabled = True
		Me._txt_portS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_portS_1.HideSelection = True
		Me._txt_portS_1.ReadOnly = False
		Me._txt_portS_1.MaxLength = 0
		Me._txt_portS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_portS_1.Multiline = False
		Me._txt_portS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_portS_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_portS_1.TabStop = True
		Me._txt_portS_1.Visible = True
		Me._txt_portS_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_portS_1.Name = "_txt_portS_1"
		Me._cb_protocolD_1.Size = New System.Drawing.Size(97, 20)
		Me._cb_protocolD_1.Location = New System.Drawing.Point(136, 24)
		Me._cb_protocolD_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_protocolD_1.TabIndex = 39
		Me._cb_protocolD_1.BackColor = System.Drawing.SystemColors.Window
		Me._cb_protocolD_1.CausesValidation = True
		Me._cb_protocolD_1.Enabled = True
		Me._cb_protocolD_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cb_protocolD_1.IntegralHeight = True
		Me._cb_protocolD_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_protocolD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_protocolD_1.Sorted = False
		Me._cb_protocolD_1.TabStop = True
		Me._cb_protocolD_1.Visible = True
		Me._cb_protocolD_1.Name = "_cb_protocolD_1"
		Me._cb_infD_1.Size = New System.Drawing.Size(97, 20)
		Me._cb_infD_1.Location = New System.Drawing.Point(136, 48)
		Me._cb_infD_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cb_infD_1.TabIndex = 38
		Me._cb_infD_1.BackColor = System.Drawing.SystemColors.Window
		Me._cb_infD_1.CausesValidation = True
		Me._cb_infD_1.Enabled = True
		Me._cb_infD_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cb_infD_1.IntegralHeight = True
		Me._cb_infD_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cb_infD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cb_infD_1.Sorted = False
		Me._cb_infD_1.TabStop = True
		Me._cb_infD_1.Visible = True
		Me._cb_infD_1.Name = "_cb_infD_1"
		Me._txt_portD_1.AutoSize = False
		Me._txt_portD_1.Size = New System.Drawing.Size(97, 18)
		Me._txt_portD_1.Location = New System.Drawing.Point(136, 96)
		Me._txt_portD_1.TabIndex = 37
		Me._txt_portD_1.Text = "Text1"
		Me._txt_portD_1.AcceptsReturn = True
		Me._txt_portD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_portD_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_portD_1.CausesValidation = True
		Me._txt_portD_1.Enabled = True
		Me._txt_portD_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_portD_1.HideSelection = True
		Me._txt_portD_1.ReadOnly = False
		Me._txt_portD_1.MaxLength = 0
		Me._txt_portD_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_portD_1.Multiline = False
		Me._txt_portD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_portD_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_portD_1.TabStop = True
		Me._txt_portD_1.Visible = True
		Me._txt_portD_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_portD_1.Name = "_txt_portD_1"
		Me._txt_serialD_1.AutoSize = False
		Me._txt_serialD_1.Size = New System.Drawing.Size(97, 18)
		Me._txt_serialD_1.Location = New System.Drawing.Point(136, 72)
		Me._txt_serialD_1.TabIndex = 27
		Me._txt_serialD_1.Text = "Text1"
		Me._txt_serialD_1.AcceptsReturn = True
		Me._txt_serialD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_serialD_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_serialD_1.CausesValidation = True
		Me._txt_serialD_1.Enabled = True
		Me._txt_serialD_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_serialD_1.HideSelection = True
		Me._txt_serialD_1.ReadOnly = False
		Me._txt_serialD_1.MaxLength = 0
		Me._txt_serialD_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_serialD_1.Multiline = False
		Me._txt_serialD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_serialD_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_serialD_1.TabStop = True
		Me._txt_serialD_1.Visible = True
		Me._txt_serialD_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_serialD_1.Name = "_txt_serialD_1"
		Me._txt_ipD0_1.AutoSize = False
		Me._txt_ipD0_1.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipD0_1.Location = New System.Drawing.Point(136, 72)
		Me._txt_ipD0_1.TabIndex = 32
		Me._txt_ipD0_1.Text = "Text1"
		Me._txt_ipD0_1.AcceptsReturn = True
		Me._txt_ipD0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipD0_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipD0_1.CausesValidation = True
		Me._txt_ipD0_1.Enabled = True
		Me._txt_ipD0_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipD0_1.HideSelection = True
		Me._txt_ipD0_1.ReadOnly = False
		Me._txt_ipD0_1.MaxLength = 0
		Me._txt_ipD0_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipD0_1.Multiline = False
		Me._txt_ipD0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipD0_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipD0_1.TabStop = True
		Me._txt_ipD0_1.Visible = True
		Me._txt_ipD0_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipD0_1.Name = "_txt_ipD0_1"
		Me._txt_ipD1_1.AutoSize = False
		Me._txt_ipD1_1.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipD1_1.Location = New System.Drawing.Point(160, 72)
		Me._txt_ipD1_1.TabIndex = 31
		Me._txt_ipD1_1.Text = "Text1"
		Me._txt_ipD1_1.AcceptsReturn = True
		Me._txt_ipD1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipD1_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipD1_1.CausesValidation = True
		Me._txt_ipD1_1.Enabled = True
		Me._txt_ipD1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipD1_1.HideSelection = True
		Me._txt_ipD1_1.ReadOnly = False
		Me._txt_ipD1_1.MaxLength = 0
		Me._txt_ipD1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipD1_1.Multiline = False
		Me._txt_ipD1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipD1_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipD1_1.TabStop = True
		Me._txt_ipD1_1.Visible = True
		Me._txt_ipD1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipD1_1.Name = "_txt_ipD1_1"
		Me._txt_ipD2_1.AutoSize = False
		Me._txt_ipD2_1.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipD2_1.Location = New System.Drawing.Point(184, 72)
		Me._txt_ipD2_1.TabIndex = 30
		Me._txt_ipD2_1.Text = "Text1"
		Me._txt_ipD2_1.AcceptsReturn = True
		Me._txt_ipD2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipD2_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipD2_1.CausesValidation = True
		Me._txt_ipD2_1.Enabled = True
		Me._txt_ipD2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipD2_1.HideSelection = True
		Me._txt_ipD2_1.ReadOnly = False
		Me._txt_ipD2_1.MaxLength = 0
		Me._txt_ipD2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipD2_1.Multiline = False
		Me._txt_ipD2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipD2_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipD2_1.TabStop = True
		Me._txt_ipD2_1.Visible = True
		Me._txt_ipD2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipD2_1.Name = "_txt_ipD2_1"
		Me._txt_ipD3_1.AutoSize = False
		Me._txt_ipD3_1.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipD3_1.Location = New System.Drawing.Point(208, 72)
		Me._txt_ipD3_1.TabIndex = 29
		Me._txt_ipD3_1.Text = "Text1"
		Me._txt_ipD3_1.AcceptsReturn = True
		Me._txt_ipD3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipD3_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipD3_1.CausesValidation = True
		Me._txt_ipD3_1.Enabled = True
		Me._txt_ipD3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipD3_1.HideSelection = True
		Me._txt_ipD3_1.ReadOnly = False
		Me._txt_ipD3_1.MaxLength = 0
		Me._txt_ipD3_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipD3_1.Multiline = False
		Me._txt_ipD3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipD3_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipD3_1.TabStop = True
		Me._txt_ipD3_1.Visible = True
		Me._txt_ipD3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipD3_1.Name = "_txt_ipD3_1"
		Me._txt_serialS_1.AutoSize = False
		Me._txt_serialS_1.Size = New System.Drawing.Size(97, 18)
		Me._txt_serialS_1.Location = New System.Drawing.Point(32, 72)
		Me._txt_serialS_1.TabIndex = 28
		Me._txt_serialS_1.Text = "Text1"
		Me._txt_serialS_1.AcceptsReturn = True
		Me._txt_serialS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_serialS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_serialS_1.CausesValidation = True
		Me._txt_serialS_1.Enabled = True
		Me._txt_serialS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_serialS_1.HideSelection = True
		Me._txt_serialS_1.ReadOnly = False
		Me._txt_serialS_1.MaxLength = 0
		Me._txt_serialS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_serialS_1.Multiline = False
		Me._txt_serialS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_serialS_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_serialS_1.TabStop = True
		Me._txt_serialS_1.Visible = True
		Me._txt_serialS_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_serialS_1.Name = "_txt_serialS_1"
		Me._txt_ipS3_1.AutoSize = False
		Me._txt_ipS3_1.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipS3_1.Location = New System.Drawing.Point(104, 72)
		Me._txt_ipS3_1.TabIndex = 33
		Me._txt_ipS3_1.Text = "Text1"
		Me._txt_ipS3_1.AcceptsReturn = True
		Me._txt_ipS3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipS3_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipS3_1.CausesValidation = True
		Me._txt_ipS3_1.Enabled = True
		Me._txt_ipS3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipS3_1.HideSelection = True
		Me._txt_ipS3_1.ReadOnly = False
		Me._txt_ipS3_1.MaxLength = 0
		Me._txt_ipS3_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipS3_1.Multiline = False
		Me._txt_ipS3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipS3_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipS3_1.TabStop = True
		Me._txt_ipS3_1.Visible = True
		Me._txt_ipS3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipS3_1.Name = "_txt_ipS3_1"
		Me._txt_ipS2_1.AutoSize = False
		Me._txt_ipS2_1.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipS2_1.Location = New System.Drawing.Point(80, 72)
		Me._txt_ipS2_1.TabIndex = 34
		Me._txt_ipS2_1.Text = "Text1"
		Me._txt_ipS2_1.AcceptsReturn = True
		Me._txt_ipS2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipS2_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipS2_1.CausesValidation = True
		Me._txt_ipS2_1.Enabled = True
		Me._txt_ipS2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipS2_1.HideSelection = True
		Me._txt_ipS2_1.ReadOnly = False
		Me._txt_ipS2_1.MaxLength = 0
		Me._txt_ipS2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipS2_1.Multiline = False
		Me._txt_ipS2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipS2_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipS2_1.TabStop = True
		Me._txt_ipS2_1.Visible = True
		Me._txt_ipS2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipS2_1.Name = "_txt_ipS2_1"
		Me._txt_ipS1_1.AutoSize = False
		Me._txt_ipS1_1.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipS1_1.Location = New System.Drawing.Point(56, 72)
		Me._txt_ipS1_1.TabIndex = 35
		Me._txt_ipS1_1.Text = "Text1"
		Me._txt_ipS1_1.AcceptsReturn = True
		Me._txt_ipS1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipS1_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipS1_1.CausesValidation = True
		Me._txt_ipS1_1.Enabled = True
		Me._txt_ipS1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipS1_1.HideSelection = True
		Me._txt_ipS1_1.ReadOnly = False
		Me._txt_ipS1_1.MaxLength = 0
		Me._txt_ipS1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipS1_1.Multiline = False
		Me._txt_ipS1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipS1_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipS1_1.TabStop = True
		Me._txt_ipS1_1.Visible = True
		Me._txt_ipS1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipS1_1.Name = "_txt_ipS1_1"
		Me._txt_ipS0_1.AutoSize = False
		Me._txt_ipS0_1.Size = New System.Drawing.Size(25, 18)
		Me._txt_ipS0_1.Location = New System.Drawing.Point(32, 72)
		Me._txt_ipS0_1.TabIndex = 36
		Me._txt_ipS0_1.Text = "Text1"
		Me._txt_ipS0_1.AcceptsReturn = True
		Me._txt_ipS0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._txt_ipS0_1.BackColor = System.Drawing.SystemColors.Window
		Me._txt_ipS0_1.CausesValidation = True
		Me._txt_ipS0_1.Enabled = True
		Me._txt_ipS0_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txt_ipS0_1.HideSelection = True
		Me._txt_ipS0_1.ReadOnly = False
		Me._txt_ipS0_1.MaxLength = 0
		Me._txt_ipS0_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt_ipS0_1.Multiline = False
		Me._txt_ipS0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt_ipS0_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txt_ipS0_1.TabStop = True
		Me._txt_ipS0_1.Visible = True
		Me._txt_ipS0_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txt_ipS0_1.Name = "_txt_ipS0_1"
		Me._Label1_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label1_1.Text = "协议"
		Me._Label1_1.Size = New System.Drawing.Size(24, 12)
		Me._Label1_1.Location = New System.Drawing.Point(8, 24)
		Me._Label1_1.TabIndex = 48
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_1.Enabled = True
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.UseMnemonic = True
		Me._Label1_1.Visible = True
		Me._Label1_1.AutoSize = True
		Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_1.Name = "_Label1_1"
		Me._Label2_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label2_1.Text = "接口"
		Me._Label2_1.Size = New System.Drawing.Size(24, 12)
		Me._Label2_1.Location = New System.Drawing.Point(8, 48)
		Me._Label2_1.TabIndex = 47
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label2_1.Enabled = True
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.UseMnemonic = True
		Me._Label2_1.Visible = True
		Me._Label2_1.AutoSize = True
		Me._Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_1.Name = "_Label2_1"
		Me._Label3_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label3_1.Text = "地址"
		Me._Label3_1.Size = New System.Drawing.Size(24, 12)
		Me._Label3_1.Location = New System.Drawing.Point(8, 72)
		Me._Label3_1.TabIndex = 46
		Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label3_1.Enabled = True
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.UseMnemonic = True
		Me._Label3_1.Visible = True
		Me._Label3_1.AutoSize = True
		Me._Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label3_1.Name = "_Label3_1"
		Me._Label4_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label4_1.Text = "端口"
		Me._Label4_1.Size = New System.Drawing.Size(24, 12)
		Me._Label4_1.Location = New System.Drawing.Point(8, 96)
		Me._Label4_1.TabIndex = 45
		Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label4_1.Enabled = True
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.UseMnemonic = True
		Me._Label4_1.Visible = True
		Me._Label4_1.AutoSize = True
		Me._Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label4_1.Name = "_Label4_1"
		Me._Label6_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label6_1.Text = "源"
		Me._Label6_1.Size = New System.Drawing.Size(12, 12)
		Me._Label6_1.Location = New System.Drawing.Point(72, 8)
		Me._Label6_1.TabIndex = 44
		Me._Label6_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label6_1.Enabled = True
		Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_1.UseMnemonic = True
		Me._Label6_1.Visible = True
		Me._Label6_1.AutoSize = True
		Me._Label6_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label6_1.Name = "_Label6_1"
		Me._Label8_1.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me._Label8_1.Text = "目的"
		Me._Label8_1.Size = New System.Drawing.Size(24, 12)
		Me._Label8_1.Location = New System.Drawing.Point(176, 8)
		Me._Label8_1.TabIndex = 43
		Me._Label8_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label8_1.Enabled = True
		Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_1.UseMnemonic = True
		Me._Label8_1.Visible = True
		Me._Label8_1.AutoSize = True
		Me._Label8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label8_1.Name = "_Label8_1"
		Me.Label5.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Label5.Text = "转发配置数"
		Me.Label5.Size = New System.Drawing.Size(60, 12)
		Me.Label5.Location = New System.Drawing.Point(192, 12)
		Me.Label5.TabIndex = 1
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label5.Enabled = True
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.UseMnemonic = True
		Me.Label5.Visible = True
		Me.Label5.AutoSize = True
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label5.Name = "Label5"
		Me.Controls.Add(Me.bt_resendSlave)
		Me.Controls.Add(Me.cb_resendCount)
		Me.Controls.Add(Me._Frame_19)
		Me.Controls.Add(Me._Frame_18)
		Me.Controls.Add(Me._Frame_17)
		Me.Controls.Add(Me._Frame_16)
		Me.Controls.Add(Me._Frame_15)
		Me.Controls.Add(Me._Frame_14)
		Me.Controls.Add(Me._Frame_13)
		Me.Controls.Add(Me._Frame_12)
		Me.Controls.Add(Me._Frame_11)
		Me.Controls.Add(Me._Frame_10)
		Me.Controls.Add(Me._Frame_9)
		Me.Controls.Add(Me._Frame_8)
		Me.Controls.Add(Me._Frame_7)
		Me.Controls.Add(Me._Frame_6)
		Me.Controls.Add(Me._Frame_5)
		Me.Controls.Add(Me._Frame_4)
		Me.Controls.Add(Me._Frame_3)
		Me.Controls.Add(Me._Frame_2)
		Me.Controls.Add(Me.bt_writeResend)
		Me.Controls.Add(Me.bt_readResend)
		Me.Controls.Add(Me._Frame_0)
		Me.Controls.Add(Me._Frame_1)
		Me.Controls.Add(Me.Label5)
		Me._Frame_19.Controls.Add(Me._txt_serialS_19)
		Me._Frame_19.Controls.Add(Me._txt_serialD_19)
		Me._Frame_19.Controls.Add(Me._txt_ipS0_19)
		Me._Frame_19.Controls.Add(Me._txt_ipS1_19)
		Me._Frame_19.Controls.Add(Me._txt_ipS2_19)
		Me._Frame_19.Controls.Add(Me._txt_ipS3_19)
		Me._Frame_19.Controls.Add(Me._txt_ipD0_19)
		Me._Frame_19.Controls.Add(Me._txt_ipD1_19)
		Me._Frame_19.Controls.Add(Me._txt_ipD2_19)
		Me._Frame_19.Controls.Add(Me._txt_ipD3_19)
		Me._Frame_19.Controls.Add(Me._txt_portD_19)
		Me._Frame_19.Controls.Add(Me._cb_infD_19)
		Me._Frame_19.Controls.Add(Me._cb_protocolD_19)
		Me._Frame_19.Controls.Add(Me._txt_portS_19)
		Me._Frame_19.Controls.Add(Me._cb_infS_19)
		Me._Frame_19.Controls.Add(Me._cb_protocolS_19)
		Me._Frame_19.Controls.Add(Me._Label8_19)
		Me._Frame_19.Controls.Add(Me._Label6_19)
		Me._Frame_19.Controls.Add(Me._Label4_19)
		Me._Frame_19.Controls.Add(Me._Label3_19)
		Me._Frame_19.Controls.Add(Me._Label2_19)
		Me._Frame_19.Controls.Add(Me._Label1_19)
		Me._Frame_18.Controls.Add(Me._txt_serialS_18)
		Me._Frame_18.Controls.Add(Me._txt_serialD_18)
		Me._Frame_18.Controls.Add(Me._txt_ipS0_18)
		Me._Frame_18.Controls.Add(Me._txt_ipS1_18)
		Me._Frame_18.Controls.Add(Me._txt_ipS2_18)
		Me._Frame_18.Controls.Add(Me._txt_ipS3_18)
		Me._Frame_18.Controls.Add(Me._txt_ipD0_18)
		Me._Frame_18.Controls.Add(Me._txt_ipD1_18)
		Me._Frame_18.Controls.Add(Me._txt_ipD2_18)
		Me._Frame_18.Controls.Add(Me._txt_ipD3_18)
		Me._Frame_18.Controls.Add(Me._txt_portD_18)
		Me._Frame_18.Controls.Add(Me._cb_infD_18)
		Me._Frame_18.Controls.Add(Me._cb_protocolD_18)
		Me._Frame_18.Controls.Add(Me._txt_portS_18)
		Me._Frame_18.Controls.Add(Me._cb_infS_18)
		Me._Frame_18.Controls.Add(Me._cb_protocolS_18)
		Me._Frame_18.Controls.Add(Me._Label8_18)
		Me._Frame_18.Controls.Add(Me._Label6_18)
		Me._Frame_18.Controls.Add(Me._Label4_18)
		Me._Frame_18.Controls.Add(Me._Label3_18)
		Me._Frame_18.Controls.Add(Me._Label2_18)
		Me._Frame_18.Controls.Add(Me._Label1_18)
		Me._Frame_17.Controls.Add(Me._txt_serialS_17)
		Me._Frame_17.Controls.Add(Me._txt_serialD_17)
		Me._Frame_17.Controls.Add(Me._txt_ipS0_17)
		Me._Frame_17.Controls.Add(Me._txt_ipS1_17)
		Me._Frame_17.Controls.Add(Me._txt_ipS2_17)
		Me._Frame_17.Controls.Add(Me._txt_ipS3_17)
		Me._Frame_17.Controls.Add(Me._txt_ipD0_17)
		Me._Frame_17.Controls.Add(Me._txt_ipD1_17)
		Me._Frame_17.Controls.Add(Me._txt_ipD2_17)
		Me._Frame_17.Controls.Add(Me._txt_ipD3_17)
		Me._Frame_17.Controls.Add(Me._txt_portD_17)
		Me._Frame_17.Controls.Add(Me._cb_infD_17)
		Me._Frame_17.Controls.Add(Me._cb_protocolD_17)
		Me._Frame_17.Controls.Add(Me._txt_portS_17)
		Me._Frame_17.Controls.Add(Me._cb_infS_17)
		Me._Frame_17.Controls.Add(Me._cb_protocolS_17)
		Me._Frame_17.Controls.Add(Me._Label8_17)
		Me._Frame_17.Controls.Add(Me._Label6_17)
		Me._Frame_17.Controls.Add(Me._Label4_17)
		Me._Frame_17.Controls.Add(Me._Label3_17)
		Me._Frame_17.Controls.Add(Me._Label2_17)
		Me._Frame_17.Controls.Add(Me._Label1_17)
		Me._Frame_16.Controls.Add(Me._txt_serialS_16)
		Me._Frame_16.Controls.Add(Me._txt_serialD_16)
		Me._Frame_16.Controls.Add(Me._txt_ipS0_16)
		Me._Frame_16.Controls.Add(Me._txt_ipS1_16)
		Me._Frame_16.Controls.Add(Me._txt_ipS2_16)
		Me._Frame_16.Controls.Add(Me._txt_ipS3_16)
		Me._Frame_16.Controls.Add(Me._txt_ipD0_16)
		Me._Frame_16.Controls.Add(Me._txt_ipD1_16)
		Me._Frame_16.Controls.Add(Me._txt_ipD2_16)
		Me._Frame_16.Controls.Add(Me._txt_ipD3_16)
		Me._Frame_16.Controls.Add(Me._txt_portD_16)
		Me._Frame_16.Controls.Add(Me._cb_infD_16)
		Me._Frame_16.Controls.Add(Me._cb_protocolD_16)
		Me._Frame_16.Controls.Add(Me._txt_portS_16)
		Me._Frame_16.Controls.Add(Me._cb_infS_16)
		Me._Frame_16.Controls.Add(Me._cb_protocolS_16)
		Me._Frame_16.Controls.Add(Me._Label8_16)
		Me._Frame_16.Controls.Add(Me._Label6_16)
		Me._Frame_16.Controls.Add(Me._Label4_16)
		Me._Frame_16.Controls.Add(Me._Label3_16)
		Me._Frame_16.Controls.Add(Me._Label2_16)
		Me._Frame_16.Controls.Add(Me._Label1_16)
		Me._Frame_15.Controls.Add(Me._txt_serialS_15)
		Me._Frame_15.Controls.Add(Me._txt_serialD_15)
		Me._Frame_15.Controls.Add(Me._txt_ipS0_15)
		Me._Frame_15.Controls.Add(Me._txt_ipS1_15)
		Me._Frame_15.Controls.Add(Me._txt_ipS2_15)
		Me._Frame_15.Controls.Add(Me._txt_ipS3_15)
		Me._Frame_15.Controls.Add(Me._txt_ipD0_15)
		Me._Frame_15.Controls.Add(Me._txt_ipD1_15)
		Me._Frame_15.Controls.Add(Me._txt_ipD2_15)
		Me._Frame_15.Controls.Add(Me._txt_ipD3_15)
		Me._Frame_15.Controls.Add(Me._txt_portD_15)
		Me._Frame_15.Controls.Add(Me._cb_infD_15)
		Me._Frame_15.Controls.Add(Me._cb_protocolD_15)
		Me._Frame_15.Controls.Add(Me._txt_portS_15)
		Me._Frame_15.Controls.Add(Me._cb_infS_15)
		Me._Frame_15.Controls.Add(Me._cb_protocolS_15)
		Me._Frame_15.Controls.Add(Me._Label8_15)
		Me._Frame_15.Controls.Add(Me._Label6_15)
		Me._Frame_15.Controls.Add(Me._Label4_15)
		Me._Frame_15.Controls.Add(Me._Label3_15)
		Me._Frame_15.Controls.Add(Me._Label2_15)
		Me._Frame_15.Controls.Add(Me._Label1_15)
		Me._Frame_14.Controls.Add(Me._txt_serialS_14)
		Me._Frame_14.Controls.Add(Me._txt_serialD_14)
	End Sub

End Class
