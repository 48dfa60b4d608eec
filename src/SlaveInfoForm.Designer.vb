Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SlaveInfoForm
#Region "Windows Form 设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub
    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents CheckTimer As System.Windows.Forms.Timer
    Public WithEvents _ComboCommType_15 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_14 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_13 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_12 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_11 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_10 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_9 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_8 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_7 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_6 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_5 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_4 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_3 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_2 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_1 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboCommType_0 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_15 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_14 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_13 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_12 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_11 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_10 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_9 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_8 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_7 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_6 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_5 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_4 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_3 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_2 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_1 As System.Windows.Forms.ComboBox
    Public WithEvents _ComboSlave_0 As System.Windows.Forms.ComboBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _txtScanNo_15 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_14 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_13 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_12 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_11 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_10 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_9 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanNo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_15 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_14 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_13 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_12 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_11 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_10 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_9 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtScanTime_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_9 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_10 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_11 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_12 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_13 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_14 As System.Windows.Forms.TextBox
    Public WithEvents _txtAddr_15 As System.Windows.Forms.TextBox
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents _Label6_15 As System.Windows.Forms.Label
    Public WithEvents _Label6_14 As System.Windows.Forms.Label
    Public WithEvents _Label6_13 As System.Windows.Forms.Label
    Public WithEvents _Label6_12 As System.Windows.Forms.Label
    Public WithEvents _Label6_11 As System.Windows.Forms.Label
    Public WithEvents _Label6_10 As System.Windows.Forms.Label
    Public WithEvents _Label6_9 As System.Windows.Forms.Label
    Public WithEvents _Label6_8 As System.Windows.Forms.Label
    Public WithEvents _Label6_7 As System.Windows.Forms.Label
    Public WithEvents _Label6_6 As System.Windows.Forms.Label
    Public WithEvents _Label6_5 As System.Windows.Forms.Label
    Public WithEvents _Label6_4 As System.Windows.Forms.Label
    Public WithEvents _Label6_3 As System.Windows.Forms.Label
    Public WithEvents _Label6_2 As System.Windows.Forms.Label
    Public WithEvents _Label6_1 As System.Windows.Forms.Label
    Public WithEvents _Label6_0 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ComboCommType As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents ComboSlave As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAddr As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtScanNo As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtScanTime As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.CheckTimer = New System.Windows.Forms.Timer(components)
        Me._ComboCommType_15 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_14 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_13 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_12 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_11 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_10 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_9 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_8 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_7 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_6 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_5 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_4 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_3 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_2 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_1 = New System.Windows.Forms.ComboBox
        Me._ComboCommType_0 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_15 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_14 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_13 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_12 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_11 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_10 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_9 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_8 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_7 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_6 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_5 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_4 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_3 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_2 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_1 = New System.Windows.Forms.ComboBox
        Me._ComboSlave_0 = New System.Windows.Forms.ComboBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me._txtScanNo_15 = New System.Windows.Forms.TextBox
        Me._txtScanNo_14 = New System.Windows.Forms.TextBox
        Me._txtScanNo_13 = New System.Windows.Forms.TextBox
        Me._txtScanNo_12 = New System.Windows.Forms.TextBox
        Me._txtScanNo_11 = New System.Windows.Forms.TextBox
        Me._txtScanNo_10 = New System.Windows.Forms.TextBox
        Me._txtScanNo_9 = New System.Windows.Forms.TextBox
        Me._txtScanNo_8 = New System.Windows.Forms.TextBox
        Me._txtScanNo_7 = New System.Windows.Forms.TextBox
        Me._txtScanNo_6 = New System.Windows.Forms.TextBox
        Me._txtScanNo_5 = New System.Windows.Forms.TextBox
        Me._txtScanNo_4 = New System.Windows.Forms.TextBox
        Me._txtScanNo_3 = New System.Windows.Forms.TextBox
        Me._txtScanNo_2 = New System.Windows.Forms.TextBox
        Me._txtScanNo_1 = New System.Windows.Forms.TextBox
        Me._txtScanNo_0 = New System.Windows.Forms.TextBox
        Me._txtScanTime_15 = New System.Windows.Forms.TextBox
        Me._txtScanTime_14 = New System.Windows.Forms.TextBox
        Me._txtScanTime_13 = New System.Windows.Forms.TextBox
        Me._txtScanTime_12 = New System.Windows.Forms.TextBox
        Me._txtScanTime_11 = New System.Windows.Forms.TextBox
        Me._txtScanTime_10 = New System.Windows.Forms.TextBox
        Me._txtScanTime_9 = New System.Windows.Forms.TextBox
        Me._txtScanTime_8 = New System.Windows.Forms.TextBox
        Me._txtScanTime_7 = New System.Windows.Forms.TextBox
        Me._txtScanTime_6 = New System.Windows.Forms.TextBox
        Me._txtScanTime_5 = New System.Windows.Forms.TextBox
        Me._txtScanTime_4 = New System.Windows.Forms.TextBox
        Me._txtScanTime_3 = New System.Windows.Forms.TextBox
        Me._txtScanTime_2 = New System.Windows.Forms.TextBox
        Me._txtScanTime_1 = New System.Windows.Forms.TextBox
        Me._txtScanTime_0 = New System.Windows.Forms.TextBox
        Me._txtAddr_0 = New System.Windows.Forms.TextBox
        Me._txtAddr_1 = New System.Windows.Forms.TextBox
        Me._txtAddr_2 = New System.Windows.Forms.TextBox
        Me._txtAddr_3 = New System.Windows.Forms.TextBox
        Me._txtAddr_4 = New System.Windows.Forms.TextBox
        Me._txtAddr_5 = New System.Windows.Forms.TextBox
        Me._txtAddr_6 = New System.Windows.Forms.TextBox
        Me._txtAddr_7 = New System.Windows.Forms.TextBox
        Me._txtAddr_8 = New System.Windows.Forms.TextBox
        Me._txtAddr_9 = New System.Windows.Forms.TextBox
        Me._txtAddr_10 = New System.Windows.Forms.TextBox
        Me._txtAddr_11 = New System.Windows.Forms.TextBox
        Me._txtAddr_12 = New System.Windows.Forms.TextBox
        Me._txtAddr_13 = New System.Windows.Forms.TextBox
        Me._txtAddr_14 = New System.Windows.Forms.TextBox
        Me._txtAddr_15 = New System.Windows.Forms.TextBox
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._Label6_15 = New System.Windows.Forms.Label
        Me._Label6_14 = New System.Windows.Forms.Label
        Me._Label6_13 = New System.Windows.Forms.Label
        Me._Label6_12 = New System.Windows.Forms.Label
        Me._Label6_11 = New System.Windows.Forms.Label
        Me._Label6_10 = New System.Windows.Forms.Label
        Me._Label6_9 = New System.Windows.Forms.Label
        Me._Label6_8 = New System.Windows.Forms.Label
        Me._Label6_7 = New System.Windows.Forms.Label
        Me._Label6_6 = New System.Windows.Forms.Label
        Me._Label6_5 = New System.Windows.Forms.Label
        Me._Label6_4 = New System.Windows.Forms.Label
        Me._Label6_3 = New System.Windows.Forms.Label
        Me._Label6_2 = New System.Windows.Forms.Label
        Me._Label6_1 = New System.Windows.Forms.Label
        Me._Label6_0 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboCommType = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.ComboSlave = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtAddr = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtScanNo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtScanTime = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        CType(Me.ComboCommType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboSlave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScanNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScanTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckTimer
        '
        Me.CheckTimer.Interval = 5000
        '
        '_ComboCommType_15
        '
        Me._ComboCommType_15.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_15, CType(15, Short))
        Me._ComboCommType_15.Location = New System.Drawing.Point(264, 384)
        Me._ComboCommType_15.Name = "_ComboCommType_15"
        Me._ComboCommType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_15.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_15.TabIndex = 102
        '
        '_ComboCommType_14
        '
        Me._ComboCommType_14.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_14, CType(14, Short))
        Me._ComboCommType_14.Location = New System.Drawing.Point(264, 360)
        Me._ComboCommType_14.Name = "_ComboCommType_14"
        Me._ComboCommType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_14.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_14.TabIndex = 101
        '
        '_ComboCommType_13
        '
        Me._ComboCommType_13.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_13, CType(13, Short))
        Me._ComboCommType_13.Location = New System.Drawing.Point(264, 336)
        Me._ComboCommType_13.Name = "_ComboCommType_13"
        Me._ComboCommType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_13.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_13.TabIndex = 100
        '
        '_ComboCommType_12
        '
        Me._ComboCommType_12.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_12.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_12, CType(12, Short))
        Me._ComboCommType_12.Location = New System.Drawing.Point(264, 312)
        Me._ComboCommType_12.Name = "_ComboCommType_12"
        Me._ComboCommType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_12.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_12.TabIndex = 99
        '
        '_ComboCommType_11
        '
        Me._ComboCommType_11.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_11, CType(11, Short))
        Me._ComboCommType_11.Location = New System.Drawing.Point(264, 288)
        Me._ComboCommType_11.Name = "_ComboCommType_11"
        Me._ComboCommType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_11.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_11.TabIndex = 98
        '
        '_ComboCommType_10
        '
        Me._ComboCommType_10.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_10, CType(10, Short))
        Me._ComboCommType_10.Location = New System.Drawing.Point(264, 264)
        Me._ComboCommType_10.Name = "_ComboCommType_10"
        Me._ComboCommType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_10.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_10.TabIndex = 97
        '
        '_ComboCommType_9
        '
        Me._ComboCommType_9.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_9, CType(9, Short))
        Me._ComboCommType_9.Location = New System.Drawing.Point(264, 240)
        Me._ComboCommType_9.Name = "_ComboCommType_9"
        Me._ComboCommType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_9.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_9.TabIndex = 96
        '
        '_ComboCommType_8
        '
        Me._ComboCommType_8.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_8, CType(8, Short))
        Me._ComboCommType_8.Location = New System.Drawing.Point(264, 216)
        Me._ComboCommType_8.Name = "_ComboCommType_8"
        Me._ComboCommType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_8.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_8.TabIndex = 95
        '
        '_ComboCommType_7
        '
        Me._ComboCommType_7.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_7, CType(7, Short))
        Me._ComboCommType_7.Location = New System.Drawing.Point(264, 192)
        Me._ComboCommType_7.Name = "_ComboCommType_7"
        Me._ComboCommType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_7.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_7.TabIndex = 94
        '
        '_ComboCommType_6
        '
        Me._ComboCommType_6.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_6, CType(6, Short))
        Me._ComboCommType_6.Location = New System.Drawing.Point(264, 168)
        Me._ComboCommType_6.Name = "_ComboCommType_6"
        Me._ComboCommType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_6.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_6.TabIndex = 93
        '
        '_ComboCommType_5
        '
        Me._ComboCommType_5.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_5, CType(5, Short))
        Me._ComboCommType_5.Location = New System.Drawing.Point(264, 144)
        Me._ComboCommType_5.Name = "_ComboCommType_5"
        Me._ComboCommType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_5.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_5.TabIndex = 92
        '
        '_ComboCommType_4
        '
        Me._ComboCommType_4.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_4, CType(4, Short))
        Me._ComboCommType_4.Location = New System.Drawing.Point(264, 120)
        Me._ComboCommType_4.Name = "_ComboCommType_4"
        Me._ComboCommType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_4.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_4.TabIndex = 91
        '
        '_ComboCommType_3
        '
        Me._ComboCommType_3.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_3, CType(3, Short))
        Me._ComboCommType_3.Location = New System.Drawing.Point(264, 96)
        Me._ComboCommType_3.Name = "_ComboCommType_3"
        Me._ComboCommType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_3.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_3.TabIndex = 90
        '
        '_ComboCommType_2
        '
        Me._ComboCommType_2.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_2, CType(2, Short))
        Me._ComboCommType_2.Location = New System.Drawing.Point(264, 72)
        Me._ComboCommType_2.Name = "_ComboCommType_2"
        Me._ComboCommType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_2.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_2.TabIndex = 89
        '
        '_ComboCommType_1
        '
        Me._ComboCommType_1.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_1, CType(1, Short))
        Me._ComboCommType_1.Location = New System.Drawing.Point(264, 48)
        Me._ComboCommType_1.Name = "_ComboCommType_1"
        Me._ComboCommType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_1.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_1.TabIndex = 88
        '
        '_ComboCommType_0
        '
        Me._ComboCommType_0.BackColor = System.Drawing.SystemColors.Window
        Me._ComboCommType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboCommType_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboCommType_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCommType.SetIndex(Me._ComboCommType_0, CType(0, Short))
        Me._ComboCommType_0.Location = New System.Drawing.Point(264, 24)
        Me._ComboCommType_0.Name = "_ComboCommType_0"
        Me._ComboCommType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboCommType_0.Size = New System.Drawing.Size(113, 24)
        Me._ComboCommType_0.TabIndex = 87
        '
        '_ComboSlave_15
        '
        Me._ComboSlave_15.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_15, CType(15, Short))
        Me._ComboSlave_15.Location = New System.Drawing.Point(136, 384)
        Me._ComboSlave_15.Name = "_ComboSlave_15"
        Me._ComboSlave_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_15.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_15.TabIndex = 86
        '
        '_ComboSlave_14
        '
        Me._ComboSlave_14.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_14, CType(14, Short))
        Me._ComboSlave_14.Location = New System.Drawing.Point(136, 360)
        Me._ComboSlave_14.Name = "_ComboSlave_14"
        Me._ComboSlave_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_14.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_14.TabIndex = 85
        '
        '_ComboSlave_13
        '
        Me._ComboSlave_13.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_13, CType(13, Short))
        Me._ComboSlave_13.Location = New System.Drawing.Point(136, 336)
        Me._ComboSlave_13.Name = "_ComboSlave_13"
        Me._ComboSlave_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_13.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_13.TabIndex = 84
        '
        '_ComboSlave_12
        '
        Me._ComboSlave_12.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_12.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_12, CType(12, Short))
        Me._ComboSlave_12.Location = New System.Drawing.Point(136, 312)
        Me._ComboSlave_12.Name = "_ComboSlave_12"
        Me._ComboSlave_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_12.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_12.TabIndex = 83
        '
        '_ComboSlave_11
        '
        Me._ComboSlave_11.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_11, CType(11, Short))
        Me._ComboSlave_11.Location = New System.Drawing.Point(136, 288)
        Me._ComboSlave_11.Name = "_ComboSlave_11"
        Me._ComboSlave_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_11.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_11.TabIndex = 82
        '
        '_ComboSlave_10
        '
        Me._ComboSlave_10.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_10, CType(10, Short))
        Me._ComboSlave_10.Location = New System.Drawing.Point(136, 264)
        Me._ComboSlave_10.Name = "_ComboSlave_10"
        Me._ComboSlave_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_10.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_10.TabIndex = 81
        '
        '_ComboSlave_9
        '
        Me._ComboSlave_9.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_9.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_9, CType(9, Short))
        Me._ComboSlave_9.Location = New System.Drawing.Point(136, 240)
        Me._ComboSlave_9.Name = "_ComboSlave_9"
        Me._ComboSlave_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_9.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_9.TabIndex = 80
        '
        '_ComboSlave_8
        '
        Me._ComboSlave_8.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_8, CType(8, Short))
        Me._ComboSlave_8.Location = New System.Drawing.Point(136, 216)
        Me._ComboSlave_8.Name = "_ComboSlave_8"
        Me._ComboSlave_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_8.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_8.TabIndex = 79
        '
        '_ComboSlave_7
        '
        Me._ComboSlave_7.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_7, CType(7, Short))
        Me._ComboSlave_7.Location = New System.Drawing.Point(136, 192)
        Me._ComboSlave_7.Name = "_ComboSlave_7"
        Me._ComboSlave_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_7.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_7.TabIndex = 78
        '
        '_ComboSlave_6
        '
        Me._ComboSlave_6.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_6, CType(6, Short))
        Me._ComboSlave_6.Location = New System.Drawing.Point(136, 168)
        Me._ComboSlave_6.Name = "_ComboSlave_6"
        Me._ComboSlave_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_6.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_6.TabIndex = 77
        '
        '_ComboSlave_5
        '
        Me._ComboSlave_5.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_5, CType(5, Short))
        Me._ComboSlave_5.Location = New System.Drawing.Point(136, 144)
        Me._ComboSlave_5.Name = "_ComboSlave_5"
        Me._ComboSlave_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_5.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_5.TabIndex = 76
        '
        '_ComboSlave_4
        '
        Me._ComboSlave_4.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_4, CType(4, Short))
        Me._ComboSlave_4.Location = New System.Drawing.Point(136, 120)
        Me._ComboSlave_4.Name = "_ComboSlave_4"
        Me._ComboSlave_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_4.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_4.TabIndex = 75
        '
        '_ComboSlave_3
        '
        Me._ComboSlave_3.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_3, CType(3, Short))
        Me._ComboSlave_3.Location = New System.Drawing.Point(136, 96)
        Me._ComboSlave_3.Name = "_ComboSlave_3"
        Me._ComboSlave_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_3.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_3.TabIndex = 74
        '
        '_ComboSlave_2
        '
        Me._ComboSlave_2.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_2, CType(2, Short))
        Me._ComboSlave_2.Location = New System.Drawing.Point(136, 72)
        Me._ComboSlave_2.Name = "_ComboSlave_2"
        Me._ComboSlave_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_2.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_2.TabIndex = 73
        '
        '_ComboSlave_1
        '
        Me._ComboSlave_1.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_1, CType(1, Short))
        Me._ComboSlave_1.Location = New System.Drawing.Point(136, 48)
        Me._ComboSlave_1.Name = "_ComboSlave_1"
        Me._ComboSlave_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_1.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_1.TabIndex = 72
        '
        '_ComboSlave_0
        '
        Me._ComboSlave_0.BackColor = System.Drawing.SystemColors.Window
        Me._ComboSlave_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboSlave_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ComboSlave_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSlave.SetIndex(Me._ComboSlave_0, CType(0, Short))
        Me._ComboSlave_0.Location = New System.Drawing.Point(136, 24)
        Me._ComboSlave_0.Name = "_ComboSlave_0"
        Me._ComboSlave_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboSlave_0.Size = New System.Drawing.Size(121, 24)
        Me._ComboSlave_0.TabIndex = 71
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(416, 408)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(105, 33)
        Me.Command2.TabIndex = 70
        Me.Command2.Text = "退出"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Enabled = False
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(312, 408)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(105, 33)
        Me.Command1.TabIndex = 69
        Me.Command1.Text = "写入"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_txtScanNo_15
        '
        Me._txtScanNo_15.AcceptsReturn = True
        Me._txtScanNo_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_15, CType(15, Short))
        Me._txtScanNo_15.Location = New System.Drawing.Point(456, 384)
        Me._txtScanNo_15.MaxLength = 0
        Me._txtScanNo_15.Name = "_txtScanNo_15"
        Me._txtScanNo_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_15.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_15.TabIndex = 31
        '
        '_txtScanNo_14
        '
        Me._txtScanNo_14.AcceptsReturn = True
        Me._txtScanNo_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_14, CType(14, Short))
        Me._txtScanNo_14.Location = New System.Drawing.Point(456, 360)
        Me._txtScanNo_14.MaxLength = 0
        Me._txtScanNo_14.Name = "_txtScanNo_14"
        Me._txtScanNo_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_14.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_14.TabIndex = 29
        '
        '_txtScanNo_13
        '
        Me._txtScanNo_13.AcceptsReturn = True
        Me._txtScanNo_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_13, CType(13, Short))
        Me._txtScanNo_13.Location = New System.Drawing.Point(456, 336)
        Me._txtScanNo_13.MaxLength = 0
        Me._txtScanNo_13.Name = "_txtScanNo_13"
        Me._txtScanNo_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_13.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_13.TabIndex = 27
        '
        '_txtScanNo_12
        '
        Me._txtScanNo_12.AcceptsReturn = True
        Me._txtScanNo_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_12, CType(12, Short))
        Me._txtScanNo_12.Location = New System.Drawing.Point(456, 312)
        Me._txtScanNo_12.MaxLength = 0
        Me._txtScanNo_12.Name = "_txtScanNo_12"
        Me._txtScanNo_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_12.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_12.TabIndex = 25
        '
        '_txtScanNo_11
        '
        Me._txtScanNo_11.AcceptsReturn = True
        Me._txtScanNo_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_11, CType(11, Short))
        Me._txtScanNo_11.Location = New System.Drawing.Point(456, 288)
        Me._txtScanNo_11.MaxLength = 0
        Me._txtScanNo_11.Name = "_txtScanNo_11"
        Me._txtScanNo_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_11.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_11.TabIndex = 23
        '
        '_txtScanNo_10
        '
        Me._txtScanNo_10.AcceptsReturn = True
        Me._txtScanNo_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_10, CType(10, Short))
        Me._txtScanNo_10.Location = New System.Drawing.Point(456, 264)
        Me._txtScanNo_10.MaxLength = 0
        Me._txtScanNo_10.Name = "_txtScanNo_10"
        Me._txtScanNo_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_10.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_10.TabIndex = 21
        '
        '_txtScanNo_9
        '
        Me._txtScanNo_9.AcceptsReturn = True
        Me._txtScanNo_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_9, CType(9, Short))
        Me._txtScanNo_9.Location = New System.Drawing.Point(456, 240)
        Me._txtScanNo_9.MaxLength = 0
        Me._txtScanNo_9.Name = "_txtScanNo_9"
        Me._txtScanNo_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_9.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_9.TabIndex = 19
        '
        '_txtScanNo_8
        '
        Me._txtScanNo_8.AcceptsReturn = True
        Me._txtScanNo_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_8, CType(8, Short))
        Me._txtScanNo_8.Location = New System.Drawing.Point(456, 216)
        Me._txtScanNo_8.MaxLength = 0
        Me._txtScanNo_8.Name = "_txtScanNo_8"
        Me._txtScanNo_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_8.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_8.TabIndex = 17
        '
        '_txtScanNo_7
        '
        Me._txtScanNo_7.AcceptsReturn = True
        Me._txtScanNo_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_7, CType(7, Short))
        Me._txtScanNo_7.Location = New System.Drawing.Point(456, 192)
        Me._txtScanNo_7.MaxLength = 0
        Me._txtScanNo_7.Name = "_txtScanNo_7"
        Me._txtScanNo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_7.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_7.TabIndex = 15
        '
        '_txtScanNo_6
        '
        Me._txtScanNo_6.AcceptsReturn = True
        Me._txtScanNo_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_6, CType(6, Short))
        Me._txtScanNo_6.Location = New System.Drawing.Point(456, 168)
        Me._txtScanNo_6.MaxLength = 0
        Me._txtScanNo_6.Name = "_txtScanNo_6"
        Me._txtScanNo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_6.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_6.TabIndex = 13
        '
        '_txtScanNo_5
        '
        Me._txtScanNo_5.AcceptsReturn = True
        Me._txtScanNo_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_5, CType(5, Short))
        Me._txtScanNo_5.Location = New System.Drawing.Point(456, 144)
        Me._txtScanNo_5.MaxLength = 0
        Me._txtScanNo_5.Name = "_txtScanNo_5"
        Me._txtScanNo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_5.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_5.TabIndex = 11
        '
        '_txtScanNo_4
        '
        Me._txtScanNo_4.AcceptsReturn = True
        Me._txtScanNo_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_4, CType(4, Short))
        Me._txtScanNo_4.Location = New System.Drawing.Point(456, 120)
        Me._txtScanNo_4.MaxLength = 0
        Me._txtScanNo_4.Name = "_txtScanNo_4"
        Me._txtScanNo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_4.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_4.TabIndex = 9
        '
        '_txtScanNo_3
        '
        Me._txtScanNo_3.AcceptsReturn = True
        Me._txtScanNo_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_3, CType(3, Short))
        Me._txtScanNo_3.Location = New System.Drawing.Point(456, 96)
        Me._txtScanNo_3.MaxLength = 0
        Me._txtScanNo_3.Name = "_txtScanNo_3"
        Me._txtScanNo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_3.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_3.TabIndex = 7
        '
        '_txtScanNo_2
        '
        Me._txtScanNo_2.AcceptsReturn = True
        Me._txtScanNo_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_2, CType(2, Short))
        Me._txtScanNo_2.Location = New System.Drawing.Point(456, 72)
        Me._txtScanNo_2.MaxLength = 0
        Me._txtScanNo_2.Name = "_txtScanNo_2"
        Me._txtScanNo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_2.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_2.TabIndex = 5
        '
        '_txtScanNo_1
        '
        Me._txtScanNo_1.AcceptsReturn = True
        Me._txtScanNo_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_1, CType(1, Short))
        Me._txtScanNo_1.Location = New System.Drawing.Point(456, 48)
        Me._txtScanNo_1.MaxLength = 0
        Me._txtScanNo_1.Name = "_txtScanNo_1"
        Me._txtScanNo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_1.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_1.TabIndex = 3
        '
        '_txtScanNo_0
        '
        Me._txtScanNo_0.AcceptsReturn = True
        Me._txtScanNo_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanNo_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanNo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanNo.SetIndex(Me._txtScanNo_0, CType(0, Short))
        Me._txtScanNo_0.Location = New System.Drawing.Point(456, 24)
        Me._txtScanNo_0.MaxLength = 0
        Me._txtScanNo_0.Name = "_txtScanNo_0"
        Me._txtScanNo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanNo_0.Size = New System.Drawing.Size(65, 20)
        Me._txtScanNo_0.TabIndex = 1
        '
        '_txtScanTime_15
        '
        Me._txtScanTime_15.AcceptsReturn = True
        Me._txtScanTime_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_15, CType(15, Short))
        Me._txtScanTime_15.Location = New System.Drawing.Point(384, 384)
        Me._txtScanTime_15.MaxLength = 0
        Me._txtScanTime_15.Name = "_txtScanTime_15"
        Me._txtScanTime_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_15.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_15.TabIndex = 30
        '
        '_txtScanTime_14
        '
        Me._txtScanTime_14.AcceptsReturn = True
        Me._txtScanTime_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_14, CType(14, Short))
        Me._txtScanTime_14.Location = New System.Drawing.Point(384, 360)
        Me._txtScanTime_14.MaxLength = 0
        Me._txtScanTime_14.Name = "_txtScanTime_14"
        Me._txtScanTime_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_14.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_14.TabIndex = 28
        '
        '_txtScanTime_13
        '
        Me._txtScanTime_13.AcceptsReturn = True
        Me._txtScanTime_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_13, CType(13, Short))
        Me._txtScanTime_13.Location = New System.Drawing.Point(384, 336)
        Me._txtScanTime_13.MaxLength = 0
        Me._txtScanTime_13.Name = "_txtScanTime_13"
        Me._txtScanTime_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_13.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_13.TabIndex = 26
        '
        '_txtScanTime_12
        '
        Me._txtScanTime_12.AcceptsReturn = True
        Me._txtScanTime_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_12, CType(12, Short))
        Me._txtScanTime_12.Location = New System.Drawing.Point(384, 312)
        Me._txtScanTime_12.MaxLength = 0
        Me._txtScanTime_12.Name = "_txtScanTime_12"
        Me._txtScanTime_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_12.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_12.TabIndex = 24
        '
        '_txtScanTime_11
        '
        Me._txtScanTime_11.AcceptsReturn = True
        Me._txtScanTime_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_11, CType(11, Short))
        Me._txtScanTime_11.Location = New System.Drawing.Point(384, 288)
        Me._txtScanTime_11.MaxLength = 0
        Me._txtScanTime_11.Name = "_txtScanTime_11"
        Me._txtScanTime_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_11.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_11.TabIndex = 22
        '
        '_txtScanTime_10
        '
        Me._txtScanTime_10.AcceptsReturn = True
        Me._txtScanTime_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_10, CType(10, Short))
        Me._txtScanTime_10.Location = New System.Drawing.Point(384, 264)
        Me._txtScanTime_10.MaxLength = 0
        Me._txtScanTime_10.Name = "_txtScanTime_10"
        Me._txtScanTime_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_10.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_10.TabIndex = 20
        '
        '_txtScanTime_9
        '
        Me._txtScanTime_9.AcceptsReturn = True
        Me._txtScanTime_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_9, CType(9, Short))
        Me._txtScanTime_9.Location = New System.Drawing.Point(384, 240)
        Me._txtScanTime_9.MaxLength = 0
        Me._txtScanTime_9.Name = "_txtScanTime_9"
        Me._txtScanTime_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_9.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_9.TabIndex = 18
        '
        '_txtScanTime_8
        '
        Me._txtScanTime_8.AcceptsReturn = True
        Me._txtScanTime_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_8, CType(8, Short))
        Me._txtScanTime_8.Location = New System.Drawing.Point(384, 216)
        Me._txtScanTime_8.MaxLength = 0
        Me._txtScanTime_8.Name = "_txtScanTime_8"
        Me._txtScanTime_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_8.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_8.TabIndex = 16
        '
        '_txtScanTime_7
        '
        Me._txtScanTime_7.AcceptsReturn = True
        Me._txtScanTime_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_7, CType(7, Short))
        Me._txtScanTime_7.Location = New System.Drawing.Point(384, 192)
        Me._txtScanTime_7.MaxLength = 0
        Me._txtScanTime_7.Name = "_txtScanTime_7"
        Me._txtScanTime_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_7.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_7.TabIndex = 14
        '
        '_txtScanTime_6
        '
        Me._txtScanTime_6.AcceptsReturn = True
        Me._txtScanTime_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_6, CType(6, Short))
        Me._txtScanTime_6.Location = New System.Drawing.Point(384, 168)
        Me._txtScanTime_6.MaxLength = 0
        Me._txtScanTime_6.Name = "_txtScanTime_6"
        Me._txtScanTime_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_6.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_6.TabIndex = 12
        '
        '_txtScanTime_5
        '
        Me._txtScanTime_5.AcceptsReturn = True
        Me._txtScanTime_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_5, CType(5, Short))
        Me._txtScanTime_5.Location = New System.Drawing.Point(384, 144)
        Me._txtScanTime_5.MaxLength = 0
        Me._txtScanTime_5.Name = "_txtScanTime_5"
        Me._txtScanTime_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_5.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_5.TabIndex = 10
        '
        '_txtScanTime_4
        '
        Me._txtScanTime_4.AcceptsReturn = True
        Me._txtScanTime_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_4, CType(4, Short))
        Me._txtScanTime_4.Location = New System.Drawing.Point(384, 120)
        Me._txtScanTime_4.MaxLength = 0
        Me._txtScanTime_4.Name = "_txtScanTime_4"
        Me._txtScanTime_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_4.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_4.TabIndex = 8
        '
        '_txtScanTime_3
        '
        Me._txtScanTime_3.AcceptsReturn = True
        Me._txtScanTime_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_3, CType(3, Short))
        Me._txtScanTime_3.Location = New System.Drawing.Point(384, 96)
        Me._txtScanTime_3.MaxLength = 0
        Me._txtScanTime_3.Name = "_txtScanTime_3"
        Me._txtScanTime_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_3.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_3.TabIndex = 6
        '
        '_txtScanTime_2
        '
        Me._txtScanTime_2.AcceptsReturn = True
        Me._txtScanTime_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_2, CType(2, Short))
        Me._txtScanTime_2.Location = New System.Drawing.Point(384, 72)
        Me._txtScanTime_2.MaxLength = 0
        Me._txtScanTime_2.Name = "_txtScanTime_2"
        Me._txtScanTime_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_2.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_2.TabIndex = 4
        '
        '_txtScanTime_1
        '
        Me._txtScanTime_1.AcceptsReturn = True
        Me._txtScanTime_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_1, CType(1, Short))
        Me._txtScanTime_1.Location = New System.Drawing.Point(384, 48)
        Me._txtScanTime_1.MaxLength = 0
        Me._txtScanTime_1.Name = "_txtScanTime_1"
        Me._txtScanTime_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_1.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_1.TabIndex = 2
        '
        '_txtScanTime_0
        '
        Me._txtScanTime_0.AcceptsReturn = True
        Me._txtScanTime_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtScanTime_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtScanTime_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanTime.SetIndex(Me._txtScanTime_0, CType(0, Short))
        Me._txtScanTime_0.Location = New System.Drawing.Point(384, 24)
        Me._txtScanTime_0.MaxLength = 0
        Me._txtScanTime_0.Name = "_txtScanTime_0"
        Me._txtScanTime_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtScanTime_0.Size = New System.Drawing.Size(65, 20)
        Me._txtScanTime_0.TabIndex = 0
        '
        '_txtAddr_0
        '
        Me._txtAddr_0.AcceptsReturn = True
        Me._txtAddr_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_0, CType(0, Short))
        Me._txtAddr_0.Location = New System.Drawing.Point(88, 24)
        Me._txtAddr_0.MaxLength = 0
        Me._txtAddr_0.Name = "_txtAddr_0"
        Me._txtAddr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_0.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_0.TabIndex = 32
        '
        '_txtAddr_1
        '
        Me._txtAddr_1.AcceptsReturn = True
        Me._txtAddr_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_1, CType(1, Short))
        Me._txtAddr_1.Location = New System.Drawing.Point(88, 48)
        Me._txtAddr_1.MaxLength = 0
        Me._txtAddr_1.Name = "_txtAddr_1"
        Me._txtAddr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_1.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_1.TabIndex = 33
        '
        '_txtAddr_2
        '
        Me._txtAddr_2.AcceptsReturn = True
        Me._txtAddr_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_2, CType(2, Short))
        Me._txtAddr_2.Location = New System.Drawing.Point(88, 72)
        Me._txtAddr_2.MaxLength = 0
        Me._txtAddr_2.Name = "_txtAddr_2"
        Me._txtAddr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_2.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_2.TabIndex = 34
        '
        '_txtAddr_3
        '
        Me._txtAddr_3.AcceptsReturn = True
        Me._txtAddr_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_3, CType(3, Short))
        Me._txtAddr_3.Location = New System.Drawing.Point(88, 96)
        Me._txtAddr_3.MaxLength = 0
        Me._txtAddr_3.Name = "_txtAddr_3"
        Me._txtAddr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_3.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_3.TabIndex = 35
        '
        '_txtAddr_4
        '
        Me._txtAddr_4.AcceptsReturn = True
        Me._txtAddr_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_4, CType(4, Short))
        Me._txtAddr_4.Location = New System.Drawing.Point(88, 120)
        Me._txtAddr_4.MaxLength = 0
        Me._txtAddr_4.Name = "_txtAddr_4"
        Me._txtAddr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_4.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_4.TabIndex = 36
        '
        '_txtAddr_5
        '
        Me._txtAddr_5.AcceptsReturn = True
        Me._txtAddr_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_5, CType(5, Short))
        Me._txtAddr_5.Location = New System.Drawing.Point(88, 144)
        Me._txtAddr_5.MaxLength = 0
        Me._txtAddr_5.Name = "_txtAddr_5"
        Me._txtAddr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_5.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_5.TabIndex = 37
        '
        '_txtAddr_6
        '
        Me._txtAddr_6.AcceptsReturn = True
        Me._txtAddr_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_6, CType(6, Short))
        Me._txtAddr_6.Location = New System.Drawing.Point(88, 168)
        Me._txtAddr_6.MaxLength = 0
        Me._txtAddr_6.Name = "_txtAddr_6"
        Me._txtAddr_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_6.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_6.TabIndex = 38
        '
        '_txtAddr_7
        '
        Me._txtAddr_7.AcceptsReturn = True
        Me._txtAddr_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_7, CType(7, Short))
        Me._txtAddr_7.Location = New System.Drawing.Point(88, 192)
        Me._txtAddr_7.MaxLength = 0
        Me._txtAddr_7.Name = "_txtAddr_7"
        Me._txtAddr_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_7.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_7.TabIndex = 39
        '
        '_txtAddr_8
        '
        Me._txtAddr_8.AcceptsReturn = True
        Me._txtAddr_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_8, CType(8, Short))
        Me._txtAddr_8.Location = New System.Drawing.Point(88, 216)
        Me._txtAddr_8.MaxLength = 0
        Me._txtAddr_8.Name = "_txtAddr_8"
        Me._txtAddr_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_8.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_8.TabIndex = 40
        '
        '_txtAddr_9
        '
        Me._txtAddr_9.AcceptsReturn = True
        Me._txtAddr_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_9, CType(9, Short))
        Me._txtAddr_9.Location = New System.Drawing.Point(88, 240)
        Me._txtAddr_9.MaxLength = 0
        Me._txtAddr_9.Name = "_txtAddr_9"
        Me._txtAddr_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_9.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_9.TabIndex = 41
        '
        '_txtAddr_10
        '
        Me._txtAddr_10.AcceptsReturn = True
        Me._txtAddr_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_10, CType(10, Short))
        Me._txtAddr_10.Location = New System.Drawing.Point(88, 264)
        Me._txtAddr_10.MaxLength = 0
        Me._txtAddr_10.Name = "_txtAddr_10"
        Me._txtAddr_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_10.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_10.TabIndex = 42
        '
        '_txtAddr_11
        '
        Me._txtAddr_11.AcceptsReturn = True
        Me._txtAddr_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_11, CType(11, Short))
        Me._txtAddr_11.Location = New System.Drawing.Point(88, 288)
        Me._txtAddr_11.MaxLength = 0
        Me._txtAddr_11.Name = "_txtAddr_11"
        Me._txtAddr_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_11.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_11.TabIndex = 43
        '
        '_txtAddr_12
        '
        Me._txtAddr_12.AcceptsReturn = True
        Me._txtAddr_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_12, CType(12, Short))
        Me._txtAddr_12.Location = New System.Drawing.Point(88, 312)
        Me._txtAddr_12.MaxLength = 0
        Me._txtAddr_12.Name = "_txtAddr_12"
        Me._txtAddr_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_12.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_12.TabIndex = 44
        '
        '_txtAddr_13
        '
        Me._txtAddr_13.AcceptsReturn = True
        Me._txtAddr_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_13, CType(13, Short))
        Me._txtAddr_13.Location = New System.Drawing.Point(88, 336)
        Me._txtAddr_13.MaxLength = 0
        Me._txtAddr_13.Name = "_txtAddr_13"
        Me._txtAddr_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_13.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_13.TabIndex = 45
        '
        '_txtAddr_14
        '
        Me._txtAddr_14.AcceptsReturn = True
        Me._txtAddr_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_14, CType(14, Short))
        Me._txtAddr_14.Location = New System.Drawing.Point(88, 360)
        Me._txtAddr_14.MaxLength = 0
        Me._txtAddr_14.Name = "_txtAddr_14"
        Me._txtAddr_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_14.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_14.TabIndex = 46
        '
        '_txtAddr_15
        '
        Me._txtAddr_15.AcceptsReturn = True
        Me._txtAddr_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtAddr_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAddr_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddr.SetIndex(Me._txtAddr_15, CType(15, Short))
        Me._txtAddr_15.Location = New System.Drawing.Point(88, 384)
        Me._txtAddr_15.MaxLength = 0
        Me._txtAddr_15.Name = "_txtAddr_15"
        Me._txtAddr_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAddr_15.Size = New System.Drawing.Size(40, 20)
        Me._txtAddr_15.TabIndex = 47
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(80, 0)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 408)
        Me.Line2.TabIndex = 103
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(0, 21)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(520, 1)
        Me.Line1.TabIndex = 104
        '
        '_Label6_15
        '
        Me._Label6_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_15, CType(15, Short))
        Me._Label6_15.Location = New System.Drawing.Point(8, 384)
        Me._Label6_15.Name = "_Label6_15"
        Me._Label6_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_15.Size = New System.Drawing.Size(73, 17)
        Me._Label6_15.TabIndex = 68
        Me._Label6_15.Text = "号从设备"
        '
        '_Label6_14
        '
        Me._Label6_14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_14, CType(14, Short))
        Me._Label6_14.Location = New System.Drawing.Point(8, 360)
        Me._Label6_14.Name = "_Label6_14"
        Me._Label6_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_14.Size = New System.Drawing.Size(73, 17)
        Me._Label6_14.TabIndex = 67
        Me._Label6_14.Text = "号从设备"
        '
        '_Label6_13
        '
        Me._Label6_13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_13, CType(13, Short))
        Me._Label6_13.Location = New System.Drawing.Point(8, 336)
        Me._Label6_13.Name = "_Label6_13"
        Me._Label6_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_13.Size = New System.Drawing.Size(73, 17)
        Me._Label6_13.TabIndex = 66
        Me._Label6_13.Text = "号从设备"
        '
        '_Label6_12
        '
        Me._Label6_12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_12, CType(12, Short))
        Me._Label6_12.Location = New System.Drawing.Point(8, 312)
        Me._Label6_12.Name = "_Label6_12"
        Me._Label6_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_12.Size = New System.Drawing.Size(73, 17)
        Me._Label6_12.TabIndex = 65
        Me._Label6_12.Text = "号从设备"
        '
        '_Label6_11
        '
        Me._Label6_11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_11, CType(11, Short))
        Me._Label6_11.Location = New System.Drawing.Point(8, 288)
        Me._Label6_11.Name = "_Label6_11"
        Me._Label6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_11.Size = New System.Drawing.Size(73, 17)
        Me._Label6_11.TabIndex = 64
        Me._Label6_11.Text = "号从设备"
        '
        '_Label6_10
        '
        Me._Label6_10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_10, CType(10, Short))
        Me._Label6_10.Location = New System.Drawing.Point(8, 264)
        Me._Label6_10.Name = "_Label6_10"
        Me._Label6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_10.Size = New System.Drawing.Size(73, 17)
        Me._Label6_10.TabIndex = 63
        Me._Label6_10.Text = "号从设备"
        '
        '_Label6_9
        '
        Me._Label6_9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_9, CType(9, Short))
        Me._Label6_9.Location = New System.Drawing.Point(8, 240)
        Me._Label6_9.Name = "_Label6_9"
        Me._Label6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_9.Size = New System.Drawing.Size(73, 17)
        Me._Label6_9.TabIndex = 62
        Me._Label6_9.Text = "号从设备"
        '
        '_Label6_8
        '
        Me._Label6_8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_8, CType(8, Short))
        Me._Label6_8.Location = New System.Drawing.Point(8, 216)
        Me._Label6_8.Name = "_Label6_8"
        Me._Label6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_8.Size = New System.Drawing.Size(73, 17)
        Me._Label6_8.TabIndex = 61
        Me._Label6_8.Text = "号从设备"
        '
        '_Label6_7
        '
        Me._Label6_7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_7, CType(7, Short))
        Me._Label6_7.Location = New System.Drawing.Point(8, 192)
        Me._Label6_7.Name = "_Label6_7"
        Me._Label6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_7.Size = New System.Drawing.Size(73, 17)
        Me._Label6_7.TabIndex = 60
        Me._Label6_7.Text = "号从设备"
        '
        '_Label6_6
        '
        Me._Label6_6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_6, CType(6, Short))
        Me._Label6_6.Location = New System.Drawing.Point(8, 168)
        Me._Label6_6.Name = "_Label6_6"
        Me._Label6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_6.Size = New System.Drawing.Size(73, 17)
        Me._Label6_6.TabIndex = 59
        Me._Label6_6.Text = "号从设备"
        '
        '_Label6_5
        '
        Me._Label6_5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_5, CType(5, Short))
        Me._Label6_5.Location = New System.Drawing.Point(8, 144)
        Me._Label6_5.Name = "_Label6_5"
        Me._Label6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_5.Size = New System.Drawing.Size(73, 17)
        Me._Label6_5.TabIndex = 58
        Me._Label6_5.Text = "号从设备"
        '
        '_Label6_4
        '
        Me._Label6_4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
        Me._Label6_4.Location = New System.Drawing.Point(8, 120)
        Me._Label6_4.Name = "_Label6_4"
        Me._Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_4.Size = New System.Drawing.Size(73, 17)
        Me._Label6_4.TabIndex = 57
        Me._Label6_4.Text = "号从设备"
        '
        '_Label6_3
        '
        Me._Label6_3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
        Me._Label6_3.Location = New System.Drawing.Point(8, 96)
        Me._Label6_3.Name = "_Label6_3"
        Me._Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_3.Size = New System.Drawing.Size(73, 17)
        Me._Label6_3.TabIndex = 56
        Me._Label6_3.Text = "号从设备"
        '
        '_Label6_2
        '
        Me._Label6_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
        Me._Label6_2.Location = New System.Drawing.Point(8, 72)
        Me._Label6_2.Name = "_Label6_2"
        Me._Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_2.Size = New System.Drawing.Size(73, 17)
        Me._Label6_2.TabIndex = 55
        Me._Label6_2.Text = "号从设备"
        '
        '_Label6_1
        '
        Me._Label6_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
        Me._Label6_1.Location = New System.Drawing.Point(8, 48)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_1.Size = New System.Drawing.Size(73, 17)
        Me._Label6_1.TabIndex = 54
        Me._Label6_1.Text = "号从设备"
        '
        '_Label6_0
        '
        Me._Label6_0.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
        Me._Label6_0.Location = New System.Drawing.Point(8, 24)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_0.Size = New System.Drawing.Size(73, 17)
        Me._Label6_0.TabIndex = 53
        Me._Label6_0.Text = "号从设备"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(456, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(65, 17)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "扫描功能号"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(392, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(58, 17)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "扫描周期"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(272, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(105, 17)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "从设备通信格式"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(168, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "从设备类型"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(88, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "设备地址"
        '
        'SlaveInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(528, 445)
        Me.Controls.Add(Me._ComboCommType_15)
        Me.Controls.Add(Me._ComboCommType_14)
        Me.Controls.Add(Me._ComboCommType_13)
        Me.Controls.Add(Me._ComboCommType_12)
        Me.Controls.Add(Me._ComboCommType_11)
        Me.Controls.Add(Me._ComboCommType_10)
        Me.Controls.Add(Me._ComboCommType_9)
        Me.Controls.Add(Me._ComboCommType_8)
        Me.Controls.Add(Me._ComboCommType_7)
        Me.Controls.Add(Me._ComboCommType_6)
        Me.Controls.Add(Me._ComboCommType_5)
        Me.Controls.Add(Me._ComboCommType_4)
        Me.Controls.Add(Me._ComboCommType_3)
        Me.Controls.Add(Me._ComboCommType_2)
        Me.Controls.Add(Me._ComboCommType_1)
        Me.Controls.Add(Me._ComboCommType_0)
        Me.Controls.Add(Me._ComboSlave_15)
        Me.Controls.Add(Me._ComboSlave_14)
        Me.Controls.Add(Me._ComboSlave_13)
        Me.Controls.Add(Me._ComboSlave_12)
        Me.Controls.Add(Me._ComboSlave_11)
        Me.Controls.Add(Me._ComboSlave_10)
        Me.Controls.Add(Me._ComboSlave_9)
        Me.Controls.Add(Me._ComboSlave_8)
        Me.Controls.Add(Me._ComboSlave_7)
        Me.Controls.Add(Me._ComboSlave_6)
        Me.Controls.Add(Me._ComboSlave_5)
        Me.Controls.Add(Me._ComboSlave_4)
        Me.Controls.Add(Me._ComboSlave_3)
        Me.Controls.Add(Me._ComboSlave_2)
        Me.Controls.Add(Me._ComboSlave_1)
        Me.Controls.Add(Me._ComboSlave_0)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._txtScanNo_15)
        Me.Controls.Add(Me._txtScanNo_14)
        Me.Controls.Add(Me._txtScanNo_13)
        Me.Controls.Add(Me._txtScanNo_12)
        Me.Controls.Add(Me._txtScanNo_11)
        Me.Controls.Add(Me._txtScanNo_10)
        Me.Controls.Add(Me._txtScanNo_9)
        Me.Controls.Add(Me._txtScanNo_8)
        Me.Controls.Add(Me._txtScanNo_7)
        Me.Controls.Add(Me._txtScanNo_6)
        Me.Controls.Add(Me._txtScanNo_5)
        Me.Controls.Add(Me._txtScanNo_4)
        Me.Controls.Add(Me._txtScanNo_3)
        Me.Controls.Add(Me._txtScanNo_2)
        Me.Controls.Add(Me._txtScanNo_1)
        Me.Controls.Add(Me._txtScanNo_0)
        Me.Controls.Add(Me._txtScanTime_15)
        Me.Controls.Add(Me._txtScanTime_14)
        Me.Controls.Add(Me._txtScanTime_13)
        Me.Controls.Add(Me._txtScanTime_12)
        Me.Controls.Add(Me._txtScanTime_11)
        Me.Controls.Add(Me._txtScanTime_10)
        Me.Controls.Add(Me._txtScanTime_9)
        Me.Controls.Add(Me._txtScanTime_8)
        Me.Controls.Add(Me._txtScanTime_7)
        Me.Controls.Add(Me._txtScanTime_6)
        Me.Controls.Add(Me._txtScanTime_5)
        Me.Controls.Add(Me._txtScanTime_4)
        Me.Controls.Add(Me._txtScanTime_3)
        Me.Controls.Add(Me._txtScanTime_2)
        Me.Controls.Add(Me._txtScanTime_1)
        Me.Controls.Add(Me._txtScanTime_0)
        Me.Controls.Add(Me._txtAddr_0)
        Me.Controls.Add(Me._txtAddr_1)
        Me.Controls.Add(Me._txtAddr_2)
        Me.Controls.Add(Me._txtAddr_3)
        Me.Controls.Add(Me._txtAddr_4)
        Me.Controls.Add(Me._txtAddr_5)
        Me.Controls.Add(Me._txtAddr_6)
        Me.Controls.Add(Me._txtAddr_7)
        Me.Controls.Add(Me._txtAddr_8)
        Me.Controls.Add(Me._txtAddr_9)
        Me.Controls.Add(Me._txtAddr_10)
        Me.Controls.Add(Me._txtAddr_11)
        Me.Controls.Add(Me._txtAddr_12)
        Me.Controls.Add(Me._txtAddr_13)
        Me.Controls.Add(Me._txtAddr_14)
        Me.Controls.Add(Me._txtAddr_15)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me._Label6_15)
        Me.Controls.Add(Me._Label6_14)
        Me.Controls.Add(Me._Label6_13)
        Me.Controls.Add(Me._Label6_12)
        Me.Controls.Add(Me._Label6_11)
        Me.Controls.Add(Me._Label6_10)
        Me.Controls.Add(Me._Label6_9)
        Me.Controls.Add(Me._Label6_8)
        Me.Controls.Add(Me._Label6_7)
        Me.Controls.Add(Me._Label6_6)
        Me.Controls.Add(Me._Label6_5)
        Me.Controls.Add(Me._Label6_4)
        Me.Controls.Add(Me._Label6_3)
        Me.Controls.Add(Me._Label6_2)
        Me.Controls.Add(Me._Label6_1)
        Me.Controls.Add(Me._Label6_0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 524)
        Me.Name = "SlaveInfoForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "从设备基本信息"
        CType(Me.ComboCommType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboSlave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScanNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScanTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
