' Edits twenty resend groups, each a source and a destination given by protocol, interface, serial
' address, four IP octets and port. Load fills the lists and sets every box to "0". ShowInterface
' swaps the serial box for the IP and port boxes whenever an interface list changes. The read and
' write buttons only queue codes 79 and 80 on g_CommVar. OnReadResend and WriteResend move one
' 404-byte layout between the frame and the controls through ShowGroup and PutGroup.
Option Strict Off
Option Explicit On
Partial Friend Class Form_Resend
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me._txt_ipD3_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD3_10.CausesValidation = True
        Me._txt_ipD3_10.Enabled = True
        Me._txt_ipD3_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD3_10.HideSelection = True
        Me._txt_ipD3_10.ReadOnly = False
        Me._txt_ipD3_10.MaxLength = 0
        Me._txt_ipD3_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD3_10.MultiLine = False
        Me._txt_ipD3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD3_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD3_10.TabStop = True
        Me._txt_ipD3_10.Visible = True
        Me._txt_ipD3_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD3_10.Name = "_txt_ipD3_10"
        Me._txt_portD_10.AutoSize = False
        Me._txt_portD_10.Size = New System.Drawing.Size(97, 18)
        Me._txt_portD_10.Location = New System.Drawing.Point(136, 96)
        Me._txt_portD_10.TabIndex = 239
        Me._txt_portD_10.Text = "Text1"
        Me._txt_portD_10.AcceptsReturn = True
        Me._txt_portD_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_portD_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt_portD_10.CausesValidation = True
        Me._txt_portD_10.Enabled = True
        Me._txt_portD_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_portD_10.HideSelection = True
        Me._txt_portD_10.ReadOnly = False
        Me._txt_portD_10.MaxLength = 0
        Me._txt_portD_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_portD_10.MultiLine = False
        Me._txt_portD_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_portD_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_portD_10.TabStop = True
        Me._txt_portD_10.Visible = True
        Me._txt_portD_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_portD_10.Name = "_txt_portD_10"
        Me._cb_infD_10.Size = New System.Drawing.Size(97, 20)
        Me._cb_infD_10.Location = New System.Drawing.Point(136, 48)
        Me._cb_infD_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_infD_10.TabIndex = 238
        Me._cb_infD_10.BackColor = System.Drawing.SystemColors.Window
        Me._cb_infD_10.CausesValidation = True
        Me._cb_infD_10.Enabled = True
        Me._cb_infD_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_infD_10.IntegralHeight = True
        Me._cb_infD_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_infD_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_infD_10.Sorted = False
        Me._cb_infD_10.TabStop = True
        Me._cb_infD_10.Visible = True
        Me._cb_infD_10.Name = "_cb_infD_10"
        Me._cb_protocolD_10.Size = New System.Drawing.Size(97, 20)
        Me._cb_protocolD_10.Location = New System.Drawing.Point(136, 24)
        Me._cb_protocolD_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_protocolD_10.TabIndex = 237
        Me._cb_protocolD_10.BackColor = System.Drawing.SystemColors.Window
        Me._cb_protocolD_10.CausesValidation = True
        Me._cb_protocolD_10.Enabled = True
        Me._cb_protocolD_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_protocolD_10.IntegralHeight = True
        Me._cb_protocolD_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_protocolD_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_protocolD_10.Sorted = False
        Me._cb_protocolD_10.TabStop = True
        Me._cb_protocolD_10.Visible = True
        Me._cb_protocolD_10.Name = "_cb_protocolD_10"
        Me._txt_portS_10.AutoSize = False
        Me._txt_portS_10.Size = New System.Drawing.Size(97, 18)
        Me._txt_portS_10.Location = New System.Drawing.Point(32, 96)
        Me._txt_portS_10.TabIndex = 236
        Me._txt_portS_10.Text = "Text1"
        Me._txt_portS_10.AcceptsReturn = True
        Me._txt_portS_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_portS_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt_portS_10.CausesValidation = True
        Me._txt_portS_10.Enabled = True
        Me._txt_portS_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_portS_10.HideSelection = True
        Me._txt_portS_10.ReadOnly = False
        Me._txt_portS_10.MaxLength = 0
        Me._txt_portS_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_portS_10.MultiLine = False
        Me._txt_portS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_portS_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_portS_10.TabStop = True
        Me._txt_portS_10.Visible = True
        Me._txt_portS_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_portS_10.Name = "_txt_portS_10"
        Me._cb_infS_10.Size = New System.Drawing.Size(97, 20)
        Me._cb_infS_10.Location = New System.Drawing.Point(32, 48)
        Me._cb_infS_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_infS_10.TabIndex = 235
        Me._cb_infS_10.BackColor = System.Drawing.SystemColors.Window
        Me._cb_infS_10.CausesValidation = True
        Me._cb_infS_10.Enabled = True
        Me._cb_infS_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_infS_10.IntegralHeight = True
        Me._cb_infS_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_infS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_infS_10.Sorted = False
        Me._cb_infS_10.TabStop = True
        Me._cb_infS_10.Visible = True
        Me._cb_infS_10.Name = "_cb_infS_10"
        Me._cb_protocolS_10.Size = New System.Drawing.Size(97, 20)
        Me._cb_protocolS_10.Location = New System.Drawing.Point(32, 24)
        Me._cb_protocolS_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_protocolS_10.TabIndex = 234
        Me._cb_protocolS_10.BackColor = System.Drawing.SystemColors.Window
        Me._cb_protocolS_10.CausesValidation = True
        Me._cb_protocolS_10.Enabled = True
        Me._cb_protocolS_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_protocolS_10.IntegralHeight = True
        Me._cb_protocolS_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_protocolS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_protocolS_10.Sorted = False
        Me._cb_protocolS_10.TabStop = True
        Me._cb_protocolS_10.Visible = True
        Me._cb_protocolS_10.Name = "_cb_protocolS_10"
        Me._Label8_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label8_10.Text = "目的"
        Me._Label8_10.Size = New System.Drawing.Size(24, 12)
        Me._Label8_10.Location = New System.Drawing.Point(176, 8)
        Me._Label8_10.TabIndex = 255
        Me._Label8_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label8_10.Enabled = True
        Me._Label8_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_10.UseMnemonic = True
        Me._Label8_10.Visible = True
        Me._Label8_10.AutoSize = True
        Me._Label8_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label8_10.Name = "_Label8_10"
        Me._Label6_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_10.Text = "源"
        Me._Label6_10.Size = New System.Drawing.Size(12, 12)
        Me._Label6_10.Location = New System.Drawing.Point(72, 8)
        Me._Label6_10.TabIndex = 254
        Me._Label6_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label6_10.Enabled = True
        Me._Label6_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label6_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_10.UseMnemonic = True
        Me._Label6_10.Visible = True
        Me._Label6_10.AutoSize = True
        Me._Label6_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label6_10.Name = "_Label6_10"
        Me._Label4_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label4_10.Text = "端口"
        Me._Label4_10.Size = New System.Drawing.Size(24, 12)
        Me._Label4_10.Location = New System.Drawing.Point(8, 96)
        Me._Label4_10.TabIndex = 253
        Me._Label4_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label4_10.Enabled = True
        Me._Label4_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_10.UseMnemonic = True
        Me._Label4_10.Visible = True
        Me._Label4_10.AutoSize = True
        Me._Label4_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label4_10.Name = "_Label4_10"
        Me._Label3_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label3_10.Text = "地址"
        Me._Label3_10.Size = New System.Drawing.Size(24, 12)
        Me._Label3_10.Location = New System.Drawing.Point(8, 72)
        Me._Label3_10.TabIndex = 252
        Me._Label3_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label3_10.Enabled = True
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.UseMnemonic = True
        Me._Label3_10.Visible = True
        Me._Label3_10.AutoSize = True
        Me._Label3_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label3_10.Name = "_Label3_10"
        Me._Label2_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label2_10.Text = "接口"
        Me._Label2_10.Size = New System.Drawing.Size(24, 12)
        Me._Label2_10.Location = New System.Drawing.Point(8, 48)
        Me._Label2_10.TabIndex = 251
        Me._Label2_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label2_10.Enabled = True
        Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_10.UseMnemonic = True
        Me._Label2_10.Visible = True
        Me._Label2_10.AutoSize = True
        Me._Label2_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label2_10.Name = "_Label2_10"
        Me._Label1_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_10.Text = "协议"
        Me._Label1_10.Size = New System.Drawing.Size(24, 12)
        Me._Label1_10.Location = New System.Drawing.Point(8, 24)
        Me._Label1_10.TabIndex = 250
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_10.Enabled = True
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.UseMnemonic = True
        Me._Label1_10.Visible = True
        Me._Label1_10.AutoSize = True
        Me._Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_10.Name = "_Label1_10"
        Me._Frame_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Frame_9.Text = "转发配置10"
        Me._Frame_9.Size = New System.Drawing.Size(241, 121)
        Me._Frame_9.Location = New System.Drawing.Point(256, 296)
        Me._Frame_9.TabIndex = 210
        Me._Frame_9.Enabled = True
        Me._Frame_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_9.Visible = True
        Me._Frame_9.Name = "_Frame_9"
        Me._txt_serialS_9.AutoSize = False
        Me._txt_serialS_9.Size = New System.Drawing.Size(97, 18)
        Me._txt_serialS_9.Location = New System.Drawing.Point(32, 72)
        Me._txt_serialS_9.TabIndex = 226
        Me._txt_serialS_9.Text = "Text1"
        Me._txt_serialS_9.AcceptsReturn = True
        Me._txt_serialS_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_serialS_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_serialS_9.CausesValidation = True
        Me._txt_serialS_9.Enabled = True
        Me._txt_serialS_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_serialS_9.HideSelection = True
        Me._txt_serialS_9.ReadOnly = False
        Me._txt_serialS_9.MaxLength = 0
        Me._txt_serialS_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_serialS_9.MultiLine = False
        Me._txt_serialS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_serialS_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_serialS_9.TabStop = True
        Me._txt_serialS_9.Visible = True
        Me._txt_serialS_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_serialS_9.Name = "_txt_serialS_9"
        Me._txt_serialD_9.AutoSize = False
        Me._txt_serialD_9.Size = New System.Drawing.Size(97, 18)
        Me._txt_serialD_9.Location = New System.Drawing.Point(136, 72)
        Me._txt_serialD_9.TabIndex = 225
        Me._txt_serialD_9.Text = "Text1"
        Me._txt_serialD_9.AcceptsReturn = True
        Me._txt_serialD_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_serialD_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_serialD_9.CausesValidation = True
        Me._txt_serialD_9.Enabled = True
        Me._txt_serialD_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_serialD_9.HideSelection = True
        Me._txt_serialD_9.ReadOnly = False
        Me._txt_serialD_9.MaxLength = 0
        Me._txt_serialD_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_serialD_9.MultiLine = False
        Me._txt_serialD_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_serialD_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_serialD_9.TabStop = True
        Me._txt_serialD_9.Visible = True
        Me._txt_serialD_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_serialD_9.Name = "_txt_serialD_9"
        Me._txt_ipS0_9.AutoSize = False
        Me._txt_ipS0_9.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipS0_9.Location = New System.Drawing.Point(32, 72)
        Me._txt_ipS0_9.TabIndex = 224
        Me._txt_ipS0_9.Text = "Text1"
        Me._txt_ipS0_9.AcceptsReturn = True
        Me._txt_ipS0_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipS0_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipS0_9.CausesValidation = True
        Me._txt_ipS0_9.Enabled = True
        Me._txt_ipS0_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipS0_9.HideSelection = True
        Me._txt_ipS0_9.ReadOnly = False
        Me._txt_ipS0_9.MaxLength = 0
        Me._txt_ipS0_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipS0_9.MultiLine = False
        Me._txt_ipS0_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipS0_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipS0_9.TabStop = True
        Me._txt_ipS0_9.Visible = True
        Me._txt_ipS0_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipS0_9.Name = "_txt_ipS0_9"
        Me._txt_ipS1_9.AutoSize = False
        Me._txt_ipS1_9.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipS1_9.Location = New System.Drawing.Point(56, 72)
        Me._txt_ipS1_9.TabIndex = 223
        Me._txt_ipS1_9.Text = "Text1"
        Me._txt_ipS1_9.AcceptsReturn = True
        Me._txt_ipS1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipS1_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipS1_9.CausesValidation = True
        Me._txt_ipS1_9.Enabled = True
        Me._txt_ipS1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipS1_9.HideSelection = True
        Me._txt_ipS1_9.ReadOnly = False
        Me._txt_ipS1_9.MaxLength = 0
        Me._txt_ipS1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipS1_9.MultiLine = False
        Me._txt_ipS1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipS1_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipS1_9.TabStop = True
        Me._txt_ipS1_9.Visible = True
        Me._txt_ipS1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipS1_9.Name = "_txt_ipS1_9"
        Me._txt_ipS2_9.AutoSize = False
        Me._txt_ipS2_9.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipS2_9.Location = New System.Drawing.Point(80, 72)
        Me._txt_ipS2_9.TabIndex = 222
        Me._txt_ipS2_9.Text = "Text1"
        Me._txt_ipS2_9.AcceptsReturn = True
        Me._txt_ipS2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipS2_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipS2_9.CausesValidation = True
        Me._txt_ipS2_9.Enabled = True
        Me._txt_ipS2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipS2_9.HideSelection = True
        Me._txt_ipS2_9.ReadOnly = False
        Me._txt_ipS2_9.MaxLength = 0
        Me._txt_ipS2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipS2_9.MultiLine = False
        Me._txt_ipS2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipS2_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipS2_9.TabStop = True
        Me._txt_ipS2_9.Visible = True
        Me._txt_ipS2_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipS2_9.Name = "_txt_ipS2_9"
        Me._txt_ipS3_9.AutoSize = False
        Me._txt_ipS3_9.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipS3_9.Location = New System.Drawing.Point(104, 72)
        Me._txt_ipS3_9.TabIndex = 221
        Me._txt_ipS3_9.Text = "Text1"
        Me._txt_ipS3_9.AcceptsReturn = True
        Me._txt_ipS3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipS3_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipS3_9.CausesValidation = True
        Me._txt_ipS3_9.Enabled = True
        Me._txt_ipS3_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipS3_9.HideSelection = True
        Me._txt_ipS3_9.ReadOnly = False
        Me._txt_ipS3_9.MaxLength = 0
        Me._txt_ipS3_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipS3_9.MultiLine = False
        Me._txt_ipS3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipS3_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipS3_9.TabStop = True
        Me._txt_ipS3_9.Visible = True
        Me._txt_ipS3_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipS3_9.Name = "_txt_ipS3_9"
        Me._txt_ipD0_9.AutoSize = False
        Me._txt_ipD0_9.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipD0_9.Location = New System.Drawing.Point(136, 72)
        Me._txt_ipD0_9.TabIndex = 220
        Me._txt_ipD0_9.Text = "Text1"
        Me._txt_ipD0_9.AcceptsReturn = True
        Me._txt_ipD0_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipD0_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD0_9.CausesValidation = True
        Me._txt_ipD0_9.Enabled = True
        Me._txt_ipD0_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD0_9.HideSelection = True
        Me._txt_ipD0_9.ReadOnly = False
        Me._txt_ipD0_9.MaxLength = 0
        Me._txt_ipD0_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD0_9.MultiLine = False
        Me._txt_ipD0_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD0_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD0_9.TabStop = True
        Me._txt_ipD0_9.Visible = True
        Me._txt_ipD0_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD0_9.Name = "_txt_ipD0_9"
        Me._txt_ipD1_9.AutoSize = False
        Me._txt_ipD1_9.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipD1_9.Location = New System.Drawing.Point(160, 72)
        Me._txt_ipD1_9.TabIndex = 219
        Me._txt_ipD1_9.Text = "Text1"
        Me._txt_ipD1_9.AcceptsReturn = True
        Me._txt_ipD1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipD1_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD1_9.CausesValidation = True
        Me._txt_ipD1_9.Enabled = True
        Me._txt_ipD1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD1_9.HideSelection = True
        Me._txt_ipD1_9.ReadOnly = False
        Me._txt_ipD1_9.MaxLength = 0
        Me._txt_ipD1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD1_9.MultiLine = False
        Me._txt_ipD1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD1_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD1_9.TabStop = True
        Me._txt_ipD1_9.Visible = True
        Me._txt_ipD1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD1_9.Name = "_txt_ipD1_9"
        Me._txt_ipD2_9.AutoSize = False
        Me._txt_ipD2_9.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipD2_9.Location = New System.Drawing.Point(184, 72)
        Me._txt_ipD2_9.TabIndex = 218
        Me._txt_ipD2_9.Text = "Text1"
        Me._txt_ipD2_9.AcceptsReturn = True
        Me._txt_ipD2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipD2_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD2_9.CausesValidation = True
        Me._txt_ipD2_9.Enabled = True
        Me._txt_ipD2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD2_9.HideSelection = True
        Me._txt_ipD2_9.ReadOnly = False
        Me._txt_ipD2_9.MaxLength = 0
        Me._txt_ipD2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD2_9.MultiLine = False
        Me._txt_ipD2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD2_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD2_9.TabStop = True
        Me._txt_ipD2_9.Visible = True
        Me._txt_ipD2_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD2_9.Name = "_txt_ipD2_9"
        Me._txt_ipD3_9.AutoSize = False
        Me._txt_ipD3_9.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipD3_9.Location = New System.Drawing.Point(208, 72)
        Me._txt_ipD3_9.TabIndex = 217
        Me._txt_ipD3_9.Text = "Text1"
        Me._txt_ipD3_9.AcceptsReturn = True
        Me._txt_ipD3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipD3_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD3_9.CausesValidation = True
        Me._txt_ipD3_9.Enabled = True
        Me._txt_ipD3_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD3_9.HideSelection = True
        Me._txt_ipD3_9.ReadOnly = False
        Me._txt_ipD3_9.MaxLength = 0
        Me._txt_ipD3_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD3_9.MultiLine = False
        Me._txt_ipD3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD3_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD3_9.TabStop = True
        Me._txt_ipD3_9.Visible = True
        Me._txt_ipD3_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD3_9.Name = "_txt_ipD3_9"
        Me._txt_portD_9.AutoSize = False
        Me._txt_portD_9.Size = New System.Drawing.Size(97, 18)
        Me._txt_portD_9.Location = New System.Drawing.Point(136, 96)
        Me._txt_portD_9.TabIndex = 216
        Me._txt_portD_9.Text = "Text1"
        Me._txt_portD_9.AcceptsReturn = True
        Me._txt_portD_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_portD_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_portD_9.CausesValidation = True
        Me._txt_portD_9.Enabled = True
        Me._txt_portD_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_portD_9.HideSelection = True
        Me._txt_portD_9.ReadOnly = False
        Me._txt_portD_9.MaxLength = 0
        Me._txt_portD_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_portD_9.MultiLine = False
        Me._txt_portD_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_portD_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_portD_9.TabStop = True
        Me._txt_portD_9.Visible = True
        Me._txt_portD_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_portD_9.Name = "_txt_portD_9"
        Me._cb_infD_9.Size = New System.Drawing.Size(97, 20)
        Me._cb_infD_9.Location = New System.Drawing.Point(136, 48)
        Me._cb_infD_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_infD_9.TabIndex = 215
        Me._cb_infD_9.BackColor = System.Drawing.SystemColors.Window
        Me._cb_infD_9.CausesValidation = True
        Me._cb_infD_9.Enabled = True
        Me._cb_infD_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_infD_9.IntegralHeight = True
        Me._cb_infD_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_infD_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_infD_9.Sorted = False
        Me._cb_infD_9.TabStop = True
        Me._cb_infD_9.Visible = True
        Me._cb_infD_9.Name = "_cb_infD_9"
        Me._cb_protocolD_9.Size = New System.Drawing.Size(97, 20)
        Me._cb_protocolD_9.Location = New System.Drawing.Point(136, 24)
        Me._cb_protocolD_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_protocolD_9.TabIndex = 214
        Me._cb_protocolD_9.BackColor = System.Drawing.SystemColors.Window
        Me._cb_protocolD_9.CausesValidation = True
        Me._cb_protocolD_9.Enabled = True
        Me._cb_protocolD_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_protocolD_9.IntegralHeight = True
        Me._cb_protocolD_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_protocolD_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_protocolD_9.Sorted = False
        Me._cb_protocolD_9.TabStop = True
        Me._cb_protocolD_9.Visible = True
        Me._cb_protocolD_9.Name = "_cb_protocolD_9"
        Me._txt_portS_9.AutoSize = False
        Me._txt_portS_9.Size = New System.Drawing.Size(97, 18)
        Me._txt_portS_9.Location = New System.Drawing.Point(32, 96)
        Me._txt_portS_9.TabIndex = 213
        Me._txt_portS_9.Text = "Text1"
        Me._txt_portS_9.AcceptsReturn = True
        Me._txt_portS_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_portS_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_portS_9.CausesValidation = True
        Me._txt_portS_9.Enabled = True
        Me._txt_portS_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_portS_9.HideSelection = True
        Me._txt_portS_9.ReadOnly = False
        Me._txt_portS_9.MaxLength = 0
        Me._txt_portS_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_portS_9.MultiLine = False
        Me._txt_portS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_portS_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_portS_9.TabStop = True
        Me._txt_portS_9.Visible = True
        Me._txt_portS_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_portS_9.Name = "_txt_portS_9"
        Me._cb_infS_9.Size = New System.Drawing.Size(97, 20)
        Me._cb_infS_9.Location = New System.Drawing.Point(32, 48)
        Me._cb_infS_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_infS_9.TabIndex = 212
        Me._cb_infS_9.BackColor = System.Drawing.SystemColors.Window
        Me._cb_infS_9.CausesValidation = True
        Me._cb_infS_9.Enabled = True
        Me._cb_infS_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_infS_9.IntegralHeight = True
        Me._cb_infS_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_infS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_infS_9.Sorted = False
        Me._cb_infS_9.TabStop = True
        Me._cb_infS_9.Visible = True
        Me._cb_infS_9.Name = "_cb_infS_9"
        Me._cb_protocolS_9.Size = New System.Drawing.Size(97, 20)
        Me._cb_protocolS_9.Location = New System.Drawing.Point(32, 24)
        Me._cb_protocolS_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_protocolS_9.TabIndex = 211
        Me._cb_protocolS_9.BackColor = System.Drawing.SystemColors.Window
        Me._cb_protocolS_9.CausesValidation = True
        Me._cb_protocolS_9.Enabled = True
        Me._cb_protocolS_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_protocolS_9.IntegralHeight = True
        Me._cb_protocolS_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_protocolS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_protocolS_9.Sorted = False
        Me._cb_protocolS_9.TabStop = True
        Me._cb_protocolS_9.Visible = True
        Me._cb_protocolS_9.Name = "_cb_protocolS_9"
        Me._Label8_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label8_9.Text = "目的"
        Me._Label8_9.Size = New System.Drawing.Size(24, 12)
        Me._Label8_9.Location = New System.Drawing.Point(176, 8)
        Me._Label8_9.TabIndex = 232
        Me._Label8_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label8_9.Enabled = True
        Me._Label8_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label8_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_9.UseMnemonic = True
        Me._Label8_9.Visible = True
        Me._Label8_9.AutoSize = True
        Me._Label8_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label8_9.Name = "_Label8_9"
        Me._Label6_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_9.Text = "源"
        Me._Label6_9.Size = New System.Drawing.Size(12, 12)
        Me._Label6_9.Location = New System.Drawing.Point(72, 8)
        Me._Label6_9.TabIndex = 231
        Me._Label6_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label6_9.Enabled = True
        Me._Label6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_9.UseMnemonic = True
        Me._Label6_9.Visible = True
        Me._Label6_9.AutoSize = True
        Me._Label6_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label6_9.Name = "_Label6_9"
        Me._Label4_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label4_9.Text = "端口"
        Me._Label4_9.Size = New System.Drawing.Size(24, 12)
        Me._Label4_9.Location = New System.Drawing.Point(8, 96)
        Me._Label4_9.TabIndex = 230
        Me._Label4_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label4_9.Enabled = True
        Me._Label4_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_9.UseMnemonic = True
        Me._Label4_9.Visible = True
        Me._Label4_9.AutoSize = True
        Me._Label4_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label4_9.Name = "_Label4_9"
        Me._Label3_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label3_9.Text = "地址"
        Me._Label3_9.Size = New System.Drawing.Size(24, 12)
        Me._Label3_9.Location = New System.Drawing.Point(8, 72)
        Me._Label3_9.TabIndex = 229
        Me._Label3_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label3_9.Enabled = True
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.UseMnemonic = True
        Me._Label3_9.Visible = True
        Me._Label3_9.AutoSize = True
        Me._Label3_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label3_9.Name = "_Label3_9"
        Me._Label2_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label2_9.Text = "接口"
        Me._Label2_9.Size = New System.Drawing.Size(24, 12)
        Me._Label2_9.Location = New System.Drawing.Point(8, 48)
        Me._Label2_9.TabIndex = 228
        Me._Label2_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label2_9.Enabled = True
        Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_9.UseMnemonic = True
        Me._Label2_9.Visible = True
        Me._Label2_9.AutoSize = True
        Me._Label2_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label2_9.Name = "_Label2_9"
        Me._Label1_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_9.Text = "协议"
        Me._Label1_9.Size = New System.Drawing.Size(24, 12)
        Me._Label1_9.Location = New System.Drawing.Point(8, 24)
        Me._Label1_9.TabIndex = 227
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label1_9.Enabled = True
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.UseMnemonic = True
        Me._Label1_9.Visible = True
        Me._Label1_9.AutoSize = True
        Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label1_9.Name = "_Label1_9"
        Me._Frame_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Frame_8.Text = "转发配置9"
        Me._Frame_8.Size = New System.Drawing.Size(241, 121)
        Me._Frame_8.Location = New System.Drawing.Point(8, 296)
        Me._Frame_8.TabIndex = 187
        Me._Frame_8.Enabled = True
        Me._Frame_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_8.Visible = True
        Me._Frame_8.Name = "_Frame_8"
        Me._txt_serialS_8.AutoSize = False
        Me._txt_serialS_8.Size = New System.Drawing.Size(97, 18)
        Me._txt_serialS_8.Location = New System.Drawing.Point(32, 72)
        Me._txt_serialS_8.TabIndex = 203
        Me._txt_serialS_8.Text = "Text1"
        Me._txt_serialS_8.AcceptsReturn = True
        Me._txt_serialS_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_serialS_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_serialS_8.CausesValidation = True
        Me._txt_serialS_8.Enabled = True
        Me._txt_serialS_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_serialS_8.HideSelection = True
        Me._txt_serialS_8.ReadOnly = False
        Me._txt_serialS_8.MaxLength = 0
        Me._txt_serialS_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_serialS_8.MultiLine = False
        Me._txt_serialS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_serialS_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_serialS_8.TabStop = True
        Me._txt_serialS_8.Visible = True
        Me._txt_serialS_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_serialS_8.Name = "_txt_serialS_8"
        Me._txt_serialD_8.AutoSize = False
        Me._txt_serialD_8.Size = New System.Drawing.Size(97, 18)
        Me._txt_serialD_8.Location = New System.Drawing.Point(136, 72)
        Me._txt_serialD_8.TabIndex = 202
        Me._txt_serialD_8.Text = "Text1"
        Me._txt_serialD_8.AcceptsReturn = True
        Me._txt_serialD_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_serialD_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_serialD_8.CausesValidation = True
        Me._txt_serialD_8.Enabled = True
        Me._txt_serialD_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_serialD_8.HideSelection = True
        Me._txt_serialD_8.ReadOnly = False
        Me._txt_serialD_8.MaxLength = 0
        Me._txt_serialD_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_serialD_8.MultiLine = False
        Me._txt_serialD_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_serialD_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_serialD_8.TabStop = True
        Me._txt_serialD_8.Visible = True
        Me._txt_serialD_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_serialD_8.Name = "_txt_serialD_8"
        Me._txt_ipS0_8.AutoSize = False
        Me._txt_ipS0_8.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipS0_8.Location = New System.Drawing.Point(32, 72)
        Me._txt_ipS0_8.TabIndex = 201
        Me._txt_ipS0_8.Text = "Text1"
        Me._txt_ipS0_8.AcceptsReturn = True
        Me._txt_ipS0_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipS0_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipS0_8.CausesValidation = True
        Me._txt_ipS0_8.Enabled = True
        Me._txt_ipS0_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipS0_8.HideSelection = True
        Me._txt_ipS0_8.ReadOnly = False
        Me._txt_ipS0_8.MaxLength = 0
        Me._txt_ipS0_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipS0_8.MultiLine = False
        Me._txt_ipS0_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipS0_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipS0_8.TabStop = True
        Me._txt_ipS0_8.Visible = True
        Me._txt_ipS0_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipS0_8.Name = "_txt_ipS0_8"
        Me._txt_ipS1_8.AutoSize = False
        Me._txt_ipS1_8.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipS1_8.Location = New System.Drawing.Point(56, 72)
        Me._txt_ipS1_8.TabIndex = 200
        Me._txt_ipS1_8.Text = "Text1"
        Me._txt_ipS1_8.AcceptsReturn = True
        Me._txt_ipS1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipS1_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipS1_8.CausesValidation = True
        Me._txt_ipS1_8.Enabled = True
        Me._txt_ipS1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipS1_8.HideSelection = True
        Me._txt_ipS1_8.ReadOnly = False
        Me._txt_ipS1_8.MaxLength = 0
        Me._txt_ipS1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipS1_8.MultiLine = False
        Me._txt_ipS1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipS1_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipS1_8.TabStop = True
        Me._txt_ipS1_8.Visible = True
        Me._txt_ipS1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipS1_8.Name = "_txt_ipS1_8"
        Me._txt_ipS2_8.AutoSize = False
        Me._txt_ipS2_8.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipS2_8.Location = New System.Drawing.Point(80, 72)
        Me._txt_ipS2_8.TabIndex = 199
        Me._txt_ipS2_8.Text = "Text1"
        Me._txt_ipS2_8.AcceptsReturn = True
        Me._txt_ipS2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipS2_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipS2_8.CausesValidation = True
        Me._txt_ipS2_8.Enabled = True
        Me._txt_ipS2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipS2_8.HideSelection = True
        Me._txt_ipS2_8.ReadOnly = False
        Me._txt_ipS2_8.MaxLength = 0
        Me._txt_ipS2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipS2_8.MultiLine = False
        Me._txt_ipS2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipS2_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipS2_8.TabStop = True
        Me._txt_ipS2_8.Visible = True
        Me._txt_ipS2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipS2_8.Name = "_txt_ipS2_8"
        Me._txt_ipS3_8.AutoSize = False
        Me._txt_ipS3_8.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipS3_8.Location = New System.Drawing.Point(104, 72)
        Me._txt_ipS3_8.TabIndex = 198
        Me._txt_ipS3_8.Text = "Text1"
        Me._txt_ipS3_8.AcceptsReturn = True
        Me._txt_ipS3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipS3_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipS3_8.CausesValidation = True
        Me._txt_ipS3_8.Enabled = True
        Me._txt_ipS3_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipS3_8.HideSelection = True
        Me._txt_ipS3_8.ReadOnly = False
        Me._txt_ipS3_8.MaxLength = 0
        Me._txt_ipS3_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipS3_8.MultiLine = False
        Me._txt_ipS3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipS3_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipS3_8.TabStop = True
        Me._txt_ipS3_8.Visible = True
        Me._txt_ipS3_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipS3_8.Name = "_txt_ipS3_8"
        Me._txt_ipD0_8.AutoSize = False
        Me._txt_ipD0_8.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipD0_8.Location = New System.Drawing.Point(136, 72)
        Me._txt_ipD0_8.TabIndex = 197
        Me._txt_ipD0_8.Text = "Text1"
        Me._txt_ipD0_8.AcceptsReturn = True
        Me._txt_ipD0_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipD0_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD0_8.CausesValidation = True
        Me._txt_ipD0_8.Enabled = True
        Me._txt_ipD0_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD0_8.HideSelection = True
        Me._txt_ipD0_8.ReadOnly = False
        Me._txt_ipD0_8.MaxLength = 0
        Me._txt_ipD0_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD0_8.MultiLine = False
        Me._txt_ipD0_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD0_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD0_8.TabStop = True
        Me._txt_ipD0_8.Visible = True
        Me._txt_ipD0_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD0_8.Name = "_txt_ipD0_8"
        Me._txt_ipD1_8.AutoSize = False
        Me._txt_ipD1_8.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipD1_8.Location = New System.Drawing.Point(160, 72)
        Me._txt_ipD1_8.TabIndex = 196
        Me._txt_ipD1_8.Text = "Text1"
        Me._txt_ipD1_8.AcceptsReturn = True
        Me._txt_ipD1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipD1_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD1_8.CausesValidation = True
        Me._txt_ipD1_8.Enabled = True
        Me._txt_ipD1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD1_8.HideSelection = True
        Me._txt_ipD1_8.ReadOnly = False
        Me._txt_ipD1_8.MaxLength = 0
        Me._txt_ipD1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD1_8.MultiLine = False
        Me._txt_ipD1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD1_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD1_8.TabStop = True
        Me._txt_ipD1_8.Visible = True
        Me._txt_ipD1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD1_8.Name = "_txt_ipD1_8"
        Me._txt_ipD2_8.AutoSize = False
        Me._txt_ipD2_8.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipD2_8.Location = New System.Drawing.Point(184, 72)
        Me._txt_ipD2_8.TabIndex = 195
        Me._txt_ipD2_8.Text = "Text1"
        Me._txt_ipD2_8.AcceptsReturn = True
        Me._txt_ipD2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipD2_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD2_8.CausesValidation = True
        Me._txt_ipD2_8.Enabled = True
        Me._txt_ipD2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD2_8.HideSelection = True
        Me._txt_ipD2_8.ReadOnly = False
        Me._txt_ipD2_8.MaxLength = 0
        Me._txt_ipD2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD2_8.MultiLine = False
        Me._txt_ipD2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD2_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD2_8.TabStop = True
        Me._txt_ipD2_8.Visible = True
        Me._txt_ipD2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD2_8.Name = "_txt_ipD2_8"
        Me._txt_ipD3_8.AutoSize = False
        Me._txt_ipD3_8.Size = New System.Drawing.Size(25, 18)
        Me._txt_ipD3_8.Location = New System.Drawing.Point(208, 72)
        Me._txt_ipD3_8.TabIndex = 194
        Me._txt_ipD3_8.Text = "Text1"
        Me._txt_ipD3_8.AcceptsReturn = True
        Me._txt_ipD3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_ipD3_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_ipD3_8.CausesValidation = True
        Me._txt_ipD3_8.Enabled = True
        Me._txt_ipD3_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_ipD3_8.HideSelection = True
        Me._txt_ipD3_8.ReadOnly = False
        Me._txt_ipD3_8.MaxLength = 0
        Me._txt_ipD3_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_ipD3_8.MultiLine = False
        Me._txt_ipD3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_ipD3_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_ipD3_8.TabStop = True
        Me._txt_ipD3_8.Visible = True
        Me._txt_ipD3_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_ipD3_8.Name = "_txt_ipD3_8"
        Me._txt_portD_8.AutoSize = False
        Me._txt_portD_8.Size = New System.Drawing.Size(97, 18)
        Me._txt_portD_8.Location = New System.Drawing.Point(136, 96)
        Me._txt_portD_8.TabIndex = 193
        Me._txt_portD_8.Text = "Text1"
        Me._txt_portD_8.AcceptsReturn = True
        Me._txt_portD_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_portD_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_portD_8.CausesValidation = True
        Me._txt_portD_8.Enabled = True
        Me._txt_portD_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_portD_8.HideSelection = True
        Me._txt_portD_8.ReadOnly = False
        Me._txt_portD_8.MaxLength = 0
        Me._txt_portD_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_portD_8.MultiLine = False
        Me._txt_portD_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_portD_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me._txt_portD_8.TabStop = True
        Me._txt_portD_8.Visible = True
        Me._txt_portD_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._txt_portD_8.Name = "_txt_portD_8"
        Me._cb_infD_8.Size = New System.Drawing.Size(97, 20)
        Me._cb_infD_8.Location = New System.Drawing.Point(136, 48)
        Me._cb_infD_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_infD_8.TabIndex = 192
        Me._cb_infD_8.BackColor = System.Drawing.SystemColors.Window
        Me._cb_infD_8.CausesValidation = True
        Me._cb_infD_8.Enabled = True
        Me._cb_infD_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_infD_8.IntegralHeight = True
        Me._cb_infD_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_infD_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_infD_8.Sorted = False
        Me._cb_infD_8.TabStop = True
        Me._cb_infD_8.Visible = True
        Me._cb_infD_8.Name = "_cb_infD_8"
        Me._cb_protocolD_8.Size = New System.Drawing.Size(97, 20)
        Me._cb_protocolD_8.Location = New System.Drawing.Point(136, 24)
        Me._cb_protocolD_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cb_protocolD_8.TabIndex = 191
        Me._cb_protocolD_8.BackColor = System.Drawing.SystemColors.Window
        Me._cb_protocolD_8.CausesValidation = True
        Me._cb_protocolD_8.Enabled = True
        Me._cb_protocolD_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cb_protocolD_8.IntegralHeight = True
        Me._cb_protocolD_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cb_protocolD_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cb_protocolD_8.Sorted = False
        Me._cb_protocolD_8.TabStop = True
        Me._cb_protocolD_8.Visible = True
        Me._cb_protocolD_8.Name = "_cb_protocolD_8"
        Me._txt_portS_8.AutoSize = False
        Me._txt_portS_8.Size = New System.Drawing.Size(97, 18)
        Me._txt_portS_8.Location = New System.Drawing.Point(32, 96)
        Me._txt_portS_8.TabIndex = 190
        Me._txt_portS_8.Text = "Text1"
        Me._txt_portS_8.AcceptsReturn = True
        Me._txt_portS_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me._txt_portS_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_portS_8.CausesValidation = True
        Me._txt_portS_8.Enabled = True
        Me._txt_portS_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt_portS_8.HideSelection = True
        Me._txt_portS_8.ReadOnly = False
        Me._txt_portS_8.MaxLength = 0
        Me._txt_portS_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_portS_8.MultiLine = False
        Me._txt_portS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

	Private Sub Form_Resend_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		cb_resendCount.Items.Clear()
		' Items 0 to 20 make the selected index equal the count, so OnReadResend can set it
		' straight from byte 3 and WriteResend can store it back.
		For i = 0 To 20
			cb_resendCount.Items.Add(Trim(Str(i)))
		Next i
		cb_resendCount.SelectedIndex = 0
		' Each list's index is the value written to and read from the frame.
		For i = 0 To 19
			For Each List As System.Windows.Forms.ComboBox In New System.Windows.Forms.ComboBox() {cb_protocolS(i), cb_protocolD(i)}
				List.Items.Clear()
				List.Items.Add("ModbusRTU")
				List.Items.Add("ModbusASCII")
				List.Items.Add("ModbusTCP")
				List.SelectedIndex = 0
			Next
			' Index 2, the third entry, is the Ethernet case that ShowInterface tests for.
			For Each List As System.Windows.Forms.ComboBox In New System.Windows.Forms.ComboBox() {cb_infS(i), cb_infD(i)}
				List.Items.Clear()
				List.Items.Add("COM1")
				List.Items.Add("COM2")
				List.Items.Add("以太网")
				List.SelectedIndex = 0
			Next
			' Starting at "0" lets WriteResend convert untouched groups, since the designer's
			' "Text1" would fail CShort and CByte.
			For Each Box As System.Windows.Forms.TextBox In New System.Windows.Forms.TextBox() {txt_serialS(i), txt_ipS0(i), txt_ipS1(i), txt_ipS2(i), txt_ipS3(i), txt_portS(i), txt_serialD(i), txt_ipD0(i), txt_ipD1(i), txt_ipD2(i), txt_ipD3(i), txt_portD(i)}
				Box.Text = "0"
			Next
			' Sets visibility for the initial COM1 selection, which shows the serial box.
			ShowInterface(i)
		Next i
	End Sub

	Private Sub cb_infS_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cb_infS.SelectedIndexChanged
		' GetIndex maps the sending list to its group number, so only that group's boxes change.
		ShowInterface(cb_infS.GetIndex(eventSender))
	End Sub

	Private Sub cb_infD_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cb_infD.SelectedIndexChanged
		ShowInterface(cb_infD.GetIndex(eventSender))
	End Sub

	''' <summary>
	''' The serial address box and the four IP boxes with the port share one place in each group:
	''' the Ethernet interface (index 2) shows the IP boxes and the port, a COM port the address.
	''' </summary>
	Private Sub ShowInterface(ByVal Index As Short)
		' Source and destination are decided separately. For example, source COM2 (index 1) with
		' destination Ethernet (index 2) shows the source serial box and the destination IP and
		' port boxes.
		Dim bNetS As Boolean = cb_infS(Index).SelectedIndex = 2
		Dim bNetD As Boolean = cb_infD(Index).SelectedIndex = 2
		txt_serialS(Index).Visible = Not bNetS
		txt_ipS0(Index).Visible = bNetS
		txt_ipS1(Index).Visible = bNetS
		txt_ipS2(Index).Visible = bNetS
		txt_ipS3(Index).Visible = bNetS
		txt_portS(Index).Visible = bNetS
		txt_serialD(Index).Visible = Not bNetD
		txt_ipD0(Index).Visible = bNetD
		txt_ipD1(Index).Visible = bNetD
		txt_ipD2(Index).Visible = bNetD
		txt_ipD3(Index).Visible = bNetD
		txt_portD(Index).Visible = bNetD
	End Sub

	Private Sub bt_resendSlave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_resendSlave.Click
		Form_Resend_Slave.Show()
	End Sub

	''' <summary>Queues read code 79 on either link, as the sibling windows do.</summary>
	Private Sub bt_readResend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_readResend.Click
		' The count goes up before the store, so ControlVar is the slot of the newest code.
		' Nothing is queued when neither link option is checked.
		If Form1.optComm(0).Checked = True Or Form1.optComm(1).Checked = True Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 79
		End If
	End Sub

	Private Sub bt_writeResend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt_writeResend.Click
		If Form1.optComm(0).Checked = True Or Form1.optComm(1).Checked = True Then
			g_CommVar.ControlVar = g_CommVar.ControlVar + 1
			g_CommVar.ControlNumber(g_CommVar.ControlVar) = 80
		End If
	End Sub

	''' <summary>
	''' Fills the window from a 404-byte resend frame: byte 3 the number of groups, then 20 groups
	''' of 20 bytes from byte 4, source then destination, each protocol, interface, serial address
	''' (2), IP (4) and port (2). Errors are logged and leave later fields unchanged.
	''' </summary>
	Public Sub OnReadResend()
		On Error GoTo ErrHandler
		Dim buf(403) As Byte
		Dim i As Short
		' Link 0 takes the frame from g_CrcData.StrBuf at byte 0, the other link from
		' g_ReceiveData at byte 9, 404 bytes either way.
		If Form1.optComm(0).Checked = True Then
			CopyMemoryByte(buf(0), g_CrcData.StrBuf(0), 404)
		Else
			CopyMemoryByte(buf(0), g_ReceiveData(9), 404)
		End If
		cb_resendCount.SelectedIndex = buf(3)
		For i = 0 To 19
			' The source block starts at 4 + 20i and the destination block 10 bytes later. For
			' group 19 these are bytes 384–393 and 394–403, ending at the last byte of buf.
			ShowGroup(buf, 4 + i * 20, cb_protocolS(i), cb_infS(i), txt_serialS(i), txt_ipS0(i), txt_ipS1(i), txt_ipS2(i), txt_ipS3(i), txt_portS(i))
			ShowGroup(buf, 14 + i * 20, cb_protocolD(i), cb_infD(i), txt_serialD(i), txt_ipD0(i), txt_ipD1(i), txt_ipD2(i), txt_ipD3(i), txt_portD(i))
		Next i
		Exit Sub
