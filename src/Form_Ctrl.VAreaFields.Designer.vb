Option Strict Off
Option Explicit On
Partial Class Form_Ctrl
	Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
	Public WithEvents _txt_VKeepLen_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_8 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepLen_9 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_7 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_8 As System.Windows.Forms.TextBox
	Public WithEvents _txt_VKeepAddr_9 As System.Windows.Forms.TextBox
	Public WithEvents _Label12_0 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Frame2 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Frame6 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label42 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents ck_ai As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents ck_aq As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents ck_di As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents ck_dq As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents ck_zigbee As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents txt_SlaveADQ As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt_VKeepAddr As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt_VKeepLen As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt_freeze As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region
End Class
