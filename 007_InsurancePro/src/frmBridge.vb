' Declares the controls and private state of a Windows Forms window that runs inside the main MDI
' window, along with its designer-generated constructor and disposal. The public WithEvents fields
' are the form's controls, including panels, a Telerik grid, buttons, combo boxes, text boxes and
' date pickers. The private fields hold flags, the current bridge source, two fixed positions, a
' panel list and several IPDataSet instances created once per form. Construction runs the base
' constructor, then the field initializers, then InitializeComponent, and only after that attaches
' the form to frmMain and shows that parent. Dispose releases the components container only when
' disposal is explicit.
Option Strict Off
Option Explicit On
Imports System
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports Newtonsoft
Imports InsurancePro.IPDataControls
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports BusinessObjects
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmBridge
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ToolTip1 is not declared WithEvents, so no Handles clause can bind to its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Declaring a field WithEvents lets Handles clauses bind to it. Assigning a new control to the
    ''' field moves those handlers onto the new control.
    ''' </summary>
    Public WithEvents bar As System.Windows.Forms.ProgressBar
    Public WithEvents cboPolicyStatus As System.Windows.Forms.ComboBox
    Public WithEvents btnCommit As System.Windows.Forms.Button
    Public WithEvents txtPolNum As System.Windows.Forms.TextBox
    Public WithEvents cboLoc As System.Windows.Forms.ComboBox
    Public WithEvents cboReference As System.Windows.Forms.ComboBox
    Public WithEvents cboCov As System.Windows.Forms.ComboBox
    Public WithEvents txtAFee As System.Windows.Forms.TextBox
    Public WithEvents cboAgent As System.Windows.Forms.ComboBox
    Public WithEvents cboCompany As System.Windows.Forms.ComboBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblUploadVerifyInformation As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents lblCo As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents btnBridgeFromRater As System.Windows.Forms.Button
    Public WithEvents btnSaveBridgeDataPath As System.Windows.Forms.Button
    Public WithEvents txtBridgePath As System.Windows.Forms.TextBox
    Public WithEvents lblRatePath As System.Windows.Forms.Label
    Public WithEvents lblRateNote As System.Windows.Forms.Label
    Public WithEvents txtFName As System.Windows.Forms.TextBox
    Public WithEvents txtPolicy As System.Windows.Forms.TextBox
    Public WithEvents chkDates As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lblMessage As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents pnlMain As System.Windows.Forms.Panel
    Public WithEvents lblEmailRequired As System.Windows.Forms.Label
    Public WithEvents txtEndDate As System.Windows.Forms.DateTimePicker
    Public WithEvents txtStartDate As System.Windows.Forms.DateTimePicker
    Public WithEvents btnFind As System.Windows.Forms.Button
    Public WithEvents btnUpload As System.Windows.Forms.Button
    Public WithEvents btnDelete As System.Windows.Forms.Button
    Public WithEvents cxtMenu As System.Windows.Forms.ContextMenuStrip
    Public WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents DeselectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents pnlLoadFromFile As System.Windows.Forms.Panel
    Public WithEvents lblSelectSourceLFF As System.Windows.Forms.Label
    Public WithEvents cboSourceSelect As System.Windows.Forms.ComboBox
    Public WithEvents btnOKLFF As System.Windows.Forms.Button
    Public WithEvents btnCancelLFF As System.Windows.Forms.Button
    Public WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Public WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents FSCBridgeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents AccuAutoBridgeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents EZLynxBridgeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents BridgeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents LoadFromFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents rgvPendingBridges As Telerik.WinControls.UI.RadGridView
    Public WithEvents btnRaterDone As System.Windows.Forms.Button
    Public WithEvents pnlRaterConfig As System.Windows.Forms.Panel
    Public WithEvents pnlUpload As System.Windows.Forms.Panel
    Public WithEvents pnlProcessing As System.Windows.Forms.Panel
    Public WithEvents picProcessing As System.Windows.Forms.PictureBox
    Public WithEvents lblProcessing As System.Windows.Forms.Label
    Public WithEvents chkOverwrite As System.Windows.Forms.CheckBox
    Public WithEvents lblGridColorLegend As System.Windows.Forms.Label
    Public WithEvents lblGridLegendLabel As System.Windows.Forms.Label
    Public WithEvents btnSelectPath As System.Windows.Forms.Button
    Public WithEvents txtMonPayAmt As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents txtPremium As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtDownPay As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents txtPolicyType As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents lblEmailReq As System.Windows.Forms.Label
    Public WithEvents lblRequiredFields As System.Windows.Forms.Label

    ''' <summary>
    ''' In a class, Dim makes these fields Private. The Boolean flags start False and myState starts
    ''' as Nothing until code assigns them.
    ''' </summary>
    Dim loadingThisForm As Boolean
    Dim myState As String
    Dim continueToNextBridge As Boolean
    Dim cancelCommitNow As Boolean 'Boolean for cancel pressed in frmTaskBar while comiting from bridge.
    ''' <summary>
    ''' VelsaRio is the source in effect until another source is assigned.
    ''' </summary>
    Private bridgeSource As eBridgeSource = eBridgeSource.VelsaRio

    ''' <summary>
    ''' The origin point is paired with a point at 5000,5000, which lies far outside the visible
    ''' area of an ordinary form.
    ''' </summary>
    Private m_LocationShow As New System.Drawing.Point(0, 0)
    Private m_LocationHide As New System.Drawing.Point(5000, 5000)
    ''' <summary>
    ''' The list starts empty for each form instance. Nothing in this part adds panels to it.
    ''' </summary>
    Private Panels As New System.Collections.Generic.List(Of Panel)
    ''' <summary>
    ''' Each form instance creates its own IPDataSet objects, so two open copies of this form do not
    ''' share data sets.
    ''' </summary>
    Dim datClient As New InsurancePro.IPDataControls.IPDataSet

    'For fetching data when saving bridge data manually.
    Dim datOther As New InsurancePro.IPDataControls.IPDataSet
    ''' <summary>
    ''' datSave and datBridgeLoad are further independent data sets, created along with the form
    ''' before InitializeComponent runs.
    ''' </summary>
    Dim datSave As New InsurancePro.IPDataControls.IPDataSet
    Dim datBridgeLoad As New InsurancePro.IPDataControls.IPDataSet

    ''' <summary>
    ''' The font is built once per form instance with 10-point Arial instead of being created at
    ''' each use.
    ''' </summary>
    Dim fontForGrid As New Font("Arial", 10)

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' In Visual Basic, instance field initializers run right after this base call, so every
        ' data set, list and font above exists before InitializeComponent runs.
        MyBase.New()
        InitializeComponent()
        ' The form must be attached only after its controls exist. Through My.Forms, frmMain
        ' refers to that form's default instance and creates it on first access. WinForms throws
        ' an ArgumentException if the parent is not an MDI container.
        MdiParent = My.Forms.frmMain
        ' Showing the parent ensures this child has a visible container when it is itself shown.
        My.Forms.frmMain.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True when Dispose() is called explicitly and False when the finalizer runs.
        ' Only the explicit path touches the managed components container.
        If Disposing Then
            ' components can be Nothing if the designer created no container, so the check
            ' prevents a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form disposal runs on both paths, whatever the value of Disposing.
        MyBase.Dispose(Disposing)
    End Sub
End Class