ErrHandler:
		Form1.WriteErrorLog("OnReadResend(Form_Resend)")
	End Sub

	Private Sub ShowGroup(ByVal buf() As Byte, ByVal n As Short, ByVal cbProtocol As System.Windows.Forms.ComboBox, ByVal cbInf As System.Windows.Forms.ComboBox, ByVal txtSerial As System.Windows.Forms.TextBox, ByVal txtIp0 As System.Windows.Forms.TextBox, ByVal txtIp1 As System.Windows.Forms.TextBox, ByVal txtIp2 As System.Windows.Forms.TextBox, ByVal txtIp3 As System.Windows.Forms.TextBox, ByVal txtPort As System.Windows.Forms.TextBox)
		Dim iTemp As Short
		cbProtocol.SelectedIndex = buf(n)
		cbInf.SelectedIndex = buf(n + 1)
		' The serial address is two raw bytes at n+2, copied into a Short.
		CopyMemoryShort(iTemp, buf(n + 2), 2)
		txtSerial.Text = Trim(Str(iTemp))
		txtIp0.Text = Trim(Str(buf(n + 4)))
		txtIp1.Text = Trim(Str(buf(n + 5)))
		txtIp2.Text = Trim(Str(buf(n + 6)))
		txtIp3.Text = Trim(Str(buf(n + 7)))
		CopyMemoryShort(iTemp, buf(n + 8), 2)
		txtPort.Text = Trim(Str(GetUintVal(iTemp)))
	End Sub

	''' <summary>
	''' Builds the frame OnReadResend reads and sends it; a conversion error is logged before
	''' anything is sent.
	''' </summary>
	Public Sub WriteResend()
		On Error GoTo ErrHandler
		Dim buf(403) As Byte
		Dim i As Short
		buf(3) = CByte(cb_resendCount.SelectedIndex)
		For i = 0 To 19
			PutGroup(buf, 4 + i * 20, cb_protocolS(i), cb_infS(i), txt_serialS(i), txt_ipS0(i), txt_ipS1(i), txt_ipS2(i), txt_ipS3(i), txt_portS(i))
			PutGroup(buf, 14 + i * 20, cb_protocolD(i), cb_infD(i), txt_serialD(i), txt_ipD0(i), txt_ipD1(i), txt_ipD2(i), txt_ipD3(i), txt_portD(i))
		Next i
		If Form1.optComm(0).Checked = True Then
			' StrBuf is 408 bytes. Byte 2 holds 79, bytes 3 to 403 hold the data from buf(3), and
			' the last four bytes are not set here.
			g_CommVar.TrsCmdLen = 408
			g_CommVar.ReceiveStrLen = 7
			ReDim g_CrcData.StrBuf(g_CommVar.TrsCmdLen - 1)
			g_CrcData.StrBuf(2) = 79
			CopyMemoryByte(g_CrcData.StrBuf(3), buf(3), 401)
			Form1.SendCommand()
		Else
			' This link sends only the 401 data bytes, so its byte 0 is the group count.
			ReDim g_WriteData(400)
			CopyMemoryByte(g_WriteData(0), buf(3), 401)
			Form1.WriteCmd()
		End If
		Exit Sub
