' Declares a Windows Forms dialog with location and general group boxes, a location combo box,
' start and end date pickers, status labels and a button, plus private state for step tracking,
' change flags, an index array and three data readers. Option Strict Off lets the rest of the
' class use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports InsurancePro.IPDataControls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCustom
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The component container is released only on an explicit dispose, not when finalizing.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form always disposes its own window resources, whichever branch ran above.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents lblWait As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents fraGen As System.Windows.Forms.GroupBox
	Public WithEvents cboLoc As System.Windows.Forms.ComboBox
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents lblDone As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents fraLoc As System.Windows.Forms.GroupBox
	Public WithEvents Command3 As System.Windows.Forms.Button
	Friend WithEvents txtEndDate As System.Windows.Forms.DateTimePicker
	Friend WithEvents txtStartDate As System.Windows.Forms.DateTimePicker
#End Region 
	Private currentStep As Short
	Private step1Choice As Short
	Private step2Choice As Short
	Private dragindex As Integer
	Private changed As Boolean
	Private changedList As Boolean
	Private chkInPT As Boolean
	Private chkInA As Boolean
	Private chkInC As Boolean
	Private Pause As Boolean
	''' <summary>
	''' Upper bound 1000 gives 1001 elements, indexes 0 through 1000.
	''' </summary>
	Private ID_LO(1000) As Short
	''' <summary>
	''' Each reader field gets its own instance when the form is constructed, before
	''' InitializeComponent runs.
	''' </summary>
	Private datQuery As New MyDataReaderSQL
	Private datAdo1 As New MyDataReaderSQL
	Private datOther As New MyDataReaderSQL
End Class
