Friend Partial Class Form_Resend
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
	Public WithEvents bt_resendSlave As System.Windows.Forms.Button
	Public WithEvents cb_resendCount As System.Windows.Forms.ComboBox
	Public WithEvents _txt_serialS_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_serialD_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS0_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS1_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS2_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS3_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD0_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD1_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD2_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD3_19 As System.Windows.Forms.TextBox
	Public WithEvents _txt_portD_19 As System.Windows.Forms.TextBox
	Public WithEvents _cb_infD_19 As System.Windows.Forms.ComboBox
	Public WithEvents _cb_protocolD_19 As System.Windows.Forms.ComboBox
	Public WithEvents _txt_portS_19 As System.Windows.Forms.TextBox
	Public WithEvents _cb_infS_19 As System.Windows.Forms.ComboBox
	Public WithEvents _cb_protocolS_19 As System.Windows.Forms.ComboBox
	Public WithEvents _Label8_19 As System.Windows.Forms.Label
	Public WithEvents _Label6_19 As System.Windows.Forms.Label
	Public WithEvents _Label4_19 As System.Windows.Forms.Label
	Public WithEvents _Label3_19 As System.Windows.Forms.Label
	Public WithEvents _Label2_19 As System.Windows.Forms.Label
	Public WithEvents _Label1_19 As System.Windows.Forms.Label
	Public WithEvents _Frame_19 As System.Windows.Forms.GroupBox
	Public WithEvents _txt_serialS_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_serialD_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS0_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS1_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS2_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS3_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD0_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD1_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD2_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD3_18 As System.Windows.Forms.TextBox
	Public WithEvents _txt_portD_18 As System.Windows.Forms.TextBox
	Public WithEvents _cb_infD_18 As System.Windows.Forms.ComboBox
	Public WithEvents _cb_protocolD_18 As System.Windows.Forms.ComboBox
	Public WithEvents _txt_portS_18 As System.Windows.Forms.TextBox
	Public WithEvents _cb_infS_18 As System.Windows.Forms.ComboBox
	Public WithEvents _cb_protocolS_18 As System.Windows.Forms.ComboBox
	Public WithEvents _Label8_18 As System.Windows.Forms.Label
	Public WithEvents _Label6_18 As System.Windows.Forms.Label
	Public WithEvents _Label4_18 As System.Windows.Forms.Label
	Public WithEvents _Label3_18 As System.Windows.Forms.Label
	Public WithEvents _Label2_18 As System.Windows.Forms.Label
	Public WithEvents _Label1_18 As System.Windows.Forms.Label
	Public WithEvents _Frame_18 As System.Windows.Forms.GroupBox
	Public WithEvents _txt_serialS_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_serialD_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS0_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS1_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS2_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS3_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD0_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD1_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD2_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD3_17 As System.Windows.Forms.TextBox
	Public WithEvents _txt_portD_17 As System.Windows.Forms.TextBox
	Public WithEvents _cb_infD_17 As System.Windows.Forms.ComboBox
	Public WithEvents _cb_protocolD_17 As System.Windows.Forms.ComboBox
	Public WithEvents _txt_portS_17 As System.Windows.Forms.TextBox
	Public WithEvents _cb_infS_17 As System.Windows.Forms.ComboBox
	Public WithEvents _cb_protocolS_17 As System.Windows.Forms.ComboBox
	Public WithEvents _Label8_17 As System.Windows.Forms.Label
	Public WithEvents _Label6_17 As System.Windows.Forms.Label
	Public WithEvents _Label4_17 As System.Windows.Forms.Label
	Public WithEvents _Label3_17 As System.Windows.Forms.Label
	Public WithEvents _Label2_17 As System.Windows.Forms.Label
	Public WithEvents _Label1_17 As System.Windows.Forms.Label
	Public WithEvents _Frame_17 As System.Windows.Forms.GroupBox
	Public WithEvents _txt_serialS_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_serialD_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS0_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS1_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS2_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipS3_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD0_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD1_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD2_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_ipD3_16 As System.Windows.Forms.TextBox
	Public WithEvents _txt_portD_16 As System.Windows.Forms.TextBox
	Public WithEvents _cb_infD_16 As System.Windows.Forms.ComboBox
	Public WithEvents _cb_protocolD_16 As System.Windows.Forms.ComboBox
	Public WithEvents _txt_portS_16 As System.Windows.Forms.TextBox
	Public WithEvents _cb_infS_16 As System.Windows.Forms.ComboBox
	Public WithEvents _cb_protocolS_16 As System.Windows.Forms.ComboBox
#End Region 
End Class
