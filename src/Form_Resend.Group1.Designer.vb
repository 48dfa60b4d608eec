Partial Friend Class Form_Resend
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents _cb_infS_1 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_portS_1 As System.Windows.Forms.TextBox
    Public WithEvents _cb_protocolD_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_infD_1 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_portD_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_serialD_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_ipD0_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_ipD1_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_ipD2_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_ipD3_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_serialS_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_ipS3_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_ipS2_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_ipS1_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_ipS0_1 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label6_1 As System.Windows.Forms.Label
    Public WithEvents _Label8_1 As System.Windows.Forms.Label
    Public WithEvents _Frame_1 As System.Windows.Forms.GroupBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Frame As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents cb_infD As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cb_infS As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cb_protocolD As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cb_protocolS As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents txt_ipD0 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_ipD1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_ipD2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_ipD3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_ipS0 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_ipS1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_ipS2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_ipS3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_portD As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_portS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_serialD As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_serialS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region
End Class
