Partial Class Form_Ctrl
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._Frame6_0 = New System.Windows.Forms.GroupBox
        Me._ck_zigbee_4 = New System.Windows.Forms.CheckBox
        Me._ck_zigbee_3 = New System.Windows.Forms.CheckBox
        Me._ck_zigbee_2 = New System.Windows.Forms.CheckBox
        Me._ck_zigbee_1 = New System.Windows.Forms.CheckBox
        Me._ck_zigbee_0 = New System.Windows.Forms.CheckBox
        Me.cb_Run = New System.Windows.Forms.ComboBox
        Me.cb_sm = New System.Windows.Forms.ComboBox
        Me.cb_fbdLock = New System.Windows.Forms.ComboBox
        Me.cb_runType = New System.Windows.Forms.ComboBox
        Me.cb_DQAQ = New System.Windows.Forms.ComboBox
        Me.cb_resendEnabled = New System.Windows.Forms.ComboBox
        Me.cb_AQOut = New System.Windows.Forms.ComboBox
        Me.cb_bandWidth = New System.Windows.Forms.ComboBox
        Me.cb_workType = New System.Windows.Forms.ComboBox
        Me.cb_writeFBD = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me._Label42_0 = New System.Windows.Forms.Label
        Me._Frame6_2 = New System.Windows.Forms.GroupBox
        Me._txt_freeze_3 = New System.Windows.Forms.TextBox
        Me._txt_freeze_2 = New System.Windows.Forms.TextBox
        Me._txt_freeze_1 = New System.Windows.Forms.TextBox
        Me._txt_freeze_0 = New System.Windows.Forms.TextBox
        Me._Label12_5 = New System.Windows.Forms.Label
        Me._Label12_4 = New System.Windows.Forms.Label
        Me._Label12_3 = New System.Windows.Forms.Label
        Me._Label12_2 = New System.Windows.Forms.Label
        Me._Label12_1 = New System.Windows.Forms.Label
        Me._Frame6_1 = New System.Windows.Forms.GroupBox
        Me.txt_outFre = New System.Windows.Forms.TextBox
        Me.txt_ryMaxError = New System.Windows.Forms.TextBox
        Me.txt_clockSync = New System.Windows.Forms.TextBox
        Me.txt_ryDataSync = New System.Windows.Forms.TextBox
        Me.txt_errorCheck = New System.Windows.Forms.TextBox
        Me.txt_rySlave = New System.Windows.Forms.TextBox
        Me.txt_ryDataSend = New System.Windows.Forms.TextBox
        Me.txt_netOverTime = New System.Windows.Forms.TextBox
        Me.txt_netRMinTime = New System.Windows.Forms.TextBox
        Me.txt_netWMinTime = New System.Windows.Forms.TextBox
        Me.txt_netWrongTime = New System.Windows.Forms.TextBox
        Me.txt_resendKeepTime = New System.Windows.Forms.TextBox
        Me.txt_resendFreshTime = New System.Windows.Forms.TextBox
        Me.txt_PS = New System.Windows.Forms.TextBox
        Me.txt_delayTime = New System.Windows.Forms.TextBox
        Me.txt_WPC = New System.Windows.Forms.TextBox
        Me.txt_fbdCount = New System.Windows.Forms.TextBox
        Me.txt_QAQ = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.label100 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.txt_fbdCheck = New System.Windows.Forms.TextBox
        Me.bt_writeCtrl = New System.Windows.Forms.Button
        Me.bt_readCtrl = New System.Windows.Forms.Button
        Me._Frame2_0 = New System.Windows.Forms.GroupBox
        Me._ck_dq_15 = New System.Windows.Forms.CheckBox
        Me._ck_di_15 = New System.Windows.Forms.CheckBox
        Me._ck_aq_15 = New System.Windows.Forms.CheckBox
        Me._ck_ai_15 = New System.Windows.Forms.CheckBox
        Me._ck_dq_14 = New System.Windows.Forms.CheckBox
        Me._ck_di_14 = New System.Windows.Forms.CheckBox
        Me._ck_aq_14 = New System.Windows.Forms.CheckBox
        Me._ck_ai_14 = New System.Windows.Forms.CheckBox
        Me._ck_dq_13 = New System.Windows.Forms.CheckBox
        Me._ck_di_13 = New System.Windows.Forms.CheckBox
        Me._ck_aq_13 = New System.Windows.Forms.CheckBox
        Me._ck_ai_13 = New System.Windows.Forms.CheckBox
        Me._ck_dq_12 = New System.Windows.Forms.CheckBox
        Me._ck_di_12 = New System.Windows.Forms.CheckBox
        Me._ck_aq_12 = New System.Windows.Forms.CheckBox
        Me._ck_ai_12 = New System.Windows.Forms.CheckBox
        Me._ck_dq_11 = New System.Windows.Forms.CheckBox
        Me._ck_di_11 = New System.Windows.Forms.CheckBox
        Me._ck_aq_11 = New System.Windows.Forms.CheckBox
        Me._ck_ai_11 = New System.Windows.Forms.CheckBox
        Me._ck_dq_10 = New System.Windows.Forms.CheckBox
        Me._ck_di_10 = New System.Windows.Forms.CheckBox
        Me._ck_aq_10 = New System.Windows.Forms.CheckBox
        Me._ck_ai_10 = New System.Windows.Forms.CheckBox
        Me._ck_dq_9 = New System.Windows.Forms.CheckBox
        Me._ck_di_9 = New System.Windows.Forms.CheckBox
        Me._ck_aq_9 = New System.Windows.Forms.CheckBox
        Me._ck_ai_9 = New System.Windows.Forms.CheckBox
        Me._ck_dq_8 = New System.Windows.Forms.CheckBox
        Me._ck_di_8 = New System.Windows.Forms.CheckBox
        Me._ck_aq_8 = New System.Windows.Forms.CheckBox
        Me._ck_ai_8 = New System.Windows.Forms.CheckBox
        Me._ck_dq_7 = New System.Windows.Forms.CheckBox
        Me._ck_di_7 = New System.Windows.Forms.CheckBox
        Me._ck_aq_7 = New System.Windows.Forms.CheckBox
        Me._ck_ai_7 = New System.Windows.Forms.CheckBox
        Me._ck_dq_6 = New System.Windows.Forms.CheckBox
        Me._ck_di_6 = New System.Windows.Forms.CheckBox
        Me._ck_aq_6 = New System.Windows.Forms.CheckBox
        Me._ck_ai_6 = New System.Windows.Forms.CheckBox
        Me._ck_dq_5 = New System.Windows.Forms.CheckBox
        Me._ck_di_5 = New System.Windows.Forms.CheckBox
        Me._ck_aq_5 = New System.Windows.Forms.CheckBox
        Me._ck_ai_5 = New System.Windows.Forms.CheckBox
        Me._ck_dq_4 = New System.Windows.Forms.CheckBox
        Me._ck_di_4 = New System.Windows.Forms.CheckBox
        Me._ck_aq_4 = New System.Windows.Forms.CheckBox
        Me._ck_ai_4 = New System.Windows.Forms.CheckBox
        Me._ck_dq_3 = New System.Windows.Forms.CheckBox
        Me._ck_di_3 = New System.Windows.Forms.CheckBox
        Me._ck_aq_3 = New System.Windows.Forms.CheckBox
        Me._ck_ai_3 = New System.Windows.Forms.CheckBox
        Me._ck_dq_2 = New System.Windows.Forms.CheckBox
        Me._ck_di_2 = New System.Windows.Forms.CheckBox
        Me._ck_aq_2 = New System.Windows.Forms.CheckBox
        Me._ck_ai_2 = New System.Windows.Forms.CheckBox
        Me._ck_dq_1 = New System.Windows.Forms.CheckBox
        Me._ck_di_1 = New System.Windows.Forms.CheckBox
        Me._ck_aq_1 = New System.Windows.Forms.CheckBox
        Me._ck_ai_1 = New System.Windows.Forms.CheckBox
        Me._ck_dq_0 = New System.Windows.Forms.CheckBox
        Me._ck_di_0 = New System.Windows.Forms.CheckBox
        Me._ck_aq_0 = New System.Windows.Forms.CheckBox
        Me._ck_ai_0 = New System.Windows.Forms.CheckBox
        Me._txt_SlaveADQ_0 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_1 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_2 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_3 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_4 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_5 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_6 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_7 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_8 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_9 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_10 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_11 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_12 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_13 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_14 = New System.Windows.Forms.TextBox
        Me._txt_SlaveADQ_15 = New System.Windows.Forms.TextBox
        Me._Label12_10 = New System.Windows.Forms.Label
        Me._Label12_9 = New System.Windows.Forms.Label
        Me._Label12_8 = New System.Windows.Forms.Label
        Me._Label12_7 = New System.Windows.Forms.Label
        Me._Label12_6 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._txt_VKeepAddr_0 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_0 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_1 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_2 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_3 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_4 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_5 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_6 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_7 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_8 = New System.Windows.Forms.TextBox
        Me._txt_VKeepLen_9 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_1 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_2 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_3 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_4 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_5 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_6 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_7 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_8 = New System.Windows.Forms.TextBox
        Me._txt_VKeepAddr_9 = New System.Windows.Forms.TextBox
        Me._Label12_0 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Frame2 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
        Me.Frame6 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
        Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.Label42 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.ck_ai = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
        Me.ck_aq = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
        Me.ck_di = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
        Me.ck_dq = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
        Me.ck_zigbee = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
        Me.txt_SlaveADQ = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.txt_VKeepAddr = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.txt_VKeepLen = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.txt_freeze = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me._Frame6_0.SuspendLayout()
        Me._Frame6_2.SuspendLayout()
        Me._Frame6_1.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me._Frame2_0.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Frame2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ck_ai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ck_aq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ck_di, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ck_dq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ck_zigbee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_SlaveADQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_VKeepAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_VKeepLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_freeze, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Frame6_0
        '
        Me._Frame6_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Frame6_0.Controls.Add(Me._ck_zigbee_4)
        Me._Frame6_0.Controls.Add(Me._ck_zigbee_3)
        Me._Frame6_0.Controls.Add(Me._ck_zigbee_2)
        Me._Frame6_0.Controls.Add(Me._ck_zigbee_1)
        Me._Frame6_0.Controls.Add(Me._ck_zigbee_0)
        Me._Frame6_0.Controls.Add(Me.cb_Run)
        Me._Frame6_0.Controls.Add(Me.cb_sm)
        Me._Frame6_0.Controls.Add(Me.cb_fbdLock)
        Me._Frame6_0.Controls.Add(Me.cb_runType)
        Me._Frame6_0.Controls.Add(Me.cb_DQAQ)
        Me._Frame6_0.Controls.Add(Me.cb_resendEnabled)
        Me._Frame6_0.Controls.Add(Me.cb_AQOut)
        Me._Frame6_0.Controls.Add(Me.cb_bandWidth)
        Me._Frame6_0.Controls.Add(Me.cb_workType)
        Me._Frame6_0.Controls.Add(Me.cb_writeFBD)
        Me._Frame6_0.Controls.Add(Me.Label1)
        Me._Frame6_0.Controls.Add(Me.Label2)
        Me._Frame6_0.Controls.Add(Me.Label3)
        Me._Frame6_0.Controls.Add(Me.Label7)
        Me._Frame6_0.Controls.Add(Me.Label8)
        Me._Frame6_0.Controls.Add(Me.Label4)
        Me._Frame6_0.Controls.Add(Me.Label43)
        Me._Frame6_0.Controls.Add(Me.Label45)
        Me._Frame6_0.Controls.Add(Me.Label46)
        Me._Frame6_0.Controls.Add(Me._Label42_0)
        Me._Frame6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.SetIndex(Me._Frame6_0, CType(0, Short))
        Me._Frame6_0.Location = New System.Drawing.Point(8, 40)
        Me._Frame6_0.Name = "_Frame6_0"
        Me._Frame6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame6_0.Size = New System.Drawing.Size(594, 145)
        Me._Frame6_0.TabIndex = 186
        Me._Frame6_0.TabStop = False
        Me._Frame6_0.Text = "选择项"
        '
        '_ck_zigbee_4
        '
        Me._ck_zigbee_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_zigbee_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_zigbee_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_zigbee.SetIndex(Me._ck_zigbee_4, CType(4, Short))
        Me._ck_zigbee_4.Location = New System.Drawing.Point(456, 112)
        Me._ck_zigbee_4.Name = "_ck_zigbee_4"
        Me._ck_zigbee_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_zigbee_4.Size = New System.Drawing.Size(123, 25)
        Me._ck_zigbee_4.TabIndex = 211
        Me._ck_zigbee_4.Text = "ZigBee报告从设备"
        Me._ck_zigbee_4.UseVisualStyleBackColor = False
        '
        '_ck_zigbee_3
        '
        Me._ck_zigbee_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_zigbee_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_zigbee_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_zigbee.SetIndex(Me._ck_zigbee_3, CType(3, Short))
        Me._ck_zigbee_3.Location = New System.Drawing.Point(456, 82)
        Me._ck_zigbee_3.Name = "_ck_zigbee_3"
        Me._ck_zigbee_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_zigbee_3.Size = New System.Drawing.Size(135, 26)
        Me._ck_zigbee_3.TabIndex = 210
        Me._ck_zigbee_3.Text = "ZigBee报告状态"
        Me._ck_zigbee_3.UseVisualStyleBackColor = False
        '
        '_ck_zigbee_2
        '
        Me._ck_zigbee_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_zigbee_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_zigbee_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_zigbee.SetIndex(Me._ck_zigbee_2, CType(2, Short))
        Me._ck_zigbee_2.Location = New System.Drawing.Point(456, 56)
        Me._ck_zigbee_2.Name = "_ck_zigbee_2"
        Me._ck_zigbee_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_zigbee_2.Size = New System.Drawing.Size(135, 28)
        Me._ck_zigbee_2.TabIndex = 209
        Me._ck_zigbee_2.Text = "ZigBee忽略高信道"
        Me._ck_zigbee_2.UseVisualStyleBackColor = False
        '
        '_ck_zigbee_1
        '
        Me._ck_zigbee_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_zigbee_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_zigbee_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_zigbee.SetIndex(Me._ck_zigbee_1, CType(1, Short))
        Me._ck_zigbee_1.Location = New System.Drawing.Point(456, 30)
        Me._ck_zigbee_1.Name = "_ck_zigbee_1"
        Me._ck_zigbee_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_zigbee_1.Size = New System.Drawing.Size(123, 28)
        Me._ck_zigbee_1.TabIndex = 208
        Me._ck_zigbee_1.Text = "ZigBee硬件初始"
        Me._ck_zigbee_1.UseVisualStyleBackColor = False
        '
        '_ck_zigbee_0
        '
        Me._ck_zigbee_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_zigbee_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_zigbee_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_zigbee.SetIndex(Me._ck_zigbee_0, CType(0, Short))
        Me._ck_zigbee_0.Location = New System.Drawing.Point(456, 4)
        Me._ck_zigbee_0.Name = "_ck_zigbee_0"
        Me._ck_zigbee_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_zigbee_0.Size = New System.Drawing.Size(123, 31)
        Me._ck_zigbee_0.TabIndex = 207
        Me._ck_zigbee_0.Text = "ZigBee路由发现"
        Me._ck_zigbee_0.UseVisualStyleBackColor = False
        '
        'cb_Run
        '
        Me.cb_Run.BackColor = System.Drawing.SystemColors.Window
        Me.cb_Run.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_Run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_Run.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_Run.Location = New System.Drawing.Point(112, 16)
        Me.cb_Run.Name = "cb_Run"
        Me.cb_Run.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_Run.Size = New System.Drawing.Size(113, 20)
        Me.cb_Run.TabIndex = 196
        '
        'cb_sm
        '
        Me.cb_sm.BackColor = System.Drawing.SystemColors.Window
        Me.cb_sm.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_sm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_sm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_sm.Location = New System.Drawing.Point(112, 40)
        Me.cb_sm.Name = "cb_sm"
        Me.cb_sm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_sm.Size = New System.Drawing.Size(113, 20)
        Me.cb_sm.TabIndex = 195
        '
        'cb_fbdLock
        '
        Me.cb_fbdLock.BackColor = System.Drawing.SystemColors.Window
        Me.cb_fbdLock.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_fbdLock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_fbdLock.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_fbdLock.Location = New System.Drawing.Point(112, 64)
        Me.cb_fbdLock.Name = "cb_fbdLock"
        Me.cb_fbdLock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_fbdLock.Size = New System.Drawing.Size(113, 20)
        Me.cb_fbdLock.TabIndex = 194
        '
        'cb_runType
        '
        Me.cb_runType.BackColor = System.Drawing.SystemColors.Window
        Me.cb_runType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_runType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_runType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_runType.Location = New System.Drawing.Point(112, 88)
        Me.cb_runType.Name = "cb_runType"
        Me.cb_runType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_runType.Size = New System.Drawing.Size(113, 20)
        Me.cb_runType.TabIndex = 193
        '
        'cb_DQAQ
        '
        Me.cb_DQAQ.BackColor = System.Drawing.SystemColors.Window
        Me.cb_DQAQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_DQAQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_DQAQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_DQAQ.Location = New System.Drawing.Point(112, 112)
        Me.cb_DQAQ.Name = "cb_DQAQ"
        Me.cb_DQAQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_DQAQ.Size = New System.Drawing.Size(113, 20)
        Me.cb_DQAQ.TabIndex = 192
        '
        'cb_resendEnabled
        '
        Me.cb_resendEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.cb_resendEnabled.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_resendEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_resendEnabled.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_resendEnabled.Location = New System.Drawing.Point(328, 16)
        Me.cb_resendEnabled.Name = "cb_resendEnabled"
        Me.cb_resendEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_resendEnabled.Size = New System.Drawing.Size(113, 20)
        Me.cb_resendEnabled.TabIndex = 191
        '
        'cb_AQOut
        '
        Me.cb_AQOut.BackColor = System.Drawing.SystemColors.Window
        Me.cb_AQOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_AQOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_AQOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_AQOut.Location = New System.Drawing.Point(328, 40)
        Me.cb_AQOut.Name = "cb_AQOut"
        Me.cb_AQOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_AQOut.Size = New System.Drawing.Size(113, 20)
        Me.cb_AQOut.TabIndex = 190
        '
        'cb_bandWidth
        '
        Me.cb_bandWidth.BackColor = System.Drawing.SystemColors.Window
        Me.cb_bandWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_bandWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_bandWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_bandWidth.Location = New System.Drawing.Point(328, 64)
        Me.cb_bandWidth.Name = "cb_bandWidth"
        Me.cb_bandWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_bandWidth.Size = New System.Drawing.Size(113, 20)
        Me.cb_bandWidth.TabIndex = 189
        '
        'cb_workType
        '
        Me.cb_workType.BackColor = System.Drawing.SystemColors.Window
        Me.cb_workType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_workType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_workType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_workType.Location = New System.Drawing.Point(328, 88)
        Me.cb_workType.Name = "cb_workType"
        Me.cb_workType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_workType.Size = New System.Drawing.Size(113, 20)
        Me.cb_workType.TabIndex = 188
        '
        'cb_writeFBD
        '
        Me.cb_writeFBD.BackColor = System.Drawing.SystemColors.Window
        Me.cb_writeFBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_writeFBD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_writeFBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cb_writeFBD.Location = New System.Drawing.Point(328, 112)
        Me.cb_writeFBD.Name = "cb_writeFBD"
        Me.cb_writeFBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_writeFBD.Size = New System.Drawing.Size(113, 20)
        Me.cb_writeFBD.TabIndex = 187
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 12)
        Me.Label1.TabIndex = 206
        Me.Label1.Text = "功能块运行标志"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 12)
        Me.Label2.TabIndex = 205
        Me.Label2.Text = "SM区有数据保存"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 12)
        Me.Label3.TabIndex = 204
        Me.Label3.Text = "功能块加密标志"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(16, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(101, 12)
        Me.Label7.TabIndex = 203
        Me.Label7.Text = "指令强制运行状态"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(16, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(89, 12)
        Me.Label8.TabIndex = 202
        Me.Label8.Text = "DQ、AQ屏蔽使能"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(240, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 201
        Me.Label4.Text = "转发缓冲使能"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(240, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(89, 12)
        Me.Label43.TabIndex = 200
        Me.Label43.Text = "AQ输出兼容标志"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(240, 64)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(65, 12)
        Me.Label45.TabIndex = 199
        Me.Label45.Text = "以太网带宽"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(240, 88)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(89, 12)
        Me.Label46.TabIndex = 198
        Me.Label46.Text = "以太网工作模式"
        '
        '_Label42_0
        '
        Me._Label42_0.AutoSize = True
        Me._Label42_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label42_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label42_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.SetIndex(Me._Label42_0, CType(0, Short))
        Me._Label42_0.Location = New System.Drawing.Point(240, 112)
        Me._Label42_0.Name = "_Label42_0"
        Me._Label42_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label42_0.Size = New System.Drawing.Size(77, 12)
        Me._Label42_0.TabIndex = 197
        Me._Label42_0.Text = "以太网写指令"
        '
        '_Frame6_2
        '
        Me._Frame6_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Frame6_2.Controls.Add(Me._txt_freeze_3)
        Me._Frame6_2.Controls.Add(Me._txt_freeze_2)
        Me._Frame6_2.Controls.Add(Me._txt_freeze_1)
        Me._Frame6_2.Controls.Add(Me._txt_freeze_0)
        Me._Frame6_2.Controls.Add(Me._Label12_5)
        Me._Frame6_2.Controls.Add(Me._Label12_4)
        Me._Frame6_2.Controls.Add(Me._Label12_3)
        Me._Frame6_2.Controls.Add(Me._Label12_2)
        Me._Frame6_2.Controls.Add(Me._Label12_1)
        Me._Frame6_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.SetIndex(Me._Frame6_2, CType(2, Short))
        Me._Frame6_2.Location = New System.Drawing.Point(8, 424)
        Me._Frame6_2.Name = "_Frame6_2"
        Me._Frame6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame6_2.Size = New System.Drawing.Size(289, 57)
        Me._Frame6_2.TabIndex = 53
        Me._Frame6_2.TabStop = False
        Me._Frame6_2.Text = "输出冻结与输出保持"
        '
        '_txt_freeze_3
        '
        Me._txt_freeze_3.AcceptsReturn = True
        Me._txt_freeze_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt_freeze_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_freeze_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_freeze.SetIndex(Me._txt_freeze_3, CType(3, Short))
        Me._txt_freeze_3.Location = New System.Drawing.Point(232, 32)
        Me._txt_freeze_3.MaxLength = 0
        Me._txt_freeze_3.Name = "_txt_freeze_3"
        Me._txt_freeze_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_freeze_3.Size = New System.Drawing.Size(49, 18)
        Me._txt_freeze_3.TabIndex = 58
        '
        '_txt_freeze_2
        '
        Me._txt_freeze_2.AcceptsReturn = True
        Me._txt_freeze_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt_freeze_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_freeze_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_freeze.SetIndex(Me._txt_freeze_2, CType(2, Short))
        Me._txt_freeze_2.Location = New System.Drawing.Point(176, 32)
        Me._txt_freeze_2.MaxLength = 0
        Me._txt_freeze_2.Name = "_txt_freeze_2"
        Me._txt_freeze_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_freeze_2.Size = New System.Drawing.Size(49, 18)
        Me._txt_freeze_2.TabIndex = 57
        '
        '_txt_freeze_1
        '
        Me._txt_freeze_1.AcceptsReturn = True
        Me._txt_freeze_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt_freeze_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_freeze_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_freeze.SetIndex(Me._txt_freeze_1, CType(1, Short))
        Me._txt_freeze_1.Location = New System.Drawing.Point(120, 32)
        Me._txt_freeze_1.MaxLength = 0
        Me._txt_freeze_1.Name = "_txt_freeze_1"
        Me._txt_freeze_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_freeze_1.Size = New System.Drawing.Size(49, 18)
        Me._txt_freeze_1.TabIndex = 56
        '
        '_txt_freeze_0
        '
        Me._txt_freeze_0.AcceptsReturn = True
        Me._txt_freeze_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_freeze_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_freeze_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_freeze.SetIndex(Me._txt_freeze_0, CType(0, Short))
        Me._txt_freeze_0.Location = New System.Drawing.Point(64, 32)
        Me._txt_freeze_0.MaxLength = 0
        Me._txt_freeze_0.Name = "_txt_freeze_0"
        Me._txt_freeze_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_freeze_0.Size = New System.Drawing.Size(49, 18)
        Me._txt_freeze_0.TabIndex = 54
        '
        '_Label12_5
        '
        Me._Label12_5.AutoSize = True
        Me._Label12_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_5, CType(5, Short))
        Me._Label12_5.Location = New System.Drawing.Point(232, 16)
        Me._Label12_5.Name = "_Label12_5"
        Me._Label12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_5.Size = New System.Drawing.Size(23, 12)
        Me._Label12_5.TabIndex = 62
        Me._Label12_5.Text = "AQ1"
        '
        '_Label12_4
        '
        Me._Label12_4.AutoSize = True
        Me._Label12_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_4, CType(4, Short))
        Me._Label12_4.Location = New System.Drawing.Point(176, 16)
        Me._Label12_4.Name = "_Label12_4"
        Me._Label12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_4.Size = New System.Drawing.Size(23, 12)
        Me._Label12_4.TabIndex = 61
        Me._Label12_4.Text = "AQ0"
        '
        '_Label12_3
        '
        Me._Label12_3.AutoSize = True
        Me._Label12_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_3, CType(3, Short))
        Me._Label12_3.Location = New System.Drawing.Point(120, 16)
        Me._Label12_3.Name = "_Label12_3"
        Me._Label12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_3.Size = New System.Drawing.Size(17, 12)
        Me._Label12_3.TabIndex = 60
        Me._Label12_3.Text = "Q1"
        '
        '_Label12_2
        '
        Me._Label12_2.AutoSize = True
        Me._Label12_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_2, CType(2, Short))
        Me._Label12_2.Location = New System.Drawing.Point(64, 16)
        Me._Label12_2.Name = "_Label12_2"
        Me._Label12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_2.Size = New System.Drawing.Size(17, 12)
        Me._Label12_2.TabIndex = 59
        Me._Label12_2.Text = "Q0"
        '
        '_Label12_1
        '
        Me._Label12_1.AutoSize = True
        Me._Label12_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_1, CType(1, Short))
        Me._Label12_1.Location = New System.Drawing.Point(8, 32)
        Me._Label12_1.Name = "_Label12_1"
        Me._Label12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_1.Size = New System.Drawing.Size(41, 12)
        Me._Label12_1.TabIndex = 55
        Me._Label12_1.Text = "冻结值"
        '
        '_Frame6_1
        '
        Me._Frame6_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Frame6_1.Controls.Add(Me.txt_outFre)
        Me._Frame6_1.Controls.Add(Me.txt_ryMaxError)
        Me._Frame6_1.Controls.Add(Me.txt_clockSync)
        Me._Frame6_1.Controls.Add(Me.txt_ryDataSync)
        Me._Frame6_1.Controls.Add(Me.txt_errorCheck)
        Me._Frame6_1.Controls.Add(Me.txt_rySlave)
        Me._Frame6_1.Controls.Add(Me.txt_ryDataSend)
        Me._Frame6_1.Controls.Add(Me.txt_netOverTime)
        Me._Frame6_1.Controls.Add(Me.txt_netRMinTime)
        Me._Frame6_1.Controls.Add(Me.txt_netWMinTime)
        Me._Frame6_1.Controls.Add(Me.txt_netWrongTime)
        Me._Frame6_1.Controls.Add(Me.txt_resendKeepTime)
        Me._Frame6_1.Controls.Add(Me.txt_resendFreshTime)
        Me._Frame6_1.Controls.Add(Me.txt_PS)
        Me._Frame6_1.Controls.Add(Me.txt_delayTime)
        Me._Frame6_1.Controls.Add(Me.txt_WPC)
        Me._Frame6_1.Controls.Add(Me.txt_fbdCount)
        Me._Frame6_1.Controls.Add(Me.txt_QAQ)
        Me._Frame6_1.Controls.Add(Me.Label53)
        Me._Frame6_1.Controls.Add(Me.Label54)
        Me._Frame6_1.Controls.Add(Me.Label55)
        Me._Frame6_1.Controls.Add(Me.Label56)
        Me._Frame6_1.Controls.Add(Me.Label57)
        Me._Frame6_1.Controls.Add(Me.Label58)
        Me._Frame6_1.Controls.Add(Me.Label59)
        Me._Frame6_1.Controls.Add(Me.Label48)
        Me._Frame6_1.Controls.Add(Me.Label49)
        Me._Frame6_1.Controls.Add(Me.Label50)
        Me._Frame6_1.Controls.Add(Me.label100)
        Me._Frame6_1.Controls.Add(Me.Label35)
        Me._Frame6_1.Controls.Add(Me.Label41)
        Me._Frame6_1.Controls.Add(Me.Label11)
        Me._Frame6_1.Controls.Add(Me.Label9)
        Me._Frame6_1.Controls.Add(Me.Label10)
        Me._Frame6_1.Controls.Add(Me.Label6)
        Me._Frame6_1.Controls.Add(Me.Label5)
        Me._Frame6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.SetIndex(Me._Frame6_1, CType(1, Short))
        Me._Frame6_1.Location = New System.Drawing.Point(8, 184)
        Me._Frame6_1.Name = "_Frame6_1"
        Me._Frame6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame6_1.Size = New System.Drawing.Size(585, 233)
        Me._Frame6_1.TabIndex = 38
        Me._Frame6_1.TabStop = False
        Me._Frame6_1.Text = "信息项"
        '
        'txt_outFre
        '
        Me.txt_outFre.AcceptsReturn = True
        Me.txt_outFre.BackColor = System.Drawing.SystemColors.Window
        Me.txt_outFre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_outFre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_outFre.Location = New System.Drawing.Point(480, 64)
        Me.txt_outFre.MaxLength = 0
        Me.txt_outFre.Name = "txt_outFre"
        Me.txt_outFre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_outFre.Size = New System.Drawing.Size(97, 18)
        Me.txt_outFre.TabIndex = 178
        '
        'txt_ryMaxError
        '
        Me.txt_ryMaxError.AcceptsReturn = True
        Me.txt_ryMaxError.BackColor = System.Drawing.SystemColors.Window
        Me.txt_ryMaxError.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_ryMaxError.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_ryMaxError.Location = New System.Drawing.Point(480, 136)
        Me.txt_ryMaxError.MaxLength = 0
        Me.txt_ryMaxError.Name = "txt_ryMaxError"
        Me.txt_ryMaxError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_ryMaxError.Size = New System.Drawing.Size(97, 18)
        Me.txt_ryMaxError.TabIndex = 177
        '
        'txt_clockSync
        '
        Me.txt_clockSync.AcceptsReturn = True
        Me.txt_clockSync.BackColor = System.Drawing.SystemColors.Window
        Me.txt_clockSync.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_clockSync.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_clockSync.Location = New System.Drawing.Point(480, 88)
        Me.txt_clockSync.MaxLength = 0
        Me.txt_clockSync.Name = "txt_clockSync"
        Me.txt_clockSync.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_clockSync.Size = New System.Drawing.Size(97, 18)
        Me.txt_clockSync.TabIndex = 176
        '
        'txt_ryDataSync
        '
        Me.txt_ryDataSync.AcceptsReturn = True
        Me.txt_ryDataSync.BackColor = System.Drawing.SystemColors.Window
        Me.txt_ryDataSync.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_ryDataSync.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_ryDataSync.Location = New System.Drawing.Point(480, 160)
        Me.txt_ryDataSync.MaxLength = 0
        Me.txt_ryDataSync.Name = "txt_ryDataSync"
        Me.txt_ryDataSync.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_ryDataSync.Size = New System.Drawing.Size(97, 18)
        Me.txt_ryDataSync.TabIndex = 175
        '
        'txt_errorCheck
        '
        Me.txt_errorCheck.AcceptsReturn = True
        Me.txt_errorCheck.BackColor = System.Drawing.SystemColors.Window
        Me.txt_errorCheck.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_errorCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_errorCheck.Location = New System.Drawing.Point(480, 112)
        Me.txt_errorCheck.MaxLength = 0
        Me.txt_errorCheck.Name = "txt_errorCheck"
        Me.txt_errorCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_errorCheck.Size = New System.Drawing.Size(97, 18)
        Me.txt_errorCheck.TabIndex = 174
        '
        'txt_rySlave
        '
        Me.txt_rySlave.AcceptsReturn = True
        Me.txt_rySlave.BackColor = System.Drawing.SystemColors.Window
        Me.txt_rySlave.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_rySlave.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_rySlave.Location = New System.Drawing.Point(480, 208)
        Me.txt_rySlave.MaxLength = 0
        Me.txt_rySlave.Name = "txt_rySlave"
        Me.txt_rySlave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_rySlave.Size = New System.Drawing.Size(97, 18)
        Me.txt_rySlave.TabIndex = 173
        '
        'txt_ryDataSend
        '
        Me.txt_ryDataSend.AcceptsReturn = True
        Me.txt_ryDataSend.BackColor = System.Drawing.SystemColors.Window
        Me.txt_ryDataSend.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_ryDataSend.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_ryDataSend.Location = New System.Drawing.Point(480, 184)
        Me.txt_ryDataSend.MaxLength = 0
        Me.txt_ryDataSend.Name = "txt_ryDataSend"
        Me.txt_ryDataSend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_ryDataSend.Size = New System.Drawing.Size(97, 18)
        Me.txt_ryDataSend.TabIndex = 172
        '
        'txt_netOverTime
        '
        Me.txt_netOverTime.AcceptsReturn = True
        Me.txt_netOverTime.BackColor = System.Drawing.SystemColors.Window
        Me.txt_netOverTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_netOverTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_netOverTime.Location = New System.Drawing.Point(184, 208)
        Me.txt_netOverTime.MaxLength = 0
        Me.txt_netOverTime.Name = "txt_netOverTime"
        Me.txt_netOverTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_netOverTime.Size = New System.Drawing.Size(97, 18)
        Me.txt_netOverTime.TabIndex = 67
        '
        'txt_netRMinTime
        '
        Me.txt_netRMinTime.AcceptsReturn = True
        Me.txt_netRMinTime.BackColor = System.Drawing.SystemColors.Window
        Me.txt_netRMinTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_netRMinTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_netRMinTime.Location = New System.Drawing.Point(480, 16)
        Me.txt_netRMinTime.MaxLength = 0
        Me.txt_netRMinTime.Name = "txt_netRMinTime"
        Me.txt_netRMinTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_netRMinTime.Size = New System.Drawing.Size(97, 18)
        Me.txt_netRMinTime.TabIndex = 66
        '
        'txt_netWMinTime
        '
        Me.txt_netWMinTime.AcceptsReturn = True
        Me.txt_netWMinTime.BackColor = System.Drawing.SystemColors.Window
        Me.txt_netWMinTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_netWMinTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_netWMinTime.Location = New System.Drawing.Point(480, 40)
        Me.txt_netWMinTime.MaxLength = 0
        Me.txt_netWMinTime.Name = "txt_netWMinTime"
        Me.txt_netWMinTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_netWMinTime.Size = New System.Drawing.Size(97, 18)
        Me.txt_netWMinTime.TabIndex = 65
        '
        'txt_netWrongTime
        '
        Me.txt_netWrongTime.AcceptsReturn = True
        Me.txt_netWrongTime.BackColor = System.Drawing.SystemColors.Window
        Me.txt_netWrongTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_netWrongTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_netWrongTime.Location = New System.Drawing.Point(184, 184)
        Me.txt_netWrongTime.MaxLength = 0
        Me.txt_netWrongTime.Name = "txt_netWrongTime"
        Me.txt_netWrongTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_netWrongTime.Size = New System.Drawing.Size(97, 18)
        Me.txt_netWrongTime.TabIndex = 63
        '
        'txt_resendKeepTime
        '
        Me.txt_resendKeepTime.AcceptsReturn = True
        Me.txt_resendKeepTime.BackColor = System.Drawing.SystemColors.Window
        Me.txt_resendKeepTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_resendKeepTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_resendKeepTime.Location = New System.Drawing.Point(184, 136)
        Me.txt_resendKeepTime.MaxLength = 0
        Me.txt_resendKeepTime.Name = "txt_resendKeepTime"
        Me.txt_resendKeepTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_resendKeepTime.Size = New System.Drawing.Size(97, 18)
        Me.txt_resendKeepTime.TabIndex = 50
        '
        'txt_resendFreshTime
        '
        Me.txt_resendFreshTime.AcceptsReturn = True
        Me.txt_resendFreshTime.BackColor = System.Drawing.SystemColors.Window
        Me.txt_resendFreshTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_resendFreshTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_resendFreshTime.Location = New System.Drawing.Point(184, 160)
        Me.txt_resendFreshTime.MaxLength = 0
        Me.txt_resendFreshTime.Name = "txt_resendFreshTime"
        Me.txt_resendFreshTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_resendFreshTime.Size = New System.Drawing.Size(97, 18)
        Me.txt_resendFreshTime.TabIndex = 49
        '
        'txt_PS
        '
        Me.txt_PS.AcceptsReturn = True
        Me.txt_PS.BackColor = System.Drawing.SystemColors.Window
        Me.txt_PS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_PS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_PS.Location = New System.Drawing.Point(184, 112)
        Me.txt_PS.MaxLength = 0
        Me.txt_PS.Name = "txt_PS"
        Me.txt_PS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_PS.Size = New System.Drawing.Size(97, 18)
        Me.txt_PS.TabIndex = 45
        '
        'txt_delayTime
        '
        Me.txt_delayTime.AcceptsReturn = True
        Me.txt_delayTime.BackColor = System.Drawing.SystemColors.Window
        Me.txt_delayTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_delayTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_delayTime.Location = New System.Drawing.Point(184, 64)
        Me.txt_delayTime.MaxLength = 0
        Me.txt_delayTime.Name = "txt_delayTime"
        Me.txt_delayTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_delayTime.Size = New System.Drawing.Size(97, 18)
        Me.txt_delayTime.TabIndex = 44
        '
        'txt_WPC
        '
        Me.txt_WPC.AcceptsReturn = True
        Me.txt_WPC.BackColor = System.Drawing.SystemColors.Window
        Me.txt_WPC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_WPC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_WPC.Location = New System.Drawing.Point(184, 88)
        Me.txt_WPC.MaxLength = 0
        Me.txt_WPC.Name = "txt_WPC"
        Me.txt_WPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_WPC.Size = New System.Drawing.Size(97, 18)
        Me.txt_WPC.TabIndex = 43
        '
        'txt_fbdCount
        '
        Me.txt_fbdCount.AcceptsReturn = True
        Me.txt_fbdCount.BackColor = System.Drawing.SystemColors.Window
        Me.txt_fbdCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_fbdCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_fbdCount.Location = New System.Drawing.Point(184, 40)
        Me.txt_fbdCount.MaxLength = 0
        Me.txt_fbdCount.Name = "txt_fbdCount"
        Me.txt_fbdCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_fbdCount.Size = New System.Drawing.Size(97, 18)
        Me.txt_fbdCount.TabIndex = 41
        '
        'txt_QAQ
        '
        Me.txt_QAQ.AcceptsReturn = True
        Me.txt_QAQ.BackColor = System.Drawing.SystemColors.Window
        Me.txt_QAQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_QAQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_QAQ.Location = New System.Drawing.Point(184, 16)
        Me.txt_QAQ.MaxLength = 0
        Me.txt_QAQ.Name = "txt_QAQ"
        Me.txt_QAQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_QAQ.Size = New System.Drawing.Size(97, 18)
        Me.txt_QAQ.TabIndex = 39
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(304, 64)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(161, 12)
        Me.Label53.TabIndex = 185
        Me.Label53.Text = "高速输出计频方式分隔频率值"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(304, 136)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(149, 12)
        Me.Label54.TabIndex = 184
        Me.Label54.Text = "冗余系统最大允许出错次数"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(304, 88)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(125, 12)
        Me.Label55.TabIndex = 183
        Me.Label55.Text = "时钟同步报文发送间隔"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(304, 160)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(173, 12)
        Me.Label56.TabIndex = 182
        Me.Label56.Text = "冗余系统启动过程数据同步间隔"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(304, 184)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(125, 12)
        Me.Label57.TabIndex = 181
        Me.Label57.Text = "冗余通讯数据发送间隔"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(304, 112)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(125, 12)
        Me.Label58.TabIndex = 180
        Me.Label58.Text = "故障检测报文发送间隔"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(304, 208)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(89, 12)
        Me.Label59.TabIndex = 179
        Me.Label59.Text = "功能块通信间隔"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(8, 208)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(137, 12)
        Me.Label48.TabIndex = 70
        Me.Label48.Text = "网络通讯读指令超时时间"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(304, 16)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(161, 12)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "网络通讯读指令最小时间间隔"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(304, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(161, 12)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "网络写指令最小通讯间隔时间"
        '
        'label100
        '
        Me.label100.AutoSize = True
        Me.label100.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label100.Location = New System.Drawing.Point(8, 184)
        Me.label100.Name = "label100"
        Me.label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label100.Size = New System.Drawing.Size(89, 12)
        Me.label100.TabIndex = 64
        Me.label100.Text = "以太网错误时间"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(8, 136)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(149, 12)
        Me.Label35.TabIndex = 52
        Me.Label35.Text = "转发命令缓冲区保留时间 s"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(8, 160)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(113, 12)
        Me.Label41.TabIndex = 51
        Me.Label41.Text = "转发命令刷新时间 s"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(173, 12)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "PS第二个指令头顶参数使用偏移"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(89, 12)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "运行延迟时间 s"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(179, 12)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "WPC第二个指令头顶参数使用偏移"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(65, 12)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "功能块个数"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(71, 12)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Q、AQ屏蔽字"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame5.Controls.Add(Me.txt_fbdCheck)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(304, 424)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(289, 41)
        Me.Frame5.TabIndex = 4
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "工程块校验码"
        '
        'txt_fbdCheck
        '
        Me.txt_fbdCheck.AcceptsReturn = True
        Me.txt_fbdCheck.BackColor = System.Drawing.SystemColors.Window
        Me.txt_fbdCheck.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_fbdCheck.Enabled = False
        Me.txt_fbdCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_fbdCheck.Location = New System.Drawing.Point(8, 16)
        Me.txt_fbdCheck.MaxLength = 0
        Me.txt_fbdCheck.Multiline = True
        Me.txt_fbdCheck.Name = "txt_fbdCheck"
        Me.txt_fbdCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_fbdCheck.Size = New System.Drawing.Size(273, 18)
        Me.txt_fbdCheck.TabIndex = 5
        '
        'bt_writeCtrl
        '
        Me.bt_writeCtrl.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.bt_writeCtrl.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt_writeCtrl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bt_writeCtrl.Location = New System.Drawing.Point(88, 8)
        Me.bt_writeCtrl.Name = "bt_writeCtrl"
        Me.bt_writeCtrl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bt_writeCtrl.Size = New System.Drawing.Size(73, 25)
        Me.bt_writeCtrl.TabIndex = 3
        Me.bt_writeCtrl.Text = "写入"
        Me.bt_writeCtrl.UseVisualStyleBackColor = False
        '
        'bt_readCtrl
        '
        Me.bt_readCtrl.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.bt_readCtrl.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt_readCtrl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bt_readCtrl.Location = New System.Drawing.Point(8, 8)
        Me.bt_readCtrl.Name = "bt_readCtrl"
        Me.bt_readCtrl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bt_readCtrl.Size = New System.Drawing.Size(73, 25)
        Me.bt_readCtrl.TabIndex = 2
        Me.bt_readCtrl.Text = "读取"
        Me.bt_readCtrl.UseVisualStyleBackColor = False
        '
        '_Frame2_0
        '
        Me._Frame2_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Frame2_0.Controls.Add(Me._ck_dq_15)
        Me._Frame2_0.Controls.Add(Me._ck_di_15)
        Me._Frame2_0.Controls.Add(Me._ck_aq_15)
        Me._Frame2_0.Controls.Add(Me._ck_ai_15)
        Me._Frame2_0.Controls.Add(Me._ck_dq_14)
        Me._Frame2_0.Controls.Add(Me._ck_di_14)
        Me._Frame2_0.Controls.Add(Me._ck_aq_14)
        Me._Frame2_0.Controls.Add(Me._ck_ai_14)
        Me._Frame2_0.Controls.Add(Me._ck_dq_13)
        Me._Frame2_0.Controls.Add(Me._ck_di_13)
        Me._Frame2_0.Controls.Add(Me._ck_aq_13)
        Me._Frame2_0.Controls.Add(Me._ck_ai_13)
        Me._Frame2_0.Controls.Add(Me._ck_dq_12)
        Me._Frame2_0.Controls.Add(Me._ck_di_12)
        Me._Frame2_0.Controls.Add(Me._ck_aq_12)
        Me._Frame2_0.Controls.Add(Me._ck_ai_12)
        Me._Frame2_0.Controls.Add(Me._ck_dq_11)
        Me._Frame2_0.Controls.Add(Me._ck_di_11)
        Me._Frame2_0.Controls.Add(Me._ck_aq_11)
        Me._Frame2_0.Controls.Add(Me._ck_ai_11)
        Me._Frame2_0.Controls.Add(Me._ck_dq_10)
        Me._Frame2_0.Controls.Add(Me._ck_di_10)
        Me._Frame2_0.Controls.Add(Me._ck_aq_10)
        Me._Frame2_0.Controls.Add(Me._ck_ai_10)
        Me._Frame2_0.Controls.Add(Me._ck_dq_9)
        Me._Frame2_0.Controls.Add(Me._ck_di_9)
        Me._Frame2_0.Controls.Add(Me._ck_aq_9)
        Me._Frame2_0.Controls.Add(Me._ck_ai_9)
        Me._Frame2_0.Controls.Add(Me._ck_dq_8)
        Me._Frame2_0.Controls.Add(Me._ck_di_8)
        Me._Frame2_0.Controls.Add(Me._ck_aq_8)
        Me._Frame2_0.Controls.Add(Me._ck_ai_8)
        Me._Frame2_0.Controls.Add(Me._ck_dq_7)
        Me._Frame2_0.Controls.Add(Me._ck_di_7)
        Me._Frame2_0.Controls.Add(Me._ck_aq_7)
        Me._Frame2_0.Controls.Add(Me._ck_ai_7)
        Me._Frame2_0.Controls.Add(Me._ck_dq_6)
        Me._Frame2_0.Controls.Add(Me._ck_di_6)
        Me._Frame2_0.Controls.Add(Me._ck_aq_6)
        Me._Frame2_0.Controls.Add(Me._ck_ai_6)
        Me._Frame2_0.Controls.Add(Me._ck_dq_5)
        Me._Frame2_0.Controls.Add(Me._ck_di_5)
        Me._Frame2_0.Controls.Add(Me._ck_aq_5)
        Me._Frame2_0.Controls.Add(Me._ck_ai_5)
        Me._Frame2_0.Controls.Add(Me._ck_dq_4)
        Me._Frame2_0.Controls.Add(Me._ck_di_4)
        Me._Frame2_0.Controls.Add(Me._ck_aq_4)
        Me._Frame2_0.Controls.Add(Me._ck_ai_4)
        Me._Frame2_0.Controls.Add(Me._ck_dq_3)
        Me._Frame2_0.Controls.Add(Me._ck_di_3)
        Me._Frame2_0.Controls.Add(Me._ck_aq_3)
        Me._Frame2_0.Controls.Add(Me._ck_ai_3)
        Me._Frame2_0.Controls.Add(Me._ck_dq_2)
        Me._Frame2_0.Controls.Add(Me._ck_di_2)
        Me._Frame2_0.Controls.Add(Me._ck_aq_2)
        Me._Frame2_0.Controls.Add(Me._ck_ai_2)
        Me._Frame2_0.Controls.Add(Me._ck_dq_1)
        Me._Frame2_0.Controls.Add(Me._ck_di_1)
        Me._Frame2_0.Controls.Add(Me._ck_aq_1)
        Me._Frame2_0.Controls.Add(Me._ck_ai_1)
        Me._Frame2_0.Controls.Add(Me._ck_dq_0)
        Me._Frame2_0.Controls.Add(Me._ck_di_0)
        Me._Frame2_0.Controls.Add(Me._ck_aq_0)
        Me._Frame2_0.Controls.Add(Me._ck_ai_0)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_0)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_1)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_2)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_3)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_4)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_5)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_6)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_7)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_8)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_9)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_10)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_11)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_12)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_13)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_14)
        Me._Frame2_0.Controls.Add(Me._txt_SlaveADQ_15)
        Me._Frame2_0.Controls.Add(Me._Label12_10)
        Me._Frame2_0.Controls.Add(Me._Label12_9)
        Me._Frame2_0.Controls.Add(Me._Label12_8)
        Me._Frame2_0.Controls.Add(Me._Label12_7)
        Me._Frame2_0.Controls.Add(Me._Label12_6)
        Me._Frame2_0.Controls.Add(Me.Label24)
        Me._Frame2_0.Controls.Add(Me.Label25)
        Me._Frame2_0.Controls.Add(Me.Label26)
        Me._Frame2_0.Controls.Add(Me.Label27)
        Me._Frame2_0.Controls.Add(Me.Label28)
        Me._Frame2_0.Controls.Add(Me.Label29)
        Me._Frame2_0.Controls.Add(Me.Label30)
        Me._Frame2_0.Controls.Add(Me.Label31)
        Me._Frame2_0.Controls.Add(Me.Label32)
        Me._Frame2_0.Controls.Add(Me.Label33)
        Me._Frame2_0.Controls.Add(Me.Label34)
        Me._Frame2_0.Controls.Add(Me.Label36)
        Me._Frame2_0.Controls.Add(Me.Label37)
        Me._Frame2_0.Controls.Add(Me.Label38)
        Me._Frame2_0.Controls.Add(Me.Label39)
        Me._Frame2_0.Controls.Add(Me.Label40)
        Me._Frame2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.SetIndex(Me._Frame2_0, CType(0, Short))
        Me._Frame2_0.Location = New System.Drawing.Point(600, 40)
        Me._Frame2_0.Name = "_Frame2_0"
        Me._Frame2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_0.Size = New System.Drawing.Size(265, 417)
        Me._Frame2_0.TabIndex = 1
        Me._Frame2_0.TabStop = False
        Me._Frame2_0.Text = "AQ、DQ扫描时间 与 资源单独命令映射配置"
        '
        '_ck_dq_15
        '
        Me._ck_dq_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_15, CType(15, Short))
        Me._ck_dq_15.Location = New System.Drawing.Point(240, 392)
        Me._ck_dq_15.Name = "_ck_dq_15"
        Me._ck_dq_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_15.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_15.TabIndex = 167
        Me._ck_dq_15.UseVisualStyleBackColor = False
        '
        '_ck_di_15
        '
        Me._ck_di_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_15, CType(15, Short))
        Me._ck_di_15.Location = New System.Drawing.Point(208, 392)
        Me._ck_di_15.Name = "_ck_di_15"
        Me._ck_di_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_15.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_15.TabIndex = 166
        Me._ck_di_15.UseVisualStyleBackColor = False
        '
        '_ck_aq_15
        '
        Me._ck_aq_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_15, CType(15, Short))
        Me._ck_aq_15.Location = New System.Drawing.Point(176, 392)
        Me._ck_aq_15.Name = "_ck_aq_15"
        Me._ck_aq_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_15.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_15.TabIndex = 165
        Me._ck_aq_15.UseVisualStyleBackColor = False
        '
        '_ck_ai_15
        '
        Me._ck_ai_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_15, CType(15, Short))
        Me._ck_ai_15.Location = New System.Drawing.Point(144, 392)
        Me._ck_ai_15.Name = "_ck_ai_15"
        Me._ck_ai_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_15.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_15.TabIndex = 164
        Me._ck_ai_15.UseVisualStyleBackColor = False
        '
        '_ck_dq_14
        '
        Me._ck_dq_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_14, CType(14, Short))
        Me._ck_dq_14.Location = New System.Drawing.Point(240, 368)
        Me._ck_dq_14.Name = "_ck_dq_14"
        Me._ck_dq_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_14.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_14.TabIndex = 163
        Me._ck_dq_14.UseVisualStyleBackColor = False
        '
        '_ck_di_14
        '
        Me._ck_di_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_14, CType(14, Short))
        Me._ck_di_14.Location = New System.Drawing.Point(208, 368)
        Me._ck_di_14.Name = "_ck_di_14"
        Me._ck_di_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_14.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_14.TabIndex = 162
        Me._ck_di_14.UseVisualStyleBackColor = False
        '
        '_ck_aq_14
        '
        Me._ck_aq_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_14, CType(14, Short))
        Me._ck_aq_14.Location = New System.Drawing.Point(176, 368)
        Me._ck_aq_14.Name = "_ck_aq_14"
        Me._ck_aq_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_14.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_14.TabIndex = 161
        Me._ck_aq_14.UseVisualStyleBackColor = False
        '
        '_ck_ai_14
        '
        Me._ck_ai_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_14, CType(14, Short))
        Me._ck_ai_14.Location = New System.Drawing.Point(144, 368)
        Me._ck_ai_14.Name = "_ck_ai_14"
        Me._ck_ai_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_14.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_14.TabIndex = 160
        Me._ck_ai_14.UseVisualStyleBackColor = False
        '
        '_ck_dq_13
        '
        Me._ck_dq_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_13, CType(13, Short))
        Me._ck_dq_13.Location = New System.Drawing.Point(240, 344)
        Me._ck_dq_13.Name = "_ck_dq_13"
        Me._ck_dq_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_13.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_13.TabIndex = 159
        Me._ck_dq_13.UseVisualStyleBackColor = False
        '
        '_ck_di_13
        '
        Me._ck_di_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_13, CType(13, Short))
        Me._ck_di_13.Location = New System.Drawing.Point(208, 344)
        Me._ck_di_13.Name = "_ck_di_13"
        Me._ck_di_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_13.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_13.TabIndex = 158
        Me._ck_di_13.UseVisualStyleBackColor = False
        '
        '_ck_aq_13
        '
        Me._ck_aq_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_13, CType(13, Short))
        Me._ck_aq_13.Location = New System.Drawing.Point(176, 344)
        Me._ck_aq_13.Name = "_ck_aq_13"
        Me._ck_aq_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_13.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_13.TabIndex = 157
        Me._ck_aq_13.UseVisualStyleBackColor = False
        '
        '_ck_ai_13
        '
        Me._ck_ai_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_13, CType(13, Short))
        Me._ck_ai_13.Location = New System.Drawing.Point(144, 344)
        Me._ck_ai_13.Name = "_ck_ai_13"
        Me._ck_ai_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_13.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_13.TabIndex = 156
        Me._ck_ai_13.UseVisualStyleBackColor = False
        '
        '_ck_dq_12
        '
        Me._ck_dq_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_12, CType(12, Short))
        Me._ck_dq_12.Location = New System.Drawing.Point(240, 320)
        Me._ck_dq_12.Name = "_ck_dq_12"
        Me._ck_dq_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_12.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_12.TabIndex = 155
        Me._ck_dq_12.UseVisualStyleBackColor = False
        '
        '_ck_di_12
        '
        Me._ck_di_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_12, CType(12, Short))
        Me._ck_di_12.Location = New System.Drawing.Point(208, 320)
        Me._ck_di_12.Name = "_ck_di_12"
        Me._ck_di_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_12.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_12.TabIndex = 154
        Me._ck_di_12.UseVisualStyleBackColor = False
        '
        '_ck_aq_12
        '
        Me._ck_aq_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_12, CType(12, Short))
        Me._ck_aq_12.Location = New System.Drawing.Point(176, 320)
        Me._ck_aq_12.Name = "_ck_aq_12"
        Me._ck_aq_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_12.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_12.TabIndex = 153
        Me._ck_aq_12.UseVisualStyleBackColor = False
        '
        '_ck_ai_12
        '
        Me._ck_ai_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_12, CType(12, Short))
        Me._ck_ai_12.Location = New System.Drawing.Point(144, 320)
        Me._ck_ai_12.Name = "_ck_ai_12"
        Me._ck_ai_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_12.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_12.TabIndex = 152
        Me._ck_ai_12.UseVisualStyleBackColor = False
        '
        '_ck_dq_11
        '
        Me._ck_dq_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_11, CType(11, Short))
        Me._ck_dq_11.Location = New System.Drawing.Point(240, 296)
        Me._ck_dq_11.Name = "_ck_dq_11"
        Me._ck_dq_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_11.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_11.TabIndex = 151
        Me._ck_dq_11.UseVisualStyleBackColor = False
        '
        '_ck_di_11
        '
        Me._ck_di_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_11, CType(11, Short))
        Me._ck_di_11.Location = New System.Drawing.Point(208, 296)
        Me._ck_di_11.Name = "_ck_di_11"
        Me._ck_di_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_11.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_11.TabIndex = 150
        Me._ck_di_11.UseVisualStyleBackColor = False
        '
        '_ck_aq_11
        '
        Me._ck_aq_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_11, CType(11, Short))
        Me._ck_aq_11.Location = New System.Drawing.Point(176, 296)
        Me._ck_aq_11.Name = "_ck_aq_11"
        Me._ck_aq_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_11.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_11.TabIndex = 149
        Me._ck_aq_11.UseVisualStyleBackColor = False
        '
        '_ck_ai_11
        '
        Me._ck_ai_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_11, CType(11, Short))
        Me._ck_ai_11.Location = New System.Drawing.Point(144, 296)
        Me._ck_ai_11.Name = "_ck_ai_11"
        Me._ck_ai_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_11.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_11.TabIndex = 148
        Me._ck_ai_11.UseVisualStyleBackColor = False
        '
        '_ck_dq_10
        '
        Me._ck_dq_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_10, CType(10, Short))
        Me._ck_dq_10.Location = New System.Drawing.Point(240, 272)
        Me._ck_dq_10.Name = "_ck_dq_10"
        Me._ck_dq_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_10.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_10.TabIndex = 147
        Me._ck_dq_10.UseVisualStyleBackColor = False
        '
        '_ck_di_10
        '
        Me._ck_di_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_10, CType(10, Short))
        Me._ck_di_10.Location = New System.Drawing.Point(208, 272)
        Me._ck_di_10.Name = "_ck_di_10"
        Me._ck_di_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_10.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_10.TabIndex = 146
        Me._ck_di_10.UseVisualStyleBackColor = False
        '
        '_ck_aq_10
        '
        Me._ck_aq_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_10, CType(10, Short))
        Me._ck_aq_10.Location = New System.Drawing.Point(176, 272)
        Me._ck_aq_10.Name = "_ck_aq_10"
        Me._ck_aq_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_10.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_10.TabIndex = 145
        Me._ck_aq_10.UseVisualStyleBackColor = False
        '
        '_ck_ai_10
        '
        Me._ck_ai_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_10, CType(10, Short))
        Me._ck_ai_10.Location = New System.Drawing.Point(144, 272)
        Me._ck_ai_10.Name = "_ck_ai_10"
        Me._ck_ai_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_10.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_10.TabIndex = 144
        Me._ck_ai_10.UseVisualStyleBackColor = False
        '
        '_ck_dq_9
        '
        Me._ck_dq_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_9, CType(9, Short))
        Me._ck_dq_9.Location = New System.Drawing.Point(240, 248)
        Me._ck_dq_9.Name = "_ck_dq_9"
        Me._ck_dq_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_9.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_9.TabIndex = 143
        Me._ck_dq_9.UseVisualStyleBackColor = False
        '
        '_ck_di_9
        '
        Me._ck_di_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_9, CType(9, Short))
        Me._ck_di_9.Location = New System.Drawing.Point(208, 248)
        Me._ck_di_9.Name = "_ck_di_9"
        Me._ck_di_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_9.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_9.TabIndex = 142
        Me._ck_di_9.UseVisualStyleBackColor = False
        '
        '_ck_aq_9
        '
        Me._ck_aq_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_9, CType(9, Short))
        Me._ck_aq_9.Location = New System.Drawing.Point(176, 248)
        Me._ck_aq_9.Name = "_ck_aq_9"
        Me._ck_aq_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_9.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_9.TabIndex = 141
        Me._ck_aq_9.UseVisualStyleBackColor = False
        '
        '_ck_ai_9
        '
        Me._ck_ai_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_9, CType(9, Short))
        Me._ck_ai_9.Location = New System.Drawing.Point(144, 248)
        Me._ck_ai_9.Name = "_ck_ai_9"
        Me._ck_ai_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_9.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_9.TabIndex = 140
        Me._ck_ai_9.UseVisualStyleBackColor = False
        '
        '_ck_dq_8
        '
        Me._ck_dq_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_8, CType(8, Short))
        Me._ck_dq_8.Location = New System.Drawing.Point(240, 224)
        Me._ck_dq_8.Name = "_ck_dq_8"
        Me._ck_dq_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_8.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_8.TabIndex = 139
        Me._ck_dq_8.UseVisualStyleBackColor = False
        '
        '_ck_di_8
        '
        Me._ck_di_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_8, CType(8, Short))
        Me._ck_di_8.Location = New System.Drawing.Point(208, 224)
        Me._ck_di_8.Name = "_ck_di_8"
        Me._ck_di_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_8.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_8.TabIndex = 138
        Me._ck_di_8.UseVisualStyleBackColor = False
        '
        '_ck_aq_8
        '
        Me._ck_aq_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_8, CType(8, Short))
        Me._ck_aq_8.Location = New System.Drawing.Point(176, 224)
        Me._ck_aq_8.Name = "_ck_aq_8"
        Me._ck_aq_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_8.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_8.TabIndex = 137
        Me._ck_aq_8.UseVisualStyleBackColor = False
        '
        '_ck_ai_8
        '
        Me._ck_ai_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_8, CType(8, Short))
        Me._ck_ai_8.Location = New System.Drawing.Point(144, 224)
        Me._ck_ai_8.Name = "_ck_ai_8"
        Me._ck_ai_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_8.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_8.TabIndex = 136
        Me._ck_ai_8.UseVisualStyleBackColor = False
        '
        '_ck_dq_7
        '
        Me._ck_dq_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_7, CType(7, Short))
        Me._ck_dq_7.Location = New System.Drawing.Point(240, 200)
        Me._ck_dq_7.Name = "_ck_dq_7"
        Me._ck_dq_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_7.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_7.TabIndex = 135
        Me._ck_dq_7.UseVisualStyleBackColor = False
        '
        '_ck_di_7
        '
        Me._ck_di_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_7, CType(7, Short))
        Me._ck_di_7.Location = New System.Drawing.Point(208, 200)
        Me._ck_di_7.Name = "_ck_di_7"
        Me._ck_di_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_7.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_7.TabIndex = 134
        Me._ck_di_7.UseVisualStyleBackColor = False
        '
        '_ck_aq_7
        '
        Me._ck_aq_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_7, CType(7, Short))
        Me._ck_aq_7.Location = New System.Drawing.Point(176, 200)
        Me._ck_aq_7.Name = "_ck_aq_7"
        Me._ck_aq_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_7.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_7.TabIndex = 133
        Me._ck_aq_7.UseVisualStyleBackColor = False
        '
        '_ck_ai_7
        '
        Me._ck_ai_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_7, CType(7, Short))
        Me._ck_ai_7.Location = New System.Drawing.Point(144, 200)
        Me._ck_ai_7.Name = "_ck_ai_7"
        Me._ck_ai_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_7.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_7.TabIndex = 132
        Me._ck_ai_7.UseVisualStyleBackColor = False
        '
        '_ck_dq_6
        '
        Me._ck_dq_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_6, CType(6, Short))
        Me._ck_dq_6.Location = New System.Drawing.Point(240, 176)
        Me._ck_dq_6.Name = "_ck_dq_6"
        Me._ck_dq_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_6.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_6.TabIndex = 131
        Me._ck_dq_6.UseVisualStyleBackColor = False
        '
        '_ck_di_6
        '
        Me._ck_di_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_6, CType(6, Short))
        Me._ck_di_6.Location = New System.Drawing.Point(208, 176)
        Me._ck_di_6.Name = "_ck_di_6"
        Me._ck_di_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_6.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_6.TabIndex = 130
        Me._ck_di_6.UseVisualStyleBackColor = False
        '
        '_ck_aq_6
        '
        Me._ck_aq_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_6, CType(6, Short))
        Me._ck_aq_6.Location = New System.Drawing.Point(176, 176)
        Me._ck_aq_6.Name = "_ck_aq_6"
        Me._ck_aq_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_6.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_6.TabIndex = 129
        Me._ck_aq_6.UseVisualStyleBackColor = False
        '
        '_ck_ai_6
        '
        Me._ck_ai_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_6, CType(6, Short))
        Me._ck_ai_6.Location = New System.Drawing.Point(144, 176)
        Me._ck_ai_6.Name = "_ck_ai_6"
        Me._ck_ai_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_6.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_6.TabIndex = 128
        Me._ck_ai_6.UseVisualStyleBackColor = False
        '
        '_ck_dq_5
        '
        Me._ck_dq_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_5, CType(5, Short))
        Me._ck_dq_5.Location = New System.Drawing.Point(240, 152)
        Me._ck_dq_5.Name = "_ck_dq_5"
        Me._ck_dq_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_5.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_5.TabIndex = 127
        Me._ck_dq_5.UseVisualStyleBackColor = False
        '
        '_ck_di_5
        '
        Me._ck_di_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_5, CType(5, Short))
        Me._ck_di_5.Location = New System.Drawing.Point(208, 152)
        Me._ck_di_5.Name = "_ck_di_5"
        Me._ck_di_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_5.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_5.TabIndex = 126
        Me._ck_di_5.UseVisualStyleBackColor = False
        '
        '_ck_aq_5
        '
        Me._ck_aq_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_5, CType(5, Short))
        Me._ck_aq_5.Location = New System.Drawing.Point(176, 152)
        Me._ck_aq_5.Name = "_ck_aq_5"
        Me._ck_aq_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_5.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_5.TabIndex = 125
        Me._ck_aq_5.UseVisualStyleBackColor = False
        '
        '_ck_ai_5
        '
        Me._ck_ai_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_5, CType(5, Short))
        Me._ck_ai_5.Location = New System.Drawing.Point(144, 152)
        Me._ck_ai_5.Name = "_ck_ai_5"
        Me._ck_ai_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_5.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_5.TabIndex = 124
        Me._ck_ai_5.UseVisualStyleBackColor = False
        '
        '_ck_dq_4
        '
        Me._ck_dq_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_4, CType(4, Short))
        Me._ck_dq_4.Location = New System.Drawing.Point(240, 128)
        Me._ck_dq_4.Name = "_ck_dq_4"
        Me._ck_dq_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_4.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_4.TabIndex = 123
        Me._ck_dq_4.UseVisualStyleBackColor = False
        '
        '_ck_di_4
        '
        Me._ck_di_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_4, CType(4, Short))
        Me._ck_di_4.Location = New System.Drawing.Point(208, 128)
        Me._ck_di_4.Name = "_ck_di_4"
        Me._ck_di_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_4.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_4.TabIndex = 122
        Me._ck_di_4.UseVisualStyleBackColor = False
        '
        '_ck_aq_4
        '
        Me._ck_aq_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_4, CType(4, Short))
        Me._ck_aq_4.Location = New System.Drawing.Point(176, 128)
        Me._ck_aq_4.Name = "_ck_aq_4"
        Me._ck_aq_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_4.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_4.TabIndex = 121
        Me._ck_aq_4.UseVisualStyleBackColor = False
        '
        '_ck_ai_4
        '
        Me._ck_ai_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_4, CType(4, Short))
        Me._ck_ai_4.Location = New System.Drawing.Point(144, 128)
        Me._ck_ai_4.Name = "_ck_ai_4"
        Me._ck_ai_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_4.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_4.TabIndex = 120
        Me._ck_ai_4.UseVisualStyleBackColor = False
        '
        '_ck_dq_3
        '
        Me._ck_dq_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_3, CType(3, Short))
        Me._ck_dq_3.Location = New System.Drawing.Point(240, 104)
        Me._ck_dq_3.Name = "_ck_dq_3"
        Me._ck_dq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_3.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_3.TabIndex = 119
        Me._ck_dq_3.UseVisualStyleBackColor = False
        '
        '_ck_di_3
        '
        Me._ck_di_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_3, CType(3, Short))
        Me._ck_di_3.Location = New System.Drawing.Point(208, 104)
        Me._ck_di_3.Name = "_ck_di_3"
        Me._ck_di_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_3.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_3.TabIndex = 118
        Me._ck_di_3.UseVisualStyleBackColor = False
        '
        '_ck_aq_3
        '
        Me._ck_aq_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_3, CType(3, Short))
        Me._ck_aq_3.Location = New System.Drawing.Point(176, 104)
        Me._ck_aq_3.Name = "_ck_aq_3"
        Me._ck_aq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_3.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_3.TabIndex = 117
        Me._ck_aq_3.UseVisualStyleBackColor = False
        '
        '_ck_ai_3
        '
        Me._ck_ai_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_3, CType(3, Short))
        Me._ck_ai_3.Location = New System.Drawing.Point(144, 104)
        Me._ck_ai_3.Name = "_ck_ai_3"
        Me._ck_ai_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_3.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_3.TabIndex = 116
        Me._ck_ai_3.UseVisualStyleBackColor = False
        '
        '_ck_dq_2
        '
        Me._ck_dq_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_2, CType(2, Short))
        Me._ck_dq_2.Location = New System.Drawing.Point(240, 80)
        Me._ck_dq_2.Name = "_ck_dq_2"
        Me._ck_dq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_2.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_2.TabIndex = 115
        Me._ck_dq_2.UseVisualStyleBackColor = False
        '
        '_ck_di_2
        '
        Me._ck_di_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_2, CType(2, Short))
        Me._ck_di_2.Location = New System.Drawing.Point(208, 80)
        Me._ck_di_2.Name = "_ck_di_2"
        Me._ck_di_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_2.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_2.TabIndex = 114
        Me._ck_di_2.UseVisualStyleBackColor = False
        '
        '_ck_aq_2
        '
        Me._ck_aq_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_2, CType(2, Short))
        Me._ck_aq_2.Location = New System.Drawing.Point(176, 80)
        Me._ck_aq_2.Name = "_ck_aq_2"
        Me._ck_aq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_2.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_2.TabIndex = 113
        Me._ck_aq_2.UseVisualStyleBackColor = False
        '
        '_ck_ai_2
        '
        Me._ck_ai_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_2, CType(2, Short))
        Me._ck_ai_2.Location = New System.Drawing.Point(144, 80)
        Me._ck_ai_2.Name = "_ck_ai_2"
        Me._ck_ai_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_2.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_2.TabIndex = 112
        Me._ck_ai_2.UseVisualStyleBackColor = False
        '
        '_ck_dq_1
        '
        Me._ck_dq_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_1, CType(1, Short))
        Me._ck_dq_1.Location = New System.Drawing.Point(240, 56)
        Me._ck_dq_1.Name = "_ck_dq_1"
        Me._ck_dq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_1.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_1.TabIndex = 111
        Me._ck_dq_1.UseVisualStyleBackColor = False
        '
        '_ck_di_1
        '
        Me._ck_di_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_1, CType(1, Short))
        Me._ck_di_1.Location = New System.Drawing.Point(208, 56)
        Me._ck_di_1.Name = "_ck_di_1"
        Me._ck_di_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_1.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_1.TabIndex = 110
        Me._ck_di_1.UseVisualStyleBackColor = False
        '
        '_ck_aq_1
        '
        Me._ck_aq_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_1, CType(1, Short))
        Me._ck_aq_1.Location = New System.Drawing.Point(176, 56)
        Me._ck_aq_1.Name = "_ck_aq_1"
        Me._ck_aq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_1.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_1.TabIndex = 109
        Me._ck_aq_1.UseVisualStyleBackColor = False
        '
        '_ck_ai_1
        '
        Me._ck_ai_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_1, CType(1, Short))
        Me._ck_ai_1.Location = New System.Drawing.Point(144, 56)
        Me._ck_ai_1.Name = "_ck_ai_1"
        Me._ck_ai_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_1.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_1.TabIndex = 108
        Me._ck_ai_1.UseVisualStyleBackColor = False
        '
        '_ck_dq_0
        '
        Me._ck_dq_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_dq_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_dq_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_dq.SetIndex(Me._ck_dq_0, CType(0, Short))
        Me._ck_dq_0.Location = New System.Drawing.Point(240, 32)
        Me._ck_dq_0.Name = "_ck_dq_0"
        Me._ck_dq_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_dq_0.Size = New System.Drawing.Size(17, 17)
        Me._ck_dq_0.TabIndex = 107
        Me._ck_dq_0.UseVisualStyleBackColor = False
        '
        '_ck_di_0
        '
        Me._ck_di_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_di_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_di_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_di.SetIndex(Me._ck_di_0, CType(0, Short))
        Me._ck_di_0.Location = New System.Drawing.Point(208, 32)
        Me._ck_di_0.Name = "_ck_di_0"
        Me._ck_di_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_di_0.Size = New System.Drawing.Size(17, 17)
        Me._ck_di_0.TabIndex = 106
        Me._ck_di_0.UseVisualStyleBackColor = False
        '
        '_ck_aq_0
        '
        Me._ck_aq_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_aq_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_aq_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_aq.SetIndex(Me._ck_aq_0, CType(0, Short))
        Me._ck_aq_0.Location = New System.Drawing.Point(176, 32)
        Me._ck_aq_0.Name = "_ck_aq_0"
        Me._ck_aq_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_aq_0.Size = New System.Drawing.Size(17, 17)
        Me._ck_aq_0.TabIndex = 105
        Me._ck_aq_0.UseVisualStyleBackColor = False
        '
        '_ck_ai_0
        '
        Me._ck_ai_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ck_ai_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ck_ai_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ck_ai.SetIndex(Me._ck_ai_0, CType(0, Short))
        Me._ck_ai_0.Location = New System.Drawing.Point(144, 32)
        Me._ck_ai_0.Name = "_ck_ai_0"
        Me._ck_ai_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ck_ai_0.Size = New System.Drawing.Size(17, 17)
        Me._ck_ai_0.TabIndex = 104
        Me._ck_ai_0.UseVisualStyleBackColor = False
        '
        '_txt_SlaveADQ_0
        '
        Me._txt_SlaveADQ_0.AcceptsReturn = True
        Me._txt_SlaveADQ_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_0, CType(0, Short))
        Me._txt_SlaveADQ_0.Location = New System.Drawing.Point(56, 32)
        Me._txt_SlaveADQ_0.MaxLength = 0
        Me._txt_SlaveADQ_0.Name = "_txt_SlaveADQ_0"
        Me._txt_SlaveADQ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_0.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_0.TabIndex = 86
        '
        '_txt_SlaveADQ_1
        '
        Me._txt_SlaveADQ_1.AcceptsReturn = True
        Me._txt_SlaveADQ_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_1, CType(1, Short))
        Me._txt_SlaveADQ_1.Location = New System.Drawing.Point(56, 56)
        Me._txt_SlaveADQ_1.MaxLength = 0
        Me._txt_SlaveADQ_1.Name = "_txt_SlaveADQ_1"
        Me._txt_SlaveADQ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_1.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_1.TabIndex = 85
        '
        '_txt_SlaveADQ_2
        '
        Me._txt_SlaveADQ_2.AcceptsReturn = True
        Me._txt_SlaveADQ_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_2, CType(2, Short))
        Me._txt_SlaveADQ_2.Location = New System.Drawing.Point(56, 80)
        Me._txt_SlaveADQ_2.MaxLength = 0
        Me._txt_SlaveADQ_2.Name = "_txt_SlaveADQ_2"
        Me._txt_SlaveADQ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_2.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_2.TabIndex = 84
        '
        '_txt_SlaveADQ_3
        '
        Me._txt_SlaveADQ_3.AcceptsReturn = True
        Me._txt_SlaveADQ_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_3, CType(3, Short))
        Me._txt_SlaveADQ_3.Location = New System.Drawing.Point(56, 104)
        Me._txt_SlaveADQ_3.MaxLength = 0
        Me._txt_SlaveADQ_3.Name = "_txt_SlaveADQ_3"
        Me._txt_SlaveADQ_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_3.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_3.TabIndex = 83
        '
        '_txt_SlaveADQ_4
        '
        Me._txt_SlaveADQ_4.AcceptsReturn = True
        Me._txt_SlaveADQ_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_4, CType(4, Short))
        Me._txt_SlaveADQ_4.Location = New System.Drawing.Point(56, 128)
        Me._txt_SlaveADQ_4.MaxLength = 0
        Me._txt_SlaveADQ_4.Name = "_txt_SlaveADQ_4"
        Me._txt_SlaveADQ_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_4.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_4.TabIndex = 82
        '
        '_txt_SlaveADQ_5
        '
        Me._txt_SlaveADQ_5.AcceptsReturn = True
        Me._txt_SlaveADQ_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_5, CType(5, Short))
        Me._txt_SlaveADQ_5.Location = New System.Drawing.Point(56, 152)
        Me._txt_SlaveADQ_5.MaxLength = 0
        Me._txt_SlaveADQ_5.Name = "_txt_SlaveADQ_5"
        Me._txt_SlaveADQ_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_5.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_5.TabIndex = 81
        '
        '_txt_SlaveADQ_6
        '
        Me._txt_SlaveADQ_6.AcceptsReturn = True
        Me._txt_SlaveADQ_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_6, CType(6, Short))
        Me._txt_SlaveADQ_6.Location = New System.Drawing.Point(56, 176)
        Me._txt_SlaveADQ_6.MaxLength = 0
        Me._txt_SlaveADQ_6.Name = "_txt_SlaveADQ_6"
        Me._txt_SlaveADQ_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_6.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_6.TabIndex = 80
        '
        '_txt_SlaveADQ_7
        '
        Me._txt_SlaveADQ_7.AcceptsReturn = True
        Me._txt_SlaveADQ_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_7, CType(7, Short))
        Me._txt_SlaveADQ_7.Location = New System.Drawing.Point(56, 200)
        Me._txt_SlaveADQ_7.MaxLength = 0
        Me._txt_SlaveADQ_7.Name = "_txt_SlaveADQ_7"
        Me._txt_SlaveADQ_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_7.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_7.TabIndex = 79
        '
        '_txt_SlaveADQ_8
        '
        Me._txt_SlaveADQ_8.AcceptsReturn = True
        Me._txt_SlaveADQ_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_8, CType(8, Short))
        Me._txt_SlaveADQ_8.Location = New System.Drawing.Point(56, 224)
        Me._txt_SlaveADQ_8.MaxLength = 0
        Me._txt_SlaveADQ_8.Name = "_txt_SlaveADQ_8"
        Me._txt_SlaveADQ_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_8.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_8.TabIndex = 78
        '
        '_txt_SlaveADQ_9
        '
        Me._txt_SlaveADQ_9.AcceptsReturn = True
        Me._txt_SlaveADQ_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_9, CType(9, Short))
        Me._txt_SlaveADQ_9.Location = New System.Drawing.Point(56, 248)
        Me._txt_SlaveADQ_9.MaxLength = 0
        Me._txt_SlaveADQ_9.Name = "_txt_SlaveADQ_9"
        Me._txt_SlaveADQ_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_9.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_9.TabIndex = 77
        '
        '_txt_SlaveADQ_10
        '
        Me._txt_SlaveADQ_10.AcceptsReturn = True
        Me._txt_SlaveADQ_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_10, CType(10, Short))
        Me._txt_SlaveADQ_10.Location = New System.Drawing.Point(56, 272)
        Me._txt_SlaveADQ_10.MaxLength = 0
        Me._txt_SlaveADQ_10.Name = "_txt_SlaveADQ_10"
        Me._txt_SlaveADQ_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_10.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_10.TabIndex = 76
        '
        '_txt_SlaveADQ_11
        '
        Me._txt_SlaveADQ_11.AcceptsReturn = True
        Me._txt_SlaveADQ_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_11, CType(11, Short))
        Me._txt_SlaveADQ_11.Location = New System.Drawing.Point(56, 296)
        Me._txt_SlaveADQ_11.MaxLength = 0
        Me._txt_SlaveADQ_11.Name = "_txt_SlaveADQ_11"
        Me._txt_SlaveADQ_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_11.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_11.TabIndex = 75
        '
        '_txt_SlaveADQ_12
        '
        Me._txt_SlaveADQ_12.AcceptsReturn = True
        Me._txt_SlaveADQ_12.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_12, CType(12, Short))
        Me._txt_SlaveADQ_12.Location = New System.Drawing.Point(56, 320)
        Me._txt_SlaveADQ_12.MaxLength = 0
        Me._txt_SlaveADQ_12.Name = "_txt_SlaveADQ_12"
        Me._txt_SlaveADQ_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_12.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_12.TabIndex = 74
        '
        '_txt_SlaveADQ_13
        '
        Me._txt_SlaveADQ_13.AcceptsReturn = True
        Me._txt_SlaveADQ_13.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_13, CType(13, Short))
        Me._txt_SlaveADQ_13.Location = New System.Drawing.Point(56, 344)
        Me._txt_SlaveADQ_13.MaxLength = 0
        Me._txt_SlaveADQ_13.Name = "_txt_SlaveADQ_13"
        Me._txt_SlaveADQ_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_13.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_13.TabIndex = 73
        '
        '_txt_SlaveADQ_14
        '
        Me._txt_SlaveADQ_14.AcceptsReturn = True
        Me._txt_SlaveADQ_14.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_14, CType(14, Short))
        Me._txt_SlaveADQ_14.Location = New System.Drawing.Point(56, 368)
        Me._txt_SlaveADQ_14.MaxLength = 0
        Me._txt_SlaveADQ_14.Name = "_txt_SlaveADQ_14"
        Me._txt_SlaveADQ_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_14.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_14.TabIndex = 72
        '
        '_txt_SlaveADQ_15
        '
        Me._txt_SlaveADQ_15.AcceptsReturn = True
        Me._txt_SlaveADQ_15.BackColor = System.Drawing.SystemColors.Window
        Me._txt_SlaveADQ_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_SlaveADQ_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_SlaveADQ.SetIndex(Me._txt_SlaveADQ_15, CType(15, Short))
        Me._txt_SlaveADQ_15.Location = New System.Drawing.Point(56, 392)
        Me._txt_SlaveADQ_15.MaxLength = 0
        Me._txt_SlaveADQ_15.Name = "_txt_SlaveADQ_15"
        Me._txt_SlaveADQ_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_SlaveADQ_15.Size = New System.Drawing.Size(73, 18)
        Me._txt_SlaveADQ_15.TabIndex = 71
        '
        '_Label12_10
        '
        Me._Label12_10.AutoSize = True
        Me._Label12_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_10, CType(10, Short))
        Me._Label12_10.Location = New System.Drawing.Point(240, 16)
        Me._Label12_10.Name = "_Label12_10"
        Me._Label12_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_10.Size = New System.Drawing.Size(17, 12)
        Me._Label12_10.TabIndex = 171
        Me._Label12_10.Text = "DQ"
        '
        '_Label12_9
        '
        Me._Label12_9.AutoSize = True
        Me._Label12_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_9, CType(9, Short))
        Me._Label12_9.Location = New System.Drawing.Point(208, 16)
        Me._Label12_9.Name = "_Label12_9"
        Me._Label12_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_9.Size = New System.Drawing.Size(17, 12)
        Me._Label12_9.TabIndex = 170
        Me._Label12_9.Text = "DI"
        '
        '_Label12_8
        '
        Me._Label12_8.AutoSize = True
        Me._Label12_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_8, CType(8, Short))
        Me._Label12_8.Location = New System.Drawing.Point(176, 16)
        Me._Label12_8.Name = "_Label12_8"
        Me._Label12_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_8.Size = New System.Drawing.Size(17, 12)
        Me._Label12_8.TabIndex = 169
        Me._Label12_8.Text = "AQ"
        '
        '_Label12_7
        '
        Me._Label12_7.AutoSize = True
        Me._Label12_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_7, CType(7, Short))
        Me._Label12_7.Location = New System.Drawing.Point(144, 16)
        Me._Label12_7.Name = "_Label12_7"
        Me._Label12_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_7.Size = New System.Drawing.Size(17, 12)
        Me._Label12_7.TabIndex = 168
        Me._Label12_7.Text = "AI"
        '
        '_Label12_6
        '
        Me._Label12_6.AutoSize = True
        Me._Label12_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_6, CType(6, Short))
        Me._Label12_6.Location = New System.Drawing.Point(56, 16)
        Me._Label12_6.Name = "_Label12_6"
        Me._Label12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_6.Size = New System.Drawing.Size(77, 12)
        Me._Label12_6.TabIndex = 103
        Me._Label12_6.Text = "AQDQ扫描时间"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 248)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(47, 12)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "9从设备"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(8, 224)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(47, 12)
        Me.Label25.TabIndex = 101
        Me.Label25.Text = "8从设备"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(8, 200)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(47, 12)
        Me.Label26.TabIndex = 100
        Me.Label26.Text = "7从设备"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(8, 176)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(47, 12)
        Me.Label27.TabIndex = 99
        Me.Label27.Text = "6从设备"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(8, 152)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(47, 12)
        Me.Label28.TabIndex = 98
        Me.Label28.Text = "5从设备"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(8, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(47, 12)
        Me.Label29.TabIndex = 97
        Me.Label29.Text = "4从设备"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(8, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(47, 12)
        Me.Label30.TabIndex = 96
        Me.Label30.Text = "3从设备"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(8, 80)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(47, 12)
        Me.Label31.TabIndex = 95
        Me.Label31.Text = "2从设备"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(8, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(47, 12)
        Me.Label32.TabIndex = 94
        Me.Label32.Text = "1从设备"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(8, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(47, 12)
        Me.Label33.TabIndex = 93
        Me.Label33.Text = "0从设备"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(8, 272)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(53, 12)
        Me.Label34.TabIndex = 92
        Me.Label34.Text = "10从设备"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(8, 296)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(53, 12)
        Me.Label36.TabIndex = 91
        Me.Label36.Text = "11从设备"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(8, 320)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(53, 12)
        Me.Label37.TabIndex = 90
        Me.Label37.Text = "12从设备"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(8, 344)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(53, 12)
        Me.Label38.TabIndex = 89
        Me.Label38.Text = "13从设备"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(8, 368)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(53, 12)
        Me.Label39.TabIndex = 88
        Me.Label39.Text = "14从设备"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(8, 392)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(53, 12)
        Me.Label40.TabIndex = 87
        Me.Label40.Text = "15从设备"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_0)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_0)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_1)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_2)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_3)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_4)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_5)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_6)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_7)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_8)
        Me.Frame1.Controls.Add(Me._txt_VKeepLen_9)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_1)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_2)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_3)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_4)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_5)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_6)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_7)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_8)
        Me.Frame1.Controls.Add(Me._txt_VKeepAddr_9)
        Me.Frame1.Controls.Add(Me._Label12_0)
        Me.Frame1.Controls.Add(Me.Label13)
        Me.Frame1.Controls.Add(Me.Label14)
        Me.Frame1.Controls.Add(Me.Label15)
        Me.Frame1.Controls.Add(Me.Label16)
        Me.Frame1.Controls.Add(Me.Label17)
        Me.Frame1.Controls.Add(Me.Label18)
        Me.Frame1.Controls.Add(Me.Label19)
        Me.Frame1.Controls.Add(Me.Label20)
        Me.Frame1.Controls.Add(Me.Label21)
        Me.Frame1.Controls.Add(Me.Label22)
        Me.Frame1.Controls.Add(Me.Label23)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 488)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(625, 81)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "V区保持"
        '
        '_txt_VKeepAddr_0
        '
        Me._txt_VKeepAddr_0.AcceptsReturn = True
        Me._txt_VKeepAddr_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_0.Enabled = False
        Me._txt_VKeepAddr_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_0, CType(0, Short))
        Me._txt_VKeepAddr_0.Location = New System.Drawing.Point(64, 32)
        Me._txt_VKeepAddr_0.MaxLength = 0
        Me._txt_VKeepAddr_0.Name = "_txt_VKeepAddr_0"
        Me._txt_VKeepAddr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_0.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_0.TabIndex = 25
        '
        '_txt_VKeepLen_0
        '
        Me._txt_VKeepLen_0.AcceptsReturn = True
        Me._txt_VKeepLen_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_0.Enabled = False
        Me._txt_VKeepLen_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_0, CType(0, Short))
        Me._txt_VKeepLen_0.Location = New System.Drawing.Point(64, 56)
        Me._txt_VKeepLen_0.MaxLength = 0
        Me._txt_VKeepLen_0.Name = "_txt_VKeepLen_0"
        Me._txt_VKeepLen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_0.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_0.TabIndex = 24
        '
        '_txt_VKeepLen_1
        '
        Me._txt_VKeepLen_1.AcceptsReturn = True
        Me._txt_VKeepLen_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_1.Enabled = False
        Me._txt_VKeepLen_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_1, CType(1, Short))
        Me._txt_VKeepLen_1.Location = New System.Drawing.Point(120, 56)
        Me._txt_VKeepLen_1.MaxLength = 0
        Me._txt_VKeepLen_1.Name = "_txt_VKeepLen_1"
        Me._txt_VKeepLen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_1.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_1.TabIndex = 23
        '
        '_txt_VKeepLen_2
        '
        Me._txt_VKeepLen_2.AcceptsReturn = True
        Me._txt_VKeepLen_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_2.Enabled = False
        Me._txt_VKeepLen_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_2, CType(2, Short))
        Me._txt_VKeepLen_2.Location = New System.Drawing.Point(176, 56)
        Me._txt_VKeepLen_2.MaxLength = 0
        Me._txt_VKeepLen_2.Name = "_txt_VKeepLen_2"
        Me._txt_VKeepLen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_2.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_2.TabIndex = 22
        '
        '_txt_VKeepLen_3
        '
        Me._txt_VKeepLen_3.AcceptsReturn = True
        Me._txt_VKeepLen_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_3.Enabled = False
        Me._txt_VKeepLen_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_3, CType(3, Short))
        Me._txt_VKeepLen_3.Location = New System.Drawing.Point(232, 56)
        Me._txt_VKeepLen_3.MaxLength = 0
        Me._txt_VKeepLen_3.Name = "_txt_VKeepLen_3"
        Me._txt_VKeepLen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_3.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_3.TabIndex = 21
        '
        '_txt_VKeepLen_4
        '
        Me._txt_VKeepLen_4.AcceptsReturn = True
        Me._txt_VKeepLen_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_4.Enabled = False
        Me._txt_VKeepLen_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_4, CType(4, Short))
        Me._txt_VKeepLen_4.Location = New System.Drawing.Point(288, 56)
        Me._txt_VKeepLen_4.MaxLength = 0
        Me._txt_VKeepLen_4.Name = "_txt_VKeepLen_4"
        Me._txt_VKeepLen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_4.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_4.TabIndex = 20
        '
        '_txt_VKeepLen_5
        '
        Me._txt_VKeepLen_5.AcceptsReturn = True
        Me._txt_VKeepLen_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_5.Enabled = False
        Me._txt_VKeepLen_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_5, CType(5, Short))
        Me._txt_VKeepLen_5.Location = New System.Drawing.Point(344, 56)
        Me._txt_VKeepLen_5.MaxLength = 0
        Me._txt_VKeepLen_5.Name = "_txt_VKeepLen_5"
        Me._txt_VKeepLen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_5.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_5.TabIndex = 19
        '
        '_txt_VKeepLen_6
        '
        Me._txt_VKeepLen_6.AcceptsReturn = True
        Me._txt_VKeepLen_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_6.Enabled = False
        Me._txt_VKeepLen_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_6, CType(6, Short))
        Me._txt_VKeepLen_6.Location = New System.Drawing.Point(400, 56)
        Me._txt_VKeepLen_6.MaxLength = 0
        Me._txt_VKeepLen_6.Name = "_txt_VKeepLen_6"
        Me._txt_VKeepLen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_6.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_6.TabIndex = 18
        '
        '_txt_VKeepLen_7
        '
        Me._txt_VKeepLen_7.AcceptsReturn = True
        Me._txt_VKeepLen_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_7.Enabled = False
        Me._txt_VKeepLen_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_7, CType(7, Short))
        Me._txt_VKeepLen_7.Location = New System.Drawing.Point(456, 56)
        Me._txt_VKeepLen_7.MaxLength = 0
        Me._txt_VKeepLen_7.Name = "_txt_VKeepLen_7"
        Me._txt_VKeepLen_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_7.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_7.TabIndex = 17
        '
        '_txt_VKeepLen_8
        '
        Me._txt_VKeepLen_8.AcceptsReturn = True
        Me._txt_VKeepLen_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_8.Enabled = False
        Me._txt_VKeepLen_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_8, CType(8, Short))
        Me._txt_VKeepLen_8.Location = New System.Drawing.Point(512, 56)
        Me._txt_VKeepLen_8.MaxLength = 0
        Me._txt_VKeepLen_8.Name = "_txt_VKeepLen_8"
        Me._txt_VKeepLen_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_8.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_8.TabIndex = 16
        '
        '_txt_VKeepLen_9
        '
        Me._txt_VKeepLen_9.AcceptsReturn = True
        Me._txt_VKeepLen_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepLen_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepLen_9.Enabled = False
        Me._txt_VKeepLen_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepLen.SetIndex(Me._txt_VKeepLen_9, CType(9, Short))
        Me._txt_VKeepLen_9.Location = New System.Drawing.Point(568, 56)
        Me._txt_VKeepLen_9.MaxLength = 0
        Me._txt_VKeepLen_9.Name = "_txt_VKeepLen_9"
        Me._txt_VKeepLen_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepLen_9.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepLen_9.TabIndex = 15
        '
        '_txt_VKeepAddr_1
        '
        Me._txt_VKeepAddr_1.AcceptsReturn = True
        Me._txt_VKeepAddr_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_1.Enabled = False
        Me._txt_VKeepAddr_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_1, CType(1, Short))
        Me._txt_VKeepAddr_1.Location = New System.Drawing.Point(120, 32)
        Me._txt_VKeepAddr_1.MaxLength = 0
        Me._txt_VKeepAddr_1.Name = "_txt_VKeepAddr_1"
        Me._txt_VKeepAddr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_1.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_1.TabIndex = 14
        '
        '_txt_VKeepAddr_2
        '
        Me._txt_VKeepAddr_2.AcceptsReturn = True
        Me._txt_VKeepAddr_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_2.Enabled = False
        Me._txt_VKeepAddr_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_2, CType(2, Short))
        Me._txt_VKeepAddr_2.Location = New System.Drawing.Point(176, 32)
        Me._txt_VKeepAddr_2.MaxLength = 0
        Me._txt_VKeepAddr_2.Name = "_txt_VKeepAddr_2"
        Me._txt_VKeepAddr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_2.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_2.TabIndex = 13
        '
        '_txt_VKeepAddr_3
        '
        Me._txt_VKeepAddr_3.AcceptsReturn = True
        Me._txt_VKeepAddr_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_3.Enabled = False
        Me._txt_VKeepAddr_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_3, CType(3, Short))
        Me._txt_VKeepAddr_3.Location = New System.Drawing.Point(232, 32)
        Me._txt_VKeepAddr_3.MaxLength = 0
        Me._txt_VKeepAddr_3.Name = "_txt_VKeepAddr_3"
        Me._txt_VKeepAddr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_3.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_3.TabIndex = 12
        '
        '_txt_VKeepAddr_4
        '
        Me._txt_VKeepAddr_4.AcceptsReturn = True
        Me._txt_VKeepAddr_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_4.Enabled = False
        Me._txt_VKeepAddr_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_4, CType(4, Short))
        Me._txt_VKeepAddr_4.Location = New System.Drawing.Point(288, 32)
        Me._txt_VKeepAddr_4.MaxLength = 0
        Me._txt_VKeepAddr_4.Name = "_txt_VKeepAddr_4"
        Me._txt_VKeepAddr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_4.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_4.TabIndex = 11
        '
        '_txt_VKeepAddr_5
        '
        Me._txt_VKeepAddr_5.AcceptsReturn = True
        Me._txt_VKeepAddr_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_5.Enabled = False
        Me._txt_VKeepAddr_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_5, CType(5, Short))
        Me._txt_VKeepAddr_5.Location = New System.Drawing.Point(344, 32)
        Me._txt_VKeepAddr_5.MaxLength = 0
        Me._txt_VKeepAddr_5.Name = "_txt_VKeepAddr_5"
        Me._txt_VKeepAddr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_5.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_5.TabIndex = 10
        '
        '_txt_VKeepAddr_6
        '
        Me._txt_VKeepAddr_6.AcceptsReturn = True
        Me._txt_VKeepAddr_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_6.Enabled = False
        Me._txt_VKeepAddr_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_6, CType(6, Short))
        Me._txt_VKeepAddr_6.Location = New System.Drawing.Point(400, 32)
        Me._txt_VKeepAddr_6.MaxLength = 0
        Me._txt_VKeepAddr_6.Name = "_txt_VKeepAddr_6"
        Me._txt_VKeepAddr_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_6.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_6.TabIndex = 9
        '
        '_txt_VKeepAddr_7
        '
        Me._txt_VKeepAddr_7.AcceptsReturn = True
        Me._txt_VKeepAddr_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_7.Enabled = False
        Me._txt_VKeepAddr_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_7, CType(7, Short))
        Me._txt_VKeepAddr_7.Location = New System.Drawing.Point(456, 32)
        Me._txt_VKeepAddr_7.MaxLength = 0
        Me._txt_VKeepAddr_7.Name = "_txt_VKeepAddr_7"
        Me._txt_VKeepAddr_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_7.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_7.TabIndex = 8
        '
        '_txt_VKeepAddr_8
        '
        Me._txt_VKeepAddr_8.AcceptsReturn = True
        Me._txt_VKeepAddr_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_8.Enabled = False
        Me._txt_VKeepAddr_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_8, CType(8, Short))
        Me._txt_VKeepAddr_8.Location = New System.Drawing.Point(512, 32)
        Me._txt_VKeepAddr_8.MaxLength = 0
        Me._txt_VKeepAddr_8.Name = "_txt_VKeepAddr_8"
        Me._txt_VKeepAddr_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_8.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_8.TabIndex = 7
        '
        '_txt_VKeepAddr_9
        '
        Me._txt_VKeepAddr_9.AcceptsReturn = True
        Me._txt_VKeepAddr_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt_VKeepAddr_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_VKeepAddr_9.Enabled = False
        Me._txt_VKeepAddr_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_VKeepAddr.SetIndex(Me._txt_VKeepAddr_9, CType(9, Short))
        Me._txt_VKeepAddr_9.Location = New System.Drawing.Point(568, 32)
        Me._txt_VKeepAddr_9.MaxLength = 0
        Me._txt_VKeepAddr_9.Name = "_txt_VKeepAddr_9"
        Me._txt_VKeepAddr_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_VKeepAddr_9.Size = New System.Drawing.Size(49, 18)
        Me._txt_VKeepAddr_9.TabIndex = 6
        '
        '_Label12_0
        '
        Me._Label12_0.AutoSize = True
        Me._Label12_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
        Me._Label12_0.Location = New System.Drawing.Point(8, 32)
        Me._Label12_0.Name = "_Label12_0"
        Me._Label12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_0.Size = New System.Drawing.Size(53, 12)
        Me._Label12_0.TabIndex = 37
        Me._Label12_0.Text = "偏移地址"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "保持长度"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(64, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(23, 12)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "0段"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(120, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(23, 12)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "1段"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(176, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(23, 12)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "2段"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(232, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(23, 12)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "3段"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(288, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(23, 12)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "4段"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(344, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(23, 12)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "5段"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(400, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(23, 12)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "6段"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(456, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(23, 12)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "7段"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(512, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(23, 12)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "8段"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(568, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(23, 12)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "9段"
        '
        'Form_Ctrl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(872, 575)
        Me.Controls.Add(Me._Frame6_0)
        Me.Controls.Add(Me._Frame6_2)
        Me.Controls.Add(Me._Frame6_1)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.bt_writeCtrl)
        Me.Controls.Add(Me.bt_readCtrl)
        Me.Controls.Add(Me._Frame2_0)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Ctrl"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "控制信息"
        Me._Frame6_0.ResumeLayout(False)
        Me._Frame6_0.PerformLayout()
        Me._Frame6_2.ResumeLayout(False)
        Me._Frame6_2.PerformLayout()
        Me._Frame6_1.ResumeLayout(False)
        Me._Frame6_1.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me._Frame2_0.ResumeLayout(False)
        Me._Frame2_0.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.Frame2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ck_ai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ck_aq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ck_di, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ck_dq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ck_zigbee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_SlaveADQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_VKeepAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_VKeepLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_freeze, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
