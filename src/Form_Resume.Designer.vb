<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form_Resume
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Cmd_ResumeSelect As System.Windows.Forms.Button
	Public WithEvents _Check_SysParam_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_SysParam_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_SysParam_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_SysParam_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_SysParam_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_SysParam_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_SysParam_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_SysParam_7 As System.Windows.Forms.CheckBox
	Public WithEvents 恢复参数 As System.Windows.Forms.GroupBox
	Public WithEvents Check_SysParam As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Resume))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.恢复参数 = New System.Windows.Forms.GroupBox
		Me.Cmd_ResumeSelect = New System.Windows.Forms.Button
		Me._Check_SysParam_0 = New System.Windows.Forms.CheckBox
		Me._Check_SysParam_1 = New System.Windows.Forms.CheckBox
		Me._Check_SysParam_2 = New System.Windows.Forms.CheckBox
		Me._Check_SysParam_3 = New System.Windows.Forms.CheckBox
		Me._Check_SysParam_4 = New System.Windows.Forms.CheckBox
		Me._Check_SysParam_5 = New System.Windows.Forms.CheckBox
		Me._Check_SysParam_6 = New System.Windows.Forms.CheckBox
		Me._Check_SysParam_7 = New System.Windows.Forms.CheckBox
		Me.Check_SysParam = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.恢复参数.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Check_SysParam, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Text = "Form_Resume"
		Me.ClientSize = New System.Drawing.Size(281, 332)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "Form_Resume"
		Me.恢复参数.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me.恢复参数.Text = "恢复参数"
		Me.恢复参数.Size = New System.Drawing.Size(249, 317)
		Me.恢复参数.Location = New System.Drawing.Point(24, 8)
		Me.恢复参数.TabIndex = 0
		Me.恢复参数.Enabled = True
		Me.恢复参数.ForeColor = System.Drawing.SystemColors.ControlText
		Me.恢复参数.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.恢复参数.Visible = True
		Me.恢复参数.Name = "恢复参数"
		Me.Cmd_ResumeSelect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cmd_ResumeSelect.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Cmd_ResumeSelect.Text = "恢复选中参数"
		Me.Cmd_ResumeSelect.Size = New System.Drawing.Size(105, 25)
		Me.Cmd_ResumeSelect.Location = New System.Drawing.Point(48, 272)
		Me.Cmd_ResumeSelect.TabIndex = 9
		Me.Cmd_ResumeSelect.CausesValidation = True
		Me.Cmd_ResumeSelect.Enabled = True
		Me.Cmd_ResumeSelect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_ResumeSelect.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_ResumeSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_ResumeSelect.TabStop = True
		Me.Cmd_ResumeSelect.Name = "Cmd_ResumeSelect"
		Me._Check_SysParam_0.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Check_SysParam_0.Text = "恢复控制参数"
		Me._Check_SysParam_0.Size = New System.Drawing.Size(105, 17)
		Me._Check_SysParam_0.Location = New System.Drawing.Point(56, 16)
		Me._Check_SysParam_0.TabIndex = 8
		Me._Check_SysParam_0.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_SysParam_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Check_SysParam_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Check_SysParam_0.CausesValidation = True
		Me._Check_SysParam_0.Enabled = True
		Me._Check_SysParam_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Check_SysParam_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_SysParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_SysParam_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Check_SysParam_0.TabStop = True
		Me._Check_SysParam_0.Visible = True
		Me._Check_SysParam_0.Name = "_Check_SysParam_0"
		Me._Check_SysParam_1.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Check_SysParam_1.Text = "SM掉电保持区"
		Me._Check_SysParam_1.Size = New System.Drawing.Size(105, 17)
		Me._Check_SysParam_1.Location = New System.Drawing.Point(56, 48)
		Me._Check_SysParam_1.TabIndex = 7
		Me._Check_SysParam_1.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_SysParam_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Check_SysParam_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Check_SysParam_1.CausesValidation = True
		Me._Check_SysParam_1.Enabled = True
		Me._Check_SysParam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Check_SysParam_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_SysParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_SysParam_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Check_SysParam_1.TabStop = True
		Me._Check_SysParam_1.Visible = True
		Me._Check_SysParam_1.Name = "_Check_SysParam_1"
		Me._Check_SysParam_2.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Check_SysParam_2.Text = "从设备参数"
		Me._Check_SysParam_2.Size = New System.Drawing.Size(105, 17)
		Me._Check_SysParam_2.Location = New System.Drawing.Point(56, 80)
		Me._Check_SysParam_2.TabIndex = 6
		Me._Check_SysParam_2.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_SysParam_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Check_SysParam_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Check_SysParam_2.CausesValidation = True
		Me._Check_SysParam_2.Enabled = True
		Me._Check_SysParam_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Check_SysParam_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_SysParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_SysParam_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Check_SysParam_2.TabStop = True
		Me._Check_SysParam_2.Visible = True
		Me._Check_SysParam_2.Name = "_Check_SysParam_2"
		Me._Check_SysParam_3.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Check_SysParam_3.Text = "恢复描述参数"
		Me._Check_SysParam_3.Size = New System.Drawing.Size(105, 17)
		Me._Check_SysParam_3.Location = New System.Drawing.Point(56, 112)
		Me._Check_SysParam_3.TabIndex = 5
		Me._Check_SysParam_3.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_SysParam_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Check_SysParam_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Check_SysParam_3.CausesValidation = True
		Me._Check_SysParam_3.Enabled = True
		Me._Check_SysParam_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Check_SysParam_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_SysParam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_SysParam_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Check_SysParam_3.TabStop = True
		Me._Check_SysParam_3.Visible = True
		Me._Check_SysParam_3.Name = "_Check_SysParam_3"
		Me._Check_SysParam_4.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Check_SysParam_4.Text = "恢复设备参数"
		Me._Check_SysParam_4.Size = New System.Drawing.Size(105, 17)
		Me._Check_SysParam_4.Location = New System.Drawing.Point(56, 144)
		Me._Check_SysParam_4.TabIndex = 4
		Me._Check_SysParam_4.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_SysParam_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Check_SysParam_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Check_SysParam_4.CausesValidation = True
		Me._Check_SysParam_4.Enabled = True
		Me._Check_SysParam_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Check_SysParam_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_SysParam_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_SysParam_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Check_SysParam_4.TabStop = True
		Me._Check_SysParam_4.Visible = True
		Me._Check_SysParam_4.Name = "_Check_SysParam_4"
		Me._Check_SysParam_5.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Check_SysParam_5.Text = "恢复转发参数"
		Me._Check_SysParam_5.Size = New System.Drawing.Size(105, 17)
		Me._Check_SysParam_5.Location = New System.Drawing.Point(56, 176)
		Me._Check_SysParam_5.TabIndex = 3
		Me._Check_SysParam_5.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_SysParam_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Check_SysParam_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Check_SysParam_5.CausesValidation = True
		Me._Check_SysParam_5.Enabled = True
		Me._Check_SysParam_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Check_SysParam_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_SysParam_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_SysParam_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Check_SysParam_5.TabStop = True
		Me._Check_SysParam_5.Visible = True
		Me._Check_SysParam_5.Name = "_Check_SysParam_5"
		Me._Check_SysParam_6.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Check_SysParam_6.Text = "ZigBee参数"
		Me._Check_SysParam_6.Size = New System.Drawing.Size(105, 17)
		Me._Check_SysParam_6.Location = New System.Drawing.Point(56, 208)
		Me._Check_SysParam_6.TabIndex = 2
		Me._Check_SysParam_6.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_SysParam_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Check_SysParam_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Check_SysParam_6.CausesValidation = True
		Me._Check_SysParam_6.Enabled = True
		Me._Check_SysParam_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Check_SysParam_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_SysParam_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_SysParam_6.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Check_SysParam_6.TabStop = True
		Me._Check_SysParam_6.Visible = True
		Me._Check_SysParam_6.Name = "_Check_SysParam_6"
		Me._Check_SysParam_7.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Check_SysParam_7.Text = "恢复冗余参数"
		Me._Check_SysParam_7.Size = New System.Drawing.Size(105, 17)
		Me._Check_SysParam_7.Location = New System.Drawing.Point(56, 240)
		Me._Check_SysParam_7.TabIndex = 1
		Me._Check_SysParam_7.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_SysParam_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Check_SysParam_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Check_SysParam_7.CausesValidation = True
		Me._Check_SysParam_7.Enabled = True
		Me._Check_SysParam_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Check_SysParam_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_SysParam_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_SysParam_7.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Check_SysParam_7.TabStop = True
		Me._Check_SysParam_7.Visible = True
		Me._Check_SysParam_7.Name = "_Check_SysParam_7"
		Me.Controls.Add(恢复参数)
		恢复参数.Controls.Add(Cmd_ResumeSelect)
		恢复参数.Controls.Add(_Check_SysParam_0)
		恢复参数.Controls.Add(_Check_SysParam_1)
		恢复参数.Controls.Add(_Check_SysParam_2)
		恢复参数.Controls.Add(_Check_SysParam_3)
		恢复参数.Controls.Add(_Check_SysParam_4)
		恢复参数.Controls.Add(_Check_SysParam_5)
		恢复参数.Controls.Add(_Check_SysParam_6)
		恢复参数.Controls.Add(_Check_SysParam_7)
		Me.Check_SysParam.SetIndex(_Check_SysParam_0, CType(0, Short))
		Me.Check_SysParam.SetIndex(_Check_SysParam_1, CType(1, Short))
		Me.Check_SysParam.SetIndex(_Check_SysParam_2, CType(2, Short))
		Me.Check_SysParam.SetIndex(_Check_SysParam_3, CType(3, Short))
		Me.Check_SysParam.SetIndex(_Check_SysParam_4, CType(4, Short))
		Me.Check_SysParam.SetIndex(_Check_SysParam_5, CType(5, Short))
		Me.Check_SysParam.SetIndex(_Check_SysParam_6, CType(6, Short))
		Me.Check_SysParam.SetIndex(_Check_SysParam_7, CType(7, Short))
		CType(Me.Check_SysParam, System.ComponentModel.ISupportInitialize).EndInit()
		恢复参数.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
