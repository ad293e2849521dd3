' Declares the controls and shared state fields of a Windows Forms form, as the designer-generated
' half of a partial class. Controls are Friend WithEvents fields, so handlers elsewhere in the
' class can attach with Handles clauses. The private and public fields at the end carry data
' between that code and outside callers.
Imports System.Threading
Imports System.ComponentModel
Imports System.Collections.ObjectModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEODReconciliation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents, assigning a new control to one of these fields moves any
    ''' Handles-bound handlers to the new instance.
    ''' </summary>
    Friend WithEvents btnNote As Button
    Friend WithEvents btnUploadFile As Button
    Friend WithEvents lblVerifiedStatus As Label
    Friend WithEvents lblCalcIOU As Label
    Friend WithEvents lblCalcUOMe As Label
    Friend WithEvents lblCalcAgencyFee As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents txtCCBatchTotal As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents lblTotCC As Label
    Friend WithEvents btnCCBatch As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents lblTotDeps As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents lblTotEcheck As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblStatus As Label
    ''' <summary>
    ''' Unlike the fields around it, this is not a control but a Telerik grid view template, which
    ''' holds column and layout settings for a grid.
    ''' </summary>
    Friend WithEvents paymentstemplate1 As Telerik.WinControls.UI.GridViewTemplate
    Friend WithEvents lblReportChanged As Label
    Friend WithEvents btnReload As Button
    Friend WithEvents btnPrintDepositSlip As Button
    Friend WithEvents cboDeposits As ComboBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnRemove As Button
    Friend WithEvents txtDiscrepcanyAmt As TextBox
    Friend WithEvents txtDiscprecanyPolNum As TextBox
    Friend WithEvents TxtDiscrepancyMemo As TextBox
    Friend WithEvents btnADD As Button
    Friend WithEvents cboCompanies As ComboBox

    ''' <summary>
    ''' Held as a String, so any arithmetic on it needs a parse first.
    ''' </summary>
    Private agencyfeecount As String

    ''' <summary>
    ''' Typed as Object, so readers must cast or convert it, and it is Nothing until set.
    ''' </summary>
    Public _ReportAgencyID As Object

    ''' <summary>
    ''' As a Date value type this holds Date.MinValue, not Nothing, until assigned.
    ''' </summary>
    Private _paydate As Date
    ''' <summary>
    ''' Both datasets are Nothing until assigned, so reading their tables before that throws a
    ''' NullReferenceException.
    ''' </summary>
    Public _dsP As DataSet
    Public _dsP2 As DataSet

End Class
