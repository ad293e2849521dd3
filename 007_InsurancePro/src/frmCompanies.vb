'********************************************************************************************
'*  Form:   frmCompanies                                                                    *
'********************************************************************************************
'*  Abstract: Insert/Edit Companies                                                         *
'********************************************************************************************
'*  Modification History:                                                                   *
'*    8/15/99  -   1.0 General                                                              *
'********************************************************************************************
Imports InsurancePro.BusValProv

Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports Scanning

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCompanies
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' VB6-compatibility binding collection that links control properties to a data source. It is
    ''' Private, so only this form can add bindings to it.
    ''' </summary>
    Private ADOBind_datOther As Microsoft.VisualBasic.Compatibility.VB6.MBindingCollection
    ''' <summary>
    ''' File-open dialog kept Public, so code outside the form can set its filter or initial folder
    ''' before it is shown.
    ''' </summary>
    Public dlgLogoOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents tabMemo As System.Windows.Forms.TabPage
    Friend WithEvents tabAttachments As System.Windows.Forms.TabPage
    Friend WithEvents dgComm As System.Windows.Forms.DataGridView
    Friend WithEvents dgNAIC As System.Windows.Forms.DataGridView
    Friend WithEvents imgPreview As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Typed dataset that the two table adapters below fill and update. The BindingSources expose
    ''' its tables to bound controls and track the current row.
    ''' </summary>
    Friend WithEvents IpmainDataSet As InsurancePro.ipmainDataSet
    Friend WithEvents CommPerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommPerTableAdapter As InsurancePro.ipmainDataSetTableAdapters.CommPerTableAdapter
    Friend WithEvents NAICcodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NAICcodesTableAdapter As InsurancePro.ipmainDataSetTableAdapters.NAICcodesTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents companyID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnCloseNAIC As System.Windows.Forms.Button
    Friend WithEvents btnDeleteNAIC As Button
    Friend WithEvents btnSaveMemo As Button
    Friend WithEvents btnCancelMemo As Button
    Friend WithEvents colCommissionType As DataGridViewTextBoxColumn
    Friend WithEvents colNew As DataGridViewTextBoxColumn
    Friend WithEvents colRenew As DataGridViewTextBoxColumn
    Friend WithEvents CompanyIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents lnkScan As LinkLabel
    Friend WithEvents lnkImageRename As LinkLabel
    Friend WithEvents lnkImageOpen As LinkLabel
    Friend WithEvents lnkImageDelete As LinkLabel
    Friend WithEvents chkSortImagesAlphabetically As CheckBox
    Friend WithEvents mtbPH1 As MaskedTextBox
    Friend WithEvents mtbFax As MaskedTextBox
    Friend WithEvents tabIntegration As TabPage
    Friend WithEvents pnlIntegration As Panel
    Friend WithEvents pnlAgencyBuzzLocID As Panel
    Friend WithEvents btnABCompCancel As Button
    Friend WithEvents btnABCompSave As Button
    Friend WithEvents dgvAgencyBuzzCompID As DataGridView
    Friend WithEvents grpAgencyBuzz As GroupBox
    Friend WithEvents lnkAgencyBuzzCompID As LinkLabel
    Friend WithEvents ABCompID As DataGridViewTextBoxColumn
    Friend WithEvents CompName As DataGridViewTextBoxColumn
    Friend WithEvents CompAddress As DataGridViewTextBoxColumn
    Friend WithEvents CompAddress2 As DataGridViewTextBoxColumn
    Friend WithEvents btnSave As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents ttlCompanies As TitleBar
    Friend WithEvents PdfViewer2 As WebBrowser

    ''' <summary>
    ''' Fixed display text for a placeholder entry. Any code that writes or matches this entry
    ''' should use the constant, so that both sides compare the same literal.
    ''' </summary>
    Private Const STR_ADDNEWIMAGEFILE As String = "<ADD NEW IMAGE/FILE>"
    ''' <summary>
    ''' An Integer rather than a Boolean, so it can carry more than two modes. It starts at zero
    ''' until it is assigned.
    ''' </summary>
    Private addOrEdit As Integer

    ''' <summary>
    ''' The Boolean flags here start as False when the form is created and stay so until code sets
    ''' them.
    ''' </summary>
    Private editing As Boolean

    Private grdLoading As Boolean

    Private scanningDone As Boolean
    Private bOkayToCloseNAIC As Boolean
    Private bFormLoading As Boolean
    ''' <summary>
    ''' Point is a structure, so assigning one of these fields copies the X and Y values. It starts
    ''' at (0, 0).
    ''' </summary>
    Private ViewablePoint As Point
    Private HiddenPoint As Point

    ''' <summary>
    ''' A class-level Dim is Private, the same as the explicitly Private fields.
    ''' </summary>
    Dim bLockTabs As Boolean

    ''' <summary>
    ''' Both IDs start at 0 until assigned.
    ''' </summary>
    Private ABCompanyID As Integer
    Private m_holdABCompanyID As Integer
    ''' <summary>
    ''' Starts as Nothing, so it must be created before any member is called on it.
    ''' </summary>
    Dim ab As AgencyBuzzBridge.api26
    ''' <summary>
    ''' If this is used with SyncLock, it must first hold a real object, because SyncLock on Nothing
    ''' throws.
    ''' </summary>
    Dim companyLock As Object
    ''' <summary>
    ''' A worker thread must not touch this form's controls directly. It has to marshal such calls
    ''' to the UI thread through Invoke or BeginInvoke.
    ''' </summary>
    Dim Companythrd As System.Threading.Thread

    ''' <summary>
    ''' These delegate fields are Nothing until assigned, and invoking one while it is unset throws
    ''' NullReferenceException.
    ''' </summary>
    Private OpenSupplementalFileTarget As CloudStorage.CSFileDelegateCallback
    ''' <summary>
    ''' An AsyncCallback is invoked with the IAsyncResult when an asynchronous operation finishes,
    ''' usually on a thread other than the UI thread.
    ''' </summary>
    Private LoadImageDetailsAsyncCompletedCallback As AsyncCallback
    Private LoadImageListAsyncTarget As LoadImageDetailsAsyncDelegate

End Class
