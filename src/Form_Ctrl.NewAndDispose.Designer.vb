Partial Class Form_Ctrl
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码 "

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Windows 窗体设计器要求该调用。
        InitializeComponent()
    End Sub

    'Form 重写 Dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents _ck_zigbee_4 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_zigbee_3 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_zigbee_2 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_zigbee_1 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_zigbee_0 As System.Windows.Forms.CheckBox
    Public WithEvents cb_Run As System.Windows.Forms.ComboBox
    Public WithEvents cb_sm As System.Windows.Forms.ComboBox
    Public WithEvents cb_fbdLock As System.Windows.Forms.ComboBox
    Public WithEvents cb_runType As System.Windows.Forms.ComboBox
    Public WithEvents cb_DQAQ As System.Windows.Forms.ComboBox
    Public WithEvents cb_resendEnabled As System.Windows.Forms.ComboBox
    Public WithEvents cb_AQOut As System.Windows.Forms.ComboBox
    Public WithEvents cb_bandWidth As System.Windows.Forms.ComboBox
    Public WithEvents cb_workType As System.Windows.Forms.ComboBox
    Public WithEvents cb_writeFBD As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents _Label42_0 As System.Windows.Forms.Label
    Public WithEvents _Frame6_0 As System.Windows.Forms.GroupBox
    Public WithEvents _txt_freeze_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt_freeze_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt_freeze_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt_freeze_0 As System.Windows.Forms.TextBox
    Public WithEvents _Label12_5 As System.Windows.Forms.Label
    Public WithEvents _Label12_4 As System.Windows.Forms.Label
    Public WithEvents _Label12_3 As System.Windows.Forms.Label
    Public WithEvents _Label12_2 As System.Windows.Forms.Label
    Public WithEvents _Label12_1 As System.Windows.Forms.Label
    Public WithEvents _Frame6_2 As System.Windows.Forms.GroupBox
    Public WithEvents txt_outFre As System.Windows.Forms.TextBox
    Public WithEvents txt_ryMaxError As System.Windows.Forms.TextBox
    Public WithEvents txt_clockSync As System.Windows.Forms.TextBox
    Public WithEvents txt_ryDataSync As System.Windows.Forms.TextBox
    Public WithEvents txt_errorCheck As System.Windows.Forms.TextBox
    Public WithEvents txt_rySlave As System.Windows.Forms.TextBox
    Public WithEvents txt_ryDataSend As System.Windows.Forms.TextBox
    Public WithEvents txt_netOverTime As System.Windows.Forms.TextBox
    Public WithEvents txt_netRMinTime As System.Windows.Forms.TextBox
    Public WithEvents txt_netWMinTime As System.Windows.Forms.TextBox
    Public WithEvents txt_netWrongTime As System.Windows.Forms.TextBox
    Public WithEvents txt_resendKeepTime As System.Windows.Forms.TextBox
    Public WithEvents txt_resendFreshTime As System.Windows.Forms.TextBox
    Public WithEvents txt_PS As System.Windows.Forms.TextBox
    Public WithEvents txt_delayTime As System.Windows.Forms.TextBox
    Public WithEvents txt_WPC As System.Windows.Forms.TextBox
    Public WithEvents txt_fbdCount As System.Windows.Forms.TextBox
    Public WithEvents txt_QAQ As System.Windows.Forms.TextBox
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents label100 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _Frame6_1 As System.Windows.Forms.GroupBox
    Public WithEvents txt_fbdCheck As System.Windows.Forms.TextBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents bt_writeCtrl As System.Windows.Forms.Button
    Public WithEvents bt_readCtrl As System.Windows.Forms.Button
    Public WithEvents _ck_dq_15 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_di_15 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_aq_15 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_ai_15 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_dq_14 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_di_14 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_aq_14 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_ai_14 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_dq_13 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_di_13 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_aq_13 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_ai_13 As System.Windows.Forms.CheckBox
    Public WithEvents _ck_dq_12 As System.Windows.Forms.CheckBox
#End Region 
End Class
