Partial Class Form_SM
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents _txt_sm_127 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_126 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_125 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_124 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_123 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_122 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_121 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_120 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_119 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_118 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_117 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_116 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_115 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_114 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_113 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_112 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_111 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_110 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_109 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_108 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_107 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_106 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_105 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_104 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_103 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_102 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_101 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_100 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_99 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_98 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_97 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_96 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_95 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_94 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_93 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_92 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_91 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_90 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_89 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_88 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_87 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_86 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_85 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_84 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_83 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_82 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_81 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_80 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_79 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_78 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_77 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_76 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_75 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_74 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_73 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_72 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_71 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_70 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_69 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_68 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_67 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_66 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_65 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_64 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_63 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_62 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_61 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_60 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_59 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_58 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_57 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_56 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_55 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_54 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_53 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_52 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_51 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_50 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_49 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_48 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_47 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_46 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_45 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_44 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_43 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_42 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_41 As System.Windows.Forms.TextBox
    Public WithEvents _txt_sm_40 As System.Windows.Forms.TextBox

End Class
