' Declares the designer-side half of a Windows Forms dialog: a public field for each of its
' buttons, radio buttons, text boxes, labels, combo boxes, group box and tooltip, with a
' constructor and a disposal override. The constructor calls InitializeComponent, and the Dispose
' override releases the components container before the base form cleans up.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class Form_AutoCheck
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' MyBase.New must run before InitializeComponent so the base form exists before its controls
	''' are set up.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Only an explicit Dispose call passes True, so the container is released then and not
		' during finalization.
		If Disposing Then
			' The container stays Nothing unless something was added to it, so it is checked
			' before use.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form is disposed on every call, whatever the value of Disposing.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets handlers in this class attach to these controls through Handles clauses.
	''' </summary>
	Public WithEvents ManualAdjustVF As System.Windows.Forms.Button
	Public WithEvents ManualAdjustMF As System.Windows.Forms.Button
	Public WithEvents WriteTFV As System.Windows.Forms.Button
	Public WithEvents WriteTFM As System.Windows.Forms.Button
	Public WithEvents ManualCheckDQF As System.Windows.Forms.Button
	Public WithEvents ManualCheck10V As System.Windows.Forms.Button
	Public WithEvents ManualCheck20mA As System.Windows.Forms.Button
	Public WithEvents ManualCheck10mA As System.Windows.Forms.Button
	''' <summary>
	''' Radio buttons in the same container clear each other, so only one of this pair can be
	''' checked at a time.
	''' </summary>
	Public WithEvents _AutoManual_1 As System.Windows.Forms.RadioButton
	Public WithEvents _AutoManual_0 As System.Windows.Forms.RadioButton
	Public WithEvents txtIpM As System.Windows.Forms.TextBox
	Public WithEvents txtIpV As System.Windows.Forms.TextBox
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents ManualCheckDQ As System.Windows.Forms.Button
	Public WithEvents DQAutoCheck As System.Windows.Forms.Button
	Public WithEvents ManualCheckV As System.Windows.Forms.Button
	Public WithEvents SetVAutoCheck As System.Windows.Forms.Button
	Public WithEvents ManualAdjustV As System.Windows.Forms.Button
	Public WithEvents AutoAdjustV As System.Windows.Forms.Button
	Public WithEvents Command10 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents ManualCheckM As System.Windows.Forms.Button
	Public WithEvents AutoCheck As System.Windows.Forms.Button
	Public WithEvents ManualAdjustM As System.Windows.Forms.Button
	Public WithEvents _cbAQType_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cbAQType_0 As System.Windows.Forms.ComboBox
#End Region
End Class
