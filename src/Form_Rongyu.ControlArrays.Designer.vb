Partial Class Form_Rongyu
    Inherits System.Windows.Forms.Form

    Public WithEvents Line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents cb_aliveS As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cb_aliveZ As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cb_deadS As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cb_deadZ As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cb_enabled As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents ch_keepArea0 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents ch_keepArea1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents txt_maxError As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_rongyuAddr As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt_switchTime As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
