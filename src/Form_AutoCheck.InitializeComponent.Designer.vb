Partial Class Form_AutoCheck
    Inherits System.Windows.Forms.Form
#Region "Windows form designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ManualAdjustVF = New System.Windows.Forms.Button
        Me.ManualAdjustMF = New System.Windows.Forms.Button
        Me.WriteTFV = New System.Windows.Forms.Button
        Me.WriteTFM = New System.Windows.Forms.Button
        Me.ManualCheckDQF = New System.Windows.Forms.Button
        Me.ManualCheck10V = New System.Windows.Forms.Button
        Me.ManualCheck20mA = New System.Windows.Forms.Button
        Me.ManualCheck10mA = New System.Windows.Forms.Button
        Me._AutoManual_1 = New System.Windows.Forms.RadioButton
        Me._AutoManual_0 = New System.Windows.Forms.RadioButton
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.txtIpM = New System.Windows.Forms.TextBox
        Me.txtIpV = New System.Windows.Forms.TextBox
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me.ManualCheckDQ = New System.Windows.Forms.Button
        Me.DQAutoCheck = New System.Windows.Forms.Button
        Me.ManualCheckV = New System.Windows.Forms.Button
        Me.SetVAutoCheck = New System.Windows.Forms.Button
        Me.ManualAdjustV = New System.Windows.Forms.Button
        Me.AutoAdjustV = New System.Windows.Forms.Button
        Me.Command10 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.ManualCheckM = New System.Windows.Forms.Button
        Me.AutoCheck = New System.Windows.Forms.Button
        Me.ManualAdjustM = New System.Windows.Forms.Button
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me._cbAQType_1 = New System.Windows.Forms.ComboBox
        Me._cbAQType_0 = New System.Windows.Forms.ComboBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me._txt_AQOut_1 = New System.Windows.Forms.TextBox
        Me._txt_AQOut_0 = New System.Windows.Forms.TextBox
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me.AutoAdjustM = New System.Windows.Forms.Button
        Me.SetDQStyle = New System.Windows.Forms.Button
        Me.SetVStyle = New System.Windows.Forms.Button
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.SetMA = New System.Windows.Forms.Button
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me._AQ_T_0_1 = New System.Windows.Forms.TextBox
        Me._AQ_F_0_1 = New System.Windows.Forms.TextBox
        Me._AQ_F_0_0 = New System.Windows.Forms.TextBox
        Me._AQ_T_0_0 = New System.Windows.Forms.TextBox
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._AQ_V_0_1 = New System.Windows.Forms.TextBox
        Me._AQ_V_10_1 = New System.Windows.Forms.TextBox
        Me._AQF_V_1 = New System.Windows.Forms.TextBox
        Me._AQZ_V_1 = New System.Windows.Forms.TextBox
        Me._AQF_V_0 = New System.Windows.Forms.TextBox
        Me._AQZ_V_0 = New System.Windows.Forms.TextBox
        Me._AQ_V_10_0 = New System.Windows.Forms.TextBox
        Me._AQ_V_0_0 = New System.Windows.Forms.TextBox
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._AQZM_0 = New System.Windows.Forms.GroupBox
        Me._AQ_M_0_1 = New System.Windows.Forms.TextBox
        Me._AQ_M_10_1 = New System.Windows.Forms.TextBox
        Me._AQ_M_20_1 = New System.Windows.Forms.TextBox
        Me._AQF_M_1 = New System.Windows.Forms.TextBox
        Me._AQZ_M_1 = New System.Windows.Forms.TextBox
        Me._AQF_M_0 = New System.Windows.Forms.TextBox
        Me._AQZ_M_0 = New System.Windows.Forms.TextBox
        Me._AQ_M_20_0 = New System.Windows.Forms.TextBox
        Me._AQ_M_10_0 = New System.Windows.Forms.TextBox
        Me._AQ_M_0_0 = New System.Windows.Forms.TextBox
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Change_2 = New System.Windows.Forms.Label
        Me._Change_3 = New System.Windows.Forms.Label
        Me._Change_0 = New System.Windows.Forms.Label
        Me._Line1_6 = New System.Windows.Forms.Label
        Me._Line1_5 = New System.Windows.Forms.Label
        Me._Line1_4 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me.AQF_M = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQF_V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQZM = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.AQZ_M = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQZ_V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQ_F_0 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQ_M_0 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQ_M_10 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQ_M_20 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQ_T_0 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQ_V_0 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQ_V_10 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AQ_V_20 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.AutoManual = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Change = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.cbAQType = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.txt_AQOut = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me._Line1_1 = New System.Windows.Forms.Label
        Me._AQ_V_20_1 = New System.Windows.Forms.TextBox
        Me._AQ_V_20_0 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ManualCheck20V = New System.Windows.Forms.Button
        Me.Frame2.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me._AQZM_0.SuspendLayout()
        CType(Me.AQF_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQF_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQZM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQZ_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQZ_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQ_F_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQ_M_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQ_M_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQ_M_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQ_T_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQ_V_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQ_V_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQ_V_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoManual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Change, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAQType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_AQOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ManualAdjustVF
        '
        Me.ManualAdjustVF.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualAdjustVF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualAdjustVF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualAdjustVF.Location = New System.Drawing.Point(256, 336)
        Me.ManualAdjustVF.Name = "ManualAdjustVF"
        Me.ManualAdjustVF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualAdjustVF.Size = New System.Drawing.Size(81, 25)
        Me.ManualAdjustVF.TabIndex = 78
        Me.ManualAdjustVF.Text = "校准满度"
        Me.ManualAdjustVF.UseVisualStyleBackColor = False
        '
        'ManualAdjustMF
        '
        Me.ManualAdjustMF.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualAdjustMF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualAdjustMF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualAdjustMF.Location = New System.Drawing.Point(256, 192)
        Me.ManualAdjustMF.Name = "ManualAdjustMF"
        Me.ManualAdjustMF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualAdjustMF.Size = New System.Drawing.Size(81, 25)
        Me.ManualAdjustMF.TabIndex = 77
        Me.ManualAdjustMF.Text = "校准满度"
        Me.ManualAdjustMF.UseVisualStyleBackColor = False
        '
        'WriteTFV
        '
        Me.WriteTFV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.WriteTFV.Cursor = System.Windows.Forms.Cursors.Default
        Me.WriteTFV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WriteTFV.Location = New System.Drawing.Point(256, 384)
        Me.WriteTFV.Name = "WriteTFV"
        Me.WriteTFV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WriteTFV.Size = New System.Drawing.Size(81, 25)
        Me.WriteTFV.TabIndex = 76
        Me.WriteTFV.Text = "写零满"
        Me.WriteTFV.UseVisualStyleBackColor = False
        '
        'WriteTFM
        '
        Me.WriteTFM.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.WriteTFM.Cursor = System.Windows.Forms.Cursors.Default
        Me.WriteTFM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WriteTFM.Location = New System.Drawing.Point(256, 240)
        Me.WriteTFM.Name = "WriteTFM"
        Me.WriteTFM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WriteTFM.Size = New System.Drawing.Size(81, 25)
        Me.WriteTFM.TabIndex = 75
        Me.WriteTFM.Text = "写零满"
        Me.WriteTFM.UseVisualStyleBackColor = False
        '
        'ManualCheckDQF
        '
        Me.ManualCheckDQF.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualCheckDQF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualCheckDQF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualCheckDQF.Location = New System.Drawing.Point(352, 426)
        Me.ManualCheckDQF.Name = "ManualCheckDQF"
        Me.ManualCheckDQF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualCheckDQF.Size = New System.Drawing.Size(81, 25)
        Me.ManualCheckDQF.TabIndex = 74
        Me.ManualCheckDQF.Text = "高验证"
        Me.ManualCheckDQF.UseVisualStyleBackColor = False
        '
        'ManualCheck10V
        '
        Me.ManualCheck10V.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualCheck10V.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualCheck10V.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualCheck10V.Location = New System.Drawing.Point(352, 360)
        Me.ManualCheck10V.Name = "ManualCheck10V"
        Me.ManualCheck10V.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualCheck10V.Size = New System.Drawing.Size(81, 25)
        Me.ManualCheck10V.TabIndex = 73
        Me.ManualCheck10V.Text = "验证10"
        Me.ManualCheck10V.UseVisualStyleBackColor = False
        '
        'ManualCheck20mA
        '
        Me.ManualCheck20mA.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualCheck20mA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualCheck20mA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualCheck20mA.Location = New System.Drawing.Point(352, 192)
        Me.ManualCheck20mA.Name = "ManualCheck20mA"
        Me.ManualCheck20mA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualCheck20mA.Size = New System.Drawing.Size(81, 25)
        Me.ManualCheck20mA.TabIndex = 71
        Me.ManualCheck20mA.Text = "验证20"
        Me.ManualCheck20mA.UseVisualStyleBackColor = False
        '
        'ManualCheck10mA
        '
        Me.ManualCheck10mA.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualCheck10mA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualCheck10mA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualCheck10mA.Location = New System.Drawing.Point(352, 216)
        Me.ManualCheck10mA.Name = "ManualCheck10mA"
        Me.ManualCheck10mA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualCheck10mA.Size = New System.Drawing.Size(81, 25)
        Me.ManualCheck10mA.TabIndex = 70
        Me.ManualCheck10mA.Text = "验证10"
        Me.ManualCheck10mA.UseVisualStyleBackColor = False
        '
        '_AutoManual_1
        '
        Me._AutoManual_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._AutoManual_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._AutoManual_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AutoManual.SetIndex(Me._AutoManual_1, CType(1, Short))
        Me._AutoManual_1.Location = New System.Drawing.Point(344, 88)
        Me._AutoManual_1.Name = "_AutoManual_1"
        Me._AutoManual_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AutoManual_1.Size = New System.Drawing.Size(89, 17)
        Me._AutoManual_1.TabIndex = 69
        Me._AutoManual_1.TabStop = True
        Me._AutoManual_1.Text = "手动"
        Me._AutoManual_1.UseVisualStyleBackColor = False
        '
        '_AutoManual_0
        '
        Me._AutoManual_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._AutoManual_0.Checked = True
        Me._AutoManual_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._AutoManual_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AutoManual.SetIndex(Me._AutoManual_0, CType(0, Short))
        Me._AutoManual_0.Location = New System.Drawing.Point(344, 64)
        Me._AutoManual_0.Name = "_AutoManual_0"
        Me._AutoManual_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AutoManual_0.Size = New System.Drawing.Size(89, 17)
        Me._AutoManual_0.TabIndex = 68
        Me._AutoManual_0.TabStop = True
        Me._AutoManual_0.Text = "自动"
        Me._AutoManual_0.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame2.Controls.Add(Me.txtIpM)
        Me.Frame2.Controls.Add(Me.txtIpV)
        Me.Frame2.Controls.Add(Me._Label2_0)
        Me.Frame2.Controls.Add(Me._Label2_1)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(20, 511)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(417, 49)
        Me.Frame2.TabIndex = 63
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "检测设备IP地址"
        '
        'txtIpM
        '
        Me.txtIpM.AcceptsReturn = True
        Me.txtIpM.BackColor = System.Drawing.SystemColors.Window
        Me.txtIpM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIpM.Enabled = False
        Me.txtIpM.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIpM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIpM.Location = New System.Drawing.Point(40, 16)
        Me.txtIpM.MaxLength = 0
        Me.txtIpM.Name = "txtIpM"
        Me.txtIpM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIpM.Size = New System.Drawing.Size(153, 24)
        Me.txtIpM.TabIndex = 65
        '
        'txtIpV
        '
        Me.txtIpV.AcceptsReturn = True
        Me.txtIpV.BackColor = System.Drawing.SystemColors.Window
        Me.txtIpV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIpV.Enabled = False
        Me.txtIpV.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIpV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIpV.Location = New System.Drawing.Point(248, 16)
        Me.txtIpV.MaxLength = 0
        Me.txtIpV.Name = "txtIpV"
        Me.txtIpV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIpV.Size = New System.Drawing.Size(153, 24)
        Me.txtIpV.TabIndex = 64
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(8, 24)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(33, 17)
        Me._Label2_0.TabIndex = 67
        Me._Label2_0.Text = "电流"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(216, 24)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(33, 17)
        Me._Label2_1.TabIndex = 66
        Me._Label2_1.Text = "电压"
        '
        'ManualCheckDQ
        '
        Me.ManualCheckDQ.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualCheckDQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualCheckDQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualCheckDQ.Location = New System.Drawing.Point(352, 450)
        Me.ManualCheckDQ.Name = "ManualCheckDQ"
        Me.ManualCheckDQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualCheckDQ.Size = New System.Drawing.Size(81, 25)
        Me.ManualCheckDQ.TabIndex = 62
        Me.ManualCheckDQ.Text = "低验证"
        Me.ManualCheckDQ.UseVisualStyleBackColor = False
        '
        'DQAutoCheck
        '
        Me.DQAutoCheck.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DQAutoCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.DQAutoCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DQAutoCheck.Location = New System.Drawing.Point(256, 450)
        Me.DQAutoCheck.Name = "DQAutoCheck"
        Me.DQAutoCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DQAutoCheck.Size = New System.Drawing.Size(81, 25)
        Me.DQAutoCheck.TabIndex = 61
        Me.DQAutoCheck.Text = "自动验证"
        Me.DQAutoCheck.UseVisualStyleBackColor = False
        '
        'ManualCheckV
        '
        Me.ManualCheckV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualCheckV.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualCheckV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualCheckV.Location = New System.Drawing.Point(352, 384)
        Me.ManualCheckV.Name = "ManualCheckV"
        Me.ManualCheckV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualCheckV.Size = New System.Drawing.Size(81, 25)
        Me.ManualCheckV.TabIndex = 60
        Me.ManualCheckV.Text = "验证0"
        Me.ManualCheckV.UseVisualStyleBackColor = False
        '
        'SetVAutoCheck
        '
        Me.SetVAutoCheck.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.SetVAutoCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetVAutoCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetVAutoCheck.Location = New System.Drawing.Point(352, 312)
        Me.SetVAutoCheck.Name = "SetVAutoCheck"
        Me.SetVAutoCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetVAutoCheck.Size = New System.Drawing.Size(81, 25)
        Me.SetVAutoCheck.TabIndex = 59
        Me.SetVAutoCheck.Text = "自动验证"
        Me.SetVAutoCheck.UseVisualStyleBackColor = False
        '
        'ManualAdjustV
        '
        Me.ManualAdjustV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualAdjustV.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualAdjustV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualAdjustV.Location = New System.Drawing.Point(256, 360)
        Me.ManualAdjustV.Name = "ManualAdjustV"
        Me.ManualAdjustV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualAdjustV.Size = New System.Drawing.Size(81, 25)
        Me.ManualAdjustV.TabIndex = 58
        Me.ManualAdjustV.Text = "校准零点"
        Me.ManualAdjustV.UseVisualStyleBackColor = False
        '
        'AutoAdjustV
        '
        Me.AutoAdjustV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.AutoAdjustV.Cursor = System.Windows.Forms.Cursors.Default
        Me.AutoAdjustV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AutoAdjustV.Location = New System.Drawing.Point(256, 312)
        Me.AutoAdjustV.Name = "AutoAdjustV"
        Me.AutoAdjustV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AutoAdjustV.Size = New System.Drawing.Size(81, 25)
        Me.AutoAdjustV.TabIndex = 57
        Me.AutoAdjustV.Text = "自动校准"
        Me.AutoAdjustV.UseVisualStyleBackColor = False
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Location = New System.Drawing.Point(256, 64)
        Me.Command10.Name = "Command10"
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.Size = New System.Drawing.Size(81, 24)
        Me.Command10.TabIndex = 56
        Me.Command10.Text = "统一设置"
        Me.Command10.UseVisualStyleBackColor = False
        Me.Command10.Visible = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(256, 88)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(81, 24)
        Me.Command3.TabIndex = 55
        Me.Command3.Text = "全部设置"
        Me.Command3.UseVisualStyleBackColor = False
        Me.Command3.Visible = False
        '
        'ManualCheckM
        '
        Me.ManualCheckM.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualCheckM.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualCheckM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualCheckM.Location = New System.Drawing.Point(352, 240)
        Me.ManualCheckM.Name = "ManualCheckM"
        Me.ManualCheckM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualCheckM.Size = New System.Drawing.Size(81, 25)
        Me.ManualCheckM.TabIndex = 54
        Me.ManualCheckM.Text = "验证0"
        Me.ManualCheckM.UseVisualStyleBackColor = False
        '
        'AutoCheck
        '
        Me.AutoCheck.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.AutoCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.AutoCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AutoCheck.Location = New System.Drawing.Point(352, 168)
        Me.AutoCheck.Name = "AutoCheck"
        Me.AutoCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AutoCheck.Size = New System.Drawing.Size(81, 25)
        Me.AutoCheck.TabIndex = 53
        Me.AutoCheck.Text = "自动验证"
        Me.AutoCheck.UseVisualStyleBackColor = False
        '
        'ManualAdjustM
        '
        Me.ManualAdjustM.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualAdjustM.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualAdjustM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualAdjustM.Location = New System.Drawing.Point(256, 216)
        Me.ManualAdjustM.Name = "ManualAdjustM"
        Me.ManualAdjustM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualAdjustM.Size = New System.Drawing.Size(81, 25)
        Me.ManualAdjustM.TabIndex = 52
        Me.ManualAdjustM.Text = "校准零点"
        Me.ManualAdjustM.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame5.Controls.Add(Me._cbAQType_1)
        Me.Frame5.Controls.Add(Me._cbAQType_0)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(16, 5)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(225, 40)
        Me.Frame5.TabIndex = 49
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "AQ通道类型"
        '
        '_cbAQType_1
        '
        Me._cbAQType_1.BackColor = System.Drawing.SystemColors.Window
        Me._cbAQType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbAQType_1.Enabled = False
        Me._cbAQType_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbAQType.SetIndex(Me._cbAQType_1, CType(1, Short))
        Me._cbAQType_1.Location = New System.Drawing.Point(120, 16)
        Me._cbAQType_1.Name = "_cbAQType_1"
        Me._cbAQType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbAQType_1.Size = New System.Drawing.Size(89, 20)
        Me._cbAQType_1.TabIndex = 51
        '
        '_cbAQType_0
        '
        Me._cbAQType_0.BackColor = System.Drawing.SystemColors.Window
        Me._cbAQType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cbAQType_0.Enabled = False
        Me._cbAQType_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbAQType.SetIndex(Me._cbAQType_0, CType(0, Short))
        Me._cbAQType_0.Location = New System.Drawing.Point(16, 16)
        Me._cbAQType_0.Name = "_cbAQType_0"
        Me._cbAQType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cbAQType_0.Size = New System.Drawing.Size(89, 20)
        Me._cbAQType_0.TabIndex = 50
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame3.Controls.Add(Me._txt_AQOut_1)
        Me.Frame3.Controls.Add(Me._txt_AQOut_0)
        Me.Frame3.Controls.Add(Me._Label3_1)
        Me.Frame3.Controls.Add(Me._Label3_0)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(24, 56)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(217, 57)
        Me.Frame3.TabIndex = 44
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "AQ输出值"
        '
        '_txt_AQOut_1
        '
        Me._txt_AQOut_1.AcceptsReturn = True
        Me._txt_AQOut_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AQOut_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AQOut_1.Enabled = False
        Me._txt_AQOut_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AQOut.SetIndex(Me._txt_AQOut_1, CType(1, Short))
        Me._txt_AQOut_1.Location = New System.Drawing.Point(112, 24)
        Me._txt_AQOut_1.MaxLength = 0
        Me._txt_AQOut_1.Name = "_txt_AQOut_1"
        Me._txt_AQOut_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AQOut_1.Size = New System.Drawing.Size(88, 21)
        Me._txt_AQOut_1.TabIndex = 46
        '
        '_txt_AQOut_0
        '
        Me._txt_AQOut_0.AcceptsReturn = True
        Me._txt_AQOut_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt_AQOut_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt_AQOut_0.Enabled = False
        Me._txt_AQOut_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_AQOut.SetIndex(Me._txt_AQOut_0, CType(0, Short))
        Me._txt_AQOut_0.Location = New System.Drawing.Point(24, 24)
        Me._txt_AQOut_0.MaxLength = 0
        Me._txt_AQOut_0.Name = "_txt_AQOut_0"
        Me._txt_AQOut_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt_AQOut_0.Size = New System.Drawing.Size(88, 21)
        Me._txt_AQOut_0.TabIndex = 45
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(128, 8)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(17, 17)
        Me._Label3_1.TabIndex = 48
        Me._Label3_1.Text = "1"
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(64, 8)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(9, 17)
        Me._Label3_0.TabIndex = 47
        Me._Label3_0.Text = "0"
        '
        'AutoAdjustM
        '
        Me.AutoAdjustM.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.AutoAdjustM.Cursor = System.Windows.Forms.Cursors.Default
        Me.AutoAdjustM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AutoAdjustM.Location = New System.Drawing.Point(256, 168)
        Me.AutoAdjustM.Name = "AutoAdjustM"
        Me.AutoAdjustM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AutoAdjustM.Size = New System.Drawing.Size(81, 25)
        Me.AutoAdjustM.TabIndex = 43
        Me.AutoAdjustM.Text = "自动校准"
        Me.AutoAdjustM.UseVisualStyleBackColor = False
        '
        'SetDQStyle
        '
        Me.SetDQStyle.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.SetDQStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetDQStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetDQStyle.Location = New System.Drawing.Point(256, 426)
        Me.SetDQStyle.Name = "SetDQStyle"
        Me.SetDQStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetDQStyle.Size = New System.Drawing.Size(81, 25)
        Me.SetDQStyle.TabIndex = 42
        Me.SetDQStyle.Text = "设置DQ型"
        Me.SetDQStyle.UseVisualStyleBackColor = False
        '
        'SetVStyle
        '
        Me.SetVStyle.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.SetVStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetVStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetVStyle.Location = New System.Drawing.Point(256, 288)
        Me.SetVStyle.Name = "SetVStyle"
        Me.SetVStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetVStyle.Size = New System.Drawing.Size(81, 25)
        Me.SetVStyle.TabIndex = 41
        Me.SetVStyle.Text = "设置电压型"
        Me.SetVStyle.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(256, 21)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(185, 21)
        Me.Text1.TabIndex = 40
        '
        'SetMA
        '
        Me.SetMA.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.SetMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetMA.Location = New System.Drawing.Point(256, 128)
        Me.SetMA.Name = "SetMA"
        Me.SetMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetMA.Size = New System.Drawing.Size(81, 25)
        Me.SetMA.TabIndex = 39
        Me.SetMA.Text = "设置电流型"
        Me.SetMA.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame4.Controls.Add(Me._AQ_T_0_1)
        Me.Frame4.Controls.Add(Me._AQ_F_0_1)
        Me.Frame4.Controls.Add(Me._AQ_F_0_0)
        Me.Frame4.Controls.Add(Me._AQ_T_0_0)
        Me.Frame4.Controls.Add(Me._Label1_13)
        Me.Frame4.Controls.Add(Me._Label1_12)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(24, 429)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(217, 73)
        Me.Frame4.TabIndex = 32
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "DQ高低电平"
        '
        '_AQ_T_0_1
        '
        Me._AQ_T_0_1.AcceptsReturn = True
        Me._AQ_T_0_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_T_0_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_T_0_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_T_0_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_T_0.SetIndex(Me._AQ_T_0_1, CType(1, Short))
        Me._AQ_T_0_1.Location = New System.Drawing.Point(112, 40)
        Me._AQ_T_0_1.MaxLength = 0
        Me._AQ_T_0_1.Name = "_AQ_T_0_1"
        Me._AQ_T_0_1.ReadOnly = True
        Me._AQ_T_0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_T_0_1.Size = New System.Drawing.Size(88, 21)
        Me._AQ_T_0_1.TabIndex = 36
        Me._AQ_T_0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_F_0_1
        '
        Me._AQ_F_0_1.AcceptsReturn = True
        Me._AQ_F_0_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_F_0_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_F_0_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_F_0_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_F_0.SetIndex(Me._AQ_F_0_1, CType(1, Short))
        Me._AQ_F_0_1.Location = New System.Drawing.Point(112, 16)
        Me._AQ_F_0_1.MaxLength = 0
        Me._AQ_F_0_1.Name = "_AQ_F_0_1"
        Me._AQ_F_0_1.ReadOnly = True
        Me._AQ_F_0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_F_0_1.Size = New System.Drawing.Size(88, 21)
        Me._AQ_F_0_1.TabIndex = 35
        Me._AQ_F_0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_F_0_0
        '
        Me._AQ_F_0_0.AcceptsReturn = True
        Me._AQ_F_0_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_F_0_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_F_0_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_F_0_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_F_0.SetIndex(Me._AQ_F_0_0, CType(0, Short))
        Me._AQ_F_0_0.Location = New System.Drawing.Point(24, 16)
        Me._AQ_F_0_0.MaxLength = 0
        Me._AQ_F_0_0.Name = "_AQ_F_0_0"
        Me._AQ_F_0_0.ReadOnly = True
        Me._AQ_F_0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_F_0_0.Size = New System.Drawing.Size(88, 21)
        Me._AQ_F_0_0.TabIndex = 34
        Me._AQ_F_0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_T_0_0
        '
        Me._AQ_T_0_0.AcceptsReturn = True
        Me._AQ_T_0_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_T_0_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_T_0_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_T_0_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_T_0.SetIndex(Me._AQ_T_0_0, CType(0, Short))
        Me._AQ_T_0_0.Location = New System.Drawing.Point(24, 40)
        Me._AQ_T_0_0.MaxLength = 0
        Me._AQ_T_0_0.Name = "_AQ_T_0_0"
        Me._AQ_T_0_0.ReadOnly = True
        Me._AQ_T_0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_T_0_0.Size = New System.Drawing.Size(88, 21)
        Me._AQ_T_0_0.TabIndex = 33
        Me._AQ_T_0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(8, 24)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(17, 17)
        Me._Label1_13.TabIndex = 38
        Me._Label1_13.Text = "高"
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(8, 48)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(17, 25)
        Me._Label1_12.TabIndex = 37
        Me._Label1_12.Text = "低"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me._AQ_V_0_1)
        Me.Frame1.Controls.Add(Me._AQ_V_0_0)
        Me.Frame1.Controls.Add(Me._AQ_V_10_1)
        Me.Frame1.Controls.Add(Me._AQ_V_10_0)
        Me.Frame1.Controls.Add(Me._Label1_3)
        Me.Frame1.Controls.Add(Me._Label1_4)
        Me.Frame1.Controls.Add(Me._AQF_V_1)
        Me.Frame1.Controls.Add(Me._AQZ_V_1)
        Me.Frame1.Controls.Add(Me._AQF_V_0)
        Me.Frame1.Controls.Add(Me._AQZ_V_0)
        Me.Frame1.Controls.Add(Me._Label1_9)
        Me.Frame1.Controls.Add(Me._Label1_8)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 277)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(217, 121)
        Me.Frame1.TabIndex = 16
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "AQ电压(V)"
        '
        '_AQ_V_0_1
        '
        Me._AQ_V_0_1.AcceptsReturn = True
        Me._AQ_V_0_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_V_0_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_V_0_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_V_0_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_V_0.SetIndex(Me._AQ_V_0_1, CType(1, Short))
        Me._AQ_V_0_1.Location = New System.Drawing.Point(112, 100)
        Me._AQ_V_0_1.MaxLength = 0
        Me._AQ_V_0_1.Name = "_AQ_V_0_1"
        Me._AQ_V_0_1.ReadOnly = True
        Me._AQ_V_0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_V_0_1.Size = New System.Drawing.Size(88, 21)
        Me._AQ_V_0_1.TabIndex = 26
        Me._AQ_V_0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_V_10_1
        '
        Me._AQ_V_10_1.AcceptsReturn = True
        Me._AQ_V_10_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_V_10_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_V_10_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_V_10_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_V_10.SetIndex(Me._AQ_V_10_1, CType(1, Short))
        Me._AQ_V_10_1.Location = New System.Drawing.Point(112, 78)
        Me._AQ_V_10_1.MaxLength = 0
        Me._AQ_V_10_1.Name = "_AQ_V_10_1"
        Me._AQ_V_10_1.ReadOnly = True
        Me._AQ_V_10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_V_10_1.Size = New System.Drawing.Size(88, 21)
        Me._AQ_V_10_1.TabIndex = 25
        Me._AQ_V_10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQF_V_1
        '
        Me._AQF_V_1.AcceptsReturn = True
        Me._AQF_V_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQF_V_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQF_V_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQF_V_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQF_V.SetIndex(Me._AQF_V_1, CType(1, Short))
        Me._AQF_V_1.Location = New System.Drawing.Point(112, 34)
        Me._AQF_V_1.MaxLength = 0
        Me._AQF_V_1.Name = "_AQF_V_1"
        Me._AQF_V_1.ReadOnly = True
        Me._AQF_V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQF_V_1.Size = New System.Drawing.Size(88, 21)
        Me._AQF_V_1.TabIndex = 23
        Me._AQF_V_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQZ_V_1
        '
        Me._AQZ_V_1.AcceptsReturn = True
        Me._AQZ_V_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQZ_V_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQZ_V_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQZ_V_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQZ_V.SetIndex(Me._AQZ_V_1, CType(1, Short))
        Me._AQZ_V_1.Location = New System.Drawing.Point(112, 12)
        Me._AQZ_V_1.MaxLength = 0
        Me._AQZ_V_1.Name = "_AQZ_V_1"
        Me._AQZ_V_1.ReadOnly = True
        Me._AQZ_V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQZ_V_1.Size = New System.Drawing.Size(88, 21)
        Me._AQZ_V_1.TabIndex = 22
        Me._AQZ_V_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQF_V_0
        '
        Me._AQF_V_0.AcceptsReturn = True
        Me._AQF_V_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQF_V_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQF_V_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQF_V_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQF_V.SetIndex(Me._AQF_V_0, CType(0, Short))
        Me._AQF_V_0.Location = New System.Drawing.Point(24, 34)
        Me._AQF_V_0.MaxLength = 0
        Me._AQF_V_0.Name = "_AQF_V_0"
        Me._AQF_V_0.ReadOnly = True
        Me._AQF_V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQF_V_0.Size = New System.Drawing.Size(88, 21)
        Me._AQF_V_0.TabIndex = 21
        Me._AQF_V_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQZ_V_0
        '
        Me._AQZ_V_0.AcceptsReturn = True
        Me._AQZ_V_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQZ_V_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQZ_V_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQZ_V_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQZ_V.SetIndex(Me._AQZ_V_0, CType(0, Short))
        Me._AQZ_V_0.Location = New System.Drawing.Point(24, 12)
        Me._AQZ_V_0.MaxLength = 0
        Me._AQZ_V_0.Name = "_AQZ_V_0"
        Me._AQZ_V_0.ReadOnly = True
        Me._AQZ_V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQZ_V_0.Size = New System.Drawing.Size(88, 21)
        Me._AQZ_V_0.TabIndex = 20
        Me._AQZ_V_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_V_10_0
        '
        Me._AQ_V_10_0.AcceptsReturn = True
        Me._AQ_V_10_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_V_10_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_V_10_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_V_10_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_V_10.SetIndex(Me._AQ_V_10_0, CType(0, Short))
        Me._AQ_V_10_0.Location = New System.Drawing.Point(24, 78)
        Me._AQ_V_10_0.MaxLength = 0
        Me._AQ_V_10_0.Name = "_AQ_V_10_0"
        Me._AQ_V_10_0.ReadOnly = True
        Me._AQ_V_10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_V_10_0.Size = New System.Drawing.Size(88, 21)
        Me._AQ_V_10_0.TabIndex = 18
        Me._AQ_V_10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_V_0_0
        '
        Me._AQ_V_0_0.AcceptsReturn = True
        Me._AQ_V_0_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_V_0_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_V_0_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_V_0_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_V_0.SetIndex(Me._AQ_V_0_0, CType(0, Short))
        Me._AQ_V_0_0.Location = New System.Drawing.Point(24, 100)
        Me._AQ_V_0_0.MaxLength = 0
        Me._AQ_V_0_0.Name = "_AQ_V_0_0"
        Me._AQ_V_0_0.ReadOnly = True
        Me._AQ_V_0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_V_0_0.Size = New System.Drawing.Size(88, 21)
        Me._AQ_V_0_0.TabIndex = 17
        Me._AQ_V_0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(8, 22)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(17, 17)
        Me._Label1_9.TabIndex = 31
        Me._Label1_9.Text = "零"
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(8, 46)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(17, 17)
        Me._Label1_8.TabIndex = 30
        Me._Label1_8.Text = "满"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(8, 83)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(17, 17)
        Me._Label1_4.TabIndex = 28
        Me._Label1_4.Text = "10"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(10, 103)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(17, 17)
        Me._Label1_3.TabIndex = 27
        Me._Label1_3.Text = "0"
        '
        '_AQZM_0
        '
        Me._AQZM_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._AQZM_0.Controls.Add(Me._AQ_M_0_1)
        Me._AQZM_0.Controls.Add(Me._AQ_M_10_1)
        Me._AQZM_0.Controls.Add(Me._AQ_M_20_1)
        Me._AQZM_0.Controls.Add(Me._AQF_M_1)
        Me._AQZM_0.Controls.Add(Me._AQZ_M_1)
        Me._AQZM_0.Controls.Add(Me._AQF_M_0)
        Me._AQZM_0.Controls.Add(Me._AQZ_M_0)
        Me._AQZM_0.Controls.Add(Me._AQ_M_20_0)
        Me._AQZM_0.Controls.Add(Me._AQ_M_10_0)
        Me._AQZM_0.Controls.Add(Me._AQ_M_0_0)
        Me._AQZM_0.Controls.Add(Me._Label1_7)
        Me._AQZM_0.Controls.Add(Me._Label1_6)
        Me._AQZM_0.Controls.Add(Me._Label1_2)
        Me._AQZM_0.Controls.Add(Me._Label1_1)
        Me._AQZM_0.Controls.Add(Me._Label1_0)
        Me._AQZM_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AQZM.SetIndex(Me._AQZM_0, CType(0, Short))
        Me._AQZM_0.Location = New System.Drawing.Point(24, 128)
        Me._AQZM_0.Name = "_AQZM_0"
        Me._AQZM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQZM_0.Size = New System.Drawing.Size(217, 145)
        Me._AQZM_0.TabIndex = 0
        Me._AQZM_0.TabStop = False
        Me._AQZM_0.Text = "AQ电流(mA)"
        '
        '_AQ_M_0_1
        '
        Me._AQ_M_0_1.AcceptsReturn = True
        Me._AQ_M_0_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_M_0_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_M_0_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_M_0_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_M_0.SetIndex(Me._AQ_M_0_1, CType(1, Short))
        Me._AQ_M_0_1.Location = New System.Drawing.Point(112, 112)
        Me._AQ_M_0_1.MaxLength = 0
        Me._AQ_M_0_1.Name = "_AQ_M_0_1"
        Me._AQ_M_0_1.ReadOnly = True
        Me._AQ_M_0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_M_0_1.Size = New System.Drawing.Size(88, 21)
        Me._AQ_M_0_1.TabIndex = 10
        Me._AQ_M_0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_M_10_1
        '
        Me._AQ_M_10_1.AcceptsReturn = True
        Me._AQ_M_10_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_M_10_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_M_10_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_M_10_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_M_10.SetIndex(Me._AQ_M_10_1, CType(1, Short))
        Me._AQ_M_10_1.Location = New System.Drawing.Point(112, 88)
        Me._AQ_M_10_1.MaxLength = 0
        Me._AQ_M_10_1.Name = "_AQ_M_10_1"
        Me._AQ_M_10_1.ReadOnly = True
        Me._AQ_M_10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_M_10_1.Size = New System.Drawing.Size(88, 21)
        Me._AQ_M_10_1.TabIndex = 9
        Me._AQ_M_10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_M_20_1
        '
        Me._AQ_M_20_1.AcceptsReturn = True
        Me._AQ_M_20_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_M_20_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_M_20_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_M_20_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_M_20.SetIndex(Me._AQ_M_20_1, CType(1, Short))
        Me._AQ_M_20_1.Location = New System.Drawing.Point(112, 64)
        Me._AQ_M_20_1.MaxLength = 0
        Me._AQ_M_20_1.Name = "_AQ_M_20_1"
        Me._AQ_M_20_1.ReadOnly = True
        Me._AQ_M_20_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_M_20_1.Size = New System.Drawing.Size(88, 21)
        Me._AQ_M_20_1.TabIndex = 8
        Me._AQ_M_20_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQF_M_1
        '
        Me._AQF_M_1.AcceptsReturn = True
        Me._AQF_M_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQF_M_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQF_M_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQF_M_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQF_M.SetIndex(Me._AQF_M_1, CType(1, Short))
        Me._AQF_M_1.Location = New System.Drawing.Point(112, 40)
        Me._AQF_M_1.MaxLength = 0
        Me._AQF_M_1.Name = "_AQF_M_1"
        Me._AQF_M_1.ReadOnly = True
        Me._AQF_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQF_M_1.Size = New System.Drawing.Size(88, 21)
        Me._AQF_M_1.TabIndex = 7
        Me._AQF_M_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQZ_M_1
        '
        Me._AQZ_M_1.AcceptsReturn = True
        Me._AQZ_M_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQZ_M_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQZ_M_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQZ_M_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQZ_M.SetIndex(Me._AQZ_M_1, CType(1, Short))
        Me._AQZ_M_1.Location = New System.Drawing.Point(112, 16)
        Me._AQZ_M_1.MaxLength = 0
        Me._AQZ_M_1.Name = "_AQZ_M_1"
        Me._AQZ_M_1.ReadOnly = True
        Me._AQZ_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQZ_M_1.Size = New System.Drawing.Size(88, 21)
        Me._AQZ_M_1.TabIndex = 6
        Me._AQZ_M_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQF_M_0
        '
        Me._AQF_M_0.AcceptsReturn = True
        Me._AQF_M_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQF_M_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQF_M_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQF_M_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQF_M.SetIndex(Me._AQF_M_0, CType(0, Short))
        Me._AQF_M_0.Location = New System.Drawing.Point(24, 40)
        Me._AQF_M_0.MaxLength = 0
        Me._AQF_M_0.Name = "_AQF_M_0"
        Me._AQF_M_0.ReadOnly = True
        Me._AQF_M_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQF_M_0.Size = New System.Drawing.Size(88, 21)
        Me._AQF_M_0.TabIndex = 5
        Me._AQF_M_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQZ_M_0
        '
        Me._AQZ_M_0.AcceptsReturn = True
        Me._AQZ_M_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQZ_M_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQZ_M_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQZ_M_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQZ_M.SetIndex(Me._AQZ_M_0, CType(0, Short))
        Me._AQZ_M_0.Location = New System.Drawing.Point(24, 16)
        Me._AQZ_M_0.MaxLength = 0
        Me._AQZ_M_0.Name = "_AQZ_M_0"
        Me._AQZ_M_0.ReadOnly = True
        Me._AQZ_M_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQZ_M_0.Size = New System.Drawing.Size(88, 21)
        Me._AQZ_M_0.TabIndex = 4
        Me._AQZ_M_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_M_20_0
        '
        Me._AQ_M_20_0.AcceptsReturn = True
        Me._AQ_M_20_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_M_20_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_M_20_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_M_20_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_M_20.SetIndex(Me._AQ_M_20_0, CType(0, Short))
        Me._AQ_M_20_0.Location = New System.Drawing.Point(24, 64)
        Me._AQ_M_20_0.MaxLength = 0
        Me._AQ_M_20_0.Name = "_AQ_M_20_0"
        Me._AQ_M_20_0.ReadOnly = True
        Me._AQ_M_20_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_M_20_0.Size = New System.Drawing.Size(88, 21)
        Me._AQ_M_20_0.TabIndex = 3
        Me._AQ_M_20_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_M_10_0
        '
        Me._AQ_M_10_0.AcceptsReturn = True
        Me._AQ_M_10_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_M_10_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_M_10_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_M_10_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_M_10.SetIndex(Me._AQ_M_10_0, CType(0, Short))
        Me._AQ_M_10_0.Location = New System.Drawing.Point(24, 88)
        Me._AQ_M_10_0.MaxLength = 0
        Me._AQ_M_10_0.Name = "_AQ_M_10_0"
        Me._AQ_M_10_0.ReadOnly = True
        Me._AQ_M_10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_M_10_0.Size = New System.Drawing.Size(88, 21)
        Me._AQ_M_10_0.TabIndex = 2
        Me._AQ_M_10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_M_0_0
        '
        Me._AQ_M_0_0.AcceptsReturn = True
        Me._AQ_M_0_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_M_0_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_M_0_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_M_0_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_M_0.SetIndex(Me._AQ_M_0_0, CType(0, Short))
        Me._AQ_M_0_0.Location = New System.Drawing.Point(24, 112)
        Me._AQ_M_0_0.MaxLength = 0
        Me._AQ_M_0_0.Name = "_AQ_M_0_0"
        Me._AQ_M_0_0.ReadOnly = True
        Me._AQ_M_0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_M_0_0.Size = New System.Drawing.Size(88, 21)
        Me._AQ_M_0_0.TabIndex = 1
        Me._AQ_M_0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(8, 48)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(17, 17)
        Me._Label1_7.TabIndex = 15
        Me._Label1_7.Text = "满"
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(8, 24)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(17, 17)
        Me._Label1_6.TabIndex = 14
        Me._Label1_6.Text = "零"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(8, 120)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(17, 17)
        Me._Label1_2.TabIndex = 13
        Me._Label1_2.Text = "0"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(8, 96)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(17, 17)
        Me._Label1_1.TabIndex = 12
        Me._Label1_1.Text = "10"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(8, 72)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(17, 17)
        Me._Label1_0.TabIndex = 11
        Me._Label1_0.Text = "20"
        '
        '_Change_2
        '
        Me._Change_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Change_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Change_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Change.SetIndex(Me._Change_2, CType(2, Short))
        Me._Change_2.Location = New System.Drawing.Point(248, 482)
        Me._Change_2.Name = "_Change_2"
        Me._Change_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Change_2.Size = New System.Drawing.Size(153, 17)
        Me._Change_2.TabIndex = 81
        Me._Change_2.Text = " 别忘了换跳线帽！"
        '
        '_Change_3
        '
        Me._Change_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Change_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Change_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Change.SetIndex(Me._Change_3, CType(3, Short))
        Me._Change_3.Location = New System.Drawing.Point(350, 288)
        Me._Change_3.Name = "_Change_3"
        Me._Change_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Change_3.Size = New System.Drawing.Size(83, 25)
        Me._Change_3.TabIndex = 80
        Me._Change_3.Text = "别忘了换跳线帽！"
        '
        '_Change_0
        '
        Me._Change_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Change_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Change_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Change.SetIndex(Me._Change_0, CType(0, Short))
        Me._Change_0.Location = New System.Drawing.Point(248, 155)
        Me._Change_0.Name = "_Change_0"
        Me._Change_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Change_0.Size = New System.Drawing.Size(113, 17)
        Me._Change_0.TabIndex = 79
        Me._Change_0.Text = " 别忘了换跳线帽！"
        '
        '_Line1_6
        '
        Me._Line1_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_6, CType(6, Short))
        Me._Line1_6.Location = New System.Drawing.Point(16, 48)
        Me._Line1_6.Name = "_Line1_6"
        Me._Line1_6.Size = New System.Drawing.Size(424, 1)
        Me._Line1_6.TabIndex = 82
        '
        '_Line1_5
        '
        Me._Line1_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_5, CType(5, Short))
        Me._Line1_5.Location = New System.Drawing.Point(440, 48)
        Me._Line1_5.Name = "_Line1_5"
        Me._Line1_5.Size = New System.Drawing.Size(1, 455)
        Me._Line1_5.TabIndex = 83
        '
        '_Line1_4
        '
        Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_4, CType(4, Short))
        Me._Line1_4.Location = New System.Drawing.Point(15, 48)
        Me._Line1_4.Name = "_Line1_4"
        Me._Line1_4.Size = New System.Drawing.Size(1, 455)
        Me._Line1_4.TabIndex = 84
        '
        '_Line1_3
        '
        Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_3, CType(3, Short))
        Me._Line1_3.Location = New System.Drawing.Point(16, 502)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.Size = New System.Drawing.Size(424, 1)
        Me._Line1_3.TabIndex = 85
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_2, CType(2, Short))
        Me._Line1_2.Location = New System.Drawing.Point(16, 120)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(424, 1)
        Me._Line1_2.TabIndex = 86
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_0, CType(0, Short))
        Me._Line1_0.Location = New System.Drawing.Point(16, 273)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(424, 1)
        Me._Line1_0.TabIndex = 88
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_1.Location = New System.Drawing.Point(16, 417)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(424, 1)
        Me._Line1_1.TabIndex = 87
        '
        '_AQ_V_20_1
        '
        Me._AQ_V_20_1.AcceptsReturn = True
        Me._AQ_V_20_1.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_V_20_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_V_20_1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_V_20_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_V_20.SetIndex(Me._AQ_V_20_1, CType(1, Short))
        Me._AQ_V_20_1.Location = New System.Drawing.Point(136, 333)
        Me._AQ_V_20_1.MaxLength = 0
        Me._AQ_V_20_1.Name = "_AQ_V_20_1"
        Me._AQ_V_20_1.ReadOnly = True
        Me._AQ_V_20_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_V_20_1.Size = New System.Drawing.Size(88, 21)
        Me._AQ_V_20_1.TabIndex = 33
        Me._AQ_V_20_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AQ_V_20_0
        '
        Me._AQ_V_20_0.AcceptsReturn = True
        Me._AQ_V_20_0.BackColor = System.Drawing.SystemColors.Window
        Me._AQ_V_20_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AQ_V_20_0.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AQ_V_20_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AQ_V_20.SetIndex(Me._AQ_V_20_0, CType(0, Short))
        Me._AQ_V_20_0.Location = New System.Drawing.Point(48, 333)
        Me._AQ_V_20_0.MaxLength = 0
        Me._AQ_V_20_0.Name = "_AQ_V_20_0"
        Me._AQ_V_20_0.ReadOnly = True
        Me._AQ_V_20_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AQ_V_20_0.Size = New System.Drawing.Size(88, 21)
        Me._AQ_V_20_0.TabIndex = 32
        Me._AQ_V_20_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(17, 17)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "20"
        '
        'ManualCheck20V
        '
        Me.ManualCheck20V.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ManualCheck20V.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualCheck20V.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualCheck20V.Location = New System.Drawing.Point(352, 336)
        Me.ManualCheck20V.Name = "ManualCheck20V"
        Me.ManualCheck20V.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualCheck20V.Size = New System.Drawing.Size(81, 25)
        Me.ManualCheck20V.TabIndex = 89
        Me.ManualCheck20V.Text = "验证20"
        Me.ManualCheck20V.UseVisualStyleBackColor = False
        '
        'Form_AutoCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(466, 582)
        Me.Controls.Add(Me.ManualCheck20V)
        Me.Controls.Add(Me._AQ_V_20_1)
        Me.Controls.Add(Me._AQ_V_20_0)
        Me.Controls.Add(Me.ManualAdjustVF)
        Me.Controls.Add(Me.ManualAdjustMF)
        Me.Controls.Add(Me.WriteTFV)
        Me.Controls.Add(Me.WriteTFM)
        Me.Controls.Add(Me.ManualCheckDQF)
        Me.Controls.Add(Me.ManualCheck10V)
        Me.Controls.Add(Me.ManualCheck20mA)
        Me.Controls.Add(Me.ManualCheck10mA)
        Me.Controls.Add(Me._AutoManual_1)
        Me.Controls.Add(Me._AutoManual_0)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.ManualCheckDQ)
        Me.Controls.Add(Me.DQAutoCheck)
        Me.Controls.Add(Me.ManualCheckV)
        Me.Controls.Add(Me.SetVAutoCheck)
        Me.Controls.Add(Me.ManualAdjustV)
        Me.Controls.Add(Me.AutoAdjustV)
        Me.Controls.Add(Me.Command10)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.ManualCheckM)
        Me.Controls.Add(Me.AutoCheck)
        Me.Controls.Add(Me.ManualAdjustM)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.AutoAdjustM)
        Me.Controls.Add(Me.SetDQStyle)
        Me.Controls.Add(Me.SetVStyle)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.SetMA)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me._AQZM_0)
        Me.Controls.Add(Me._Change_2)
        Me.Controls.Add(Me._Change_3)
        Me.Controls.Add(Me._Change_0)
        Me.Controls.Add(Me._Line1_6)
        Me.Controls.Add(Me._Line1_5)
        Me.Controls.Add(Me._Line1_4)
        Me.Controls.Add(Me._Line1_3)
        Me.Controls.Add(Me._Line1_2)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me._Line1_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.Name = "Form_AutoCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form_AutoCheck"
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me._AQZM_0.ResumeLayout(False)
        Me._AQZM_0.PerformLayout()
        CType(Me.AQF_M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQF_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQZM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQZ_M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQZ_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQ_F_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQ_M_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQ_M_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQ_M_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQ_T_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQ_V_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQ_V_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQ_V_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoManual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Change, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAQType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_AQOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
