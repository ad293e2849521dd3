' Declares the designer fields of a daily report form that shows results in six Telerik
' RadGridView grids: payments, new policies, renewals, cancellations, expirations and withdrawals.
' Each grid is matched by name with a lblTab_ label and a not-found label. Two DateTimePicker
' fields and the previous/next date labels frame the reporting date range. The new-policy and
' renewal group boxes each carry location, type and sort combo boxes plus policy, fee and
' commission text boxes. Controls are Friend WithEvents so handler methods of this partial class
' can attach to them through Handles clauses, and four private fields at the end hold form-level
' state.
Imports System.Windows.Forms.DataGridView
Imports Telerik.WinControls.UI
Imports BrightIdeasSoftware
Imports Microsoft.Reporting.WinForms
Imports AcculynkObjects
Imports Newtonsoft.Json
Imports PRISATRO.Insurance.AU
Imports Telerik.WinControls.UI.Export
Imports System.Drawing.Printing
Imports AcuOpen220.Core
Imports BLCommon=PRISATRO.IP.Service.BL.Common
Imports PRISATRO.IP.Service.Common.BE

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmDailyReport
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Public access lets code outside the form reach this ToolTip directly, unlike the Friend
	''' control fields below.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' A VB6 compatibility binding collection, declared without WithEvents, so no Handles clause
	''' can attach to it; it holds no bindings until code adds them.
	''' </summary>
	Private ADOBind_datQuery As Microsoft.VisualBasic.Compatibility.VB6.MBindingCollection
    ''' <summary>
    ''' Filter and total controls for the new-policy section: location, type and sort choices beside
    ''' policy, fee and commission boxes.
    ''' </summary>
    Friend WithEvents cboLocNew As System.Windows.Forms.ComboBox
    Friend WithEvents txtComm As System.Windows.Forms.TextBox
    Friend WithEvents txtFee As System.Windows.Forms.TextBox
    Friend WithEvents txtPolicies As System.Windows.Forms.TextBox
    Friend WithEvents cboSort As System.Windows.Forms.ComboBox
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents _lblLoc_0 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents fraTrans_NewPolicies As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Renewal counterparts of the new-policy controls above, using Ren-prefixed names in place of
    ''' the plain ones; a change to one set usually needs the same change in the other.
    ''' </summary>
    Friend WithEvents cboLocRen As System.Windows.Forms.ComboBox
    Friend WithEvents cboRenType As System.Windows.Forms.ComboBox
    Friend WithEvents cboRenSort As System.Windows.Forms.ComboBox
    Friend WithEvents txtRenPol As System.Windows.Forms.TextBox
    Friend WithEvents txtRenFee As System.Windows.Forms.TextBox
    Friend WithEvents txtRenCom As System.Windows.Forms.TextBox
    Friend WithEvents _lblLoc_1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents fraTrans_Renewals As System.Windows.Forms.GroupBox
    Friend WithEvents lblNext As System.Windows.Forms.Label
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents lblFind As System.Windows.Forms.Label
    Friend WithEvents lblPrint As System.Windows.Forms.Label
    Friend WithEvents Line5 As System.Windows.Forms.Label
    Friend WithEvents Line6 As System.Windows.Forms.Label
    Friend WithEvents Line7 As System.Windows.Forms.Label
    Friend WithEvents Line8 As System.Windows.Forms.Label
    Friend WithEvents Line9 As System.Windows.Forms.Label
    Friend WithEvents Line10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblTab_Renewals As System.Windows.Forms.Label
    Friend WithEvents lblTab_Cancellations As System.Windows.Forms.Label
    Friend WithEvents lblTab_Expirations As System.Windows.Forms.Label
    Friend WithEvents lblTab_Payments As System.Windows.Forms.Label
    Friend WithEvents lblNextDate As System.Windows.Forms.Label
    Friend WithEvents lblPrevDate As System.Windows.Forms.Label
    Friend WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents lblTab_Withdrawals As System.Windows.Forms.Label
    Friend WithEvents lblTab_NewPolicies As System.Windows.Forms.Label
    Friend WithEvents Frame As System.Windows.Forms.Panel
    ''' <summary>
    ''' VB6 compatibility control arrays group indexed member controls, so one handler serves every
    ''' member and the array's GetIndex tells which member raised the event.
    ''' </summary>
    Friend WithEvents lblLoc As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblTab As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents optDaily As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    ''' <summary>
    ''' Despite the txt prefix these are DateTimePickers, so their Value is a DateTime rather than
    ''' text; txtDate and txtTill bound the report range by name.
    ''' </summary>
    Friend WithEvents txtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtTill As System.Windows.Forms.DateTimePicker
    Friend WithEvents IFormAlphaColor1 As iFormControls.iFormAlphaColor
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' One grid per transaction kind; its not-found label and lblTab_ label carry the same kind in
    ''' their names.
    ''' </summary>
    Friend WithEvents rgvPayments As Telerik.WinControls.UI.RadGridView
    Friend WithEvents rgvNewPolicies As Telerik.WinControls.UI.RadGridView
    Friend WithEvents rgvRenewals As Telerik.WinControls.UI.RadGridView
    Friend WithEvents rgvCancellations As Telerik.WinControls.UI.RadGridView
    Friend WithEvents rgvExpirations As Telerik.WinControls.UI.RadGridView
    Friend WithEvents rgvWithdrawals As Telerik.WinControls.UI.RadGridView
    Friend WithEvents lblNewPoliciesNoPoliciesFound As System.Windows.Forms.Label
    Friend WithEvents lblRenewalsNoPoliciesFound As System.Windows.Forms.Label
    Friend WithEvents lblCancellationsNoPoliciesFound As System.Windows.Forms.Label
    Friend WithEvents lblExpirationsNoPoliciesFound As System.Windows.Forms.Label
    Friend WithEvents lblWithdrawalsNoWithdrawalsFound As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TitleBar1 As InsurancePro.TitleBar
    ''' <summary>
    ''' Payment total boxes: four names end in C beside four unsuffixed ones. The C names do not
    ''' always repeat their counterpart's spelling, as txtCCtoCompC and txtCreditToComp show, so
    ''' search for both spellings when changing one.
    ''' </summary>
    Friend WithEvents txtTotalOtherC As System.Windows.Forms.TextBox
    Friend WithEvents txtCCtoCompC As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalOther As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtCreditToComp As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtChecktoCompany As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblPaymentsNoPaymentsFound As System.Windows.Forms.Label
    Friend WithEvents txtChkToCompC As System.Windows.Forms.TextBox
    Friend WithEvents txtEFTC As System.Windows.Forms.TextBox
    Friend WithEvents txtEFT As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Starts False, since a Boolean field takes its default until code assigns it.
    ''' </summary>
    Private m_findFlag As Boolean
    ''' <summary>
    ''' Starts as Nothing, not an empty string, so any read before the first assignment must allow
    ''' for Nothing.
    ''' </summary>
    Private m_curQuery As String
    ''' <summary>
    ''' Dim at class level declares a Private field, and like the bank accounts field below it stays
    ''' Nothing until assigned.
    ''' </summary>
    Dim htmlView As HtmlViewDefinition
    Private _BankAccounts As BankAccounts

End Class
