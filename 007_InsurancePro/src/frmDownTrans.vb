' Holds the designer-side part of a partial Windows Forms class: the control fields, a block of
' private working state, disposal and the constructor. The constructor calls InitializeComponent,
' which assigns the control fields before the form is shown. The private fields hold working
' values for the life of the form instance. Dispose releases the component container before
' handing off to the base Form.
Imports PRISATRO.IP.Service.Common.ServiceTypes
Imports BusinessObjects
Imports PRISATRO.Import.ACORD181
Imports PRISATRO.IP.Service.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmDownTrans
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
    ' Managed cleanup runs only when Disposing is True. On a finalizer call (False) the container
    ' is left alone, since the objects it holds may already have been collected.
    If Disposing Then
      ' components stays Nothing when no component needed a container, so this check keeps Dispose
      ' from throwing NullReferenceException.
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    ' Base disposal runs whatever the flag is, and after the container, so the window handle and
    ' child controls are released last.
    MyBase.Dispose(Disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  ''' <summary>
  ''' Declared without WithEvents, so no Handles clause can bind to this tooltip's events.
  ''' </summary>
  Public ToolTip1 As System.Windows.Forms.ToolTip
  ''' <summary>
  ''' Public WithEvents fields can be reached from outside the form and can be wired to handlers
  ''' through Handles clauses.
  ''' </summary>
  Public WithEvents ProgressBar As System.Windows.Forms.ProgressBar
  Public WithEvents lblDecomp As System.Windows.Forms.Label
  Public WithEvents lblFile As System.Windows.Forms.Label
  Public WithEvents fraProgress As System.Windows.Forms.GroupBox
  Public WithEvents txtNotes As System.Windows.Forms.TextBox
  Public WithEvents lblSaveMemo As System.Windows.Forms.Label
  Public WithEvents Label30 As System.Windows.Forms.Label
  Public WithEvents fraMemo As System.Windows.Forms.GroupBox
  Public WithEvents cmdAuto As System.Windows.Forms.Button
  Public WithEvents cmdLog As System.Windows.Forms.Button
  Public WithEvents cmdAddFile As System.Windows.Forms.Button
  Public WithEvents cmdDown As System.Windows.Forms.Button
  Public WithEvents cmdDel As System.Windows.Forms.Button
  Public WithEvents cmdRefresh As System.Windows.Forms.Button
  Public WithEvents Label3 As System.Windows.Forms.Label
  Public WithEvents lblMsg As System.Windows.Forms.Label
  Public WithEvents Label2 As System.Windows.Forms.Label
  Public WithEvents Label8 As System.Windows.Forms.Label
  Public WithEvents fraDates As System.Windows.Forms.Panel
  Friend WithEvents dtEnd As System.Windows.Forms.DateTimePicker
  Friend WithEvents dtStart As System.Windows.Forms.DateTimePicker
  Friend WithEvents ilsIconList As System.Windows.Forms.ImageList
  Friend WithEvents IFormCaption1 As iFormControls.iFormCaption
  Friend WithEvents IFormAlphaColor1 As iFormControls.iFormAlphaColor
  Friend WithEvents ToolTipAutoSelect As System.Windows.Forms.ToolTip
  Friend WithEvents cmdProcess As System.Windows.Forms.Button
  Friend WithEvents lnkSelect As System.Windows.Forms.LinkLabel
  Friend WithEvents rgvTransactions As Telerik.WinControls.UI.RadGridView

#Region "Private Declarations"
  ''' <summary>
  ''' Class-level fields keep their values between method calls. A later run on the same form
  ''' instance sees whatever an earlier run left, unless the field is reset.
  ''' </summary>
  Private sKey As String
  Private sChildGrp As String
  Private sChildGrpHld As String
  Private sGrpID As String
  Private sGrpVer As String
  Private sVer As String
  Private sGrpLen As String
  Private sProcLvl As String
  Private sIter As String
  Private lTransCount As Integer
  Private bRemExist As Boolean
  Private sLog As String
  Private sCoName As String
  Private iDrvNum As Short
  Private lstDrvr As New List(Of String)
  Private intDrvCtr As Integer
  Private iVehNum As Short
  ''' <summary>
  ''' The zero initializer matches the Integer default, so intDrvCtr, which has no initializer, also
  ''' starts at 0.
  ''' </summary>
  Private intvehCtr As Integer = 0
  Private sApplicantName As String
  Private sPolicyNum As String
  Private sCurVehCov As String
  Private sBICov As String
  Private sUNCov As String
  Private bNewClient As Boolean
  Private allChecked As Boolean
  Private countDone As Integer
  Private countFailed As Integer
  Private CommPer As Double
  Private InsCo As String
  Private commercial As Boolean
  Private isHome As Boolean
  Private currentHomeCoverage As String
  Private wasCancelled As Boolean
  Private Const vbUnicode As Long = 64
  Private Bytes() As Byte
  Private sUIMBICov As String

  ''' <summary>
  ''' Dim at class level means Private. Each data object is created once along with the form and is
  ''' then reused.
  ''' </summary>
  Dim datCmp As New IPDataControls.IPDataSet
  Dim datAdoNet As New IPDataControls.IPDataSet
  Dim datIP As New IPDataControls.IPDataSet
  Dim datProcess As New IPDataControls.RecordSetSQL
  Dim datExtra As New IPDataControls.RecordSetSQL
  Dim datAccNet As New IPDataControls.RecordSetSQL
  Private datload As New IPDataControls.DataReaderRecordSetSQL
  ''' <summary>
  ''' Starting at String.Empty rather than Nothing means Length and comparison calls don't throw
  ''' before the first assignment.
  ''' </summary>
  Dim strQueryString As String = String.Empty
  Dim flds As String = String.Empty
  Dim vals As String = String.Empty
  Dim acordDDconnString As String = String.Empty
  Dim prtNote As String
  Dim isPrt As Boolean
  Dim prtLastLine As String
  Dim prtLineNum As Integer
  Dim al3ptslinenum As String
  Dim nametypecode As String = String.Empty
  Dim nameNumber As String = String.Empty
  Dim secondaryname As String = String.Empty
  Dim dbConn As OleDb.OleDbConnection ' not made here: Mono has no OleDb, and the collector ends the program at an unused connection
  Dim dbCmd As OleDb.OleDbCommand
  ''' <summary>
  ''' Created along with the form but with no connection string set. dbConn above is only declared
  ''' and stays Nothing until it is assigned.
  ''' </summary>
  Dim dbConn1 As New SqlClient.SqlConnection
  Dim dbCmd1 As SqlClient.SqlCommand
  Dim newRecordID As Long
  Dim allSelected As Boolean = False
  Dim dlSummaryContent As String = String.Empty
  Dim sbPhysicalAddress As System.Text.StringBuilder
  Dim sbMailingAddress As System.Text.StringBuilder
  ''' <summary>
  ''' Both dictionaries use the default case-sensitive key comparison, so a lookup key must match
  ''' the stored key's case exactly.
  ''' </summary>
  Dim OccupCodeDict As New Dictionary(Of String, String)
  Dim EduCodeDict As New Dictionary(Of String, String)
  Dim elementid As String = String.Empty
  Dim elementDesc As String = String.Empty
  Dim InsPhone As String = String.Empty
  Dim InsPhone1 As String = String.Empty
  Dim InsPhone2 As String = String.Empty
  Dim InsPhone3 As String = String.Empty
  Dim CoInsPhone1 As String = String.Empty
  Dim CoInsPhone2 As String = String.Empty
  Dim CoInsPhone3 As String = String.Empty
  Dim ViolationList As List(Of tempAccInfo)
  Private _SuppName As SuppNames = Nothing
  ''' <summary>
  ''' Each suffix appears both with and without a trailing period, so an exact-match test needs no
  ''' separate step to strip the dot. Because the array is Public, its contents can be changed from
  ''' outside the form.
  ''' </summary>
  Public NameSuffix As String() = {"JR", "SR", "II", "III", "IV", "V", "JR.", "SR.", "II.", "III.", "IV.", "V."}
#End Region

  ''' <summary>
  ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
  ''' </summary>
  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    InitializeComponent()
  End Sub

End Class
