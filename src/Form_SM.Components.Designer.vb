Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form_SM
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Fields in this region are written by the Windows Forms designer, which may rewrite the
	''' region when the form is saved, so hand edits here can be lost. The order of these
	''' declarations sets neither layout nor tab order, and it does not set the order in which the
	''' register numbers run.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region 
End Class
