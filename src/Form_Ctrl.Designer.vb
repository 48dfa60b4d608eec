<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form_Ctrl
#Region "Windows Form 设计器生成的代码 "
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

#End Region
End Class
