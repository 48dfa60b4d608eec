Option Strict Off
Option Explicit On
Partial Friend Class Form_Rongyu
	Inherits System.Windows.Forms.Form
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
    Public WithEvents bt_selNone As System.Windows.Forms.Button
    Public WithEvents by_selAll As System.Windows.Forms.Button
    Public WithEvents _ch_keepArea0_12 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_0 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_1 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_2 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_3 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_4 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_5 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_6 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_7 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_8 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_9 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_10 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_11 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_13 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_14 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_15 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_16 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_17 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_18 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_19 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_20 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_21 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea0_22 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_0 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_1 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_2 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_3 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_4 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_5 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_6 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_7 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_8 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_9 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_10 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_11 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_12 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_13 As System.Windows.Forms.CheckBox
    Public WithEvents _ch_keepArea1_14 As System.Windows.Forms.CheckBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _txt_rongyuAddr_15 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_15 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_15 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_15 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_15 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_15 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_15 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_15 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_14 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_14 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_14 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_14 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_14 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_14 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_14 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_14 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_13 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_13 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_13 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_13 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_13 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_13 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_13 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_13 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_12 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_12 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_12 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_12 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_12 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_12 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_12 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_12 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_11 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_11 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_11 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_11 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_11 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_11 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_10 As System.Windows.Forms.TextBox
#End Region
End Class
