' Declares the designer-side fields of a Windows Forms form: text boxes, labels, picture boxes, a
' panel, a group box, a payments grid with four text-box column fields, a menu strip, a date
' picker and two VB6-compatibility control arrays, plus private form state. Option Strict Off lets
' the rest of this partial class use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmWriteCheck
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets handlers attach to these fields through Handles clauses, and assigning a
	''' different control to a field moves those handlers to the new control.
	''' </summary>
	Friend WithEvents txtSetWordAmountLeft As System.Windows.Forms.TextBox
	Friend WithEvents txtSetMemoTop As System.Windows.Forms.TextBox
	Friend WithEvents txtSetMemoLeft As System.Windows.Forms.TextBox
	Friend WithEvents Picture6 As System.Windows.Forms.PictureBox
	Friend WithEvents lblCloseA As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents lblDetail As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	''' <summary>
	''' Shape1, Shape2, Line2 and Line3 are ordinary Label controls, so only Label members are
	''' available on them.
	''' </summary>
	Friend WithEvents Shape1 As System.Windows.Forms.Label
	Friend WithEvents Shape2 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Line2 As System.Windows.Forms.Label
	Friend WithEvents Line3 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Frame As System.Windows.Forms.Panel
	Friend WithEvents picSign As System.Windows.Forms.PictureBox
	''' <summary>
	''' Compatibility arrays group several controls under one name by index, so a single handler
	''' serves every element and finds which one fired through GetIndex on the sender.
	''' </summary>
	Friend WithEvents lblAgency As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents optFeed As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Friend WithEvents mnuMain As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Friend WithEvents txtStartDate As System.Windows.Forms.DateTimePicker
	Friend WithEvents txtCo As System.Windows.Forms.Label
	Friend WithEvents txtPolicy As System.Windows.Forms.Label
	Friend WithEvents cboClientG As System.Windows.Forms.TextBox
	Friend WithEvents grpPayments As System.Windows.Forms.GroupBox
	Friend WithEvents dgvPayments As System.Windows.Forms.DataGridView
	Friend WithEvents PaymentID As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents PaymentAmount As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents PaymentDate As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents PaymentPayer As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes these three flags Private, and each new form instance starts with
    ''' them False.
    ''' </summary>
    Dim editMode As Boolean
    Dim edited As Boolean
    Dim fail As Boolean

    ''' <summary>
    ''' These reference fields stay Nothing until assigned, so any code reading their members must
    ''' run only after they are set.
    ''' </summary>
    Private myPayName As String

    Private _BankAccounts As BankAccounts

    Private _WritingPaymentCheck As Boolean

    Private _Client As PolicyHolder

    Private _Check As Check

End Class
