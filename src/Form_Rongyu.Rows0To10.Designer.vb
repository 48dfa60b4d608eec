Option Strict Off
Option Explicit On
Imports UpdtValues
Partial Friend Class Form_Rongyu
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' This region is maintained by the Windows Forms Designer, so hand edits here can be
    ''' overwritten the next time the form is saved in the designer. Fields that end in the same
    ''' number make up one redundancy channel's row. The numbers run from 0 to 10 for the eleven
    ''' channels and are declared here from the highest down.
    ''' </summary>
    Public WithEvents _txt_switchTime_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each channel has two combo boxes, S and Z, for its dead condition and two for its alive
    ''' condition. A channel row is complete only with all four plus its enabled box.
    ''' </summary>
    Public WithEvents _cb_deadZ_10 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_10 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_10 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_10 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_10 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The address, switch time and maximum error are plain text boxes. The operator can type
    ''' anything, including an empty string, and nothing in this declaration limits the value or its
    ''' range.
    ''' </summary>
    Public WithEvents _txt_rongyuAddr_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_9 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_9 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_9 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_9 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_9 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_9 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_8 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_8 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_8 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_8 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_8 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_8 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_7 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_7 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_7 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_7 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_7 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_7 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_6 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_6 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_6 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_6 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_6 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_6 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_6 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_6 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_5 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_5 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_5 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_5 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_5 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_5 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_5 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_5 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_4 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_4 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_4 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_4 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_3 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_3 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_2 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_2 As System.Windows.Forms.ComboBox
    Public WithEvents _txt_rongyuAddr_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_1 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveS_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_enabled_1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Channel 0 is the first row. Code that walks the channels by suffix starts here and ends at
    ''' suffix 10.
    ''' </summary>
    Public WithEvents _txt_rongyuAddr_0 As System.Windows.Forms.TextBox
    Public WithEvents _txt_switchTime_0 As System.Windows.Forms.TextBox
    Public WithEvents _txt_maxError_0 As System.Windows.Forms.TextBox
    Public WithEvents _cb_deadZ_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_deadS_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cb_aliveZ_0 As System.Windows.Forms.ComboBox
#End Region
End Class
