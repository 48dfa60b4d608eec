Partial Class Form_Rongyu
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bt_selNone = New System.Windows.Forms.Button
        Me.by_selAll = New System.Windows.Forms.Button
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._ch_keepArea0_12 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_0 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_1 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_2 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_3 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_4 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_5 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_6 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_7 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_8 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_9 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_10 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_11 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_13 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_14 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_15 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_16 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_17 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_18 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_19 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_20 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_21 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea0_22 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_0 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_1 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_2 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_3 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_4 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_5 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_6 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_7 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_8 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_9 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_10 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_11 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_12 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_13 = New System.Windows.Forms.CheckBox
        Me._ch_keepArea1_14 = New System.Windows.Forms.CheckBox
        Me._txt_rongyuAddr_15 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_15 = New System.Windows.Forms.TextBox
        Me._txt_maxError_15 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_15 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_15 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_15 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_15 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_15 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_14 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_14 = New System.Windows.Forms.TextBox
        Me._txt_maxError_14 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_14 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_14 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_14 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_14 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_14 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_13 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_13 = New System.Windows.Forms.TextBox
        Me._txt_maxError_13 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_13 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_13 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_13 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_13 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_13 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_12 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_12 = New System.Windows.Forms.TextBox
        Me._txt_maxError_12 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_12 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_12 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_12 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_12 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_12 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_11 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_11 = New System.Windows.Forms.TextBox
        Me._txt_maxError_11 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_11 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_11 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_11 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_11 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_11 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_10 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_10 = New System.Windows.Forms.TextBox
        Me._txt_maxError_10 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_10 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_10 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_10 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_10 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_10 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_9 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_9 = New System.Windows.Forms.TextBox
        Me._txt_maxError_9 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_9 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_9 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_9 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_9 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_9 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_8 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_8 = New System.Windows.Forms.TextBox
        Me._txt_maxError_8 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_8 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_8 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_8 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_8 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_8 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_7 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_7 = New System.Windows.Forms.TextBox
        Me._txt_maxError_7 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_7 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_7 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_7 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_7 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_7 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_6 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_6 = New System.Windows.Forms.TextBox
        Me._txt_maxError_6 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_6 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_6 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_6 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_6 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_6 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_5 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_5 = New System.Windows.Forms.TextBox
        Me._txt_maxError_5 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_5 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_5 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_5 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_5 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_5 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_4 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_4 = New System.Windows.Forms.TextBox
        Me._txt_maxError_4 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_4 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_4 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_4 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_4 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_4 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_3 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_3 = New System.Windows.Forms.TextBox
        Me._txt_maxError_3 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_3 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_3 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_3 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_3 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_3 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_2 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_2 = New System.Windows.Forms.TextBox
        Me._txt_maxError_2 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_2 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_2 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_2 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_2 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_2 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_1 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_1 = New System.Windows.Forms.TextBox
        Me._txt_maxError_1 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_1 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_1 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_1 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_1 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_1 = New System.Windows.Forms.ComboBox
        Me._txt_rongyuAddr_0 = New System.Windows.Forms.TextBox
        Me._txt_switchTime_0 = New System.Windows.Forms.TextBox
        Me._txt_maxError_0 = New System.Windows.Forms.TextBox
        Me._cb_deadZ_0 = New System.Windows.Forms.ComboBox
        Me._cb_deadS_0 = New System.Windows.Forms.ComboBox
        Me._cb_aliveZ_0 = New System.Windows.Forms.ComboBox
        Me._cb_aliveS_0 = New System.Windows.Forms.ComboBox
        Me._cb_enabled_0 = New System.Windows.Forms.ComboBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.ck_rongyu = New System.Windows.Forms.CheckBox
        Me.cb_rongyuLevel = New System.Windows.Forms.ComboBox
        Me.cb_rongyuRole = New System.Windows.Forms.ComboBox
        Me.cb_rongyuType = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.bt_writeRongyu = New System.Windows.Forms.Button
        Me.bt_readRongyu = New System.Windows.Forms.Button
        Me._Line1_39 = New System.Windows.Forms.Label
        Me._Line1_38 = New System.Windows.Forms.Label
        Me._Line1_16 = New System.Windows.Forms.Label
        Me._Line1_15 = New System.Windows.Forms.Label
        Me._Line1_7 = New System.Windows.Forms.Label
        Me._Line1_6 = New System.Windows.Forms.Label
        Me._Line1_37 = New System.Windows.Forms.Label
        Me._Line1_36 = New System.Windows.Forms.Label
        Me._Label7_17 = New System.Windows.Forms.Label
        Me._Label7_16 = New System.Windows.Forms.Label
        Me._Label7_15 = New System.Windows.Forms.Label
        Me._Label7_14 = New System.Windows.Forms.Label
        Me._Label7_13 = New System.Windows.Forms.Label
        Me._Label7_12 = New System.Windows.Forms.Label
        Me._Label7_11 = New System.Windows.Forms.Label
        Me._Label7_10 = New System.Windows.Forms.Label
        Me._Label7_9 = New System.Windows.Forms.Label
        Me._Label7_8 = New System.Windows.Forms.Label
        Me._Label7_7 = New System.Windows.Forms.Label
        Me._Label7_6 = New System.Windows.Forms.Label
        Me._Label7_5 = New System.Windows.Forms.Label
        Me._Label7_4 = New System.Windows.Forms.Label
        Me._Label7_3 = New System.Windows.Forms.Label
        Me._Label7_2 = New System.Windows.Forms.Label
        Me._Line1_35 = New System.Windows.Forms.Label
        Me._Line1_34 = New System.Windows.Forms.Label
        Me._Line1_33 = New System.Windows.Forms.Label
        Me._Line1_32 = New System.Windows.Forms.Label
        Me._Line1_31 = New System.Windows.Forms.Label
        Me._Line1_30 = New System.Windows.Forms.Label
        Me._Line1_29 = New System.Windows.Forms.Label
        Me._Line1_28 = New System.Windows.Forms.Label
        Me._Line1_27 = New System.Windows.Forms.Label
        Me._Line1_26 = New System.Windows.Forms.Label
        Me._Line1_25 = New System.Windows.Forms.Label
        Me._Line1_24 = New System.Windows.Forms.Label
        Me._Line1_23 = New System.Windows.Forms.Label
        Me._Line1_22 = New System.Windows.Forms.Label
        Me._Line1_21 = New System.Windows.Forms.Label
        Me._Line1_20 = New System.Windows.Forms.Label
        Me._Line1_19 = New System.Windows.Forms.Label
        Me._Line1_18 = New System.Windows.Forms.Label
        Me._Line1_17 = New System.Windows.Forms.Label
        Me._Line1_14 = New System.Windows.Forms.Label
        Me._Line1_13 = New System.Windows.Forms.Label
        Me._Line1_12 = New System.Windows.Forms.Label
        Me._Line1_11 = New System.Windows.Forms.Label
        Me._Line1_10 = New System.Windows.Forms.Label
        Me._Line1_9 = New System.Windows.Forms.Label
        Me._Line1_8 = New System.Windows.Forms.Label
        Me._Line1_5 = New System.Windows.Forms.Label
        Me._Line1_4 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me._Label16_1 = New System.Windows.Forms.Label
        Me._Label15_1 = New System.Windows.Forms.Label
        Me._Label14_1 = New System.Windows.Forms.Label
        Me._Label11_1 = New System.Windows.Forms.Label
        Me._Label10_1 = New System.Windows.Forms.Label
        Me._Label9_1 = New System.Windows.Forms.Label
        Me._Label8_1 = New System.Windows.Forms.Label
        Me._Label7_1 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Label16_0 = New System.Windows.Forms.Label
        Me._Label15_0 = New System.Windows.Forms.Label
        Me._Label14_0 = New System.Windows.Forms.Label
        Me._Label11_0 = New System.Windows.Forms.Label
        Me._Label10_0 = New System.Windows.Forms.Label
        Me._Label9_0 = New System.Windows.Forms.Label
        Me._Label8_0 = New System.Windows.Forms.Label
        Me._Label7_0 = New System.Windows.Forms.Label
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.cb_aliveS = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cb_aliveZ = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cb_deadS = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cb_deadZ = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cb_enabled = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.ch_keepArea0 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.ch_keepArea1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.txt_maxError = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt_rongyuAddr = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt_switchTime = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_aliveS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_aliveZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_deadS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_deadZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_keepArea0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_keepArea1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_maxError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_rongyuAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_switchTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bt_selNone
        '
        Me.bt_selNone.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.bt_selNone.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt_selNone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bt_selNone.Location = New System.Drawing.Point(864, 20)
        Me.bt_selNone.Name = "bt_selNone"
        Me.bt_selNone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bt_selNone.Size = New System.Drawing.Size(41, 21)
        Me.bt_selNone.TabIndex = 172
        Me.bt_selNone.Text = "全否"
        Me.bt_selNone.UseVisualStyleBackColor = False
        '
        'by_selAll
        '
        Me.by_selAll.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.by_selAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.by_selAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.by_selAll.Location = New System.Drawing.Point(816, 20)
        Me.by_selAll.Name = "by_selAll"
        Me.by_selAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.by_selAll.Size = New System.Drawing.Size(41, 21)
        Me.by_selAll.TabIndex = 171
        Me.by_selAll.Text = "全选"
        Me.by_selAll.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame2.Controls.Add(Me._ch_keepArea0_12)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_0)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_1)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_2)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_3)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_4)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_5)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_6)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_7)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_8)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_9)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_10)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_11)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_13)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_14)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_15)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_16)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_17)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_18)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_19)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_20)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_21)
        Me.Frame2.Controls.Add(Me._ch_keepArea0_22)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_0)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_1)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_2)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_3)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_4)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_5)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_6)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_7)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_8)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_9)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_10)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_11)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_12)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_13)
        Me.Frame2.Controls.Add(Me._ch_keepArea1_14)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 40)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(897, 161)
        Me.Frame2.TabIndex = 170
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "冗余备份区配置"
        '
        '_ch_keepArea0_12
        '
        Me._ch_keepArea0_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_12, CType(12, Short))
        Me._ch_keepArea0_12.Location = New System.Drawing.Point(648, 40)
        Me._ch_keepArea0_12.Name = "_ch_keepArea0_12"
        Me._ch_keepArea0_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_12.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_12.TabIndex = 210
        Me._ch_keepArea0_12.Text = "VW5120~5631"
        Me._ch_keepArea0_12.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_0
        '
        Me._ch_keepArea0_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_0, CType(0, Short))
        Me._ch_keepArea0_0.Location = New System.Drawing.Point(8, 16)
        Me._ch_keepArea0_0.Name = "_ch_keepArea0_0"
        Me._ch_keepArea0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_0.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_0.TabIndex = 209
        Me._ch_keepArea0_0.Text = "SMW0~255"
        Me._ch_keepArea0_0.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_1
        '
        Me._ch_keepArea0_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_1, CType(1, Short))
        Me._ch_keepArea0_1.Location = New System.Drawing.Point(136, 16)
        Me._ch_keepArea0_1.Name = "_ch_keepArea0_1"
        Me._ch_keepArea0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_1.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_1.TabIndex = 208
        Me._ch_keepArea0_1.Text = "SMW256~511"
        Me._ch_keepArea0_1.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_2
        '
        Me._ch_keepArea0_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_2, CType(2, Short))
        Me._ch_keepArea0_2.Location = New System.Drawing.Point(264, 16)
        Me._ch_keepArea0_2.Name = "_ch_keepArea0_2"
        Me._ch_keepArea0_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_2.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_2.TabIndex = 207
        Me._ch_keepArea0_2.Text = "VW0~511"
        Me._ch_keepArea0_2.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_3
        '
        Me._ch_keepArea0_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_3, CType(3, Short))
        Me._ch_keepArea0_3.Location = New System.Drawing.Point(392, 16)
        Me._ch_keepArea0_3.Name = "_ch_keepArea0_3"
        Me._ch_keepArea0_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_3.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_3.TabIndex = 206
        Me._ch_keepArea0_3.Text = "VW512~1023"
        Me._ch_keepArea0_3.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_4
        '
        Me._ch_keepArea0_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_4, CType(4, Short))
        Me._ch_keepArea0_4.Location = New System.Drawing.Point(520, 16)
        Me._ch_keepArea0_4.Name = "_ch_keepArea0_4"
        Me._ch_keepArea0_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_4.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_4.TabIndex = 205
        Me._ch_keepArea0_4.Text = "VW1024~1535"
        Me._ch_keepArea0_4.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_5
        '
        Me._ch_keepArea0_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_5, CType(5, Short))
        Me._ch_keepArea0_5.Location = New System.Drawing.Point(648, 16)
        Me._ch_keepArea0_5.Name = "_ch_keepArea0_5"
        Me._ch_keepArea0_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_5.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_5.TabIndex = 204
        Me._ch_keepArea0_5.Text = "VW1536~2047"
        Me._ch_keepArea0_5.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_6
        '
        Me._ch_keepArea0_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_6, CType(6, Short))
        Me._ch_keepArea0_6.Location = New System.Drawing.Point(776, 16)
        Me._ch_keepArea0_6.Name = "_ch_keepArea0_6"
        Me._ch_keepArea0_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_6.Size = New System.Drawing.Size(119, 17)
        Me._ch_keepArea0_6.TabIndex = 203
        Me._ch_keepArea0_6.Text = "VW2048~2559"
        Me._ch_keepArea0_6.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_7
        '
        Me._ch_keepArea0_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_7, CType(7, Short))
        Me._ch_keepArea0_7.Location = New System.Drawing.Point(8, 40)
        Me._ch_keepArea0_7.Name = "_ch_keepArea0_7"
        Me._ch_keepArea0_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_7.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_7.TabIndex = 202
        Me._ch_keepArea0_7.Text = "VW2560~3071"
        Me._ch_keepArea0_7.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_8
        '
        Me._ch_keepArea0_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_8, CType(8, Short))
        Me._ch_keepArea0_8.Location = New System.Drawing.Point(136, 40)
        Me._ch_keepArea0_8.Name = "_ch_keepArea0_8"
        Me._ch_keepArea0_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_8.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_8.TabIndex = 201
        Me._ch_keepArea0_8.Text = "VW3072~3583"
        Me._ch_keepArea0_8.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_9
        '
        Me._ch_keepArea0_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_9, CType(9, Short))
        Me._ch_keepArea0_9.Location = New System.Drawing.Point(264, 40)
        Me._ch_keepArea0_9.Name = "_ch_keepArea0_9"
        Me._ch_keepArea0_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_9.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_9.TabIndex = 200
        Me._ch_keepArea0_9.Text = "VW3584~4095"
        Me._ch_keepArea0_9.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_10
        '
        Me._ch_keepArea0_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_10, CType(10, Short))
        Me._ch_keepArea0_10.Location = New System.Drawing.Point(392, 40)
        Me._ch_keepArea0_10.Name = "_ch_keepArea0_10"
        Me._ch_keepArea0_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_10.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_10.TabIndex = 199
        Me._ch_keepArea0_10.Text = "VW4096~4607"
        Me._ch_keepArea0_10.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_11
        '
        Me._ch_keepArea0_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_11, CType(11, Short))
        Me._ch_keepArea0_11.Location = New System.Drawing.Point(520, 40)
        Me._ch_keepArea0_11.Name = "_ch_keepArea0_11"
        Me._ch_keepArea0_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_11.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_11.TabIndex = 198
        Me._ch_keepArea0_11.Text = "VW4608~5119"
        Me._ch_keepArea0_11.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_13
        '
        Me._ch_keepArea0_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_13, CType(13, Short))
        Me._ch_keepArea0_13.Location = New System.Drawing.Point(776, 40)
        Me._ch_keepArea0_13.Name = "_ch_keepArea0_13"
        Me._ch_keepArea0_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_13.Size = New System.Drawing.Size(119, 17)
        Me._ch_keepArea0_13.TabIndex = 197
        Me._ch_keepArea0_13.Text = "VW5632~6143"
        Me._ch_keepArea0_13.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_14
        '
        Me._ch_keepArea0_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_14, CType(14, Short))
        Me._ch_keepArea0_14.Location = New System.Drawing.Point(8, 64)
        Me._ch_keepArea0_14.Name = "_ch_keepArea0_14"
        Me._ch_keepArea0_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_14.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_14.TabIndex = 196
        Me._ch_keepArea0_14.Text = "VW6144~6655"
        Me._ch_keepArea0_14.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_15
        '
        Me._ch_keepArea0_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_15, CType(15, Short))
        Me._ch_keepArea0_15.Location = New System.Drawing.Point(136, 64)
        Me._ch_keepArea0_15.Name = "_ch_keepArea0_15"
        Me._ch_keepArea0_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_15.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_15.TabIndex = 195
        Me._ch_keepArea0_15.Text = "VW6656~7167"
        Me._ch_keepArea0_15.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_16
        '
        Me._ch_keepArea0_16.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_16, CType(16, Short))
        Me._ch_keepArea0_16.Location = New System.Drawing.Point(264, 64)
        Me._ch_keepArea0_16.Name = "_ch_keepArea0_16"
        Me._ch_keepArea0_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_16.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_16.TabIndex = 194
        Me._ch_keepArea0_16.Text = "VW7168~7679"
        Me._ch_keepArea0_16.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_17
        '
        Me._ch_keepArea0_17.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_17, CType(17, Short))
        Me._ch_keepArea0_17.Location = New System.Drawing.Point(392, 64)
        Me._ch_keepArea0_17.Name = "_ch_keepArea0_17"
        Me._ch_keepArea0_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_17.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_17.TabIndex = 193
        Me._ch_keepArea0_17.Text = "VW7680~8191"
        Me._ch_keepArea0_17.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_18
        '
        Me._ch_keepArea0_18.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_18, CType(18, Short))
        Me._ch_keepArea0_18.Location = New System.Drawing.Point(520, 64)
        Me._ch_keepArea0_18.Name = "_ch_keepArea0_18"
        Me._ch_keepArea0_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_18.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_18.TabIndex = 192
        Me._ch_keepArea0_18.Text = "VW8192~8703"
        Me._ch_keepArea0_18.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_19
        '
        Me._ch_keepArea0_19.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_19, CType(19, Short))
        Me._ch_keepArea0_19.Location = New System.Drawing.Point(648, 64)
        Me._ch_keepArea0_19.Name = "_ch_keepArea0_19"
        Me._ch_keepArea0_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_19.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_19.TabIndex = 191
        Me._ch_keepArea0_19.Text = "VW8704~9215"
        Me._ch_keepArea0_19.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_20
        '
        Me._ch_keepArea0_20.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_20, CType(20, Short))
        Me._ch_keepArea0_20.Location = New System.Drawing.Point(776, 64)
        Me._ch_keepArea0_20.Name = "_ch_keepArea0_20"
        Me._ch_keepArea0_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_20.Size = New System.Drawing.Size(119, 17)
        Me._ch_keepArea0_20.TabIndex = 190
        Me._ch_keepArea0_20.Text = "VW9216~9727"
        Me._ch_keepArea0_20.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_21
        '
        Me._ch_keepArea0_21.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_21, CType(21, Short))
        Me._ch_keepArea0_21.Location = New System.Drawing.Point(8, 88)
        Me._ch_keepArea0_21.Name = "_ch_keepArea0_21"
        Me._ch_keepArea0_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_21.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_21.TabIndex = 189
        Me._ch_keepArea0_21.Text = "VW9728~10239"
        Me._ch_keepArea0_21.UseVisualStyleBackColor = False
        '
        '_ch_keepArea0_22
        '
        Me._ch_keepArea0_22.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea0_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea0_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea0.SetIndex(Me._ch_keepArea0_22, CType(22, Short))
        Me._ch_keepArea0_22.Location = New System.Drawing.Point(136, 88)
        Me._ch_keepArea0_22.Name = "_ch_keepArea0_22"
        Me._ch_keepArea0_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea0_22.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea0_22.TabIndex = 188
        Me._ch_keepArea0_22.Text = "VW10240~10751"
        Me._ch_keepArea0_22.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_0
        '
        Me._ch_keepArea1_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_0, CType(0, Short))
        Me._ch_keepArea1_0.Location = New System.Drawing.Point(264, 87)
        Me._ch_keepArea1_0.Name = "_ch_keepArea1_0"
        Me._ch_keepArea1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_0.Size = New System.Drawing.Size(123, 18)
        Me._ch_keepArea1_0.TabIndex = 187
        Me._ch_keepArea1_0.Text = "Q区 L区"
        Me._ch_keepArea1_0.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_1
        '
        Me._ch_keepArea1_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_1, CType(1, Short))
        Me._ch_keepArea1_1.Location = New System.Drawing.Point(392, 87)
        Me._ch_keepArea1_1.Name = "_ch_keepArea1_1"
        Me._ch_keepArea1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_1.Size = New System.Drawing.Size(123, 18)
        Me._ch_keepArea1_1.TabIndex = 186
        Me._ch_keepArea1_1.Text = "M区前半段"
        Me._ch_keepArea1_1.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_2
        '
        Me._ch_keepArea1_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_2, CType(2, Short))
        Me._ch_keepArea1_2.Location = New System.Drawing.Point(520, 87)
        Me._ch_keepArea1_2.Name = "_ch_keepArea1_2"
        Me._ch_keepArea1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_2.Size = New System.Drawing.Size(123, 18)
        Me._ch_keepArea1_2.TabIndex = 185
        Me._ch_keepArea1_2.Text = "M区后半段"
        Me._ch_keepArea1_2.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_3
        '
        Me._ch_keepArea1_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_3, CType(3, Short))
        Me._ch_keepArea1_3.Location = New System.Drawing.Point(648, 87)
        Me._ch_keepArea1_3.Name = "_ch_keepArea1_3"
        Me._ch_keepArea1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_3.Size = New System.Drawing.Size(123, 18)
        Me._ch_keepArea1_3.TabIndex = 184
        Me._ch_keepArea1_3.Text = "S区"
        Me._ch_keepArea1_3.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_4
        '
        Me._ch_keepArea1_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_4, CType(4, Short))
        Me._ch_keepArea1_4.Location = New System.Drawing.Point(776, 87)
        Me._ch_keepArea1_4.Name = "_ch_keepArea1_4"
        Me._ch_keepArea1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_4.Size = New System.Drawing.Size(119, 18)
        Me._ch_keepArea1_4.TabIndex = 183
        Me._ch_keepArea1_4.Text = "T区"
        Me._ch_keepArea1_4.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_5
        '
        Me._ch_keepArea1_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_5, CType(5, Short))
        Me._ch_keepArea1_5.Location = New System.Drawing.Point(8, 112)
        Me._ch_keepArea1_5.Name = "_ch_keepArea1_5"
        Me._ch_keepArea1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_5.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_5.TabIndex = 182
        Me._ch_keepArea1_5.Text = "C区"
        Me._ch_keepArea1_5.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_6
        '
        Me._ch_keepArea1_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_6, CType(6, Short))
        Me._ch_keepArea1_6.Location = New System.Drawing.Point(136, 112)
        Me._ch_keepArea1_6.Name = "_ch_keepArea1_6"
        Me._ch_keepArea1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_6.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_6.TabIndex = 181
        Me._ch_keepArea1_6.Text = "AI AQ区"
        Me._ch_keepArea1_6.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_7
        '
        Me._ch_keepArea1_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_7, CType(7, Short))
        Me._ch_keepArea1_7.Location = New System.Drawing.Point(264, 112)
        Me._ch_keepArea1_7.Name = "_ch_keepArea1_7"
        Me._ch_keepArea1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_7.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_7.TabIndex = 180
        Me._ch_keepArea1_7.Text = "XI区"
        Me._ch_keepArea1_7.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_8
        '
        Me._ch_keepArea1_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_8, CType(8, Short))
        Me._ch_keepArea1_8.Location = New System.Drawing.Point(392, 112)
        Me._ch_keepArea1_8.Name = "_ch_keepArea1_8"
        Me._ch_keepArea1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_8.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_8.TabIndex = 179
        Me._ch_keepArea1_8.Text = "XQ区"
        Me._ch_keepArea1_8.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_9
        '
        Me._ch_keepArea1_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_9, CType(9, Short))
        Me._ch_keepArea1_9.Location = New System.Drawing.Point(520, 112)
        Me._ch_keepArea1_9.Name = "_ch_keepArea1_9"
        Me._ch_keepArea1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_9.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_9.TabIndex = 178
        Me._ch_keepArea1_9.Text = "XAI区前半段"
        Me._ch_keepArea1_9.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_10
        '
        Me._ch_keepArea1_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_10, CType(10, Short))
        Me._ch_keepArea1_10.Location = New System.Drawing.Point(648, 112)
        Me._ch_keepArea1_10.Name = "_ch_keepArea1_10"
        Me._ch_keepArea1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_10.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_10.TabIndex = 177
        Me._ch_keepArea1_10.Text = "XAI区后半段"
        Me._ch_keepArea1_10.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_11
        '
        Me._ch_keepArea1_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_11, CType(11, Short))
        Me._ch_keepArea1_11.Location = New System.Drawing.Point(776, 112)
        Me._ch_keepArea1_11.Name = "_ch_keepArea1_11"
        Me._ch_keepArea1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_11.Size = New System.Drawing.Size(119, 17)
        Me._ch_keepArea1_11.TabIndex = 176
        Me._ch_keepArea1_11.Text = "XAQ区前半段"
        Me._ch_keepArea1_11.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_12
        '
        Me._ch_keepArea1_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_12, CType(12, Short))
        Me._ch_keepArea1_12.Location = New System.Drawing.Point(8, 136)
        Me._ch_keepArea1_12.Name = "_ch_keepArea1_12"
        Me._ch_keepArea1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_12.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_12.TabIndex = 175
        Me._ch_keepArea1_12.Text = "XAQ区后半段"
        Me._ch_keepArea1_12.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_13
        '
        Me._ch_keepArea1_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_13, CType(13, Short))
        Me._ch_keepArea1_13.Location = New System.Drawing.Point(136, 136)
        Me._ch_keepArea1_13.Name = "_ch_keepArea1_13"
        Me._ch_keepArea1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_13.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_13.TabIndex = 174
        Me._ch_keepArea1_13.Text = "PAI区"
        Me._ch_keepArea1_13.UseVisualStyleBackColor = False
        '
        '_ch_keepArea1_14
        '
        Me._ch_keepArea1_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._ch_keepArea1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ch_keepArea1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch_keepArea1.SetIndex(Me._ch_keepArea1_14, CType(14, Short))
        Me._ch_keepArea1_14.Location = New System.Drawing.Point(264, 136)
        Me._ch_keepArea1_14.Name = "_ch_keepArea1_14"
        Me._ch_keepArea1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ch_keepArea1_14.Size = New System.Drawing.Size(123, 17)
        Me._ch_keepArea1_14.TabIndex = 173
        Me._ch_keepArea1_14.Text = "PAQ区"
        Me._ch_keepArea1_14.UseVisualStyleBackColor = False
        '
        '_txt_rongyuAddr_15
        '
        Me._txt_rongyuAddr_15.AcceptsReturn = True
        Me._txt_rongyuAddr_15.BackColor = System.Drawing.SystemColors.Window
        Me._txt_rongyuAddr_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_rongyuAddr_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_rongyuAddr.SetIndex(Me._txt_rongyuAddr_15, CType(15, Short))
        Me._txt_rongyuAddr_15.Location = New System.Drawing.Point(816, 688)
        Me._txt_rongyuAddr_15.MaxLength = 0
        Me._txt_rongyuAddr_15.Name = "_txt_rongyuAddr_15"
        Me._txt_rongyuAddr_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_rongyuAddr_15.Size = New System.Drawing.Size(81, 18)
        Me._txt_rongyuAddr_15.TabIndex = 152
        '
        '_txt_switchTime_15
        '
        Me._txt_switchTime_15.AcceptsReturn = True
        Me._txt_switchTime_15.BackColor = System.Drawing.SystemColors.Window
        Me._txt_switchTime_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_switchTime_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_switchTime.SetIndex(Me._txt_switchTime_15, CType(15, Short))
        Me._txt_switchTime_15.Location = New System.Drawing.Point(816, 660)
        Me._txt_switchTime_15.MaxLength = 0
        Me._txt_switchTime_15.Name = "_txt_switchTime_15"
        Me._txt_switchTime_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_switchTime_15.Size = New System.Drawing.Size(81, 18)
        Me._txt_switchTime_15.TabIndex = 151
        '
        '_txt_maxError_15
        '
        Me._txt_maxError_15.AcceptsReturn = True
        Me._txt_maxError_15.BackColor = System.Drawing.SystemColors.Window
        Me._txt_maxError_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_maxError_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_maxError.SetIndex(Me._txt_maxError_15, CType(15, Short))
        Me._txt_maxError_15.Location = New System.Drawing.Point(816, 632)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
#End Region
End Class