ErrHandler:
		Form1.WriteErrorLog("WriteResend(Form_Resend)")
		MsgBox(Err.Description, MsgBoxStyle.Exclamation)
	End Sub

	Private Sub PutGroup(ByVal buf() As Byte, ByVal n As Short, ByVal cbProtocol As System.Windows.Forms.ComboBox, ByVal cbInf As System.Windows.Forms.ComboBox, ByVal txtSerial As System.Windows.Forms.TextBox, ByVal txtIp0 As System.Windows.Forms.TextBox, ByVal txtIp1 As System.Windows.Forms.TextBox, ByVal txtIp2 As System.Windows.Forms.TextBox, ByVal txtIp3 As System.Windows.Forms.TextBox, ByVal txtPort As System.Windows.Forms.TextBox)
		' Non-numeric or out-of-range text makes a conversion raise an error, which aborts
		' WriteResend before anything is sent. For example, an IP box holding 256 fails CByte.
		buf(n) = CByte(cbProtocol.SelectedIndex)
		buf(n + 1) = CByte(cbInf.SelectedIndex)
		CopyMemoryToByte(buf(n + 2), CShort(txtSerial.Text), 2)
		buf(n + 4) = CByte(txtIp0.Text)
		buf(n + 5) = CByte(txtIp1.Text)
		buf(n + 6) = CByte(txtIp2.Text)
		buf(n + 7) = CByte(txtIp3.Text)
		' The port passes through CInt and GetIntValFromLong before its two bytes are stored at
		' n+8. ShowGroup reads those bytes back through GetUintVal.
		CopyMemoryToByte(buf(n + 8), GetIntValFromLong(CInt(txtPort.Text)), 2)
	End Sub
End Class
