' Holds the designer-declared controls and the form-wide state of a payment entry form. The
' Dispose override frees the designer's component container and then hands off to the base form.
' The fields after the controls hold amounts, flags, data objects and the current client and
' payment, and the form's handlers all share them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmPayment
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The component container is freed only on an explicit Dispose call, when Disposing is
        ' True, because on the finalizer path other managed objects may already have been
        ' collected.
        If Disposing Then
            ' The container may never have been created, so it is checked for Nothing before it is
            ' disposed.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs whatever Disposing is, so the form's own window resources are always
        ' released.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtIDCopies As System.Windows.Forms.TextBox
    Public WithEvents chkNext As System.Windows.Forms.CheckBox
    Public WithEvents cmdBreak As System.Windows.Forms.Button
    Public WithEvents _txtBreak_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtBreak_0 As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents _lblBreak_1 As System.Windows.Forms.Label
    Friend WithEvents dtNext As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClientG As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents chkPolPayment As System.Windows.Forms.CheckBox
    Friend WithEvents grpProcessed As System.Windows.Forms.GroupBox
    Friend WithEvents txtAdjustment As System.Windows.Forms.TextBox
    Friend WithEvents lblAdjustmentAmount As System.Windows.Forms.Label
    Friend WithEvents dtpAdjustmentDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAdjustmentDate As System.Windows.Forms.Label
    Friend WithEvents lblAdjustmentBy As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its txt prefix this is a Label, so the adjustment author is shown read-only and
    ''' cannot be typed in.
    ''' </summary>
    Friend WithEvents txtAdjustmentBy As System.Windows.Forms.Label
    Friend WithEvents lnkProcessPayment As System.Windows.Forms.LinkLabel
    Friend WithEvents cboPrintOptions As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents llCompanyWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents cboYOMAgent As System.Windows.Forms.ComboBox
    Friend WithEvents lblYOMAgent As System.Windows.Forms.Label

    '===================================================================================
    '   Class:      Payment
    '   Date:       August 28, 2003
    '===================================================================================

    Const VK_TAB As Short = &H9S
    ''' <summary>
    ''' VK_TAB (9) and VK_SHIFT (16) are Windows virtual-key codes for use with GetKeyState.
    ''' </summary>
    Const VK_SHIFT As Short = &H10S

    ''' <summary>
    ''' GetKeyState sets the high-order bit of its Short result while the key is held, so a negative
    ''' return means the key is down.
    ''' </summary>
    Private Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short
    ''' <summary>
    ''' In VB.NET one As clause applies to every name in the list, so all seven of these variables
    ''' are Double and start at 0.
    ''' </summary>
    Dim amount, total, mon, down, paid, bal, aFee As Double
    Dim inLoad As Boolean ' 'inLoad' behavior:  1 = In Load(True), 0 = Complete Load(False)
    Dim bPayerIsClient As Boolean
    Dim finCo As String
    Dim webSite As String

    Dim aFeeHasChanged As Boolean
    Dim focusToButton As Boolean

    Dim lastValue As Decimal

    Dim Saving As Boolean
    ''' <summary>
    ''' Both flags are Boolean because they share the single As clause, and both start as False.
    ''' </summary>
    Dim coChangedFlag, pleaseLeave As Boolean
    Dim datCInfo As IPDataControls.MyDataReaderSQL

    Dim datSave As IPDataControls.IPDataSet
    Dim FeeMgr As FeeManager

    Dim _NewPayment As Boolean

    Dim _BankAccounts As BankAccounts

    Dim boldspMsg As Boolean

    Dim IsIOU As Boolean
    Dim ChooseClientId As Integer

    Dim _Client As PolicyHolder
    Dim _Payment As Payment

End Class
